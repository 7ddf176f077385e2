' The program's reports. Their layouts belong to the Crystal Reports runtime; here each class only
' names its report, and the runtime (stubs/CrystalDecisions) renders it from the DataSet it is given.
Public Class LongFormComplaint
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class WarrantOfArrest
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class NoticeOfArrestWithoutWarrant
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
