' Shared helpers for a desktop app. bdQuickFind looks up one row in a SQL Server table by one or
' two column values and returns the chosen columns joined with "|". ExportTable2xls writes a
' DataTable into a new Excel workbook through COM interop and saves it to the user's desktop.
' ReleaseObject frees the Excel COM references once Excel has quit. bdQuickFind opens and closes
' its own connection on each call, so callers pass only a connection string.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Public Class MyFunctions
    Private Const q As String = "'"

    Public Shared Function bdQuickFind(ByVal xConStr As String, ByVal xField As String, ByVal xValue As String, ByVal xTable As String, ByVal xField1 As String, ByVal xValue1 As String, Optional ByVal yField As String = Nothing, Optional ByVal yField1 As String = Nothing) As String
        '*****************************************************************************************************************************
        'This function can perform a quick find of 1 criteria
        'Optional, if yfield is spec it will include this field & return it along side id, else only return id
        'You can include more fields & add more optional fields simply by nesting this function in the existing function
        'different selects are automatically switched to based on optional field criteria used
        '*****************************************************************************************************************************
        Dim bdMarker As String = Nothing
        Dim mMarker As String = Nothing
        ' The function returns Nothing if an exception is caught, an empty string if no row
        ' matches, and otherwise the "|"-joined values of the first row read.
        bdQuickFind = Nothing

        '*****************************************************************
        Dim xcon As Object = New SqlConnection(xConStr)
        '*****************************************************************
        Try
            '*****************************************************************
            xcon.Open()
            '*****************************************************************
            Dim dr As Object
            '*****************************************************************
            Dim cmd As Object = New SqlCommand
            '*****************************************************************
            'select id 
            If Len(xField) > 1 And xField1 = Nothing And yField = Nothing And yField1 = Nothing = True Then
                cmd = New SqlCommand("Select " & xField & " from " & xTable & " Where " & xField & " = @xValue", xcon)
                bdMarker = 1
            End If
            'select id, field eg jobid, invoice
            If Len(xField) > 1 And xField1 = Nothing And Len(yField) > 0 And yField1 = Nothing = True Then
                ' Example: with xField "id", yField "invoice" and the rest omitted, the query is
                ' "Select id, invoice from T Where id = @xValue", and a hit returns something like
                ' "17|INV9".
                cmd = New SqlCommand("Select " & xField & ", " & yField & " from " & xTable & " Where " & xField & " = @xValue", xcon)
                bdMarker = 2
            End If
            'select id, field, fields eg id, invoice, date
            If Len(xField) > 1 And Len(xField1) > 1 And yField1 = Nothing And yField = Nothing = True Then
                ' Supplying xField1 adds a second equality test on @xValue1 to the Where clause,
                ' and that column is returned as well.
                cmd = New SqlCommand("Select " & xField & ", " & xField1 & " from " & xTable & " Where(" & xField & " = @xValue And " & xField1 & " = @xValue1)", xcon)
                bdMarker = 3
            End If
            'select id, field, field, field
            If Len(xField) > 1 And Len(xField1) > 1 And yField1 = Nothing And Len(yField) > 0 = True Then
                cmd = New SqlCommand("Select " & xField & ", " & xField1 & ", " & yField & " from " & xTable & " Where(" & xField & " = @xValue And " & xField1 & " = @xValue1)", xcon)
                bdMarker = 4
            End If
            'select id, field, field, field....
            If Len(xField) > 1 And Len(xField1) > 1 And Len(yField1) > 0 And Len(yField) > 0 = True Then
                cmd = New SqlCommand("Select " & xField & ", " & xField1 & ", " & yField & ", " & yField1 & " from " & xTable & " Where(" & xField & " = @xValue And " & xField1 & " = @xValue1)", xcon)
                bdMarker = 5
            End If

            'select id, field, field, field....
            If Len(xField) > 1 And Len(xField1) = 0 And Len(yField1) > 0 And Len(yField) > 0 = True Then
                ' Pattern 6 is chosen only when xField1 is empty and both yField and yField1 are
                ' given. Its filter uses xField alone.
                cmd = New SqlCommand("Select " & xField & ", " & yField & ", " & yField1 & " from " & xTable & " Where(" & xField & " = @xValue)", xcon)
                bdMarker = 6
            End If

            ' Both parameters are added even when the query names only @xValue. Null values become
            ' empty strings, so each parameter gets a string.
            cmd.Parameters.AddWithValue("@xValue", If(xValue, String.Empty))
            cmd.Parameters.AddWithValue("@xValue1", If(xValue1, String.Empty))

            ' If no pattern matched, the command has no text, so execution raises an exception and
            ' control passes to the Catch block.
            dr = cmd.ExecuteReader
            '*****************************************************************
            If dr.hasrows = True Then
                While dr.read
                    '*****************************************************************
                    Select Case bdMarker
                        Case 1
                            mMarker = dr.item(xField)
                        Case 2
                            mMarker = dr.item(xField) & "|" & dr.item(yField)
                        Case 3
                            mMarker = dr.item(xField) & "|" & dr.item(xField1)
                        Case 4
                            mMarker = dr.item(xField) & "|" & dr.item(xField1) & "|" & dr.item(yField)
                        Case 5
                            mMarker = dr.item(xField) & "|" & dr.item(xField1) & "|" & dr.item(yField) & "|" & dr.item(yField1)
                        Case 6
                            mMarker = dr.item(xField) & "|" & dr.item(yField) & "|" & dr.item(yField1)
                    End Select
                    ' Returning inside the loop means only the first row the reader yields is
                    ' reported, even if the Where clause matches several rows.
                    Return mMarker
                    '*****************************************************************
                End While
            Else
                Return String.Empty
            End If
            '*****************************************************************
            dr.Close()
            xcon.Close()
        Catch iex As Exception
            MsgBox("Problem finding - " & xField & " - " & iex.ToString)
        Finally
            ' The Finally block runs on every exit path, including the early Returns above, so the
            ' connection is always closed.
            xcon.Close()
        End Try
    End Function

    Public Shared Sub ExportTable2xls(ByVal xTable As DataTable, ByVal xTitle As String)
        'Generic code to save a datatable to an xls workbook
        'proper xls file is required on the destination computer though (libs)
        '***************************************************************************************************
        Dim pop As System.Reflection.Missing = System.Reflection.Missing.Value
        ' Each call starts a new Excel instance, and Quit and ReleaseObject below must shut it
        ' down again.
        Dim oExcel As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application
        Dim oBook As Microsoft.Office.Interop.Excel.Workbook = oExcel.Workbooks.Add(pop)
        ' This assumes the new workbook contains a worksheet named "Sheet1".
        Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet = oBook.Sheets("Sheet1")
        Dim oRange As Microsoft.Office.Interop.Excel.Range
        Dim ourdesktop As String
        Dim x As Integer, y As Integer
        Dim xRow As Integer
        Dim r As Integer
        '***************************************************************************************************
        'Title
        oSheet.Cells(1, 1) = "Determine Rejections corrected with late claim submissions"
        ' CurrentRegion grows from A1 over adjacent filled cells. At this point only the title
        ' cell is filled, so only the title gets the bold font, size 14 and double borders.
        oRange = oSheet.Range("A1", pop).CurrentRegion
        With oRange
            .Font.FontStyle = "Bold"
            .Font.Size = "14"
            .BorderAround(, Excel.XlBorderWeight.xlThick, Excel.XlColorIndex.xlColorIndexAutomatic, pop)
            .Borders.LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlDouble
        End With
        ' ******************************************************************
        'Headers
        xRow = 2
        ' The column count comes from the table's columns, so a table with no rows still gets its headers.
        For x = 0 To (xTable.Columns.Count - 1)
            ' Headers go in row 3 (xRow + 1), which leaves row 2 blank under the title.
            oSheet.Cells(xRow + 1, x + 1) = xTable.Columns(x).ColumnName
        Next
        'Detail
        xRow = 4
        ' Data starts in row 4. For a 2-column, 3-row table, the headers fill A3:B3 and the values
        ' fill A4:B6.
        For x = 0 To xTable.Rows.Count - 1
            For y = 0 To xTable.Columns.Count - 1
                ' r moves in step with y as the column index. It starts at 0 and is reset after
                ' each row, so every row is read from its first column.
                oSheet.Cells(xRow, y + 1) = xTable.Rows(x)(r)
                r = r + 1
            Next
            xRow = xRow + 1
            r = 0
        Next
        ' *****************************************************************************************************
        ' save & close
        ourdesktop = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        ' The file name is fixed, so each export goes to the same desktop path.
        oSheet.SaveAs(ourdesktop & "\FenritroSavingsAdjustment" & ".xls")
        ' The workbook is closed without saving again because SaveAs has already written the file.
        oBook.Close(False, pop, pop)
        oExcel.Quit()
        ' Excel is quit before its references are released, so the process can end once the COM
        ' counts drop.
        ReleaseObject(oExcel) : ReleaseObject(oBook) : ReleaseObject(oSheet)
        MsgBox("Export done")
        ' *****************************************************************************************************
    End Sub

    Public Shared Sub ReleaseObject(ByVal obj As Object)
        Try
            ' ReleaseComObject decrements the runtime wrapper's COM reference count. Any exception
            ' it raises is swallowed in the Catch block.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            ' GC.Collect runs whether or not the release succeeded, so wrappers that are no longer
            ' referenced can be finalized and Excel can exit.
            GC.Collect()
        End Try
    End Sub
End Class
