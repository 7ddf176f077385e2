''' <summary>
''' An arresting agency: its 3-digit code and its name.
''' </summary>
Public Class ChargeSource
    Public Property SourceCode As String
    Public Property Description As String
End Class
