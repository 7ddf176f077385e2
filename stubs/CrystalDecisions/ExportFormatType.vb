' Stand-in for the Crystal Reports runtime (a report renderer that can't be had here).
' The export format the program names; ReportDocument.ExportToDisk only writes PDF.
Namespace [Shared]
    Public Enum ExportFormatType
        PortableDocFormat
    End Enum
End Namespace
