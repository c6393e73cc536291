' Adjusts loaded application settings to the machine the program runs on. When settings finish
' loading, the handler matches the upper-cased computer name against fixed development machine
' names. For a match, it rebuilds the report, EDI and sometimes provider connection strings from
' conDev by substituting the DATABASESERVER placeholder. It then copies the resulting report
' connection string into the report selector form's text box.
Namespace My
    
    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Runs after the settings provider has filled the values, so every later read of conRpt,
        ''' conEDI or conProv sees the rewritten strings; the changes go through Item and are not
        ''' saved here.
        ''' </summary>
        Private Sub MySettings_SettingsLoaded(sender As Object, e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded

            If My.Application.IsNetworkDeployed Then

                Dim cComputerName As String = My.Computer.Name.ToString.ToUpper
                Dim server As String = ""

                ' Matching uses the upper-cased name, so the case labels must be written in upper
                ' case to match.
                Select Case cComputerName
                    Case "TELDERIXSERVER", "BARRYLAPTOP", "DALDANIA-VAIO" ' Development Computers
                        My.Settings.BatchFileDir = "C:\Downloads\Reports\"
                        My.Settings.TemplateFolder = "C:\Templates\"
                        ' Change Database name based upon development environment
                        Dim OriginalConnection As String = My.Settings.conDev
                        ' Only the exact, case-sensitive DATABASESERVER token is replaced, so Data
                        ' Source=DATABASESERVER becomes Data Source=TELDERIXSERVER on that
                        ' machine; a conDev without the token is used unchanged.
                        server = OriginalConnection.Replace("DATABASESERVER", cComputerName)
                        Me.Item("conRpt") = server
                        ' Case-sensitive catalog swap, e.g. "Initial Catalog=db_priteBex_Prod"
                        ' becomes "Initial Catalog=priteBexEDI".
                        Me.Item("conEDI") = server.Replace("db_priteBex_Prod", "priteBexEDI")
                        Me.Item("conProv") = Me.Item("conProv").ToString.Replace("DATABASESERVER", cComputerName)
                    ' Unlisted machines keep the loaded connection strings and only get the shared
                    ' UNC folders.
                    Case Else ' -- Production Computers
                        My.Settings.BatchFileDir = "\\DATABASESERVER\Biblioteek\Downloads\Reports\"
                        My.Settings.TemplateFolder = "\\DATABASESERVER\Templates\"
                End Select

                ' Reading My.Forms.frmReportSelector creates the default form instance if it does
                ' not exist yet.
                My.Forms.frmReportSelector.TextBox2.Text = Me.Item("conRpt").ToString

            Else    ' -- Non Network Deployed
                ' Without network deployment only connection strings change; folder settings stay
                ' as loaded, and unlisted machines keep every setting untouched.
                Dim cComputerName As String = My.Computer.Name.ToString.ToUpper

                Select Case cComputerName
                    Case "BARRYLAPTOP"
                        ' Change Database name based upon development environment
                        Dim OriginalConnection As String = My.Settings.conDev
                        Dim server As String = OriginalConnection.Replace("DATABASESERVER", "BARRYLAPTOP")
                        Me.Item("conRpt") = server
                        Me.Item("conEDI") = server.Replace("db_priteBex_Prod", "priteBexEDI")
                    Case "TELDERIXSERVER"
                        ' Change Database name based upon development environment
                        Dim OriginalConnection As String = My.Settings.conDev
                        Dim server As String = OriginalConnection.Replace("DATABASESERVER", "TELDERIXSERVER")
                        Me.Item("conRpt") = server
                        Me.Item("conEDI") = server.Replace("db_priteBex_Prod", "priteBexEDI")
                        Me.Item("conProv") = Me.Item("conProv").ToString.Replace("DATABASESERVER", "TELDERIXSERVER")
                    Case "DALDANIA-VAIO"
                        ' Change Database name based upon development environment
                        Dim OriginalConnection As String = My.Settings.conDev
                        ' Here the placeholder is replaced with a mixed-case literal rather than
                        ' cComputerName.
                        Dim server As String = OriginalConnection.Replace("DATABASESERVER", "Daldania-VAIO")
                        Me.Item("conRpt") = server
                        Me.Item("conEDI") = server.Replace("db_priteBex_Prod", "priteBexEDI")

                End Select

                ' Shows the final report connection string whether or not a case matched.
                My.Forms.frmReportSelector.TextBox2.Text = Me.Item("conRpt").ToString

            End If
        End Sub

    End Class
End Namespace
