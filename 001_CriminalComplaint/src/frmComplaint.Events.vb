Imports PelteViaLib
Imports PelteViaLib.GenericUtilityMdl
Imports PelteViaLib.QueryComboBoxUtilityMdl
Imports LongFormComplaintLibrary
Imports LongFormComplaintLibrary.clsCaseDataHandlingMdl
Imports PelteViaLib.clsGenericDataHandlingMdl

Partial Public Class frmComplaint
    Inherits System.Windows.Forms.Form

#Region "Methods"

    ''' <summary>
    ''' Returns inputs, the co-defendant list, vehicle data, the charge grid and gCitationData to a
    ''' new-complaint state. Setting the radio buttons here runs their CheckedChanged handlers,
    ''' which also enable or disable the bond and court inputs.
    ''' </summary>
    Private Sub ResetForm()
        With Me

            'Reset input fields for a new complaint
            .cboDefSuffix.SelectedItem = ""
            .txtComplainant.Text = ""
            .txtDefLast.Text = ""
            .txtDefMiddle.Text = ""
            .txtDefFirst.Text = ""
            .cboDefSuffix.Text = ""
            .cboDefSex.SelectedValue = ""
            .cboDefRace.SelectedValue = ""
            .txtOfficerName.Text = ""
            .txtBadgeNumber.Text = ""
            .txtComplainant.Text = ""
            .dtArrestDate.Value = Today
            .txtArrestTime.Text = ""
            .txtBond.Text = ""
            .rdoBondToBeSet.Checked = True
            .rdoCourtDateToBeSet.Checked = True
            ' Unchecking Yes opens no dialog, because the handler acts only when Checked is True.
            .rdoCoDefYes.Checked = False
            ._CoDefendantList = New List(Of String)
            .txtDCNNumber.Text = ""
            .txtDefAddress.Text = ""
            .txtDefCity.Text = ""
            .txtDefDLN.Text = ""
            .txtDefDLNState.Text = ""
            .txtDefDOB.Text = ""
            .cboDefSex.Text = ""
            .txtDefPhone.Text = ""
            .cboDefRace.Text = ""
            .txtDefState.Text = ""
            .txtDefZip.Text = ""
            .cboAgency.Text = ""
            .dtCourtDate.Value = Today
            .cboCourtTime.Text = ""
            .txtReportNumber.Text = ""
            .txtSAONumber.Text = ""
            .rdoWarrantlessNo.Checked = True
            .rdoCoDefNo.Checked = True
            .txtOffenseDesc.Text = ""
            .lblClass.Text = ""
            .lblCaseType.Text = ""
            _StatuteDrop.QueryBoxSelectedItem = Nothing
            .dtArrestDate.Value = Today
            .dtChargeDate.Value = Today
            .dtCourtDate.Value = Today
            .dtSwornDate.Value = Today
            ' Vehicle data and the button icon are reset together, as btnVehicleInfo_Click does,
            ' so the icon matches whether vehicle info is held.
            _VehicleInfo = Nothing
            btnVehicleInfo.Image = My.Resources.vehicle_info_icon

            'Empty and refresh the Complaint DGV
            .dgCharges.Rows.Clear()

            'Reset the global complaint fields object for a new complaint
            gCitationData = New ComplaintReportFields

            'Set focus to the Report Number field
            .txtReportNumber.Focus()

        End With

    End Sub

    ''' <summary>
    ''' The form hides while the chooser is open. Cancel shows it again, and OK without choosing a
    ''' new complaint leaves it hidden.
    ''' </summary>
    Private Sub btnOpenExisting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenExisting.Click
        Me.Hide()
        Dim DiagResult As DialogResult
        Dim OpenExistingComplaintDialog As New frmChooseNewOpen(DefaultToCreateNew:=False, IsOpeningApp:=False)
        DiagResult = OpenExistingComplaintDialog.ShowDialog()
        If DiagResult = Windows.Forms.DialogResult.OK Then
            If OpenExistingComplaintDialog.CREATE_NEW_COMPLAINT Then
                'User has selected to create a new complaint
                ResetForm()
            End If
        ElseIf DiagResult = Windows.Forms.DialogResult.Cancel Then
            Me.Show()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If txtReportNumber.MaskCompleted Then
            'We have a Report Number.  Good.
        Else
            'We need a Report Number to save the complaint as in-progress.
            MessageBox.Show( _
                "You must have a report number in order to save the complaint in progress!" & vbNewLine & vbNewLine & _
                "Please enter the report number and try again.", _
                "Report Number Missing", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Warning)
            txtReportNumber.Focus()
            Exit Sub
        End If

        Dim SaveStatus As Boolean
        ' Saving checks only the report number mask and does not run CheckInput, so a complaint
        ' can be stored with other fields incomplete. DialogResult.None is passed because saving
        ' asks no warrant or notice question.
        SaveStatus = ProcessComplaint(OutputOption.SaveOnly, txtReportNumber.Text, Windows.Forms.DialogResult.None)
        If SaveStatus Then
            'Complaint has been saved to database
            TaskSelection(TitleText:="Complaint Saved")
        End If

    End Sub

    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        HandleOutput(OutputOption.PDF)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        HandleOutput(OutputOption.Print)
    End Sub

    Private Sub btnPrintPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPDF.Click
        HandleOutput(OutputOption.PrintAndPDF)
    End Sub

    ''' <summary>
    ''' Shared by Preview, Print and Print/PDF. Nothing is produced unless CheckInput passes and the
    ''' warrant or notice question is answered Yes or No.
    ''' </summary>
    Private Sub HandleOutput(ByVal OutputMethod As OutputOption)

        Dim OutputSuccess As Boolean = False

        If CheckInput() Then
            'Look at the Output Method (Blotter, Preview, Print, or Print/Preview)
            'and call ProcessComplaint() with the type of output method.
            'If the output method is one of the three physical output options,
            'ProcessComplaint() should return False if the output is unsuccessful
            'and True if the output is successful.

            'Find out if Warrantless, do something.
            Dim ASK_NOTICE As DialogResult
            ' Warrantless No asks about a Warrant of Arrest, and otherwise the question is about a
            ' Notice of Arrest Without Warrant. A Yes or No answer is passed to ProcessComplaint
            ' as ASK_NOTICE. Cancel stops before anything is produced.
            If rdoWarrantlessNo.Checked Then
                ASK_NOTICE = MessageBox.Show(
                    "Would you also like to generate a Warrant Of Arrest?",
                    "Generate Warrant?",
                    MessageBoxButtons.YesNoCancel,
                    MessageBoxIcon.Question)
            Else
                ASK_NOTICE = MessageBox.Show(
                    "Would you also like to generate a Notice of Arrest Without Warrant?",
                    "Generate Notice?",
                    MessageBoxButtons.YesNoCancel,
                    MessageBoxIcon.Question)
            End If

            ' Cancel leaves OutputSuccess False, so no task selection dialog follows.
            If ASK_NOTICE = DialogResult.Cancel Then
                'whoa, user doesn't want to do anything yet.
            Else

                Me.Cursor = Cursors.WaitCursor
                ' The form is disabled while ProcessComplaint runs, so a second click cannot start
                ' another output on top of this one. It is re-enabled once the call returns.
                Me.Enabled = False

                OutputSuccess = ProcessComplaint(OutputMethod, txtReportNumber.Text, ASK_NOTICE)

                Me.Enabled = True
                Me.Cursor = Cursors.Arrow

            End If
        End If

        If OutputSuccess Then
            TaskSelection(TitleText:="Report Generated")
        End If

    End Sub

    ''' <summary>
    ''' Asks user what else to do with just saved, previewed, or printed complaint
    ''' </summary>
    ''' <param name="TitleText">Text to be displayed below title of Task Selection dialog.</param>
    ''' <remarks></remarks>
    Private Sub TaskSelection(ByVal TitleText As String)

        'Declaration
        Dim TaskSelectionDialog As dlgTaskSelection
        Dim TaskSelectionResult As DialogResult
        Dim OpenExistingComplaintDialog As frmChooseNewOpen


        TaskSelectionDialog = New dlgTaskSelection(TitleText)

        TaskSelectionResult = TaskSelectionDialog.ShowDialog

        ' Yes starts a new complaint. No hides this form and opens the chooser with cancel
        ' allowed. Any other result leaves the form as it is.
        Select Case TaskSelectionResult

            Case Windows.Forms.DialogResult.Yes
                'Go to a new complaint
                ResetForm()

            Case Windows.Forms.DialogResult.No
                'Go to an existing complaint
                Me.Hide()
                OpenExistingComplaintDialog = New frmChooseNewOpen(DefaultToCreateNew:=False, IsOpeningApp:=True)
                ' The chooser opens a picked complaint itself. Create New empties this form, and
                ' any result but OK ends the program, as the start-up chooser does.
                If OpenExistingComplaintDialog.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                    gUserWantsToExit = True
                    Me.Close()
                ElseIf OpenExistingComplaintDialog.CREATE_NEW_COMPLAINT Then
                    ResetForm()
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Returns True only when every field rule passes, each vehicle statute has vehicle data (only
    ''' Make may be empty), and at least one charge has a severity value of 7 or below. The default
    ''' False is returned after a message from the first stage that fails.
    ''' </summary>
    Private Function CheckInput() As Boolean

        'Verify that all required fields are filled and have valid input.

        CheckInput = False

        Dim strError As String = ""

        With Me

            'Check for Report Number
            If Not .txtReportNumber.MaskCompleted Then
                ' Failed checks are gathered into one message so the user sees every problem at
                ' once. Any entry ends the function with False.
                strError = strError & "● Report Number is missing or doesn't have correct format" & vbNewLine
            End If

            'Check for Defendant Name
            If .txtDefFirst.Text.Length = 0 OrElse .txtDefLast.Text.Length = 0 Then
                strError = strError & "● Defendant Name is incomplete (First/Last required)" & vbNewLine
            End If

            'Check for Complainant
            If .txtComplainant.Text.Length = 0 Then
                strError = strError & "● Complainant Name is missing" & vbNewLine
            End If

            'Check for Agency
            If .cboAgency.SelectedItem Is Nothing Then
                strError = strError & "● Agency not selected" & vbNewLine
            End If

            'Check for Filing Date
            If .dtChargeDate.Value < Today.AddDays(-365) Then
                ' A charge date more than 365 days before today fails. btnAddCharge_Click and
                ' txtOffenseDesc_TextChanged apply the same one-year window.
                strError = strError & "● Charge Date missing or more than 1 year ago" & vbNewLine
            End If

            'Check for Bond
            If .rdoBondAmount.Checked AndAlso .txtBond.Text.Length = 0 Then
                strError = strError & "● Specific Bond Amount selected, but no amount entered" & vbNewLine
            End If

            'Check for Co-Defendants
            If .rdoCoDefYes.Checked Then
                If _CoDefendantList Is Nothing OrElse _CoDefendantList.Count = 0 Then
                    strError = strError & "● Co-Defendants selected, but no Co-Defendant names entered" & vbNewLine
                End If
            End If

            'Check for Court Date
            If .rdoCourtDate.Checked AndAlso .dtCourtDate.Value.Date <= Today.Date Then
                ' The court date must be strictly after today, so today's date fails.
                strError = strError & "● Court Date selected, but you have not selected a future date" & vbNewLine
            End If

            'Check for Court Time
            If .rdoCourtDate.Checked AndAlso .cboCourtTime.SelectedItem Is Nothing AndAlso
                    .cboCourtTime.Text.Length = 0 Then
                ' A court time passes if an item is selected or if any text is typed.
                strError = strError & _
                    "● Court Date selected, but you have not selected a Court Time" & vbNewLine
            End If

            'Check Arrest Officer information if "Arrest Already Occurred" is checked.
            If .chkArrestOccurred.Checked AndAlso .txtOfficerName.Text.Length = 0 Then
                ' Officer name and badge are required only when Arrest Already Occurred is
                ' checked. Arrest date and time are never checked here.
                strError = strError & _
                    "● 'Arrest Already Occurred' is checked, but Officer name blank" & vbNewLine
            End If
            If .chkArrestOccurred.Checked AndAlso .txtBadgeNumber.Text.Length = 0 Then
                strError = strError & _
                    "● 'Arrest Already Occurred' is checked, but Badge # blank" & vbNewLine
            End If

            'Check for at least one charge
            If gCitationData.ChargeList Is Nothing OrElse gCitationData.ChargeList.Count = 0 Then
                strError = strError & "● A Complaint requires at least one Charge" & vbNewLine
            End If

        End With

        'Show any errors
        If strError.Length > 0 Then
            MessageBox.Show("Required fields missing or have invalid input:" & vbNewLine & vbNewLine & _
                            strError & vbNewLine & _
                            "Please check input and try again.",
                            "Missing Input",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)
            Exit Function
        End If

        'Find the minimum severity of any charge, check to make
        'sure at least one charge Class A or Higher
        Dim C As ChargeFields
        ' Lower severity values are more severe. Starting at 10 and keeping the smallest value
        ' seen, the check below rejects the complaint when every charge is above 7. Values 9 and 6
        ' give 6 and pass, while 8 and 9 give 8 and fail. The list cannot be empty here, because
        ' that case already returned.
        Dim MinSeverity As Integer = 10

        For Each C In gCitationData.ChargeList
            'No errors, so far so good.

            If C.ChargeSeverityValue < MinSeverity Then
                MinSeverity = C.ChargeSeverityValue
            End If

            'Make sure we have vehicle info if needed.
            If C.StatuteID.Contains("625-5/3-707") OrElse C.StatuteID.Contains("625-5/3-708") Then
                If _VehicleInfo Is Nothing OrElse _
                    _VehicleInfo.LicensePlateNumber Is Nothing OrElse _
                    _VehicleInfo.LicensePlateNumber.Length = 0 OrElse _
                    _VehicleInfo.LicensePlateState Is Nothing OrElse _
                    _VehicleInfo.LicensePlateState.Length = 0 OrElse
                    _VehicleInfo.RegistrationYear = 0 OrElse _
                    _VehicleInfo.VehicleType Is Nothing OrElse _
                    _VehicleInfo.VehicleType.Length = 0 OrElse _
                    _VehicleInfo.VehicleYear = 0 OrElse _
                    _VehicleInfo.VIN Is Nothing OrElse _
                    _VehicleInfo.VIN.Length = 0 Then

                    MessageBox.Show( _
                        "Statutes starting with 625-5/3-707 or 625-5/3-708 require vehicle " & _
                        "information.  Please fill in ALL vehicle information fields in " & _
                        "order to proceed.", _
                        "Vehicle Info Missing", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)
                    ' The vehicle dialog opens at once so the user can fill the gaps, but the
                    ' method still returns False. The output has to be requested again afterwards.
                    Call btnVehicleInfo_Click(Nothing, Nothing)
                    Return False
                End If
            End If
        Next

        'Looks like there are no errors.
        If MinSeverity > 7 Then 'Class A or more severe
            'Let the user know that we can't have our complaint yet.
            MessageBox.Show( _
                "At least one charge of Class A or more severe required for a Criminal Complaint!" & vbNewLine & vbNewLine & _
                "Unable to generate complaint.", _
                "Invalid Charges", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Warning)
            Exit Function

        End If

        Return True

    End Function

    Private Sub rdoCoDefYes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoCoDefYes.CheckedChanged

        ' _loadingPreviousComplaint keeps the dialog closed while a saved complaint is loaded and
        ' this radio button is set in code. The current list goes to the dialog so earlier names
        ' show again.
        If Not _loadingPreviousComplaint AndAlso rdoCoDefYes.Checked Then
            'Open the CoDendant dialog
            'It will add Co-Defendant Names to the Co-Dendant List as strings (type String)
            ' and they will be read back into it through the public property
            Dim CoDefDialog As New frmCoDefendants(_CoDefendantList)
            ' On any result other than OK the No button is checked, which clears Yes in the same
            ' group. This handler then runs again with Checked False and opens nothing, and the
            ' list keeps its previous contents.
            If CoDefDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                'Good.  User has selected Co Defendants (hopefully).
                _CoDefendantList = CoDefDialog.CoDefendants
            Else
                'User canceled.  So the defendant [this should be singular] has no co-defendants.
                rdoCoDefNo.Checked = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Enables or disables bond amount if user selects "ROR," "To be set," or "Specific Amount"
    ''' on the initial complaint form.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoBondToBeSet_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoBondToBeSet.CheckedChanged
        ' This runs both when To Be Set is checked and when another bond option unchecks it.
        ' Returning to To Be Set clears the box, so an amount typed earlier does not survive.
        ' CheckInput requires an amount only for Specific Amount.
        If Not rdoBondToBeSet.Checked Then
            txtBond.Enabled = True
            txtBond.BackColor = Color.White
            txtBond.Focus()
        Else
            txtBond.Text = ""
            txtBond.Enabled = False
            txtBond.BackColor = Color.LightGray
        End If
    End Sub

    ''' <summary>
    ''' Enables or disables court date and time if user selects "To be set" or a specific court date
    ''' on the initial complaint form.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoCourtDateToBeSet_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdoCourtDateToBeSet.CheckedChanged
        If Not rdoCourtDateToBeSet.Checked Then
            dtCourtDate.Enabled = True
            cboCourtTime.Enabled = True
            ' The first court time is preselected, which satisfies the court time check in
            ' CheckInput unless the user empties it.
            cboCourtTime.SelectedIndex = 0
            dtCourtDate.Focus()
        Else
            dtCourtDate.Enabled = False
            cboCourtTime.Text = ""
            cboCourtTime.Enabled = False
        End If
    End Sub

    Private Sub btnDataClip_Click(sender As System.Object, e As System.EventArgs) Handles btnDataClip.Click
        'Declaration
        Dim DataClipDialog As New frmDataClips
        Dim DataClipDialogResults As DialogResult
        Dim ChosenDataClip As DataClip

        'Execution
        DataClipDialogResults = DataClipDialog.ShowDialog

        If DataClipDialogResults = Windows.Forms.DialogResult.OK AndAlso
            DataClipDialog.SelectedDataClip IsNot Nothing Then
            ChosenDataClip = DataClipDialog.SelectedDataClip

            If ChosenDataClip IsNot Nothing Then
                With Me
                    .txtDefAddress.Text = ChosenDataClip.DefAddress
                    .txtDefCity.Text = ChosenDataClip.DefCity
                    .txtDefState.Text = ChosenDataClip.DefState
                    .txtDefDLN.Text = ChosenDataClip.DLNumber
                    .txtDefDLNState.Text = ChosenDataClip.DLState
                    .txtDefZip.Text = ChosenDataClip.DefZip
                    .txtDefDOB.Text = ChosenDataClip.DOBMonth & "/" & ChosenDataClip.DOBDay & "/" & _
                                        IIf(CInt(ChosenDataClip.DOBYear) > 15, "19" & ChosenDataClip.DOBYear, "20" & ChosenDataClip.DOBYear)
                    .txtDefFirst.Text = ChosenDataClip.DefFirstName
                    .txtDefLast.Text = ChosenDataClip.DefLastName
                    If ChosenDataClip.DefMiddleName IsNot Nothing AndAlso
                        ChosenDataClip.DefMiddleName.Trim.Length > 0 Then
                        .txtDefMiddle.Text = ChosenDataClip.DefMiddleName
                    Else
                        .txtDefMiddle.Text = ChosenDataClip.DefMiddleInitial
                    End If
                    Dim TempComboString As String
                    For Each TempComboString In .cboDefSex.Items
                        If TempComboString = ChosenDataClip.DefSex Then .cboDefSex.SelectedItem = TempComboString
                    Next
                End With
            End If

        End If

    End Sub

    ''' <summary>
    ''' Adds a charge to a complaint by adding a row to the complaint grid
    ''' </summary>
    ''' <param name="sender">Button:  Add Charge Button</param>
    ''' <param name="e"></param>
    Private Sub btnAddCharge_Click(sender As System.Object, e As System.EventArgs) Handles btnAddCharge.Click
        'Don't allow user to add empty charge

        If dtChargeDate.Value > Today.AddDays(-365) AndAlso _
            _StatuteDrop.QueryBoxSelectedItem IsNot Nothing AndAlso _
            TypeOf (_StatuteDrop.QueryBoxSelectedItem) Is QueryComboBoxItem Then

            'We have filled everything in, it seems.  Add the row.

            'Declarations
            Dim JustSelectedStatute As Statute
            Dim ChargeOrderCounter As Integer
            Dim CurrentCharge As ChargeFields
            Dim NewCharge As ChargeFields

            'Initialize/Prepare
            JustSelectedStatute = DirectCast(CType(_StatuteDrop.QueryBoxSelectedItem, QueryComboBoxItem).ItemValue, Statute)
            NewCharge = New ChargeFields

            'Populate the charge object
            With NewCharge

                'Set charge order.  It'll be sorted later if the user deletes charges.
                .ChargeOrderNum = gCitationData.ChargeList.Count + 1

                'Set description
                .DescriptionOfOffense = txtOffenseDesc.Text

                'Get the statute ID
                .StatuteID = JustSelectedStatute.StatuteID

                'Get the statute description
                .StatuteDesc = JustSelectedStatute.Description

                'Get the charge class
                .ChargeClass = JustSelectedStatute.ChargeClass

                'Get the case type
                .CaseType = JustSelectedStatute.CaseType

            End With

            'Add that charge to the CriminalComplaint's ChargeList
            gCitationData.ChargeList.Add(NewCharge)
            'ChargeList should be sorted after every add/remove.
            gSortChargesBySeverity = True
            ' After sorting, the new charge can sit anywhere in the list. That is why the grid is
            ' cleared and rebuilt rather than given one appended row.
            gCitationData.ChargeList.Sort()

            'Add the charge to the DGV

            'Clear all rows from the DGV
            dgCharges.Rows.Clear()
            'Set Charge Order Counter to 1
            ChargeOrderCounter = 1

            'Add a row to the DGV for every charge in ChargeList
            For Each CurrentCharge In gCitationData.ChargeList
                'Set the charge order num
                'The charge number is assigned as part of the loop that generates the DGV,
                'so it always follows the sorted order.
                CurrentCharge.ChargeOrderNum = ChargeOrderCounter

                'Add a brand new row to the charge dgv
                dgCharges.Rows.Add(
                    CurrentCharge.ChargeOrderNum,
                    CurrentCharge.StatuteID,
                    CurrentCharge.StatuteDesc,
                    CurrentCharge.ChargeClass,
                    CurrentCharge.CaseType,
                    Nothing,
                    Nothing)

                'Tag the row with the charge fields object
                dgCharges.Rows(dgCharges.Rows.Count - 1).Tag = CurrentCharge

                'We've added a charge to the list
                ChargeOrderCounter += 1
            Next

            ' Disable Add button until more information is selected
            btnAddCharge.Enabled = False

        Else
            'Give some useful message about adding the charge
            MessageBox.Show("Not all required fields have been filled in!",
                            "Missing Input",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Warning)
            ' Nothing was added, so the input stays for the user to correct.
            Exit Sub
        End If

        'Clear the Charge Input fields if we have some charges.
        'This also prevents trying to clear fields while we are populating them
        'from a dataset.
        If gCitationData.ChargeList IsNot Nothing AndAlso
            gCitationData.ChargeList.Count > 0 Then
            With Me
                _StatuteDrop.QueryBoxSelectedItem = Nothing
                _SelectedStatute = Nothing
                .txtOffenseDesc.Text = ""
                .lblCaseType.Text = ""
                .lblClass.Text = ""
                .pnlCharge.Refresh()

                .btnAddCharge.Enabled = False

                _StatuteDrop.Focus()

            End With
        End If

    End Sub

    ''' <summary>
    ''' Clicking the narrative text box also runs this. With a statute selected, each click clears
    ''' the box and refills it from the statute's default narrative.
    ''' </summary>
    Private Sub btnEditNarrative_Click(sender As System.Object, e As System.EventArgs) Handles btnEditNarrative.Click, txtOffenseDesc.Click

        'Start with null statute object
        Dim SelectedStatuteData As Statute
        Dim SelectedStatuteQueryBoxItem As QueryComboBoxItem

        'If statute combo box has data, then we have a Statute object.
        ' (That "should" be a safe assumption...  If the user selects
        ' "CUSTOM," allow them to type the necessary information for 
        ' this "custom" statute.)
        If _StatuteDrop.QueryBoxSelectedItem IsNot Nothing Then
            'Get the Statute object from the selected Statute combo box
            SelectedStatuteQueryBoxItem = CType(_StatuteDrop.QueryBoxSelectedItem, QueryComboBoxItem)
            SelectedStatuteData = CType(SelectedStatuteQueryBoxItem.ItemValue, Statute)
            'If selected statute is "Custom",prompt user for case type, class, etc,
            'and populate statute object with that data.
            If SelectedStatuteQueryBoxItem.DisplayValue.Contains("[CUSTOM]") Then
                'Prompt user for type of statute.
                Dim CustomStatuteNumber As String = InputBox("Please type the custom Statute number: ",
                                                             "Custom Statute",
                                                             "")
                Dim CustomStatuteDescription As String = InputBox("Please type the custom Statute's description: ",
                                                                  "Custom Statute Description",
                                                                  "")
                Dim CustomLocalOrStateChargeType As String = InputBox("Please enter SOO for State statute, LOO for Local statute: ",
                                                                      "Custom Charge",
                                                                      "SOO")
                Dim CustomCaseType As String = InputBox("Please enter the Case type: " & vbNewLine &
                                                        "(eg. CF = Felony, CM = Misdemeanor, etc) ",
                                                        "Custom Charge",
                                                        "")
                Dim CustomChargeClass As String = InputBox("Please enter the Charge class: ",
                                                            "Custom Charge",
                                                            "")
                Dim CustomMustAppear As String = InputBox("If charge is 'Must Appear', please change 'N' to a 'Y': ",
                                                          "Custom Charge",
                                                          "N")
                'Set Statute Data
                SelectedStatuteData.StatuteID = CustomStatuteNumber
                ' InputBox returns an empty string on Cancel, so a cancelled prompt stores an
                ' empty value and the remaining prompts still appear.
                SelectedStatuteData.Description = CustomStatuteDescription
                SelectedStatuteData.ChargeType = CustomLocalOrStateChargeType
                SelectedStatuteData.ChargeClass = CustomChargeClass
                SelectedStatuteData.CaseType = CustomCaseType
                SelectedStatuteData.MustAppear = CustomMustAppear
            End If

            'We have a Statute object
            _SelectedStatute = SelectedStatuteData
            ' Clearing first keeps the previous statute's narrative from carrying over when the
            ' new statute has none. Each text change here also runs txtOffenseDesc_TextChanged,
            ' which re-evaluates the Add button.
            txtOffenseDesc.Text = ""
            If SelectedStatuteData.Narrative2 IsNot Nothing AndAlso
                    SelectedStatuteData.Narrative2.Length > 0 Then
                'Add default/suggested narrative to narrative field
                'and let chief clerks set up a more specific narrative to their liking.
                txtOffenseDesc.Text = SelectedStatuteData.Narrative2
            Else
                'We do not have suggested text
                txtOffenseDesc.Focus()
            End If
            Me.lblClass.Text = SelectedStatuteData.ChargeClass
            Me.lblCaseType.Text = SelectedStatuteData.CaseType
        End If

        'Launch the narrative screen
        'No need for RTF source or default text -- the narrative screen will
        'automatically pull the RTF based on the charge ID and will
        'automatically substitute case info fields.
        Dim NarrativeScreen As New frmSetNarrative(ActiveStatute:=_SelectedStatute, OriginalNarrative:=Me.txtOffenseDesc.Rtf)

        'Determine the results of the dialog box
        'Yes:  Chief clerk has done his/her thing, and the RTF code has been saved.
        'No:    Let the chief clerk try again (just keep looping through this event)

        If NarrativeScreen.ShowDialog = Windows.Forms.DialogResult.Yes Then

            ' Setting Rtf raises TextChanged on Windows but not under Mono, so the handler is run
            ' here too. It enables Add Charge if a statute is selected and the charge date is
            ' inside the one-year window.
            txtOffenseDesc.Rtf = NarrativeScreen.SavedNarrative
            txtOffenseDesc_TextChanged(txtOffenseDesc, EventArgs.Empty)

            'See if there is already a charge with this number
            'and update it accordingly.
            'The narrative screen will return a string with the RTF encoded text.
            Dim ChargeCounter As Integer = 0
            Dim CurrentCharge As ChargeFields
            If gCitationData.ChargeList IsNot Nothing AndAlso gCitationData.ChargeList.Count > 0 Then
                For Each CurrentCharge In gCitationData.ChargeList
                    'replace the description only
                    If CurrentCharge.ChargeOrderNum = ChargeCounter Then _
                        CurrentCharge.DescriptionOfOffense = NarrativeScreen.SavedNarrativeTextOnly
                    ChargeCounter += 1
                Next
            End If

        End If

    End Sub

    ''' <summary>
    ''' Checks clicks on the charge dgv.
    ''' Handles review/resorting of charges and
    ''' deleting charges.
    ''' </summary>
    ''' <param name="sender">The charge dgv.</param>
    ''' <param name="e">The row and column of the clicked cell.</param>
    ''' <remarks></remarks>
    Private Sub dgCharges_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgCharges.CellClick
        'Handle clicks on user-clickable columns (buttons, links, etc)

        'Edit column has an ellipsis...
        If e.ColumnIndex = colEdit.Index Then
            'User wishes to edit a charge.
            'Open the Charge Review screen for complaint and pass it the charges list
            'and the selected charge
            gSortChargesBySeverity = False
            Dim ChargeReview As New frmChargeReview(gCitationData.ChargeList, e.RowIndex)

            'When done, resort, repopulate, and erase (or not) chief clerk views.
            If ChargeReview.ShowDialog = Windows.Forms.DialogResult.Yes Then
                'The charge details have been updated
                dgCharges.Rows.Clear()

                'Add a row to the DGV for every charge in ChargeList
                If gCitationData.ChargeList IsNot Nothing AndAlso gCitationData.ChargeList.Count > 0 Then
                    ' Re-sorting and rebuilding keeps each row's position equal to its list
                    ' position. The review screen relies on this when it receives e.RowIndex.
                    gCitationData.ChargeList.Sort()
                    Dim CurrentCharge As ChargeFields
                    For Each CurrentCharge In gCitationData.ChargeList
                        With CurrentCharge
                            'Add a brand new row to the charge dgv
                            dgCharges.Rows.Add(
                                .ChargeOrderNum,
                                .StatuteID,
                                .StatuteDesc,
                                .ChargeClass,
                                .CaseType,
                                Nothing,
                                Nothing)
                            'Tag the row with the charge fields object
                            dgCharges.Rows(dgCharges.Rows.Count - 1).Tag = CurrentCharge
                        End With
                    Next

                End If
            End If

        ElseIf e.ColumnIndex = colDelete.Index AndAlso e.RowIndex >= 0 Then
            'User has clicked delete (the header cell, row -1, deletes nothing)
            'Confirm deletion?
            If MessageBox.Show("Are you sure you want to delete charge #" & e.RowIndex + 1 & _
                               " (" & dgCharges.Rows(e.RowIndex).Cells(colStatute.Index).Value & ")?",
                               "Are you sure?",
                               MessageBoxButtons.YesNo,
                               MessageBoxIcon.Question) = DialogResult.Yes Then
                'Get the actual number of the charge we are trying to delete
                'and delete the appropriate charge from the list
                Dim ChargeToDelete As ChargeFields
                ' Exit For right after Remove is required, because changing a List while
                ' enumerating it makes the next For Each step throw. Only the first charge with
                ' the matching statute ID is removed.
                For Each ChargeToDelete In gCitationData.ChargeList
                    'We can probably assume, for now, that the statute number is unique
                    'when viewing one complaint.
                    If ChargeToDelete.StatuteID = dgCharges.Rows(e.RowIndex).Cells(colStatute.Index).Value.ToString Then
                        gCitationData.ChargeList.Remove(ChargeToDelete)
                        'Delete the row on the chargeDGV
                        dgCharges.Rows.Remove(dgCharges.Rows(e.RowIndex))
                        ' The charges left are numbered 1 to n again, so no gap is saved or
                        ' handed to the review screen.
                        For i As Integer = 0 To gCitationData.ChargeList.Count - 1
                            gCitationData.ChargeList(i).ChargeOrderNum = i + 1
                            dgCharges.Rows(i).Cells(colChargeNum.Index).Value = i + 1
                        Next
                        dgCharges.Refresh()
                        Exit For
                    End If
                Next
            End If
        End If

    End Sub

    Private Sub dgCharges_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCharges.SelectionChanged
        'Clear any seleted cells --- no yellow allowed...
        'creates UI flicker, but it's better than default blue-cell selection (even with RowHeadersVisible = True)
        With dgCharges
            .ClearSelection()
        End With
    End Sub

#End Region

#Region "Field Event Overrides"

    ''' <summary>
    ''' Uppercasing on leaving rather than per keystroke leaves typing undisturbed. A button that
    ''' takes focus gets it before its Click runs, so Save and the output buttons read the uppercase
    ''' text.
    ''' </summary>
    Private Sub txtReportNumber_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtReportNumber.LostFocus
        'Force report number to uppercase
        txtReportNumber.Text = txtReportNumber.Text.ToUpper
    End Sub

    ''' <summary>
    ''' When a user leaves the Statute drop down with a charge selected,
    ''' enable the narrative and clear buttons and show the charge class and case type.
    ''' </summary>
    ''' <param name="sender">Statute drop-down</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub _StatuteDrop_Leave(sender As Object, e As System.EventArgs) Handles _StatuteDrop.Leave

        'Start with null statute object
        Dim SelectedStatuteData As Statute

        'If statute combo box has data, then we have a Statute object.
        If _StatuteDrop.QueryBoxSelectedItem IsNot Nothing Then
            'Get the Statute object from the selected Statute combo box
            SelectedStatuteData = _
                DirectCast(CType(_StatuteDrop.QueryBoxSelectedItem, QueryComboBoxItem).ItemValue, Statute)
            'We have a Statute object
            btnEditNarrative.Enabled = True
            btnClearChargeInput.Enabled = True
            lblClass.Text = SelectedStatuteData.ChargeClass
            lblCaseType.Text = SelectedStatuteData.CaseType
            ' Focus moves on to the narrative step. When no statute is selected, nothing is
            ' cleared or disabled here.
            btnEditNarrative.Focus()
        End If

    End Sub

    Private Sub txtOffenseDesc_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtOffenseDesc.TextChanged
        ' Mirrors the check in btnAddCharge_Click except for the item type test, which that
        ' handler repeats before adding.
        If txtOffenseDesc.TextLength > 0 AndAlso _
            _StatuteDrop.QueryBoxSelectedItem IsNot Nothing AndAlso _
            dtChargeDate.Value > Today.AddDays(-365) Then
            btnAddCharge.Enabled = True
        Else
            btnAddCharge.Enabled = False
        End If
    End Sub

    Private Sub btnClearChargeInput_Click(sender As System.Object, e As System.EventArgs) Handles btnClearChargeInput.Click

        'Clear the Charge Input fields
        With Me
            _StatuteDrop.QueryBoxSelectedItem = Nothing
            _SelectedStatute = Nothing
            .txtOffenseDesc.Text = ""
            .lblClass.Text = ""
            .lblCaseType.Text = ""
            .pnlCharge.Refresh()

            .btnAddCharge.Enabled = False
            .btnEditNarrative.Enabled = False
            .btnClearChargeInput.Enabled = False
            .dtChargeDate.Focus()

        End With
    End Sub

    Private Sub chkArrestOccurred_CheckedChanged(ByVal sender As Object, _
                                                     ByVal e As System.EventArgs) _
                                                     Handles chkArrestOccurred.CheckedChanged
        'If Arrest occurred, enable officer name, badge#, and date arrested.
        'Otherwise, disable those inputs and blank them.
        With Me
            .txtOfficerName.Enabled = chkArrestOccurred.Checked
            .txtBadgeNumber.Enabled = chkArrestOccurred.Checked
            .dtArrestDate.Enabled = chkArrestOccurred.Checked
            .txtArrestTime.Enabled = chkArrestOccurred.Checked
            ' Blanking on uncheck means no officer data stays behind for an arrest marked as not
            ' occurred.
            If Not chkArrestOccurred.Checked Then
                .txtOfficerName.Text = ""
                .txtBadgeNumber.Text = ""
                .dtArrestDate.Value = Today
                .txtArrestTime.Text = ""
                .txtOfficerName.BackColor = Color.LightGray
                .txtBadgeNumber.BackColor = Color.LightGray
                .dtArrestDate.InitialColor = Color.LightGray
                .txtArrestTime.BackColor = Color.LightGray
            Else
                ' Light yellow marks officer name and badge, the two fields CheckInput requires
                ' when this box is checked. Arrest date and time get light green and are not
                ' checked.
                .txtOfficerName.BackColor = Color.FromArgb(255, 255, 128)
                .txtBadgeNumber.BackColor = Color.FromArgb(255, 255, 128)
                .dtArrestDate.InitialColor = Color.FromArgb(192, 255, 192)
                .txtArrestTime.BackColor = Color.FromArgb(192, 255, 192)
            End If
        End With
    End Sub

    Private Sub btnVehicleInfo_Click(sender As Object, e As System.EventArgs) Handles btnVehicleInfo.Click
        'Open the vehicle info dialog, assign an icon?
        Dim VehicleInfoDlg As New frmVehicleInfo(_VehicleInfo)
        Dim DialogResults As DialogResult = VehicleInfoDlg.ShowDialog
        ' Yes replaces the held data with a new object built from the dialog's controls, and Abort
        ' discards it. Any other result keeps the previous data and icon.
        If DialogResults = Windows.Forms.DialogResult.Yes Then
            'do something with vehicle info
            _VehicleInfo = New VehicleFields
            _VehicleInfo.LicensePlateNumber = VehicleInfoDlg.txtLicensePlate.Text.Trim
            If VehicleInfoDlg.cboPlateState.SelectedItem IsNot Nothing Then
                _VehicleInfo.LicensePlateState = CStr(VehicleInfoDlg.cboPlateState.SelectedItem)
            Else
                _VehicleInfo.LicensePlateState = VehicleInfoDlg.cboPlateState.Text.Trim
            End If
            _VehicleInfo.Make = VehicleInfoDlg.cboMake.Text
            'IsNumeric is nasty, and evil, but oh-so-convenient.
            If IsNumeric(VehicleInfoDlg.cboRegYear.SelectedItem) Then
                _VehicleInfo.RegistrationYear = CInt(VehicleInfoDlg.cboRegYear.SelectedItem)
            End If
            _VehicleInfo.VehicleType = VehicleInfoDlg.cboVehicleType.Text
            'IsNumeric is nasty, and evil, but oh-so-convenient.
            If IsNumeric(VehicleInfoDlg.cboVehYear.SelectedItem) Then
                _VehicleInfo.VehicleYear = CInt(VehicleInfoDlg.cboVehYear.SelectedItem)
            End If
            _VehicleInfo.VIN = VehicleInfoDlg.txtVIN.Text.Trim
            'Assign something
            btnVehicleInfo.Image = My.Resources.vehicle_info_populated_icon

        ElseIf DialogResults = Windows.Forms.DialogResult.Abort Then
            'Remove the info
            _VehicleInfo = Nothing
            'Remove the icon
            btnVehicleInfo.Image = My.Resources.vehicle_info_icon
        End If
        ' The dialog's controls are all read above, before Dispose, while the form still exists.
        VehicleInfoDlg.Dispose()
        VehicleInfoDlg = Nothing
    End Sub

#End Region

#Region "Form Events"

    Private Sub frmComplaint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These defaults are set before the chooser appears, so a loaded complaint or ResetForm
        ' works on a known starting state.
        rdoWarrantlessNo.Checked = True
        rdoCoDefNo.Checked = True

        'Disable the add charges button until a statute is selected
        btnAddCharge.Enabled = False

        'Disable the edit narrative button until a statute is selected
        btnEditNarrative.Enabled = False

        'Disable the clear charge input button until a charge date is selected
        btnClearChargeInput.Enabled = False

        dtChargeDate.Value = Date.Today
        dtArrestDate.Value = Date.Today
        dtSwornDate.Value = Date.Today

        'Set bond and court dates to not set
        rdoBondToBeSet.Checked = True
        txtBond.Text = ""
        txtBond.Enabled = False
        rdoCourtDateToBeSet.Checked = True
        dtCourtDate.Enabled = False
        cboCourtTime.Text = ""
        cboCourtTime.Enabled = False

        'Toggle Active on or off to hide "How To" tooltips.
        toolUIDesc.Active = True
        toolUIDesc.AutomaticDelay = 250
        toolUIDesc.InitialDelay = 250
        toolUIDesc.ReshowDelay = 250
        toolUIDesc.ToolTipIcon = ToolTipIcon.Info
        toolUIDesc.UseAnimation = True

        'Show Options to Open Existing Complaint OR Create New Complaint on initial loading.
        Dim DiagResult As DialogResult
        Dim OpenExistingComplaintDialog As New frmChooseNewOpen(DefaultToCreateNew:=True, IsOpeningApp:=True)
        DiagResult = OpenExistingComplaintDialog.ShowDialog
        ' Any result other than OK sets gUserWantsToExit and closes this form.
        If DiagResult = Windows.Forms.DialogResult.OK Then
            'User has selected a complaint to work with
            If Not OpenExistingComplaintDialog.CREATE_NEW_COMPLAINT AndAlso _
                OpenExistingComplaintDialog.ChosenComplaint IsNot Nothing Then
                OpenExistingComplaintAndPopulateForm(OpenExistingComplaintDialog.ChosenComplaint)
            ElseIf OpenExistingComplaintDialog.CREATE_NEW_COMPLAINT Then
                'User has selected to create a new complaint
                ResetForm()
            End If
        Else
            'User has canceled or chosen to Exit form
            gUserWantsToExit = True
            Me.Close()
        End If

        txtReportNumber.Focus()
    End Sub

    Private Sub frmComplaint_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        'Hacks the issue with the main window trying to resize (minimize/maximize) itself.
        If Me.Width <> 1000 OrElse Me.Height <> 700 Then
            Me.Width = 1000
            Me.Height = 725
        End If
    End Sub

#End Region

End Class
