' A plain stand-in for the ReportViewer (Microsoft.Reporting.WinForms): no report renderer is
' rebuilt. This file holds the data source a report data set is bound to, and its collection.

Imports System.Collections.ObjectModel

Namespace Microsoft.Reporting.WinForms

    ''' <summary>
    ''' One named data source. Value is a DataTable (typed or not), a DataView, or a BindingSource
    ''' whose DataSource and DataMember lead to a table. Name must match a DataSet name of the layout
    ''' exactly.
    ''' </summary>
    Public Class ReportDataSource

        Public Property Name As String

        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

    End Class

    ''' <summary>
    ''' The data sources of a LocalReport, or the ones a SubreportProcessing handler adds.
    ''' </summary>
    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)

        Friend Sub New()
        End Sub

    End Class

End Namespace
