Imports LongFormComplaintLibrary

''' <summary>
''' Reads the shipped data files (copied to the test output under ApplicationData) and runs the
''' statute update against a file served on the StatuteUpdateUrl from the tests' app.config.
''' </summary>
<TestFixture>
Public Class LongFormComplaintLibraryTests
    Inherits ProgramTestBase

    ''' <summary>
    ''' The trailing slash is needed because the library paths are joined by string concatenation,
    ''' as in AppDataPath &amp; "Statutes.xml".
    ''' </summary>
    Private ReadOnly AppDataPath As String = Path.Combine(TestContext.CurrentContext.TestDirectory, "ApplicationData") & "/"
    Private _tempPath As String

    <SetUp>
    Public Sub SetUp()
        ' Each test gets its own temporary folder, so downloads never change the shipped data. The
        ' "N" format gives a GUID without hyphens.
        _tempPath = Path.Combine(Path.GetTempPath(), "lfcl-" & Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(_tempPath)
        File.Copy(AppDataPath & "Statutes.xml", _tempPath & "Statutes.xml")
    End Sub

    <TearDown>
    Public Sub TearDown()
        Directory.Delete(_tempPath, True)
    End Sub

    <Test>
    Public Sub StatuteListsComeOnePerCaseTypeInFileOrder()
        Dim lists As List(Of List(Of Statute)) = GetLists.Get2DStatuteList(AppDataPath)

        ' There is one inner list per case type, in the order the case types appear in the file.
        Assert.That(lists.Select(Function(l) l(0).CaseType), [Is].EqualTo({"CF", "CM", "TR"}))
        Assert.That(lists.Select(Function(l) l.Count), [Is].EqualTo({4, 5, 5}))
        Assert.That(lists(2)(0).CaseTypeDescription, [Is].EqualTo("TR - Traffic"))
        ' The [CUSTOM] entry appears among the CM statutes.
        Assert.That(lists(1).Any(Function(s) s.StatuteID = "[CUSTOM]"))

        Dim battery As Statute = lists(1).First(Function(s) s.StatuteID = "720-5/12-3(a)(1)")
        Assert.That(battery.ChargeClass, [Is].EqualTo("A"))
        Assert.That(battery.Asterisks.Select(Function(a) a.Value).First(), [Is].EqualTo("Name of the victim"))
        Assert.That(battery.Notes.Length, [Is].EqualTo(1))
        ' A statute with no asterisk entries has Asterisks as Nothing, not an empty collection.
        Assert.That(lists(2).First(Function(s) s.StatuteID = "625-5/3-707").Asterisks, [Is].Null)
    End Sub

    <Test>
    Public Sub ChargeSourcesAndDataClipsAreRead()
        Dim sources As List(Of ChargeSource) = GetLists.GetChargeSourceList(AppDataPath)
        Assert.That(sources.Count, [Is].EqualTo(49))
        Assert.That(sources.First(Function(c) c.SourceCode = "050").Description, [Is].EqualTo("PelteVia COUNTY SHERIFF"))

        Dim clips As List(Of DataClip) = GetLists.GetDataClips(AppDataPath)
        Assert.That(clips.Count, [Is].EqualTo(3))
        Assert.That(clips(0).DefLastName, [Is].EqualTo("SAMPLE"))
        Assert.That(clips(0).DOBYear, [Is].EqualTo("82"))
    End Sub

    <Test>
    Public Sub NewerServerFileIsFoundAndDownloaded()
        Dim shipped As String = File.ReadAllText(_tempPath & "Statutes.xml")
        ' A new CM statute is inserted by replacing the closing tag, so the CM list grows from 5
        ' to 6.
        File.WriteAllText(_tempPath & "Newer.xml", shipped.Replace("</Statutes>",
            "<Statute><StatuteID>720-5/21-1(a)(1)</StatuteID><Description>CRIMINAL DAMAGE TO PROPERTY</Description>" &
            "<ChargeClass>A</ChargeClass><CaseType>CM</CaseType></Statute></Statutes>"))
        ServeStatutes(_tempPath & "Newer.xml")

        ' The check returns the strings "True" and "False", not a Boolean.
        Assert.That(LongFormComplaintLibrary.DownloadStatuteFile.CheckForNewStatuteFile(_tempPath), [Is].EqualTo("True"))
        Assert.That(LongFormComplaintLibrary.DownloadStatuteFile.DownloadStatuteFile(_tempPath), [Is].EqualTo("Statute data file has been updated!"))
        ' After the download the local file matches the served one, so no newer file is reported.
        Assert.That(LongFormComplaintLibrary.DownloadStatuteFile.CheckForNewStatuteFile(_tempPath), [Is].EqualTo("False"))
        Assert.That(GetLists.Get2DStatuteList(_tempPath)(1).Count, [Is].EqualTo(6))
    End Sub

    <Test>
    Public Sub FailedDownloadReportsErrorAndKeepsTheFile()
        ' No server is listening on the update address.
        Dim before As String = File.ReadAllText(_tempPath & "Statutes.xml")

        ' A failed download returns an error message rather than throwing, and the local file is
        ' left as it was.
        Assert.That(LongFormComplaintLibrary.DownloadStatuteFile.DownloadStatuteFile(_tempPath), Does.Contain("Error"))
        Assert.That(File.ReadAllText(_tempPath & "Statutes.xml"), [Is].EqualTo(before))
    End Sub

End Class
