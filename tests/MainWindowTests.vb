''' <summary>
''' Clicking About on the main window should show its group box with the machine name, the report
''' connection string the harness set, and the template folder setting.
''' </summary>
<TestFixture>
Public Class MainWindowTests
    <Test>
    Public Sub AboutShowsComputerConnectionAndTemplateFolder()
        Dim main = MainWindow()
        main.AboutToolStripMenuItem.PerformClick()
        Assert.IsTrue(main.GroupBox1.Visible)
        Assert.AreEqual(Environment.MachineName, main.TextBox1.Text)
        Assert.AreEqual(StandIn.ConnectionString("db_priteBex_Prod"), main.TextBox3.Text)
        Assert.AreEqual(LanneTia.My.MySettings.Default.TemplateFolder, main.TextBox4.Text)
    End Sub
End Class
