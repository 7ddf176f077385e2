Imports System.Reflection
Imports CriminalComplaint
Imports LongFormComplaintLibrary
Imports PelteViaLib

''' <summary>Jobs 4 to 8: data clips, adding charges, the charge grid, co-defendants and vehicle info.</summary>
<TestFixture>
Public Class ChargeTests
    Inherits ProgramTestBase

    ''' <summary>Chooses a statute in the statute box and leaves the box, as a user does.</summary>
    Private Shared Sub PickStatute(ByVal form As frmComplaint, ByVal statuteId As String)
        ' Focus goes to the statute box before dtChargeDate so that the second assignment is a
        ' real departure from the box. Setting only dtChargeDate would leave a box that never had
        ' focus, and the class, case type and Edit Narrative state checked after a pick would then
        ' depend on that departure never happening.
        SelectStatute(form, statuteId)
        form.ActiveControl = form.pnlOffense.Controls("cboStatuteDrop")
        form.ActiveControl = form.dtChargeDate
    End Sub

    ''' <summary>Statute, Edit Narrative, Save there, Add Charge; Ui.Seen then lists only what follows.</summary>
    Private Shared Sub AddCharge(ByVal form As frmComplaint, ByVal statuteId As String)
        PickStatute(form, statuteId)
        ' The save on frmSetNarrative is arranged before the btnEditNarrative click, because that
        ' click is what opens the dialog.
        Ui.Answer(Sub(d) CType(d, frmSetNarrative).btnSave.PerformClick())
        form.btnEditNarrative.PerformClick()
        form.btnAddCharge.PerformClick()
        Ui.Seen.Clear()
    End Sub

    ''' <summary>
    ''' Takes the first five cells in column order: charge number, statute, description, class and
    ''' case type. Columns 5 and 6 are left out; the tests click them as the review and delete
    ''' icons.
    ''' </summary>
    Private Shared Function Cells(ByVal row As DataGridViewRow) As Object()
        Return Enumerable.Range(0, 5).Select(Function(i) row.Cells(i).Value).ToArray()
    End Function

    ''' <summary>
    ''' Column 1 holds the statute ID, so comparing these arrays checks the row order without
    ''' depending on charge numbers.
    ''' </summary>
    Private Shared Function GridStatutes(ByVal grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    ''' <summary>Raises a grid event as a mouse action would, through the grid's protected On... method.</summary>
    Private Shared Sub Raise(ByVal grid As DataGridView, ByVal method As String, ByVal e As EventArgs)
        ' OnCellMouseDown, OnCellMouseUp and OnCellClick are protected on DataGridView, so they
        ' are reached by reflection with NonPublic and Instance. A misspelt name makes GetMethod
        ' return Nothing, and the Invoke call then fails.
        GetType(DataGridView).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {e})
    End Sub

    ''' <summary>Runs a form's grid handler itself, for a header cell (row -1), which Mono's grid does not pass on.</summary>
    Private Shared Sub OnHeader(ByVal form As Form, ByVal handler As String, ByVal e As EventArgs)
        ' The sender is passed as Nothing, so this suits only handlers that do not read their
        ' sender.
        form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {Nothing, e})
    End Sub

    Private Shared Sub Drag(ByVal review As frmChargeReview, ByVal fromRow As Integer, ByVal toRow As Integer)
        ' Left button, one click, at point 0,0 and no wheel delta, for both ends of the drag.
        Dim mouse As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
        ' Both ends use column 1; only the row index differs between the press and the release.
        Raise(review.dgCharges, "OnCellMouseDown", New DataGridViewCellMouseEventArgs(1, fromRow, 0, 0, mouse))
        Dim up As New DataGridViewCellMouseEventArgs(1, toRow, 0, 0, mouse)
        ' A negative toRow stands for the header row, which must go through OnHeader instead of
        ' the grid.
        If toRow < 0 Then OnHeader(review, "dgCharges_CellMouseUp", up) Else Raise(review.dgCharges, "OnCellMouseUp", up)
    End Sub

    <Test>
    Public Sub DataClipFillsDefendantFields()
        Dim form As frmComplaint = StartMainForm()
        ' Picks list item number clip in frmDataClips and presses Insert; the btnDataClip click is
        ' what brings that dialog up.
        Dim insert As Action(Of Integer) =
            Sub(clip)
                Ui.Answer(Sub(d)
                              CType(d, frmDataClips).lstDataClips.Items(clip).Selected = True
                              CType(d, frmDataClips).btnInsert.PerformClick()
                          End Sub)
                form.btnDataClip.PerformClick()
            End Sub

        insert(1) ' MARY TESTPERSON: no middle name, so the initial; born in 95
        ' The sex box holds the single letter F, and the date comes back in MM/dd/yyyy form.
        Assert.That({form.txtDefMiddle.Text, form.txtDefDOB.Text, form.cboDefSex.SelectedItem}, [Is].EqualTo({"K", "11/03/1995", "F"}))
        insert(2) ' CARLOS JAVIER EXAMPLE, born in 01
        Assert.That({form.txtDefFirst.Text, form.txtDefMiddle.Text, form.txtDefLast.Text, form.txtDefDOB.Text, form.cboDefSex.SelectedItem},
                    [Is].EqualTo({"CARLOS", "JAVIER", "EXAMPLE", "07/29/2001", "M"}))
        ' Every address and licence field comes from the same clip. The licence state, WI, can
        ' differ from the address state, IL.
        Assert.That({form.txtDefAddress.Text, form.txtDefCity.Text, form.txtDefState.Text, form.txtDefZip.Text, form.txtDefDLN.Text, form.txtDefDLNState.Text},
                    [Is].EqualTo({"9800 W STATE RD 120", "LAKEMOOR", "IL", "60051", "E251-3420-1210", "WI"}))
    End Sub

    <Test>
    Public Sub AddingAChargeTakesStatuteAndNarrativeIntoTheGrid()
        Dim form As frmComplaint = StartMainForm()
        ' The class and case type are filled from the statute pick alone, before any narrative
        ' exists.
        PickStatute(form, "720-5/12-3(a)(1)")
        Assert.That({form.lblClass.Text, form.lblCaseType.Text}, [Is].EqualTo({"A", "CM"}))
        Assert.That(form.btnEditNarrative.Enabled, [Is].True)

        ' The two texts are copied out inside the dialog action, so they can still be checked
        ' after frmSetNarrative has closed.
        Dim asterisks As String = Nothing, notes As String = Nothing
        Ui.Answer(Sub(d)
                      asterisks = CType(d, frmSetNarrative).txtAsterisks.Text
                      notes = CType(d, frmSetNarrative).txtNotes.Text
                      CType(d, frmSetNarrative).btnSave.PerformClick()
                  End Sub)
        form.btnEditNarrative.PerformClick()
        Assert.That(asterisks, Does.Contain("Name of the victim").And.Contain("closed fist"))
        Assert.That(notes, Does.Contain("Domestic battery is 720-5/12-3.2"))
        Assert.That(form.txtOffenseDesc.Text, Does.StartWith("knowingly without legal justification caused bodily harm"))

        ' After Add, the first row gets charge number 1 and the narrative moves into ChargeList.
        ' The input is emptied and btnAddCharge stays disabled until another statute is picked.
        form.btnAddCharge.PerformClick()
        Assert.That(Cells(form.dgCharges.Rows(0)), [Is].EqualTo({1, "720-5/12-3(a)(1)", "BATTERY - BODILY HARM", "A", "CM"}))
        Assert.That(gCitationData.ChargeList.Single().DescriptionOfOffense, Does.StartWith("knowingly without legal justification"))
        Assert.That({form.txtOffenseDesc.Text, form.lblClass.Text}, [Is].EqualTo({"", ""}))
        Assert.That(form.btnAddCharge.Enabled, [Is].False)

        ' A charge date over a year old is refused, and the input stays to be corrected.
        PickStatute(form, "720-5/19-1(a)")
        Ui.Answer(Sub(d) CType(d, frmSetNarrative).btnSave.PerformClick(), Ui.Reply(DialogResult.OK))
        form.btnEditNarrative.PerformClick()
        ' 400 days back is past one year. The message that follows is titled "Missing Input", not
        ' a date-specific title.
        form.dtChargeDate.Value = Today.AddDays(-400)
        form.btnAddCharge.PerformClick()
        Assert.That(Ui.Seen.Last(), Does.StartWith("Missing Input"))
        Assert.That(form.dgCharges.Rows.Count, [Is].EqualTo(1))
        Assert.That(form.txtOffenseDesc.Text, Does.StartWith("without authority knowingly entered"))
        ' Burglary shows case type CF, and the refused input still shows it, so nothing was reset.
        Assert.That(form.lblCaseType.Text, [Is].EqualTo("CF"))
    End Sub

    <Test>
    Public Sub CustomStatuteTakesItsFieldsFromSixPromptsAndSortsBySeverity()
        Dim form As frmComplaint = StartMainForm()
        ' An ordinary charge goes in first so that the later severity sort has a row to move.
        AddCharge(form, "720-5/21-3(a)(2)")
        PickStatute(form, "[CUSTOM]")
        ' Mono's InputBox is a plain form with one text box and OK as its accept button.
        Dim typed As Func(Of String, Action(Of Form)) =
            Function(text) Sub(f)
                               ' Single throws if the prompt form holds anything other than
                               ' exactly one TextBox.
                               f.Controls.OfType(Of TextBox)().Single().Text = text
                               CType(f.AcceptButton, Button).PerformClick()
                           End Sub
        ' The fourth and fifth answers, CM and A, come back as the case type and class in the grid
        ' row checked below. Only the first two prompt titles are asserted.
        Ui.Answer(typed("720-5/12-3.2"), typed("DOMESTIC BATTERY"), typed("SOO"), typed("CM"), typed("A"), typed("Y"),
                  Sub(d)
                      CType(d, frmSetNarrative).txtNarrative.Text = "struck a family member"
                      CType(d, frmSetNarrative).btnSave.PerformClick()
                  End Sub)
        form.btnEditNarrative.PerformClick()
        Assert.That(Ui.Seen.Take(2), [Is].EqualTo({"Custom Statute", "Custom Statute Description"}))
        form.btnAddCharge.PerformClick()

        ' The class A custom charge goes before the class B charge added first.
        Assert.That(Cells(form.dgCharges.Rows(0)), [Is].EqualTo({1, "720-5/12-3.2", "DOMESTIC BATTERY", "A", "CM"}))
        ' Only the statute of the second row is checked; its charge number is left unasserted.
        Assert.That(Cells(form.dgCharges.Rows(1))(1), [Is].EqualTo("720-5/21-3(a)(2)"))
        ' ChargeList(0) is the custom charge, so the list keeps the same sorted order as the grid.
        Assert.That(gCitationData.ChargeList(0).DescriptionOfOffense, Does.StartWith("struck a family member"))
    End Sub

    <Test>
    Public Sub ClearEmptiesTheChargeInput()
        Dim form As frmComplaint = StartMainForm()
        PickStatute(form, "720-5/19-1(a)")
        Ui.Answer(Sub(d) CType(d, frmSetNarrative).btnSave.PerformClick())
        form.btnEditNarrative.PerformClick()
        form.btnClearChargeInput.PerformClick()
        ' Clearing drops the statute selection to Nothing rather than to an empty item.
        Assert.That(CType(form.pnlOffense.Controls("cboStatuteDrop"), QueryComboBox).QueryBoxSelectedItem, [Is].Null)
        Assert.That({form.lblClass.Text, form.lblCaseType.Text, form.txtOffenseDesc.Text}, [Is].EqualTo({"", "", ""}))
        Assert.That({form.btnEditNarrative.Enabled, form.btnAddCharge.Enabled, form.btnClearChargeInput.Enabled}, [Is].EqualTo({False, False, False}))
    End Sub

    <Test>
    Public Sub ChargesSortBySeverityWithUnknownClassesLastOrElseByChargeNumber()
        Dim classes As String() = {"M", "X", "1", "2", "3", "4", "A", "B", "C", "P", "U", "Z", "O", "Q"}
        ' Reversing before numbering gives Q order number 1 and M order number 14. Charge numbers
        ' therefore run opposite to the expected class order, and the first assertion can pass
        ' only through the class comparison.
        Dim charges As List(Of ChargeFields) = classes.Reverse().Select(Function(c, i) New ChargeFields With {.ChargeClass = c, .ChargeOrderNum = i + 1}).ToList()
        ' gSortChargesBySeverity is a shared global, so this test sets it before each sort and
        ' leaves it False at the end.
        gSortChargesBySeverity = True
        charges.Sort()
        Assert.That(charges.Select(Function(c) c.ChargeClass), [Is].EqualTo(classes))
        gSortChargesBySeverity = False
        charges.Sort()
        ' With the flag off, the same objects sort back to 1 through 14, so the order number alone
        ' decides.
        Assert.That(charges.Select(Function(c) c.ChargeOrderNum), [Is].EqualTo(Enumerable.Range(1, 14)))
    End Sub

    <Test>
    Public Sub StatuteIdSplitsIntoChapterActAndSection()
        Dim parts As Func(Of String, String()) =
            Function(id)
                Dim c As New ChargeFields With {.StatuteID = id}
                Return {c.StatuteChapter, c.StatuteAct, c.StatuteSection}
            End Function
        ' Each case shows how the ID splits. "720-5/12-3" splits at the first dash and at the
        ' slash. "15-4-2", which has no slash, splits at each dash. "720-5" yields an empty
        ' section. "[CUSTOM]" gives Nothing for the chapter and section but an empty act.
        Assert.That(parts("720-5/12-3"), [Is].EqualTo({"720", "5", "12-3"}))
        Assert.That(parts("625-5/3-707"), [Is].EqualTo({"625", "5", "3-707"}))
        Assert.That(parts("15-4-2"), [Is].EqualTo({"15", "4", "2"}))
        Assert.That(parts("720-5"), [Is].EqualTo({"720", "5", ""})) ' no section after the act
        Assert.That(parts("[CUSTOM]"), [Is].EqualTo({Nothing, "", Nothing}))
    End Sub

    <Test>
    Public Sub ChargeReviewMovesEditsDeletesAndSaves()
        Dim form As frmComplaint = StartMainForm()
        AddCharge(form, "720-5/19-1(a)")
        AddCharge(form, "720-5/12-3(a)(1)")
        ' Before review the rows are burglary, battery and speeding, in that order.
        AddCharge(form, "625-5/11-601(b)") ' rows: burglary class 2, battery class A, speeding (TR) class B

        Dim reviewRows As String() = Nothing
        Ui.Answer(Sub(d)
                      Dim review As frmChargeReview = CType(d, frmChargeReview)
                      ' The three drags are checked through the titles at the assertion below. The
                      ' header drop shows nothing, the move of row 2 to the top gives "Invalid
                      ' Selection", and the move of row 1 to the top gives the order message.
                      Drag(review, 1, -1) ' a drop on the column header moves nothing
                      Drag(review, 2, 0) ' a traffic charge may not go first
                      Drag(review, 1, 0)
                      reviewRows = GridStatutes(review.dgCharges)
                      review.txtOffenseDesc.Text = "struck the victim" ' the charge whose icon was clicked
                      review.dgCharges.ClearSelection()
                      ' After the move, row 2 is the speeding charge, so that is the one deleted.
                      review.dgCharges.Rows(2).Selected = True
                      review.btnDelete.PerformClick()
                      review.btnSave.PerformClick()
                  End Sub, Ui.Reply(DialogResult.OK), Ui.Reply(DialogResult.Yes), Ui.Reply(DialogResult.Yes), Ui.Reply(DialogResult.Yes))
        ' The click is on column 5 of row 1, the battery row, which is why the narrative edit
        ' lands on battery. Battery then sits at ChargeList(0) after the reorder.
        Raise(form.dgCharges, "OnCellClick", New DataGridViewCellEventArgs(5, 1))

        ' Splitting at ':' keeps only the title part of strings shaped like "Delete Charge?: Are
        ' you sure…". Skip(1) passes over the first entry.
        Assert.That(Ui.Seen.Skip(1).Select(Function(s) s.Split(":"c)(0)), [Is].EqualTo({"Invalid Selection", "Charge Charge Order", "Delete Charge?", "Save Changes"}))
        Assert.That(reviewRows, [Is].EqualTo({"720-5/12-3(a)(1)", "720-5/19-1(a)", "625-5/11-601(b)"}))
        ' The main grid takes the review's order after Save, minus the deleted speeding charge.
        Assert.That(GridStatutes(form.dgCharges), [Is].EqualTo({"720-5/12-3(a)(1)", "720-5/19-1(a)"}))
        Assert.That(gCitationData.ChargeList(0).DescriptionOfOffense, [Is].EqualTo("struck the victim"))

        ' After the middle charge is deleted, the two left are numbered 1 and 2 and a drag swaps them.
        AddCharge(form, "720-5/16-1(a)(1)")
        ' The rows are captured after the sort, so the expected order below follows whatever
        ' places the sort gave the three charges.
        Dim rows As String() = GridStatutes(form.dgCharges)
        Ui.Answer(Sub(d)
                      Dim review As frmChargeReview = CType(d, frmChargeReview)
                      review.dgCharges.ClearSelection()
                      review.dgCharges.Rows(1).Selected = True
                      review.btnDelete.PerformClick()
                      Drag(review, 0, 1)
                      review.btnSave.PerformClick()
                  End Sub, Ui.Reply(DialogResult.Yes), Ui.Reply(DialogResult.Yes), Ui.Reply(DialogResult.Yes))
        Raise(form.dgCharges, "OnCellClick", New DataGridViewCellEventArgs(5, 0))
        Assert.That(GridStatutes(form.dgCharges), [Is].EqualTo({rows(2), rows(0)}))
        ' Delete and drag together leave the list renumbered 1 and 2 with no gap.
        Assert.That(gCitationData.ChargeList.Select(Function(c) c.ChargeOrderNum), [Is].EqualTo({1, 2}))
    End Sub

    <Test>
    Public Sub ChargeReviewCancelKeepsChargesAndDeleteIconRemovesOne()
        Dim form As frmComplaint = StartMainForm()
        AddCharge(form, "720-5/19-1(a)")
        AddCharge(form, "720-5/12-3(a)(1)")
        Ui.Answer(Sub(d)
                      CType(d, frmChargeReview).btnDelete.PerformClick() ' the charge whose icon was clicked
                      CType(d, frmChargeReview).btnCancel.PerformClick()
                  End Sub, Ui.Reply(DialogResult.Yes))
        ' Cancel after a delete inside the review leaves both the grid and ChargeList untouched.
        ' Deletions there take effect only through Save.
        Raise(form.dgCharges, "OnCellClick", New DataGridViewCellEventArgs(5, 0))
        Assert.That(Ui.Seen(1), Does.StartWith("Delete Charge?: Are you sure you want to delete charge #1?"))
        Assert.That(GridStatutes(form.dgCharges), [Is].EqualTo({"720-5/19-1(a)", "720-5/12-3(a)(1)"}))
        Assert.That(gCitationData.ChargeList.Count, [Is].EqualTo(2))

        OnHeader(form, "dgCharges_CellClick", New DataGridViewCellEventArgs(6, -1)) ' the header cell deletes nothing
        Ui.Answer(Ui.Reply(DialogResult.Yes))
        ' Column 6 is the delete icon in the main grid. Its question names both the charge number
        ' and the statute.
        Raise(form.dgCharges, "OnCellClick", New DataGridViewCellEventArgs(6, 0))
        Assert.That(Ui.Seen.Last(), Does.StartWith("Are you sure?: Are you sure you want to delete charge #1 (720-5/19-1(a))?"))
        Assert.That(GridStatutes(form.dgCharges), [Is].EqualTo({"720-5/12-3(a)(1)"}))
        Assert.That(gCitationData.ChargeList.Single().StatuteID, [Is].EqualTo("720-5/12-3(a)(1)"))
        ' The charge that was number 2 becomes number 1 in both the grid cell and ChargeList.
        Assert.That({form.dgCharges.Rows(0).Cells(0).Value, gCitationData.ChargeList.Single().ChargeOrderNum}, [Is].EqualTo({1, 1}))
    End Sub

    <Test>
    Public Sub CoDefendantNamesAreKeptAndSaved()
        Dim form As frmComplaint = StartMainForm()
        Ui.Answer(Sub(d)
                      ' As typed here: Enter in a text box gives Environment.NewLine.
                      CType(d, frmCoDefendants).txtCoDefendants.Text = "JANE DOE" & Environment.NewLine & "JIM ROE"
                      CType(d, frmCoDefendants).btnAccept.PerformClick()
                  End Sub)
        ' Checking Yes opens frmCoDefendants, and each typed line becomes one entry of
        ' _CoDefendantList.
        form.rdoCoDefYes.Checked = True
        Assert.That(form._CoDefendantList, [Is].EqualTo({"JANE DOE", "JIM ROE"}))
        ' Opened again, the names come back one per line and are accepted as they are.
        form.rdoCoDefNo.Checked = True
        Ui.Answer(Sub(d) CType(d, frmCoDefendants).btnAccept.PerformClick())
        form.rdoCoDefYes.Checked = True
        Assert.That(form._CoDefendantList, [Is].EqualTo({"JANE DOE", "JIM ROE"}))

        ' This report number matches the pattern 'AAAA-##-######' shown in the txtReportNumber
        ' tooltip.
        form.txtReportNumber.Text = "ABCD-12-345678"
        ' btnStay on the task dialog keeps the form open after saving.
        Ui.Answer(Sub(d) CType(d, dlgTaskSelection).btnStay.PerformClick())
        form.btnSave.PerformClick()
        ' Single fails unless the ReportXML folder holds exactly one file.
        Dim xml As String = File.ReadAllText(Directory.GetFiles(Path.Combine(Documents, "CriminalComplaint/ReportXML")).Single())
        ' The names are joined with "; " inside CoDefendantList, and the flag is written as True.
        Assert.That(xml, Does.Contain("<CoDefendants>True</CoDefendants>").And.Contain("<CoDefendantList>JANE DOE; JIM ROE</CoDefendantList>"))
    End Sub

    <Test>
    Public Sub CancellingCoDefendantsSetsNo()
        Dim form As frmComplaint = StartMainForm()
        Ui.Answer(Sub(d) CType(d, frmCoDefendants).btnCancel.PerformClick())
        form.rdoCoDefYes.Checked = True
        Assert.That({form.rdoCoDefYes.Checked, form.rdoCoDefNo.Checked}, [Is].EqualTo({False, True}))
    End Sub

    <Test>
    Public Sub VehicleStatuteNeedsVehicleInfoWhichIsSavedAndRemoved()
        Dim form As frmComplaint = StartMainForm()
        ' The report number, defendant name and complainant are filled so that the preview can get
        ' as far as the vehicle check.
        form.txtReportNumber.Text = "ABCD-12-345678"
        form.txtDefFirst.Text = "JOHN"
        form.txtDefLast.Text = "SAMPLE"
        form.txtComplainant.Text = "OFFICER ONE"
        AddCharge(form, "625-5/3-707")
        ' The image reference is kept so that later assertions can compare identity, not pixels.
        Dim emptyIcon As Image = form.btnVehicleInfo.Image
        Ui.Answer(Ui.Reply(DialogResult.OK),
                  Sub(d)
                      Dim v As frmVehicleInfo = CType(d, frmVehicleInfo)
                      v.txtLicensePlate.Text = "AB 1234"
                      v.cboRegYear.SelectedItem = "2024"
                      v.cboVehYear.SelectedItem = "2015"
                      v.txtVIN.Text = "1FAFP40634F172825"
                      v.btnSave.PerformClick()
                  End Sub, Ui.Reply(DialogResult.Yes))
        form.btnPreview.PerformClick()

        ' The three titles come in order: the missing-info notice, the vehicle form, and the
        ' confirmation after its Save.
        Assert.That(Ui.Seen.Select(Function(s) s.Split(":"c)(0)), [Is].EqualTo({"Vehicle Info Missing", "Vehicle Info - Criminal Complaint", "Confirm Vehicle Info"}))
        Dim v2 As VehicleFields = form._VehicleInfo
        ' LicensePlateState and VehicleType were never set, yet they come back as ILLINOIS and
        ' PASSENGER CAR. Make stays an empty string, not Nothing.
        Assert.That({v2.LicensePlateNumber, v2.LicensePlateState, v2.VehicleType, v2.Make, v2.VIN},
                    [Is].EqualTo({"AB 1234", "ILLINOIS", "PASSENGER CAR", "", "1FAFP40634F172825"}))
        ' The years picked as strings in the combo boxes are stored as integers.
        Assert.That({v2.RegistrationYear, v2.VehicleYear}, [Is].EqualTo({2024, 2015}))

        ' Make is the one vehicle field that may stay empty: the output goes ahead, and the XML is
        ' written whole with an empty make.
        Ui.Answer(Ui.Reply(DialogResult.No), Ui.Reply(DialogResult.OK), Sub(d) CType(d, dlgTaskSelection).btnStay.PerformClick())
        form.btnPreview.PerformClick()
        Assert.That(Ui.Seen.Last(), [Is].EqualTo("Report Generated"))
        ' The file name joins the date as yyyy-MM-dd, the last name, the first name and the report
        ' number. {0} takes PDF or XML to pick the folder.
        Dim baseName As String = Path.Combine(Documents, "CriminalComplaint/Report{0}/" & Today.ToString("yyyy-MM-dd") & "_SAMPLE_JOHN_ABCD-12-345678")
        ' Each charge gets its own PDF; -Chg01 is the first charge.
        Assert.That(File.Exists(String.Format(baseName, "PDF") & "-Chg01.pdf"))
        Assert.That(File.ReadAllText(String.Format(baseName, "XML") & ".xml"), Does.Contain("<VehMake></VehMake>").And.Contain("</CriminalComplaint>"))
        ' Both icons are the same blank placeholder, so only the change of image shows.
        Dim savedIcon As Image = form.btnVehicleInfo.Image
        Assert.That(savedIcon, [Is].Not.SameAs(emptyIcon))

        ' A type that is not in the list, as a complaint saved with one opens, shows none and saves.
        form._VehicleInfo.VehicleType = "SUV"
        Ui.Answer(Sub(d) CType(d, frmVehicleInfo).btnSave.PerformClick(), Ui.Reply(DialogResult.Yes))
        form.btnVehicleInfo.PerformClick()
        Assert.That(form._VehicleInfo.VehicleType, [Is].Empty)

        ' Cancel on frmVehicleInfo asks whether to remove the vehicle. Yes sets _VehicleInfo to
        ' Nothing, so the btnVehicleInfo tooltip falls back to its "Enter Make/Model/Year/VIN"
        ' text.
        Ui.Answer(Sub(d) CType(d, frmVehicleInfo).btnCancel.PerformClick(), Ui.Reply(DialogResult.Yes))
        form.btnVehicleInfo.PerformClick()
        Assert.That(Ui.Seen.Last(), Does.StartWith("Remove Vehicle from Complaint?"))
        Assert.That(form._VehicleInfo, [Is].Null)
        Assert.That(form.btnVehicleInfo.Image, [Is].Not.SameAs(savedIcon))
    End Sub
End Class
