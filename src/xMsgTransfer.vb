''' <summary>
''' Carries the messages of the batch report exports (rptClass.ExportBatchReport) to whoever shows them.
''' </summary>
Public Module xMsgTransfer
    Public xMsgStr As String
End Module
