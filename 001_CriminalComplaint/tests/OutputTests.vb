Imports System.Globalization
Imports CriminalComplaint

''' <summary>
''' Job 10: Preview, Print and Print + PDF of a complaint (CheckInput, the warrant or notice
''' question, the reports written and handed to the viewer/printer), and the value formatting rules.
''' </summary>
<TestFixture>
Public Class OutputTests
    Inherits ProgramTestBase

    ''' <summary>
    ''' The folders are fixed absolute paths, and the tests read and list them directly.
    ''' </summary>
    Private Const PdfFolder As String = "C:/Users/Public/Documents/CriminalComplaint/ReportPDF/"
    Private Const XmlFolder As String = "C:/Users/Public/Documents/CriminalComplaint/ReportXML/"
    Private Shared ReadOnly Stay As Action(Of Form) = Sub(d) CType(d, dlgTaskSelection).btnStay.PerformClick()
    ''' <summary>
    ''' Names keep the case typed into the form ("Doe", "John") and are joined with underscores
    ''' after today's date.
    ''' </summary>
    Private ReadOnly BaseName As String = Today.ToString("yyyy-MM-dd") & "_Doe_John_ABCD-24-000123"

    ''' <summary>The main form with a defendant, complainant, report number and the given charges.</summary>
    Private Function StartComplaint(ParamArray statuteIds As String()) As frmComplaint
        Dim form As frmComplaint = StartMainForm()
        form.txtReportNumber.Text = "ABCD-24-000123"
        form.txtDefFirst.Text = "John"
        form.txtDefLast.Text = "Doe"
        form.txtComplainant.Text = "Det. Smith"
        ' Each statute is selected, given its own narrative and added, so charge order follows the
        ' arguments.
        For Each id In statuteIds
            SelectStatute(form, id)
            form.txtOffenseDesc.Text = "narrative of " & id
            form.btnAddCharge.PerformClick()
        Next
        Return form
    End Function

    ''' <summary>The text of a PDF written by the report stand-in, with the ( ) escapes undone.</summary>
    Private Shared Function PdfText(ByVal file As String) As String
        ' ISO-8859-1 maps each byte to exactly one character, so the raw file reads back
        ' unchanged. Undoing the backslash escapes lets markers such as "(LongFormComplaint)" be
        ' matched as plain text.
        Return IO.File.ReadAllText(file, Text.Encoding.GetEncoding("iso-8859-1")).Replace("\(", "(").Replace("\)", ")")
    End Function

    ''' <summary>Whether the viewer/printer stand-in has copied the file into opened/ (it runs on its own).</summary>
    Private Function WasOpened(ByVal name As String) As Boolean
        ' The copy is made outside this thread, so the file is polled every 50 ms for up to 10
        ' seconds. False means it never appeared.
        Dim copy As String = Path.Combine(RunFolder, "opened", name)
        Dim deadline As Date = Date.Now.AddSeconds(10)
        Do Until File.Exists(copy) OrElse Date.Now > deadline
            Threading.Thread.Sleep(50)
        Loop
        Return File.Exists(copy)
    End Function

    <Test>
    Public Sub PreviewWithWarrantWritesComplaintWarrantAndXmlAndOpensThePdfs()
        Dim form As frmComplaint = StartComplaint("720-5/19-1(a)")
        ' Yes answers the warrant question and Stay answers the task dialog that follows.
        Ui.Answer(Ui.Reply(DialogResult.Yes), Stay)

        form.btnPreview.PerformClick()

        Assert.That(Ui.Seen(0), Does.StartWith("Generate Warrant?"))
        Assert.That(Ui.Seen(1), [Is].EqualTo("Report Generated"))
        Dim complaint As String = PdfText(PdfFolder & BaseName & ".pdf")
        Assert.That(complaint, Does.Contain("(LongFormComplaint)").And.Contain("DefLastName: Doe").And.Contain("DefFirstName: John"))
        Assert.That(complaint, Does.Contain("StatuteID: 720-5/19-1(a)"))
        Assert.That(PdfText(PdfFolder & BaseName & "-ArrestWarrant.pdf"), Does.Contain("(WarrantOfArrest)").And.Contain("StatuteID: 720-5/19-1(a)"))
        Assert.That(File.ReadAllText(XmlFolder & BaseName & ".xml"), Does.Contain("<DefLastName>Doe</DefLastName>"))
        Assert.That(WasOpened(BaseName & ".pdf") AndAlso WasOpened(BaseName & "-ArrestWarrant.pdf"))
        ' The form must be enabled again after the reports are produced.
        Assert.That(form.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub PrintAndPdfOfWarrantlessArrestKeepsComplaintAndNotice()
        Dim form As frmComplaint = StartComplaint("720-5/19-1(a)")
        ' A warrantless arrest changes the question from warrant to notice.
        form.rdoWarrantlessYes.Checked = True
        Ui.Answer(Ui.Reply(DialogResult.Yes), Stay)

        form.btnPrintPDF.PerformClick()

        Assert.That(Ui.Seen(0), Does.StartWith("Generate Notice?"))
        Dim notice As String = PdfFolder & BaseName & "-NoticeOfArrestWithoutWarrant.pdf"
        Assert.That(PdfText(notice), Does.Contain("(NoticeOfArrestWithoutWarrant)").And.Contain("WarrantlessArrest: Yes"))
        Assert.That(File.Exists(PdfFolder & BaseName & ".pdf"))
        ' The notice replaces the warrant, so no warrant PDF is written.
        Assert.That(File.Exists(PdfFolder & BaseName & "-ArrestWarrant.pdf"), [Is].False)
        Assert.That(WasOpened(BaseName & ".pdf") AndAlso WasOpened(Path.GetFileName(notice)))
    End Sub

    <Test>
    Public Sub PrintHandsThePdfToThePrinterAndLeavesNoneBehind()
        Dim form As frmComplaint = StartComplaint("720-5/19-1(a)")
        Ui.Answer(Ui.Reply(DialogResult.No), Stay)

        form.btnPrint.PerformClick()

        Assert.That(WasOpened(BaseName & ".pdf"))
        ' After printing the PDF folder is empty, but the XML copy is still saved.
        Assert.That(Directory.GetFiles(PdfFolder), [Is].Empty)
        Assert.That(File.Exists(XmlFolder & BaseName & ".xml"))
    End Sub

    <Test>
    Public Sub OnlyTrafficChargesGiveOneComplaintPdfPerCharge()
        ' Both statutes are traffic charges, which puts the complaint on the per-charge path.
        Dim form As frmComplaint = StartComplaint("625-5/11-501(a)(2)", "625-5/6-303(a)")
        ' No declines the warrant, OK dismisses the info message, and Stay answers the task
        ' dialog.
        Ui.Answer(Ui.Reply(DialogResult.No), Ui.Reply(DialogResult.OK), Stay)

        form.btnPreview.PerformClick()

        Assert.That(Ui.Seen(1), Does.StartWith("Info Message: This Complaint has no Felony or Misdemeanor charges"))
        Dim first As String = PdfText(PdfFolder & BaseName & "-Chg01.pdf")
        Dim second As String = PdfText(PdfFolder & BaseName & "-Chg02.pdf")
        ' Each PDF holds one charge, and NumberOfCharges counts only that one.
        Assert.That(first, Does.Contain("StatuteID: 625-5/11-501(a)(2)").And.Not.Contain("625-5/6-303(a)").And.Contain("NumberOfCharges: 1"))
        Assert.That(second, Does.Contain("StatuteID: 625-5/6-303(a)").And.Not.Contain("625-5/11-501(a)(2)"))
        Assert.That(File.Exists(PdfFolder & BaseName & ".pdf"), [Is].False)
        Assert.That(WasOpened(BaseName & "-Chg01.pdf") AndAlso WasOpened(BaseName & "-Chg02.pdf"))
    End Sub

    <Test>
    Public Sub IncompleteComplaintIsRefusedWithEveryMissingField()
        Dim form As frmComplaint = StartMainForm()
        ' 400 days ago is more than a year back, so the charge date is reported as missing.
        form.dtChargeDate.Value = Today.AddDays(-400)
        form.rdoBondAmount.Checked = True
        form.rdoCourtDate.Checked = True
        form.cboCourtTime.SelectedIndex = -1
        form.cboCourtTime.Text = ""
        form.chkArrestOccurred.Checked = True
        ' Checking rdoCoDefYes raises a prompt, and this reply is queued before it; the later
        ' reply answers the Missing Input message.
        Ui.Answer(Ui.Reply(DialogResult.OK))
        form.rdoCoDefYes.Checked = True
        Ui.Answer(Ui.Reply(DialogResult.OK))

        form.btnPreview.PerformClick()

        Dim message As String = Ui.Seen.Last()
        Assert.That(message, Does.StartWith("Missing Input: Required fields missing"))
        For Each missing In {"Report Number is missing", "Defendant Name is incomplete", "Complainant Name is missing",
                             "Charge Date missing or more than 1 year ago", "no amount entered", "no Co-Defendant names entered",
                             "not selected a future date", "not selected a Court Time", "Officer name blank", "Badge # blank",
                             "requires at least one Charge"}
            Assert.That(message, Does.Contain(missing))
        Next
        ' A fresh form is not reported for its agency, so the default agency selection counts as
        ' chosen.
        Assert.That(message, Does.Not.Contain("Agency not selected"))
        Assert.That(Directory.GetFiles(PdfFolder), [Is].Empty)
    End Sub

    <Test>
    Public Sub CourtDateMustBeInTheFutureAndAnyCourtTimeTextWillDo()
        Dim form As frmComplaint = StartComplaint("720-5/19-1(a)")
        form.rdoCourtDate.Checked = True
        ' Tomorrow counts as a future date, and court time text typed with no list item selected
        ' is accepted.
        form.dtCourtDate.Value = Today.AddDays(1)
        form.cboCourtTime.SelectedIndex = -1
        form.cboCourtTime.Text = "8:15 AM"
        ' Cancel on the warrant question stops the preview before any PDF is written.
        Ui.Answer(Ui.Reply(DialogResult.Cancel))

        form.btnPreview.PerformClick()

        ' Single shows that no missing-input message came before the warrant question.
        Assert.That(Ui.Seen.Single(), Does.StartWith("Generate Warrant?"))
        Assert.That(Directory.GetFiles(PdfFolder), [Is].Empty)
    End Sub

    <Test>
    Public Sub ComplaintWithOnlyClassBOrCChargesIsRefused()
        ' These two statutes are expected to be below Class A, so the whole complaint is refused.
        Dim form As frmComplaint = StartComplaint("720-5/21-3(a)(2)", "625-5/11-601(b)")
        Ui.Answer(Ui.Reply(DialogResult.OK))

        form.btnPreview.PerformClick()

        Assert.That(Ui.Seen.Single(), Does.StartWith("Invalid Charges: At least one charge of Class A or more severe"))
        Assert.That(Directory.GetFiles(PdfFolder), [Is].Empty)
    End Sub

    <Test>
    Public Sub MoneyAndDatesAreFormattedWithPlaceholdersForNoValue()
        Dim saved As CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The culture is fixed so that number and date separators are predictable; Finally
        ' restores it even when an assertion fails.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Try
            Dim day As New Date(2024, 12, 25, 14, 30, 0)
            ' For example, 1234.5 becomes "1,234.50". Empty or null input gives "0.00".
            Assert.That(FormatValues.FormatMoney(1234.5), [Is].EqualTo("1,234.50"))
            Assert.That(FormatValues.FormatMoney(DBNull.Value), [Is].EqualTo("0.00"))
            Assert.That(FormatValues.FormatMoney(" "), [Is].EqualTo("0.00"))
            Assert.That(FormatValues.FormatDateAsChar(day), [Is].EqualTo("12-25-2024"))
            Assert.That(FormatValues.FormatDateAsChar(""), [Is].EqualTo("00-00-0000"))
            Assert.That(FormatValues.FormatDateAsCharWithSlashes(day), [Is].EqualTo("12/25/2024"))
            Assert.That(FormatValues.FormatDateAsCharWithSlashes(Nothing), [Is].EqualTo("00/00/0000"))
            ' Real dates come out as yyyy-MM-dd, but the no-value placeholder keeps the 00-00-0000
            ' shape.
            Assert.That(FormatValues.FormatDateAsDate("12/25/2024"), [Is].EqualTo("2024-12-25"))
            Assert.That(FormatValues.FormatDateAsDate(DBNull.Value), [Is].EqualTo("00-00-0000"))
            Assert.That(FormatValues.FormatAsDateTime("12/25/2024 2:30 PM"), [Is].EqualTo(day))
            ' Unparsable or missing text gives DateTime.MinValue instead of throwing.
            Assert.That(FormatValues.FormatAsDateTime("not a date"), [Is].EqualTo(DateTime.MinValue))
            Assert.That(FormatValues.FormatAsDateTime(Nothing), [Is].EqualTo(DateTime.MinValue))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = saved
        End Try
    End Sub

    <Test>
    Public Sub TimesBecomeTwentyFourHourWithZeroSeconds()
        Assert.That(FormatValues.FormatTime("2:30 PM"), [Is].EqualTo("14:30:00"))
        Assert.That(FormatValues.FormatTime("14:45"), [Is].EqualTo("14:45:00"))
        Assert.That(FormatValues.FormatTime("09:15 AM"), [Is].EqualTo("09:15:00"))
        ' Text without a colon such as "1430" is not read as a time and falls back to "00:00:00".
        Assert.That(FormatValues.FormatTime("1430"), [Is].EqualTo("00:00:00"))
        Assert.That(FormatValues.FormatTime(""), [Is].EqualTo("00:00:00"))
    End Sub

    <Test>
    Public Sub CaseNumbersAreZeroFilledOrRefused()
        ' The key "True" holds the normalised number: "20ar123" is uppercased and its digits are
        ' padded to six, giving "20AR000123".
        Dim good As Collections.Hashtable = FormatValues.ValidateCaseNumberFormat("20ar123")
        Assert.That(good("True"), [Is].EqualTo("20AR000123"))
        ' Each bad case breaks one part: a missing number, a non-digit year, a non-letter in
        ' either letter position, and a number that is too long.
        For Each bad In {"20AR", "2XAR123", "201R123", "20A1123", "20AR12345678"}
            Dim result As Collections.Hashtable = FormatValues.ValidateCaseNumberFormat(bad)
            Assert.That(result.ContainsKey("True"), [Is].False, bad)
            Assert.That(CStr(result("False")), Does.StartWith("Invalid Case Number entered."), bad)
        Next
    End Sub
End Class
