Imports LongFormComplaintLibrary.GeneralFields
Public Class frmVehicleInfo

    Private _VehicleInfo As VehicleFields

    Sub New(ByVal existingInfo As VehicleFields)
        'Initialize screen components
        InitializeComponent()

        If existingInfo Is Nothing = False Then
            'Edit existing Info
            _VehicleInfo = existingInfo

        Else
            'Add new Info
            _VehicleInfo = Nothing

        End If

    End Sub

    Private Sub frmVehicleInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Load Vehicle Info into screen, if exists

        If _VehicleInfo Is Nothing Then
            'Set to reasonable defaults
            cboPlateState.SelectedItem = "ILLINOIS"
            ' If the current year is outside the 1930-2030 list, nothing is selected.
            cboRegYear.SelectedItem = Today.Year.ToString("0000")
            cboVehicleType.SelectedItem = "PASSENGER CAR"
            cboVehYear.SelectedItem = Today.Year.ToString("0000")

            Exit Sub
        End If

        'Put existing data into screen set-up
        txtLicensePlate.Text = _VehicleInfo.LicensePlateNumber
        ' The state list is editable, so a stored state outside the list goes into the text box
        ' rather than being lost.
        If cboPlateState.Items.Contains(_VehicleInfo.LicensePlateState) = True Then
            cboPlateState.SelectedItem = _VehicleInfo.LicensePlateState

        Else
            cboPlateState.Text = _VehicleInfo.LicensePlateState

        End If

        ' Four-digit text such as "2015" matches the list entries. A year outside 1930-2030 leaves
        ' nothing selected.
        cboRegYear.SelectedItem = _VehicleInfo.RegistrationYear.ToString("0000")
        cboVehicleType.SelectedItem = _VehicleInfo.VehicleType
        cboMake.SelectedItem = _VehicleInfo.Make
        cboVehYear.SelectedItem = _VehicleInfo.VehicleYear.ToString("0000")
        txtVIN.Text = _VehicleInfo.VIN

    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'Build confirming string, displaying information to user

        ' ----- Grab license plate state for MsgBox display
        Dim strLicPlate_State As String = vbNullString
        ' A state typed in that isn't in the list leaves SelectedItem empty, so the typed text is
        ' shown instead.
        If cboPlateState.SelectedItem Is Nothing Then
            strLicPlate_State = cboPlateState.Text.Trim

        Else
            strLicPlate_State = cboPlateState.SelectedItem.ToString

        End If
        ' ----- 

        'Confirm information on screen before saving
        Dim strConfirmText As String = "Please confirm that the below Vehicle information is complete and correct: " & vbNewLine & vbNewLine

        'Licence info
        strConfirmText = strConfirmText & "Plate: " & strLicPlate_State & " " & txtLicensePlate.Text & vbNewLine
        ' Reg year, vehicle type and vehicle year show empty when a reopened complaint's value is
        ' not in their list; the complaint's check then asks for them.
        strConfirmText = strConfirmText & "Reg Year: " & cboRegYear.Text & vbNewLine
        strConfirmText = strConfirmText & cboVehicleType.Text & vbNewLine
        strConfirmText = strConfirmText & cboVehYear.Text

        'Line below only needed if a Make has been selected
        If cboMake.SelectedItem Is Nothing = False Then
            strConfirmText = strConfirmText & " " & cboMake.SelectedItem.ToString

        End If


        'Vehicle identifiers
        strConfirmText = strConfirmText & vbNewLine & "VIN: " & txtVIN.Text

        'Allow user to edit information, if needed
        Dim ans As DialogResult = MessageBox.Show(strConfirmText, "Confirm Vehicle Info", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If ans = DialogResult.Yes Then
            'Save info 
            Me.DialogResult = DialogResult.Yes
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Returns Yes to save, Abort to remove existing info, No to leave things unchanged; a new
    ''' vehicle skips the prompt and gets No.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'Remove Vehicle Info if it was previously saved, otherwise leave it alone

        If _VehicleInfo Is Nothing Then
            Me.DialogResult = DialogResult.No
            Me.Close()

        Else
            Dim ans As DialogResult = MessageBox.Show("Do you want to remove all Vehicle information from this Complaint?" & vbNewLine & vbNewLine & _
                                        "Yes = Remove Vehicle Info from Complaint" & vbNewLine & _
                                        "No = Exit Vehicle screen, and leave vehicle info intact" & vbNewLine & _
                                        "Cancel = Return to Vehicle entry screen and do nothing else", _
                                        "Remove Vehicle from Complaint?", _
                                        MessageBoxButtons.YesNoCancel, _
                                        MessageBoxIcon.Question)

            ' The button's Cancel result is already set when this runs, so each branch overwrites
            ' it. None keeps the modal dialog open for more editing.
            If ans = DialogResult.Yes Then
                'Delete all current Vehicle info
                _VehicleInfo = Nothing
                Me.DialogResult = Windows.Forms.DialogResult.Abort
                Me.Close()

            ElseIf ans = DialogResult.No Then
                'Cancel new data, return for original Complaint data (if any)
                Me.DialogResult = Windows.Forms.DialogResult.No
                Me.Close()

            ElseIf ans = DialogResult.Cancel Then
                'Return to Vehicle Info screen data entry
                Me.DialogResult = Windows.Forms.DialogResult.None

            End If

        End If

    End Sub

    ''' <summary>
    ''' One tooltip serves both buttons, so its title is reset on each hover.
    ''' </summary>
    Private Sub btnCancel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.MouseHover
        toolTip.ToolTipTitle = "Cancel Vehicle Info"
        toolTip.SetToolTip(sender, "Cancel data entry, or remove existing Vehicle info from Complaint")


    End Sub

    Private Sub btnSave_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.MouseHover
        toolTip.ToolTipTitle = "Save Vehicle Info"
        toolTip.SetToolTip(sender, "Save Vehicle info to Complaint as it currently appears on the form")


    End Sub

    Private Sub cboPlateState_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPlateState.LostFocus


        ' Typed states are upper-cased to match the list's casing.
        If cboPlateState.SelectedItem Is Nothing = True Then
            cboPlateState.Text = cboPlateState.Text.ToUpper
        End If

    End Sub
End Class
