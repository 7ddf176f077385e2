Imports System.Configuration
Imports System.IO
Imports System.Linq
Imports System.Net

''' <summary>
''' Keeps the statute file up to date from the county's statute update server, whose address is
''' the StatuteUpdateUrl entry in the program's appSettings. Each path passed in is the folder
''' that holds the statute file and ends in a path separator.
''' </summary>
Public Module DownloadStatuteFile

    ''' <summary>
    ''' Returns "True" when the server's statute file differs from the local one, else "False".
    ''' A failure to reach the server is thrown to the caller.
    ''' </summary>
    Public Function CheckForNewStatuteFile(ByVal path As String) As String
        Dim serverFile As Byte() = ServerStatuteFile()
        Dim localFile As Byte() = File.ReadAllBytes(path & GetLists.StatuteFileName)

        If serverFile.SequenceEqual(localFile) Then
            Return "False"
        End If
        Return "True"
    End Function

    ''' <summary>
    ''' Replaces the local statute file with the server's. The local file is written only after
    ''' the whole download arrived, so a failed download leaves it as it was.
    ''' </summary>
    Public Function DownloadStatuteFile(ByVal path As String) As String
        Try
            File.WriteAllBytes(path & GetLists.StatuteFileName, ServerStatuteFile())
            Return "Statute data file has been updated!"
        Catch ex As Exception
            Return "Error updating the statute data file: " & ex.Message
        End Try
    End Function

    Private Function ServerStatuteFile() As Byte()
        Using client As New WebClient
            Return client.DownloadData(ConfigurationManager.AppSettings("StatuteUpdateUrl"))
        End Using
    End Function

End Module
