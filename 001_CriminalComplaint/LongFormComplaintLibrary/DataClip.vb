''' <summary>
''' A saved LEADS record of a person, used to fill the defendant fields. DOBYear holds two digits.
''' </summary>
Public Class DataClip
    Public Property DefFirstName As String
    Public Property DefMiddleName As String
    Public Property DefMiddleInitial As String
    Public Property DefLastName As String
    Public Property DefSex As String
    Public Property DOBMonth As String
    Public Property DOBDay As String
    Public Property DOBYear As String
    Public Property DefAddress As String
    Public Property DefCity As String
    Public Property DefState As String
    Public Property DefZip As String
    Public Property DLNumber As String
    Public Property DLState As String
    Public Property DefDLClass As String
End Class
