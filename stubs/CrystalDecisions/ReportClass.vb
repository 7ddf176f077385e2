' Stand-in for the Crystal Reports runtime (a report renderer that can't be had here).
' The base class of the program's report classes; everything it does is in ReportDocument.
Namespace CrystalReports.Engine
    Public Class ReportClass
        Inherits ReportDocument
    End Class
End Namespace
