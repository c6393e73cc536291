Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Xml.Linq

''' <summary>
''' Starts the SQL Server stand-in once for the whole run, on a free port with fresh databases made
''' from src/Database, and points the program's three connections at it.
''' </summary>
<SetUpFixture>
Public Class StandIn
    Public Shared Port As Integer
    Public Shared RepoRoot As String
    Private Shared server As Process

    <OneTimeSetUp>
    Public Sub StartServer()
        RepoRoot = TestContext.CurrentContext.TestDirectory
        Do Until File.Exists(Path.Combine(RepoRoot, "src", "LanneTia.vbproj"))
            RepoRoot = Path.GetDirectoryName(RepoRoot)
        Loop
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Dim dataDir As String = Path.Combine(Path.GetTempPath(), "lannetia-tests-" & Guid.NewGuid.ToString("N"))
        Dim info As New ProcessStartInfo("mono", String.Format("""{0}"" --port {1} --data ""{2}"" --schema ""{3}""",
            Path.Combine(TestContext.CurrentContext.TestDirectory, "SqlServerStandIn.exe"), Port, dataDir, Path.Combine(RepoRoot, "src", "Database")))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        server = Process.Start(info)
        Dim line As String
        Do
            line = server.StandardOutput.ReadLine()
            If line Is Nothing Then Throw New InvalidOperationException("the SQL Server stand-in did not start")
        Loop Until line.Contains("listening on")
        Dim settings = LanneTia.My.MySettings.Default
        settings("conRpt") = ConnectionString("db_priteBex_Prod")
        settings("conProv") = ConnectionString("db_iProvNet_Prod")
        settings("conEDI") = ConnectionString("PriteBexEDI")
    End Sub

    <OneTimeTearDown>
    Public Sub StopServer()
        If server IsNot Nothing AndAlso Not server.HasExited Then server.Kill()
    End Sub

    Public Shared Function ConnectionString(catalog As String) As String
        Return String.Format("Data Source=127.0.0.1,{0};Initial Catalog={1};User ID=test;Password=test", Port, catalog)
    End Function
End Class

''' <summary>Puts rows into the stand-in's databases through SqlClient, as another program would.</summary>
Public Module Db
    ''' <summary>Runs one statement; values go in as @p0, @p1, ... in the order given.</summary>
    Public Sub Exec(catalog As String, sql As String, ParamArray values() As Object)
        Using cn As New SqlConnection(StandIn.ConnectionString(catalog)), cmd As New SqlCommand(sql, cn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Empties the named tables of a catalog, so a test sees only its own rows.</summary>
    Public Sub Clear(catalog As String, ParamArray tables() As String)
        For Each t As String In tables
            Exec(catalog, "DELETE FROM " & t)
        Next
    End Sub
End Module

''' <summary>Drives the program's windows as a user does, under Xvfb.</summary>
Public Module Ui
    ''' <summary>The main window, as the program's start makes it.</summary>
    Public Function MainWindow() As LanneTia.frmReportSelector
        Dim main = LanneTia.My.MyProject.Forms.frmReportSelector
        If Not main.Visible Then main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Clicks a menu item and returns the window of type T that the click opened.</summary>
    Public Function Open(Of T As Form)(item As ToolStripMenuItem) As T
        Dim before = Application.OpenForms.OfType(Of T)().ToList()
        item.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Except(before).Single()
    End Function

    ''' <summary>
    ''' Runs a user action and answers every message box it raises with OK, returning their texts.
    ''' </summary>
    Public Function Answering(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       If field IsNot Nothing Then
                                           texts.Add(CStr(field.GetValue(f)))
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
        End Try
        Return texts
    End Function

    ''' <summary>The rows a report shows in the ReportViewer stand-in for one of its data sets.</summary>
    Public Function ReportRows(viewer As Microsoft.Reporting.WinForms.ReportViewer, dataSet As String) As DataGridView
        Dim panel As Control = viewer.Controls(0)
        Dim errorLabel = panel.Controls.Find("error", False)
        If errorLabel.Length > 0 Then Assert.Fail(errorLabel(0).Text)
        Return CType(panel.Controls.Find("grid_" & dataSet, False).Single(), DataGridView)
    End Function

    ''' <summary>The values of one column of a report grid, top to bottom.</summary>
    Public Function Column(grid As DataGridView, name As String) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(name).Value)).ToList()
    End Function

    ''' <summary>Sheet name -> cell ("B5") -> text, or the formula of a formula cell; sheets in tab order.</summary>
    Public Function ReadBook(file As String) As Dictionary(Of String, Dictionary(Of String, String))
        Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
        Dim book As New Dictionary(Of String, Dictionary(Of String, String))
        For Each ws As XElement In XDocument.Load(file).Root.Elements(ss + "Worksheet")
            Dim cells As New Dictionary(Of String, String)
            Dim r As Integer = 0
            For Each row As XElement In ws.Descendants(ss + "Row")
                r = If(row.Attribute(ss + "Index") Is Nothing, r + 1, CInt(row.Attribute(ss + "Index").Value))
                Dim c As Integer = 0
                For Each cell As XElement In row.Elements(ss + "Cell")
                    c = If(cell.Attribute(ss + "Index") Is Nothing, c + 1, CInt(cell.Attribute(ss + "Index").Value))
                    cells(ChrW(64 + c) & r) = If(cell.Attribute(ss + "Formula")?.Value, cell.Value)
                Next
            Next
            book(ws.Attribute(ss + "Name").Value) = cells
        Next
        Return book
    End Function
End Module
