' Supplies hover help for the complaint form: a single MouseHover handler serves thirteen
' controls, picks a title and message by the hovering control's Name, and applies them through the
' shared toolUIDesc tooltip. Because ToolTipTitle is one property on that shared tooltip, each
' case sets it again before setting its text, so a control never shows the previous control's
' heading. The vehicle button's text is built at hover time from _VehicleInfo, so it shows
' whatever vehicle data the form holds at that moment.
Partial Public Class frmComplaint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control listed in the Handles clause must also have a matching Case below, or hovering
    ''' it leaves the tooltip title and text unchanged.
    ''' </summary>
    Private Sub FormControl_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDataClip.MouseHover, btnAddCharge.MouseHover, btnClearChargeInput.MouseHover, btnEditNarrative.MouseHover, _
                btnOpenExisting.MouseHover, btnPreview.MouseHover, btnPrint.MouseHover, btnPrintPDF.MouseHover, _
                btnSave.MouseHover, btnVehicleInfo.MouseHover, cboAgency.MouseHover, dtChargeDate.MouseHover, txtReportNumber.MouseHover

        ' The match is on the control's Name string, so renaming a control in the designer without
        ' updating its Case silently drops its tooltip, since there is no Case Else.
        Dim ControlName As String = CType(sender, Control).Name

        Select Case ControlName

            Case "btnDataClip"
                toolUIDesc.ToolTipTitle = "Use DataClip Info"
                toolUIDesc.SetToolTip(CType(sender, Control), "Select a LEADS dataclip to populate defendant fields")
            Case "txtReportNumber"
                toolUIDesc.ToolTipTitle = "Report Number is Required"
                toolUIDesc.SetToolTip(CType(sender, Control), "Report number must be filled in and conform to the pattern 'AAAA-##-######'")
            Case "btnEditNarrative"
                toolUIDesc.ToolTipTitle = "Edit Offense Narrative"
                toolUIDesc.SetToolTip(CType(sender, Control), "Some statutes have fillable narratives")
            Case "btnClearChargeInput"
                toolUIDesc.ToolTipTitle = "Clear Charge Input"
                toolUIDesc.SetToolTip(CType(sender, Control), "Remove unsaved charge information")
            Case "btnAddCharge"
                toolUIDesc.ToolTipTitle = "Add Charge"
                toolUIDesc.SetToolTip(CType(sender, Control), "Add entered charge to the list below")
            Case "btnOpenExisting"
                toolUIDesc.ToolTipTitle = "Open Another Complaint"
                toolUIDesc.SetToolTip(CType(sender, Control), "Discard unsaved data and open another existing complaint")
            Case "btnSave"
                toolUIDesc.ToolTipTitle = "Save Complaint"
                toolUIDesc.SetToolTip(CType(sender, Control), "Save unfinished complaint to be completed later")
            Case "btnPreview"
                toolUIDesc.ToolTipTitle = "Display Complaint PDF"
                toolUIDesc.SetToolTip(CType(sender, Control), "Finalize and display complaint without sending to printer")
            Case "btnPrint"
                toolUIDesc.ToolTipTitle = "Generate Complaint and Print"
                toolUIDesc.SetToolTip(CType(sender, Control), "Finalize complaint and send to default printer without displaying on screen")
            Case "btnPrintPDF"
                toolUIDesc.ToolTipTitle = "Generate Complaint, Display PDF and Print"
                toolUIDesc.SetToolTip(CType(sender, Control), "Finalize complaint, display PDF and send to default printer")
            Case "cboAgency"
                toolUIDesc.ToolTipTitle = "Arresting Agency Selection"
                toolUIDesc.SetToolTip(CType(sender, Control), "Select your agency - should already have been chosen upon installation")
            Case "dtChargeDate"
                toolUIDesc.ToolTipTitle = "Select Offense Date"
                toolUIDesc.SetToolTip(CType(sender, Control), "Select date when offense actually took place")
            Case "btnVehicleInfo"
                toolUIDesc.ToolTipTitle = "Vehicle Information"
                ' With no vehicle entered yet, the button prompts for details; once _VehicleInfo
                ' is set, the tooltip becomes a read-only summary of that vehicle instead.
                If _VehicleInfo Is Nothing Then
                    toolUIDesc.SetToolTip(CType(sender, Control), "Enter Make/Model/Year/VIN for Vehicle")
                Else
                    ' Lines are joined with ControlChars.NewLine so the tooltip shows a multi-line
                    ' summary, and the "0000" format pads years to four digits, so a VehicleYear
                    ' of 98 shows as "0098" and 2014 stays "2014".
                    toolUIDesc.SetToolTip(CType(sender, Control), _VehicleInfo.VehicleType & ControlChars.NewLine & _
                                          "Plate: " & _VehicleInfo.LicensePlateState & " " & _VehicleInfo.LicensePlateNumber & ControlChars.NewLine & _
                                          _VehicleInfo.VehicleYear.ToString("0000") & " " & _VehicleInfo.Make & ControlChars.NewLine & _
                                          "Reg Year: " & _VehicleInfo.RegistrationYear.ToString("0000") & ControlChars.NewLine & _
                                          "VIN: " & _VehicleInfo.VIN)
                End If

        End Select

    End Sub


End Class
