' Stands in for Crystal Reports (CrystalDecisions.Shared): the export settings a report's Export reads.
Namespace Global.CrystalDecisions.Shared

    Public Class ExportOptions
        Public Property ExportDestinationType As ExportDestinationType
        Public Property ExportFormatType As ExportFormatType
        Public Property DestinationOptions As Object
        Public Property FormatOptions As Object
    End Class

    Public Class DiskFileDestinationOptions
        Public Property DiskFileName As String
    End Class

    ' The whole report is written; no page range or other option is read.
    Public Class PdfRtfWordFormatOptions
    End Class

    Public Enum ExportDestinationType
        DiskFile
    End Enum

    Public Enum ExportFormatType
        PortableDocFormat
    End Enum

    Public Class RequestContext
    End Class

End Namespace
