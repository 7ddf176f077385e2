Imports System.Xml.Serialization

''' <summary>
''' One statute from the statute file. The program groups them by case type, shows
''' "StatuteID - Description - ChargeClass" in the statute drop-down, and fills the narrative box
''' from Narrative2.
''' </summary>
Public Class Statute
    Public Property StatuteID As String
    Public Property Description As String
    Public Property ChargeClass As String
    Public Property CaseType As String
    Public Property CaseTypeDescription As String
    ' SOO for a State statute, LOO for a Local one.
    Public Property ChargeType As String
    ' Y or N.
    Public Property MustAppear As String
    ' The default narrative; runs of asterisks mark the parts the clerk fills in.
    Public Property Narrative2 As String

    <XmlArrayItem("Asterisk")>
    Public Property Asterisks As StatutesStatuteAsterisksAsterisk()

    <XmlArrayItem("Note")>
    Public Property Notes As StatutesStatuteNotes()
End Class

''' <summary>
''' Says what one run of asterisks in a statute's narrative stands for.
''' </summary>
Public Class StatutesStatuteAsterisksAsterisk
    <XmlText()>
    Public Property Value As String
End Class

''' <summary>
''' A note to the clerk about a statute.
''' </summary>
Public Class StatutesStatuteNotes
    <XmlText()>
    Public Property Note As String
End Class
