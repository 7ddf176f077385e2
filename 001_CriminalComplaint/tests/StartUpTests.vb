Imports CriminalComplaint
Imports PelteViaLib

''' <summary>Jobs 1 and 2: the first-run setup and the start-up of the main form.</summary>
<TestFixture>
Public Class StartUpTests
    Inherits ProgramTestBase

    ''' <summary>
    ''' The base SetUp blanks the five settings checked here before each test, so any value found
    ''' was written by the job under test.
    ''' </summary>
    Private ReadOnly Property Settings As Global.CriminalComplaint.My.MySettings
        Get
            Return Global.CriminalComplaint.My.MySettings.Default
        End Get
    End Property

    <Test>
    Public Sub FirstRunSetupCreatesFoldersCopiesDataAndSavesSettings()
        CompleteFirstRunSetup()

        Dim root As String = "C:/Users/Public/Documents/CriminalComplaint"
        Assert.That(Directory.Exists(root & "/ReportPDF") AndAlso Directory.Exists(root & "/ReportXML"))
        Assert.That(File.Exists(root & "/AppData/Statutes.xml"))
        ' The saved agency has no hyphen after the code, while the matching entry in the main
        ' form's agency list does ("050 - ...").
        Assert.That(Settings.Agency, [Is].EqualTo("050 PelteVia COUNTY SHERIFF"))
        ' Both list and statute paths end with a slash; the two output paths do not.
        Assert.That(Settings.XMLListPath, [Is].EqualTo(root & "/AppData/"))
        Assert.That(Settings.StatutesPath, [Is].EqualTo(root & "/AppData/"))
        Assert.That(Settings.XMLOutputPath, [Is].EqualTo(root & "/ReportXML"))
        Assert.That(Settings.PDFOutputPath, [Is].EqualTo(root & "/ReportPDF"))
    End Sub

    <Test>
    Public Sub FirstRunSetupWithoutAgencyWarnsAndSetsNothing()
        Dim setup As New CustomSteps
        setup.Show()
        ' With no agency chosen, OK is expected to raise exactly one dialog, the missing-input
        ' warning, which this step closes.
        Ui.Answer(Ui.Reply(DialogResult.OK))
        setup.btnOK.PerformClick()

        Assert.That(Ui.Seen.Single(), Does.StartWith("Missing Input"))
        Assert.That(Settings.Agency, [Is].Empty)
        ' Nothing may be created when the input is refused.
        Assert.That(Directory.Exists("C:/Users/Public/Documents/CriminalComplaint"), [Is].False)
    End Sub

    <Test>
    Public Sub CancellingFirstRunSetupAndConfirmingEndsIt()
        Dim setup As New CustomSteps
        ' Steps run in order: the first acts on the setup form itself and presses its cancel
        ' button, and the second answers the confirmation that opens with Yes; the form must then
        ' close with Abort.
        Ui.Answer(Sub(d) CType(d, CustomSteps).btnCancelChoose.PerformClick(), Ui.Reply(DialogResult.Yes))

        Assert.That(setup.ShowDialog(), [Is].EqualTo(DialogResult.Abort))
    End Sub

    <Test>
    Public Sub StartUpLoadsAgencyUpdatesStatutesAndFillsTheStatuteBox()
        CompleteFirstRunSetup()
        ' The file comes from the stub server folder rather than the shipped data, so the update
        ' check is expected to report an update.
        ServeStatutes(Path.Combine(TestContext.CurrentContext.TestDirectory, "../../../../../stubs/statute-server/Statutes.xml"))
        ' The first step closes the update message with OK; the second presses OK on the start-up
        ' chooser.
        Ui.Answer(Ui.Reply(DialogResult.OK), Sub(d) CType(d, frmChooseNewOpen).btnOK.PerformClick())

        Dim form As New frmComplaint
        form.Show()

        ' Seen(0) is used instead of Single because the chooser is recorded too.
        Assert.That(Ui.Seen(0), [Is].EqualTo("Statute File Update: Statute data file has been updated!"))
        Assert.That(form.cboAgency.Items.Count, [Is].EqualTo(49))
        Assert.That(form.cboAgency.SelectedItem, [Is].EqualTo("050 - PelteVia COUNTY SHERIFF"))
        Dim box As QueryComboBox = CType(form.pnlOffense.Controls("cboStatuteDrop"), QueryComboBox)
        Assert.That(box, [Is].Not.Null)
        ' gStatuteLists holds one list per case type, so it is flattened before searching for the
        ' statute ID.
        Assert.That(mdlMain.gStatuteLists.SelectMany(Function(l) l).Any(Function(s) s.StatuteID = "720-5/21-1(a)(1)"))
        Assert.That(form.btnDataClip.Visible, [Is].True)
    End Sub
End Class
