Imports CriminalComplaint

''' <summary>Jobs 3, 9, 11 and 12: the new/open chooser, saving, reopening a saved complaint, the error file.</summary>
<TestFixture>
Public Class ComplaintFileTests
    Inherits ProgramTestBase

    ''' <summary>
    ''' Saved complaints live in this folder. The chooser lists what is in it and Save writes into
    ''' it, so the tests both seed it and inspect it here.
    ''' </summary>
    Private ReadOnly Property XmlFolder As String
        Get
            Return Path.Combine(Documents, "CriminalComplaint/ReportXML")
        End Get
    End Property

    ''' <summary>A saved complaint as ExportToXML lays it out, only the lines the test reads.</summary>
    Private Sub WriteSaved(ByVal fileName As String, ByVal last As String, ByVal reportNumber As String, ByVal modified As Date)
        ' Only the last name and report number go into the XML. The chooser line still shows "DOE,
        ' JOHN" and the date from the name, so the test shows that the listed date and first name
        ' are read from the file name.
        Dim file As String = Path.Combine(XmlFolder, fileName)
        IO.File.WriteAllText(file, "<?xml version=""1.0"" ?>" & vbCrLf & "<CriminalComplaint>" & vbCrLf &
            vbTab & "<DefLastName>" & last & "</DefLastName>" & vbCrLf &
            vbTab & "<ReportNumber>" & reportNumber & "</ReportNumber>" & vbCrLf & "</CriminalComplaint>" & vbCrLf)
        ' The write time is set on purpose, because the chooser orders by it and not by the date
        ' in the name. DOE (now), POE (now minus 1 day) and ROE (now minus 2 days) list as DOE,
        ' POE, ROE. The name dates would give ROE, DOE, POE.
        IO.File.SetLastWriteTime(file, modified)
    End Sub

    ''' <summary>A step that opens the complaint at the given row of the chooser's list.</summary>
    Private Shared Function OpenRow(ByVal row As Integer, Optional ByVal listed As List(Of String) = Nothing) As Action(Of Form)
        ' The returned step keeps row and listed and runs later, when the chooser dialog is up.
        Return Sub(d)
                   Dim chooser As frmChooseNewOpen = CType(d, frmChooseNewOpen)
                   chooser.rdoOpenExisting.Checked = True
                   ' The list is copied before any row is selected, so the caller can check the
                   ' full order and text of the entries.
                   If listed IsNot Nothing Then listed.AddRange(chooser.lstPreviousComplaints.Items.Cast(Of String)())
                   ' The row counts in the order shown, so 0 is the most recently written
                   ' complaint.
                   chooser.lstPreviousComplaints.SelectedIndex = row
                   chooser.btnOK.PerformClick()
               End Sub
    End Function

    ''' <summary>A step that chooses Create New in the chooser.</summary>
    Private Shared ReadOnly CreateNew As Action(Of Form) = Sub(d)
                                                               ' The radio button must be set before OK, because OK
                                                               ' acts on whichever choice is checked.
                                                               CType(d, frmChooseNewOpen).rdoCreateNew.Checked = True
                                                               CType(d, frmChooseNewOpen).btnOK.PerformClick()
                                                           End Sub

    <Test>
    Public Sub ChooserListsSavedComplaintsNewestFirstAndOpensTheChosenOne()
        ' The setup and statute serving come first, because showing frmComplaint opens the chooser
        ' straight away.
        CompleteFirstRunSetup()
        ServeStatutes(Path.Combine(ShippedData, "Statutes.xml"))
        WriteSaved("2026-01-15_DOE_JOHN_ABCD-26-000123.xml", "DOE", "ABCD-26-000123", Now)
        ' ROE has no report number, so its name has one part fewer and its list line has an empty
        ' middle field: "02/01/2026 -  - ROE, JANE".
        WriteSaved("2026-02-01_ROE_JANE.xml", "ROE", "", Now.AddDays(-2))
        WriteSaved("2025-12-24_POE_EDGAR_WXYZ-25-000001.xml", "POE", "WXYZ-25-000001", Now.AddDays(-1))
        ' A non-XML file in the folder must not be listed; the expected list has only three
        ' entries.
        File.WriteAllText(Path.Combine(XmlFolder, "notes.txt"), "not a complaint")
        Dim listed As New List(Of String)
        ' The step is queued before Show, since the chooser appears while the form is being shown.
        Ui.Answer(OpenRow(0, listed))

        Dim form As New frmComplaint
        form.Show()

        ' Each line is the MM/dd/yyyy date from the name, then the report number, then "LAST,
        ' FIRST", ordered by write time.
        Assert.That(listed, [Is].EqualTo({"01/15/2026 - ABCD-26-000123 - DOE, JOHN",
                                          "12/24/2025 - WXYZ-25-000001 - POE, EDGAR",
                                          "02/01/2026 -  - ROE, JANE"}))
        Assert.That(form.txtDefLast.Text, [Is].EqualTo("DOE"))
        Assert.That(form.txtReportNumber.Text, [Is].EqualTo("ABCD-26-000123"))

        ' The main form's Open Existing button opens the same chooser, with Open Existing chosen.
        ' OK with nothing picked is refused, and the main form stays hidden.
        Dim shownWithoutChoice As Boolean = True
        ' OK with no row picked raises the "Please select..." message inside this step. The
        ' Ui.Reply(OK) queued after the step answers that message, and then the step goes on to
        ' open row 1 (POE).
        Ui.Answer(Sub(d)
                      CType(d, frmChooseNewOpen).btnOK.PerformClick()
                      shownWithoutChoice = form.Visible
                      OpenRow(1)(d)
                  End Sub, Ui.Reply(DialogResult.OK))
        ' During the chooser the main form is hidden, which shownWithoutChoice records. It comes
        ' back once a complaint is opened.
        form.btnOpenExisting.PerformClick()
        Assert.That(Ui.Seen, Has.Some.StartsWith("Please select..."))
        Assert.That(shownWithoutChoice, [Is].False)
        Assert.That(form.Visible, [Is].True)
        Assert.That(form.txtDefLast.Text, [Is].EqualTo("POE"))

        ' Create New there empties the form.
        Ui.Answer(CreateNew)
        form.btnOpenExisting.PerformClick()
        ' Trimming spaces and hyphens lets a report number box that holds only those characters
        ' count as empty.
        Assert.That(form.txtDefLast.Text & form.txtReportNumber.Text.Trim(" "c, "-"c), [Is].Empty)

        ' Without the data folder the chooser warns once.
        Directory.Delete(XmlFolder, True)
        ' The missing-folder warning comes before the chooser, so its reply is queued first. A
        ' count of exactly 1 shows the warning is not repeated.
        Ui.Answer(Ui.Reply(DialogResult.OK), Sub(d) CType(d, frmChooseNewOpen).btnCancel.PerformClick())
        form.btnOpenExisting.PerformClick()
        Assert.That(Ui.Seen.Where(Function(t) t.StartsWith("XML Directory Missing")).Count(), [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub CancellingTheStartUpChooserAsksAndOnlyYesEndsTheProgram()
        CompleteFirstRunSetup()
        ServeStatutes(Path.Combine(ShippedData, "Statutes.xml"))
        ' The same Cancel step is used twice: once answered No, then again after the chooser is
        ' still up, answered Yes.
        Dim cancel As Action(Of Form) = Sub(d) CType(d, frmChooseNewOpen).btnCancel.PerformClick()
        Dim chooserStillOpen As Boolean
        Ui.Answer(cancel, Ui.Reply(DialogResult.No),
                  Sub(d)
                      ' This third step only meets frmChooseNewOpen if answering No left the
                      ' chooser open.
                      chooserStillOpen = TypeOf d Is frmChooseNewOpen
                      cancel(d)
                  End Sub, Ui.Reply(DialogResult.Yes))

        Dim form As New frmComplaint
        form.Show()

        Assert.That(Ui.Seen(1), [Is].EqualTo("Cancel: Are you sure you want to cancel and exit this application?"))
        Assert.That(chooserStillOpen, [Is].True, "answering No must leave the chooser open")
        ' Yes sets the global exit flag, and the main form is never made visible.
        Assert.That(mdlMain.gUserWantsToExit, [Is].True)
        Assert.That(form.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub SaveNeedsAReportNumberThenWritesTheXmlAndDoesTheChosenTask()
        Dim form As frmComplaint = StartMainForm()
        form.txtDefLast.Text = "DOE"
        form.txtDefFirst.Text = "JOHN"
        ' "ABCD-26" is an incomplete report number, so Save refuses it and writes nothing.
        form.txtReportNumber.Text = "ABCD-26"
        Ui.Answer(Ui.Reply(DialogResult.OK))
        form.btnSave.PerformClick()
        Assert.That(Ui.Seen.Last(), Does.StartWith("Report Number Missing: "))
        Assert.That(Directory.GetFiles(XmlFolder), [Is].Empty)

        ' Stay: the file is written and the form keeps its values.
        form.txtReportNumber.Text = "ABCD-26-000123"
        Ui.Answer(Sub(d) CType(d, dlgTaskSelection).btnStay.PerformClick())
        form.btnSave.PerformClick()
        ' The saved name is today's date as yyyy-MM-dd, then _LAST_FIRST_, then the report number,
        ' then .xml.
        Dim saved As String = Path.Combine(XmlFolder, Today.ToString("yyyy-MM-dd") & "_DOE_JOHN_ABCD-26-000123.xml")
        ' Exactly one file exists at this point, named by that pattern.
        Assert.That(Directory.GetFiles(XmlFolder).Select(AddressOf Path.GetFileName), [Is].EqualTo({Path.GetFileName(saved)}))
        Assert.That(File.ReadAllText(saved), Does.Contain("<DefLastName>DOE</DefLastName>"))
        Assert.That(Ui.Seen.Last(), [Is].EqualTo("Complaint Saved"))
        Assert.That(form.txtDefLast.Text, [Is].EqualTo("DOE"))

        ' Open another: the chooser lists the saved complaint and opens it.
        Dim listed As New List(Of String)
        ' Load on the task dialog leads into the chooser, which the second step answers by opening
        ' row 0.
        Ui.Answer(Sub(d) CType(d, dlgTaskSelection).btnLoad.PerformClick(), OpenRow(0, listed))
        form.btnSave.PerformClick()
        ' Single also proves that only the one saved complaint is listed.
        Assert.That(listed.Single(), Does.EndWith(" - ABCD-26-000123 - DOE, JOHN"))
        Assert.That(form.Visible And form.txtDefLast.Text = "DOE", [Is].True)

        ' Open another, then Create New there: the form is emptied.
        Dim fillIn As Action = Sub()
                                   form.txtDefLast.Text = "DOE" : form.txtDefFirst.Text = "JOHN"
                                   form.txtReportNumber.Text = "ABCD-26-000123"
                               End Sub
        ' Report number mask characters are ignored here, as at the Create New check above.
        Dim empty As Func(Of String) = Function() form.txtDefLast.Text & form.txtDefFirst.Text & form.txtReportNumber.Text.Trim(" "c, "-"c)
        Ui.Answer(Sub(d) CType(d, dlgTaskSelection).btnLoad.PerformClick(), CreateNew)
        form.btnSave.PerformClick()
        Assert.That(form.Visible, [Is].True)
        Assert.That(empty(), [Is].Empty)

        ' New complaint: the form is emptied.
        fillIn()
        Ui.Answer(Sub(d) CType(d, dlgTaskSelection).btnClear.PerformClick())
        form.btnSave.PerformClick()
        Assert.That(empty(), [Is].Empty)

        ' Open another, then Cancel there and Yes: the program ends, as at start-up.
        fillIn()
        ' Load, then Cancel in the chooser, then Yes to the exit question disposes the main form
        ' and sets gUserWantsToExit.
        Ui.Answer(Sub(d) CType(d, dlgTaskSelection).btnLoad.PerformClick(),
                  Sub(d) CType(d, frmChooseNewOpen).btnCancel.PerformClick(), Ui.Reply(DialogResult.Yes))
        form.btnSave.PerformClick()
        Assert.That(Ui.Seen.Last(), Does.StartWith("Cancel: Are you sure you want to cancel and exit"))
        Assert.That(form.IsDisposed And mdlMain.gUserWantsToExit, [Is].True)
    End Sub

    ''' <summary>What the form shows: every input control, the charge rows, co-defendants and vehicle.</summary>
    Private Shared Function Shown(ByVal form As frmComplaint) As List(Of String)
        ' The snapshot is built in control-tree order, so two forms can be compared entry by
        ' entry.
        Dim values As New List(Of String)
        ' walk is declared first and assigned after, so the lambda can call itself for nested
        ' containers.
        Dim walk As Action(Of Control) = Nothing
        walk = Sub(parent)
                   For Each c As Control In parent.Controls
                       If TypeOf c Is DateTimePicker Then values.Add(c.Name & "=" & CType(c, DateTimePicker).Value.ToShortDateString())
                       If TypeOf c Is CheckBox Then values.Add(c.Name & "=" & CType(c, CheckBox).Checked)
                       If TypeOf c Is RadioButton Then values.Add(c.Name & "=" & CType(c, RadioButton).Checked)
                       ' TextBoxBase covers both plain and masked text boxes; for combo boxes the
                       ' displayed Text is compared.
                       If TypeOf c Is TextBoxBase OrElse TypeOf c Is ComboBox Then values.Add(c.Name & "=" & c.Text)
                       ' Every control is recursed into, so controls inside group boxes and panels
                       ' are included.
                       walk(c)
                   Next
               End Sub
        walk(form)
        For Each row As DataGridViewRow In form.dgCharges.Rows
            ' Only the first five cells of each charge row are compared.
            values.Add("charge=" & String.Join("|", row.Cells.Cast(Of DataGridViewCell)().Take(5).Select(Function(cell) cell.Value)))
        Next
        ' Narratives are read from the global gCitationData.ChargeList and not from the grid, so
        ' reopening must restore that shared state as well.
        values.AddRange(mdlMain.gCitationData.ChargeList.Select(Function(c) "narrative=" & c.DescriptionOfOffense))
        values.Add("codefendants=" & String.Join("|", form._CoDefendantList))
        With form._VehicleInfo
            values.Add("vehicle=" & String.Join("|", .LicensePlateNumber, .LicensePlateState, .RegistrationYear, .VehicleType, .Make, .VehicleYear, .VIN))
        End With
        Return values
    End Function

    Private Shared Sub AddCharge(ByVal form As frmComplaint, ByVal statuteId As String, ByVal narrative As String)
        ' The statute must be selected before the narrative is set and the charge is added.
        SelectStatute(form, statuteId)
        form.txtOffenseDesc.Text = narrative
        form.btnAddCharge.PerformClick()
    End Sub

    <Test>
    Public Sub ASavedComplaintOpenedAgainShowsEveryFieldItWasSavedWith()
        Dim form As frmComplaint = StartMainForm()
        With form
            .txtReportNumber.Text = "ABCD-26-000777"
            .txtDefLast.Text = "DOE" : .txtDefFirst.Text = "JOHN" : .txtDefMiddle.Text = "Q"
            .cboDefSuffix.SelectedItem = "JR" : .cboDefSex.SelectedItem = "M" : .cboDefRace.SelectedItem = "W"
            .txtDefDOB.Text = "03/07/1985" : .txtDefPhone.Text = "(217) 555-0100"
            .txtDefAddress.Text = "12 MAIN ST" : .txtDefCity.Text = "SPRINGFIELD" : .txtDefState.Text = "IL" : .txtDefZip.Text = "62701"
            .txtDefDLN.Text = "D12345678901" : .txtDefDLNState.Text = "IL"
            .cboAgency.SelectedIndex = 5
            ' The "&" and "<K9>" test that special XML characters survive a save and reload.
            .txtDCNNumber.Text = "DCN-4711" : .txtSAONumber.Text = "SAO-0815" : .txtComplainant.Text = "OFC. SMITH & <K9> REX"
            .dtChargeDate.Value = Today.AddDays(-3)
            .chkArrestOccurred.Checked = True
            .txtOfficerName.Text = "JANE ROE" : .txtBadgeNumber.Text = "B-42"
            .dtArrestDate.Value = Today.AddDays(-2) : .txtArrestTime.Text = "14:30"
            .rdoWarrantlessYes.Checked = True
            .dtSwornDate.Value = Today.AddDays(-1)
            .rdoCourtDate.Checked = True
            .dtCourtDate.Value = Today.AddDays(30) : .cboCourtTime.SelectedItem = "1:30 PM"
            .rdoBondAmount.Checked = True : .txtBond.Text = "5000"
        End With
        ' The co-defendant step is queued before rdoCoDefYes is checked, because checking it opens
        ' frmCoDefendants.
        Ui.Answer(Sub(d)
                      CType(d, frmCoDefendants).txtCoDefendants.Text = "SMITH, JANE" & vbCrLf & "ROE, RICHARD"
                      CType(d, frmCoDefendants).btnAccept.PerformClick()
                  End Sub)
        form.rdoCoDefYes.Checked = True
        ' The vehicle dialog is answered first. The Yes reply then answers the message that
        ' follows its Save.
        Ui.Answer(Sub(d)
                      Dim v As frmVehicleInfo = CType(d, frmVehicleInfo)
                      v.txtLicensePlate.Text = "ABC123" : v.cboPlateState.SelectedItem = "INDIANA"
                      v.cboRegYear.SelectedItem = "2025" : v.cboVehicleType.SelectedItem = "MOTORCYCLE OR BICYCLE"
                      v.cboMake.SelectedItem = "BMW" : v.cboVehYear.SelectedItem = "2019" : v.txtVIN.Text = "1HGCM82633A004352"
                      v.btnSave.PerformClick()
                  End Sub, Ui.Reply(DialogResult.Yes))
        form.btnVehicleInfo.PerformClick()
        AddCharge(form, "720-5/16-1(a)(1)", "took a bicycle of the owner")
        AddCharge(form, "720-5/19-1(a)", "entered the garage at 12 MAIN ST")
        Dim before As List(Of String) = Shown(form)
        Assert.That(before, Has.Member("codefendants=SMITH, JANE|ROE, RICHARD").And.Member("txtDefDLNState=IL"))
        Assert.That(form.dgCharges.Rows.Count, [Is].EqualTo(2))

        Ui.Answer(Sub(d) CType(d, dlgTaskSelection).btnStay.PerformClick())
        form.btnSave.PerformClick()
        ' Disposing the first form makes the reopened form rely only on the saved file and on
        ' state the program reloads.
        form.Dispose()
        Dim saved As New Xml.XmlDocument()
        saved.Load(Directory.GetFiles(XmlFolder).Single())
        ' The parsed value equals the typed text, so the writer escaped the special characters.
        Assert.That(saved.SelectSingleNode("//Complainant").InnerText, [Is].EqualTo("OFC. SMITH & <K9> REX"))

        ' Start the program again and open it through the chooser.
        Ui.Answer(OpenRow(0))
        Dim reopened As New frmComplaint
        reopened.Show()

        ' EqualTo on lists compares order as well as values, so every control, charge,
        ' co-defendant and vehicle field must match.
        Assert.That(Shown(reopened), [Is].EqualTo(before))
    End Sub

    <Test>
    Public Sub UnhandledExceptionIsWrittenToTheErrorFile()
        ' True is the IsTerminating flag, which appears as "Runtime terminating: True" in the
        ' error file.
        Dim args As New UnhandledExceptionEventArgs(New InvalidOperationException("disk on fire"), True)
        ' The handler ends with Application.Exit, which posts a quit message; DoEvents takes it, so
        ' that it does not close the next test's first dialog.
        Dim crash As Action = Sub()
                                  mdlMain.HandleUnhandledException(AppDomain.CurrentDomain, args)
                                  Application.DoEvents()
                              End Sub
        crash()
        Assert.That(File.ReadAllText(Path.Combine(Documents, "CriminalComplaintError.txt")),
                    [Is].EqualTo("Runtime terminating: True" & vbCrLf & vbCrLf & "HandleUnhandledException caught : disk on fire"))

        ' Without the public documents folder it goes to the user's own documents folder.
        Directory.Delete(Documents, True)
        Dim personal As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "CriminalComplaintError.txt")
        ' If a user's own error file already exists, Assume makes the test inconclusive instead of
        ' overwriting it and then deleting it.
        Assume.That(File.Exists(personal), [Is].False)
        Try
            crash()
            Assert.That(File.ReadAllText(personal), Does.EndWith("caught : disk on fire"))
        Finally
            File.Delete(personal)
        End Try
    End Sub
End Class
