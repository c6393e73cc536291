' A plain stand-in for the ReportViewer (Microsoft.Reporting.WinForms): no report renderer is
' rebuilt. LocalReport reads the RDLC layout's data sets and fields, binds them to the data
' sources by name, and hands back plain rows; Render writes those rows as UTF-8 text.

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Linq
Imports System.Text
Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace Microsoft.Reporting.WinForms

    Public Delegate Sub SubreportProcessingEventHandler(ByVal sender As Object, ByVal e As SubreportProcessingEventArgs)

    ''' <summary>
    ''' Raised once for each Subreport element of the layout, before its data sets are bound. The
    ''' handler adds the subreport's sources to DataSources.
    ''' </summary>
    Public Class SubreportProcessingEventArgs
        Inherits EventArgs

        Private ReadOnly _dataSources As New ReportDataSourceCollection

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Only a type for Render's warnings argument; Render always gives an empty array.
    ''' </summary>
    Public Class Warning
    End Class

    ''' <summary>
    ''' One data set of the layout with its field names and the bound rows as text.
    ''' </summary>
    Friend Class BoundDataSet
        Public Name As String
        Public Fields As New List(Of String)
        Public Rows As New List(Of String())
    End Class

    Public Class LocalReport

        Private ReadOnly _dataSources As New ReportDataSourceCollection

        Public Event SubreportProcessing As SubreportProcessingEventHandler

        ''' <summary>The manifest resource name of the layout, e.g. "LanneTia.rptWin_Top10.rdlc".</summary>
        Public Property ReportEmbeddedResource As String

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return _dataSources
            End Get
        End Property

        ''' <summary>
        ''' Binds the layout as RefreshReport does and gives its rows as UTF-8 text: per data set a
        ''' line with its name, a tab-separated line of field names, then one tab-separated line per
        ''' row, each line ending in CR LF. No PDF or Excel is drawn. Throws when the report can't be
        ''' processed.
        ''' </summary>
        Public Function Render(ByVal format As String, ByVal deviceInfo As String, ByRef mimeType As String, ByRef encoding As String, ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()

            Dim text As New StringBuilder

            For Each ds As BoundDataSet In Process()
                text.Append(ds.Name).Append(vbCrLf)
                text.Append(String.Join(vbTab, ds.Fields)).Append(vbCrLf)
                For Each row As String() In ds.Rows
                    text.Append(String.Join(vbTab, row)).Append(vbCrLf)
                Next
            Next

            mimeType = "text/plain"
            encoding = "utf-8"
            Select Case UCase(format)
                Case "PDF"
                    fileNameExtension = "pdf"
                Case "EXCEL"
                    fileNameExtension = "xls"
                Case Else
                    fileNameExtension = LCase(format)
            End Select
            streams = New String() {}
            warnings = New Warning() {}

            Return New UTF8Encoding(False).GetBytes(text.ToString)

        End Function

        ''' <summary>
        ''' Loads the layout, binds its data sets, then for each Subreport loads that layout, raises
        ''' SubreportProcessing and binds the subreport's data sets. Throws with the error text.
        ''' </summary>
        Friend Function Process() As List(Of BoundDataSet)

            Dim layout As XElement = LoadLayout(ReportEmbeddedResource)

            Dim result As List(Of BoundDataSet) = BindDataSets(layout, _dataSources)

            ' "LanneTia.dsRptWin_ListErrors.rdlc" gives the prefix "LanneTia".
            Dim prefix As String = ReportEmbeddedResource
            If prefix.EndsWith(".rdlc", StringComparison.OrdinalIgnoreCase) Then
                prefix = prefix.Substring(0, prefix.Length - 5)
            End If
            Dim cut As Integer = prefix.LastIndexOf("."c)
            prefix = If(cut < 0, "", prefix.Substring(0, cut + 1))

            For Each subreport As XElement In layout.Descendants().Where(Function(x) x.Name.LocalName = "Subreport").ToList()

                Dim reportName As String = Kids(subreport, "ReportName").Select(Function(x) x.Value.Trim()).FirstOrDefault()

                Dim subLayout As XElement = LoadLayout(prefix & reportName & ".rdlc")

                Dim args As New SubreportProcessingEventArgs
                RaiseEvent SubreportProcessing(Me, args)

                result.AddRange(BindDataSets(subLayout, args.DataSources))
            Next

            Return result

        End Function

        ''' <summary>
        ''' Finds the manifest resource of exactly this name in the loaded assemblies.
        ''' </summary>
        Private Shared Function LoadLayout(ByVal resourceName As String) As XElement

            For Each asm As System.Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If asm.IsDynamic Then Continue For
                If Array.IndexOf(asm.GetManifestResourceNames(), resourceName) < 0 Then Continue For
                Using stream As System.IO.Stream = asm.GetManifestResourceStream(resourceName)
                    Return XDocument.Load(stream).Root
                End Using
            Next

            Throw New Exception("The report definition for report '" & resourceName & "' has not been specified.")

        End Function

        Private Shared Function BindDataSets(ByVal layout As XElement, ByVal sources As ReportDataSourceCollection) As List(Of BoundDataSet)

            Dim result As New List(Of BoundDataSet)

            For Each dsElement As XElement In DataSetElements(layout)

                Dim bound As New BoundDataSet
                bound.Name = NameAttr(dsElement)

                Dim source As ReportDataSource = Nothing
                For Each candidate As ReportDataSource In sources
                    If String.Equals(candidate.Name, bound.Name, StringComparison.Ordinal) Then
                        source = candidate
                        Exit For
                    End If
                Next
                If source Is Nothing OrElse source.Value Is Nothing Then
                    Throw New Exception("A data source instance has not been supplied for the data source '" & bound.Name & "'.")
                End If

                Dim view As DataView = ViewOf(source.Value)
                If view Is Nothing Then
                    Throw New Exception("The data source '" & bound.Name & "' does not lead to a table.")
                End If

                ' Column index per field; -1 for a field without a DataField (its cells stay empty).
                Dim columns As New List(Of Integer)
                For Each field As XElement In Kids(Kids(dsElement, "Fields"), "Field")
                    Dim fieldName As String = NameAttr(field)
                    Dim dataField As String = Kids(field, "DataField").Select(Function(x) x.Value.Trim()).FirstOrDefault()
                    Dim index As Integer = -1
                    If dataField IsNot Nothing Then
                        index = view.Table.Columns.IndexOf(dataField)
                        If index < 0 Then
                            Throw New Exception("The field '" & fieldName & "' of the data set '" & bound.Name & "' refers to the data field '" & dataField & "', which is not a column of the data source.")
                        End If
                    End If
                    bound.Fields.Add(fieldName)
                    columns.Add(index)
                Next

                For Each rowView As DataRowView In view
                    Dim cells(columns.Count - 1) As String
                    For i As Integer = 0 To columns.Count - 1
                        cells(i) = If(columns(i) < 0, "", TextOf(rowView(columns(i))))
                    Next
                    bound.Rows.Add(cells)
                Next

                result.Add(bound)
            Next

            Return result

        End Function

        ''' <summary>
        ''' A DataTable gives its DefaultView; a BindingSource gives the DataView under it.
        ''' </summary>
        Private Shared Function ViewOf(ByVal value As Object) As DataView
            If TypeOf value Is BindingSource Then value = DirectCast(value, BindingSource).List
            If TypeOf value Is IListSource Then value = DirectCast(value, IListSource).GetList()
            Return TryCast(value, DataView)
        End Function

        Private Shared Function TextOf(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return Convert.ToString(value)
        End Function

        Private Shared Function DataSetElements(ByVal layout As XElement) As IEnumerable(Of XElement)
            Return Kids(Kids(layout, "DataSets"), "DataSet")
        End Function

        Private Shared Function Kids(ByVal parent As XElement, ByVal localName As String) As IEnumerable(Of XElement)
            Return parent.Elements().Where(Function(x) x.Name.LocalName = localName)
        End Function

        Private Shared Function Kids(ByVal parents As IEnumerable(Of XElement), ByVal localName As String) As IEnumerable(Of XElement)
            Return parents.Elements().Where(Function(x) x.Name.LocalName = localName)
        End Function

        Private Shared Function NameAttr(ByVal element As XElement) As String
            Dim attribute As XAttribute = element.Attribute("Name")
            Return If(attribute Is Nothing, "", attribute.Value)
        End Function

    End Class

End Namespace
