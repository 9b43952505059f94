' Stand-in for CrystalDecisions.Shared (Crystal Reports): the export options the program fills in before
' ReportDocument.Export. The Excel settings are kept but do not change the CSV text the stand-in writes.
Namespace Global.CrystalDecisions.Shared

    Public Enum ExportDestinationType
        DiskFile = 1
    End Enum

    Public Enum ExportFormatType
        Excel = 1
        PortableDocFormat = 2
    End Enum

    Public Class DiskFileDestinationOptions
        Public Property DiskFileName As String
    End Class

    Public Class ExcelFormatOptions
        Public Property ExcelUseConstantColumnWidth As Boolean
        Public Property ExportPageBreaksForEachPage As Boolean
        Public Property ShowGridLines As Boolean
    End Class

    Public Class ExportOptions
        Public Property ExportDestinationOptions As Object
        Public Property ExportDestinationType As ExportDestinationType
        Public Property ExportFormatType As ExportFormatType
        Public Property FormatOptions As Object
    End Class

End Namespace
