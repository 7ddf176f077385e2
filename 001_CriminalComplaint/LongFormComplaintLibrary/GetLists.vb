Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' Reads the lists kept as XML files in the application data folder. Each path passed in is
''' the folder and ends in a path separator.
''' </summary>
Public Class GetLists

    Friend Const StatuteFileName As String = "Statutes.xml"
    Friend Const ChargeSourceFileName As String = "ChargeSources.xml"
    Friend Const DataClipFileName As String = "DataClips.xml"

    ''' <summary>
    ''' Returns the statutes split into one list per case type, in the order the case types
    ''' first appear in the file.
    ''' </summary>
    Public Shared Function Get2DStatuteList(ByVal path As String) As List(Of List(Of Statute))
        Dim result As New List(Of List(Of Statute))
        Dim listsByCaseType As New Dictionary(Of String, List(Of Statute))

        For Each s As Statute In ReadList(Of Statute)(path & StatuteFileName, "Statutes")
            If Not listsByCaseType.ContainsKey(s.CaseType) Then
                listsByCaseType.Add(s.CaseType, New List(Of Statute))
                result.Add(listsByCaseType(s.CaseType))
            End If
            listsByCaseType(s.CaseType).Add(s)
        Next

        Return result
    End Function

    Public Shared Function GetChargeSourceList(ByVal path As String) As List(Of ChargeSource)
        Return ReadList(Of ChargeSource)(path & ChargeSourceFileName, "ChargeSources")
    End Function

    ''' <summary>
    ''' Returns Nothing when there is no data clips file; the program then hides its button.
    ''' </summary>
    Public Shared Function GetDataClips(ByVal path As String) As List(Of DataClip)
        If Not File.Exists(path & DataClipFileName) Then Return Nothing
        Return ReadList(Of DataClip)(path & DataClipFileName, "DataClips")
    End Function

    ''' <summary>
    ''' Reads a file whose root element (rootName) holds one element per item, named after the
    ''' item's class.
    ''' </summary>
    Private Shared Function ReadList(Of T)(ByVal fileName As String, ByVal rootName As String) As List(Of T)
        Dim serializer As New XmlSerializer(GetType(T()), New XmlRootAttribute(rootName))
        Using reader As New StreamReader(fileName)
            Return New List(Of T)(CType(serializer.Deserialize(reader), T()))
        End Using
    End Function

End Class
