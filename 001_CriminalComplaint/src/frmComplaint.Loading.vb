' Builds the complaint form at start-up and refills it from a saved complaint file. The
' constructor shows a splash form and runs Main. It then adds a statute QueryComboBox to the
' offense panel, fills the agency list from gChargeSources, sets default values and loads data
' clips, reporting each step through UpdateText before closing the splash.
' OpenExistingComplaintAndPopulateForm clears the form with ResetForm, then reads the file one
' line at a time. It matches each line to a tag and copies the inner text into a control,
' _VehicleInfo, _CoDefendantList, or, for the charge block, gCitationData.ChargeList and the
' charge grid. _loadingPreviousComplaint is True while that reading runs and is set back to False
' at its end.
Option Strict On
Imports System.IO
Imports System.Drawing.Printing
Imports PelteViaLib
Imports LongFormComplaintLibrary

Partial Public Class frmComplaint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Splash form that exists only while New runs. UpdateText writes to it, so it is non-Nothing
    ''' from its creation in New until it is set to Nothing at the end of New.
    ''' </summary>
    Public WithEvents _LFCSplash As LFCSplash
    ''' <summary>
    ''' Statute picker created in code in New, since its constructor needs the list returned by
    ''' ImportStatuteQueryList. WithEvents lets this class handle its events.
    ''' </summary>
    Dim WithEvents _StatuteDrop As QueryComboBox
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' gMainForm is set straight after InitializeComponent and before Main runs, while
        ' gComplaintForm is set only near the end of New. Both globals end up referring to this
        ' same form.
        gMainForm = Me

        ' Starts False here. Only OpenExistingComplaintAndPopulateForm raises it.
        _loadingPreviousComplaint = False

        'Set up the loading form.
        _LFCSplash = New LFCSplash
        ' Calling Refresh right after Show paints the splash at once, because the constructor
        ' keeps the UI thread busy and no message loop runs to paint it.
        _LFCSplash.Show()
        _LFCSplash.Refresh()
        ' UpdateText works only while _LFCSplash is set, so every status call in New must come
        ' between the splash's creation and its Close.
        UpdateText("Loading Application...")

        'Perform the application initialization
        Main()

        UpdateText("Populate statute drop-down box...")
        'Set up the statute drop down box.
        Dim QueryObjectList As List(Of List(Of QueryComboBoxItem)) = ImportStatuteQueryList()

        ' All properties are set before the control is added to pnlOffense. Top and Left place it
        ' at (12, 47) inside that panel.
        _StatuteDrop = New QueryComboBox(QueryObjectList)
        With _StatuteDrop
            .Name = "cboStatuteDrop"
            .QueryAllowComboBoxEntry = False
            .QueryDisplayPopUpButton = True
            .Top = 47
            .Left = 12
            .QueryComboBoxColor = Color.FromArgb(255, 255, 255, 128)
            .QueryControlBackColor = Color.FromArgb(255, 240, 240, 240)
            .QueryControlWidth = 375
            .TabStop = True
            .TabIndex = 20
            .BringToFront()
        End With
        pnlOffense.Controls.Add(_StatuteDrop)

        UpdateText("Populate charge source drop down...")
        ' Each of the three pauses keeps a status message on the splash for 250 ms, so
        ' construction takes at least 750 ms longer.
        System.Threading.Thread.Sleep(250)
        'Walk through the list of charge sources and add the valid ones into the drop down list.
        Dim cs As ChargeSource
        ' Each source becomes an item "Code - Description"; for example, source code "A1" with
        ' description "Police" gives "A1 - Police". When a code equals gMunicipalityCode, that new
        ' item is selected. If several match, the last one wins; if none match, the selection is
        ' left as it was.
        If gChargeSources IsNot Nothing AndAlso gChargeSources.Count > 0 Then
            For Each cs In gChargeSources
                Me.cboAgency.Items.Add(cs.SourceCode & " - " & cs.Description)
                If cs.SourceCode = gMunicipalityCode Then
                    Me.cboAgency.SelectedIndex = Me.cboAgency.Items.Count - 1
                End If
            Next
        End If

        'Initialize the charge date.
        UpdateText("Initialize values...")
        System.Threading.Thread.Sleep(250)
        ' Today() has no time part, so the default charge date is midnight of the current day. A
        ' ChargeDate line in a loaded file replaces it.
        dtChargeDate.Value = Today()
        ' Nothing means the form holds no vehicle data. The loader creates the object on the first
        ' vehicle line it meets.
        _VehicleInfo = Nothing

        'Load the data clips.
        gDataClips = GetLists.GetDataClips(gListXMLPath)
        ' With no clips, the data clip button is hidden; otherwise it keeps the visibility set by
        ' the designer.
        If gDataClips Is Nothing OrElse gDataClips.Count = 0 Then
            btnDataClip.Visible = False
        End If
        gCitationData = New ComplaintReportFields

        'Assign this form to the global variable so other routines in other libraries
        'can get to it.
        gComplaintForm = Me

        UpdateText("Loading main user display...")
        System.Threading.Thread.Sleep(250)
        'Close and remove the loading form.
        _LFCSplash.Close()
        _LFCSplash = Nothing
    End Sub

    'Change the text of the update loading form
    Public Sub UpdateText(ByVal newText As String)
        ' Refreshing just the label repaints it immediately, which matters because no message loop
        ' runs during construction.
        Me._LFCSplash.LoadStatus.Text = newText
        Me._LFCSplash.LoadStatus.Refresh()
    End Sub

    ''' <summary>
    ''' ResetForm runs first, so any field the file does not mention keeps its reset value. Tags are
    ''' found by substring, not by an XML parser. A field's value is the line with its opening and
    ''' closing tags removed and then trimmed; for example, "  &lt;DefZip&gt;12345&lt;/DefZip&gt;"
    ''' gives "12345".
    ''' </summary>
    Public Sub OpenExistingComplaintAndPopulateForm(ByVal ChosenComplaint As ExistingComplaint)
        _loadingPreviousComplaint = True
        ResetForm()

        ' The True argument lets the reader pick the encoding from a byte order mark when the file
        ' has one.
        Dim ComplaintReader As New StreamReader(ChosenComplaint.FilePath, True)

        If ComplaintReader IsNot Nothing Then
            Dim str As String = Net.WebUtility.HtmlDecode(ComplaintReader.ReadLine())
            Dim cf As ChargeFields
            ' The line read before the loop is the one handled in the body, and the next line is
            ' read only at the bottom, after the Try block, so the loop ends when that read finds
            ' the end of the file. Every tag branch ends with Exit Try, so each line is matched by
            ' one tag only: the first check that matches wins. Each line is read with the &amp;,
            ' &lt; and &gt; that ExportToXML writes turned back into &, < and >.
            Do While str IsNot Nothing
                ' Any exception in a branch, such as a failed CDate, CBool or CInt, is caught
                ' below and ignored. That line's field keeps its reset value, and reading goes on
                ' with the next line.
                Try
                    If str.Contains("<AOBadge>") Then
                        txtBadgeNumber.Text = str.Replace("<AOBadge>", "").Replace("</AOBadge>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<AOName>") Then
                        txtOfficerName.Text = str.Replace("<AOName>", "").Replace("</AOName>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<ArrestOccurred>") Then
                        ' CBool accepts text such as "True" or "False". Any other value throws,
                        ' and the checkbox is left unchanged.
                        Me.chkArrestOccurred.Checked = CBool(str.Replace("<ArrestOccurred>", "").Replace("</ArrestOccurred>", "").Trim)
                        Exit Try
                    End If
                    If str.Contains("<Bond>") Then
                        ' A numeric bond such as "500" checks the amount button and fills txtBond.
                        ' Any other text, including an empty value, checks the to-be-set button,
                        ' and txtBond stays as reset.
                        If IsNumeric(str.Replace("<Bond>", "").Replace("</Bond>", "").Trim()) Then
                            Me.rdoBondAmount.Checked = True
                            Me.txtBond.Text = str.Replace("<Bond>", "").Replace("</Bond>", "").Trim()
                        Else
                            Me.rdoBondToBeSet.Checked = True
                        End If
                        Exit Try
                    End If
                    If str.Contains("<ChargeDate>") Then
                        Dim chargeDate As Date
                        ' ChargeDate fills both the arrest and charge dates. A DateOfArrest line
                        ' later in the file overwrites the arrest date, so the order of lines in
                        ' the file decides which arrest date stays.
                        chargeDate = CDate(str.Replace("<ChargeDate>", "").Replace("</ChargeDate>", "").Trim())
                        Me.dtArrestDate.Value = chargeDate
                        Me.dtChargeDate.Value = chargeDate
                        Exit Try
                    End If
                    'V1.0.31 - Turn on/off co-defendant list.
                    If str.Contains("<CoDefendants>") Then
                        Dim strC As String = str.Replace("<CoDefendants>", "").Replace("</CoDefendants>", "").Trim
                        ' Only the exact text "True" counts as yes; "true", "False" or an empty
                        ' value all check the No button.
                        If strC = "True" Then
                            Me.rdoCoDefYes.Checked = True
                        Else
                            Me.rdoCoDefNo.Checked = True
                        End If
                        Exit Try
                    End If
                    If str.Contains("<CoDefendantList>") Then
                        Dim strCoList As String = str.Replace("<CoDefendantList>", "").Replace("</CoDefendantList>", "").Trim
                        'V1.0.36 - Don't try to split it if it's blank.
                        If strCoList.Length > 0 Then
                            ' "A; B ;C" gives the entries "A", "B" and "C". An empty piece, as in
                            ' "A;;B", is added as an empty string. Entries are appended to
                            ' whatever _CoDefendantList already holds, because the list is created
                            ' only when it is Nothing.
                            Dim m() As String = strCoList.Split(";"c)
                            If m IsNot Nothing AndAlso m.Length > 0 Then
                                If _CoDefendantList Is Nothing Then _CoDefendantList = New List(Of String)
                                For Each strD As String In m
                                    _CoDefendantList.Add(strD.Trim)
                                Next
                            End If
                        End If
                        Exit Try
                    End If
                    If str.Contains("<Complainant>") Then
                        txtComplainant.Text = str.Replace("<Complainant>", "").Replace("</Complainant>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DateOfArrest>") Then
                        Me.dtArrestDate.Value = CDate(str.Replace("<DateOfArrest>", "").Replace("</DateOfArrest>", "").Trim)
                        Exit Try
                    End If
                    If str.Contains("<DCNNumber>") Then
                        txtDCNNumber.Text = str.Replace("<DCNNumber>", "").Replace("</DCNNumber>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefAddress>") Then
                        txtDefAddress.Text = str.Replace("<DefAddress>", "").Replace("</DefAddress>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefCity>") Then
                        txtDefCity.Text = str.Replace("<DefCity>", "").Replace("</DefCity>", "").Trim
                        Exit Try
                    End If
                    ' "<DefDLNState>" does not contain "<DefDLN>", because the characters after
                    ' "DefDLN" differ, so the state line falls through to its own check below.
                    If str.Contains("<DefDLN>") Then
                        txtDefDLN.Text = str.Replace("<DefDLN>", "").Replace("</DefDLN>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefDLNState>") Then
                        txtDefDLNState.Text = str.Replace("<DefDLNState>", "").Replace("</DefDLNState>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefDOB>") Then
                        ' A parseable date is rewritten as MM/dd/yyyy; for example, "1/5/1980"
                        ' becomes "01/05/1980". Text that is not a date leaves txtDefDOB as reset.
                        Dim tempDate As String = str.Replace("<DefDOB>", "").Replace("</DefDOB>", "").Trim
                        If IsDate(tempDate) Then
                            Dim dtm As Date = CDate(tempDate)
                            txtDefDOB.Text = String.Format("{0:MM/dd/yyyy}", dtm)
                        End If
                        Exit Try
                    End If
                    If str.Contains("<DefFirstName>") Then
                        txtDefFirst.Text = str.Replace("<DefFirstName>", "").Replace("</DefFirstName>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefGender>") Then
                        ' Setting SelectedItem to a string selects an entry only when it equals
                        ' one of the combo box's items. The same holds for race, court time and
                        ' agency below.
                        cboDefSex.SelectedItem = str.Replace("<DefGender>", "").Replace("</DefGender>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefLastName>") Then
                        txtDefLast.Text = str.Replace("<DefLastName>", "").Replace("</DefLastName>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefMiddleName>") Then
                        txtDefMiddle.Text = str.Replace("<DefMiddleName>", "").Replace("</DefMiddleName>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefPhone>") Then
                        txtDefPhone.Text = str.Replace("<DefPhone>", "").Replace("</DefPhone>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefRace>") Then
                        cboDefRace.SelectedItem = str.Replace("<DefRace>", "").Replace("</DefRace>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefSuffix>") Then
                        ' SelectedText writes into the editable text of the combo box instead of
                        ' choosing a list item.
                        cboDefSuffix.SelectedText = str.Replace("<DefSuffix>", "").Replace("</DefSuffix>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefState>") Then
                        txtDefState.Text = str.Replace("<DefState>", "").Replace("</DefState>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<DefZip>") Then
                        txtDefZip.Text = str.Replace("<DefZip>", "").Replace("</DefZip>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<Municipality>") Then
                        ' The file's text selects an agency only if it equals one of the "Code -
                        ' Description" items built in New.
                        Me.cboAgency.SelectedItem = str.Replace("<Municipality>", "").Replace("</Municipality>", "").Trim()
                        Exit Try
                    End If
                    If str.Contains("<NextDate>") Then
                        'V1.0.24 - handle TBD value
                        If IsDate(str.Replace("<NextDate>", "").Replace("</NextDate>", "").Trim) Then
                            Me.dtCourtDate.Value = CDate(str.Replace("<NextDate>", "").Replace("</NextDate>", "").Trim)
                            Me.rdoCourtDate.Checked = True
                        Else
                            Me.rdoCourtDateToBeSet.Checked = True
                        End If
                        Exit Try
                    End If
                    If str.Contains("<NextTime>") Then
                        Me.cboCourtTime.SelectedItem = str.Replace("<NextTime>", "").Replace("</NextTime>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<ReportNumber>") Then
                        txtReportNumber.Text = str.Replace("<ReportNumber>", "").Replace("</ReportNumber>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<SAONumber>") Then
                        txtSAONumber.Text = str.Replace("<SAONumber>", "").Replace("</SAONumber>", "").Trim
                        Exit Try
                    End If
                    '04/23/08 - Added calculation of statute class.
                    If str.Contains("<StatuteClass>") Then
                        Me.lblClass.Text = str.Replace("<StatuteClass>", "").Replace("</StatuteClass>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<SwornDate>") Then
                        Dim tempDate As String = str.Replace("<SwornDate>", "").Replace("</SwornDate>", "").Trim
                        ' Only dates after 01/01/2000 are applied. For example, "12/31/1999" or
                        ' "01/01/2000" leaves dtSwornDate unchanged.
                        If IsDate(tempDate) AndAlso CDate(tempDate) > CDate("01/01/2000") Then
                            Dim dtm As Date = CDate(tempDate)
                            'V1.0.09 - Handle old dates from children.
                            Me.dtSwornDate.Value = dtm
                        End If
                        Exit Try
                    End If
                    'V1.0.07 - Warrantless arrests.
                    If str.Contains("<ArrestTime>") Then
                        txtArrestTime.Text = str.Replace("<ArrestTime>", "").Replace("</ArrestTime>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("<WarrantlessDate>") Then
                        ' The line is taken without setting anything, so it never reaches the
                        ' checks below.
                        Exit Try
                    End If
                    If str.Contains("<WarrantlessArrest>") Then
                        Dim warArr As String = str.Replace("<WarrantlessArrest>", "").Replace("</WarrantlessArrest>", "").Trim
                        ' As with co-defendants, only the exact text "True" selects Yes.
                        If warArr = "True" Then
                            Me.rdoWarrantlessYes.Checked = True
                        Else
                            Me.rdoWarrantlessNo.Checked = True
                        End If
                        Exit Try
                    End If
                    '06/20/08 - Changed from MVR data clip to vehicle info.
                    If str.Contains("VehLicensePlateNum") Then
                        ' In this branch and in the year, type, make and VIN branches, the line
                        ' that creates _VehicleInfo also switches btnVehicleInfo to the populated
                        ' icon. Later vehicle lines only fill fields.
                        If _VehicleInfo Is Nothing Then
                            _VehicleInfo = New VehicleFields
                            Me.btnVehicleInfo.Image = My.Resources.vehicle_info_populated_icon
                        End If
                        _VehicleInfo.LicensePlateNumber = str.Replace("<VehLicensePlateNum>", "").Replace("</VehLicensePlateNum>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("VehLicensePlateState") Then
                        If _VehicleInfo Is Nothing Then _VehicleInfo = New VehicleFields
                        _VehicleInfo.LicensePlateState = str.Replace("<VehLicensePlateState>", "").Replace("</VehLicensePlateState>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("VehRegYear") Then
                        If _VehicleInfo Is Nothing Then
                            _VehicleInfo = New VehicleFields
                            Me.btnVehicleInfo.Image = My.Resources.vehicle_info_populated_icon
                        End If
                        Dim rY As String = str.Replace("<VehRegYear>", "").Replace("</VehRegYear>", "").Trim
                        ' A year that is not numeric leaves RegistrationYear at whatever
                        ' VehicleFields starts with. The VehYear branch below works the same way.
                        If IsNumeric(rY) Then
                            _VehicleInfo.RegistrationYear = CInt(rY)
                        End If
                        Exit Try
                    End If
                    If str.Contains("VehType") Then
                        If _VehicleInfo Is Nothing Then
                            _VehicleInfo = New VehicleFields
                            Me.btnVehicleInfo.Image = My.Resources.vehicle_info_populated_icon
                        End If
                        _VehicleInfo.VehicleType = str.Replace("<VehType>", "").Replace("</VehType>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("VehMake") Then
                        If _VehicleInfo Is Nothing Then
                            _VehicleInfo = New VehicleFields
                            Me.btnVehicleInfo.Image = My.Resources.vehicle_info_populated_icon
                        End If
                        _VehicleInfo.Make = str.Replace("<VehMake>", "").Replace("</VehMake>", "").Trim
                        Exit Try
                    End If
                    If str.Contains("VehYear") Then
                        If _VehicleInfo Is Nothing Then
                            _VehicleInfo = New VehicleFields
                            Me.btnVehicleInfo.Image = My.Resources.vehicle_info_populated_icon
                        End If
                        Dim vY As String = str.Replace("<VehYear>", "").Replace("</VehYear>", "").Trim
                        If IsNumeric(vY) Then
                            _VehicleInfo.VehicleYear = CInt(vY)
                        End If
                        Exit Try
                    End If
                    If str.Contains("VehVIN") Then
                        If _VehicleInfo Is Nothing Then
                            _VehicleInfo = New VehicleFields
                            Me.btnVehicleInfo.Image = My.Resources.vehicle_info_populated_icon
                        End If
                        _VehicleInfo.VIN = str.Replace("<VehVIN>", "").Replace("</VehVIN>", "").Trim
                        Exit Try
                    End If
                    ' From here the inner loop reads its own lines until one contains
                    ' "</ChargeList>"; the read after the Try then moves past that closing line.
                    ' cf collects fields from a "<Charge>" line up to "</Charge>" and is added to
                    ' gCitationData.ChargeList on the closing line. If the file ends before
                    ' "</ChargeList>", the inner loop fails on the missing line, the exception is
                    ' caught, and the outer loop then ends.
                    If str.Contains("<ChargeList>") Then
                        str = Net.WebUtility.HtmlDecode(ComplaintReader.ReadLine())
                        Do While Not str.Contains("</ChargeList>")
                            If str.Contains("<Charge>") Then
                                cf = New ChargeFields
                            ElseIf str.Contains("</Charge>") Then
                                gCitationData.ChargeList.Add(cf)
                                cf = Nothing
                            ElseIf str.Contains("<ChargeOrderNum>") Then
                                cf.ChargeOrderNum = CInt(str.Replace("<ChargeOrderNum>", "").Replace("</ChargeOrderNum>", "").Trim())
                            ElseIf str.Contains("<StatuteID>") Then
                                cf.StatuteID = str.Replace("<StatuteID>", "").Replace("</StatuteID>", "").Trim()
                            ElseIf str.Contains("<StatuteDesc>") Then
                                cf.StatuteDesc = str.Replace("<StatuteDesc>", "").Replace("</StatuteDesc>", "").Trim()
                            ElseIf str.Contains("<DescriptionOfOffense>") Then
                                cf.DescriptionOfOffense = str.Replace("<DescriptionOfOffense>", "").Replace("</DescriptionOfOffense>", "").Trim()
                                'V1.0.18 - Fix to handle carriage returns in charge text.
                                If Not str.Contains("</DescriptionOfOffense>") Then
                                    ' A description that spans several lines is rebuilt by
                                    ' trimming each following line and joining it with CRLF, until
                                    ' a line holds the closing tag. For example, a three-line
                                    ' description reads two more lines. The counter stops the loop
                                    ' after at most 11 extra lines even if no closing tag appears.
                                    Dim counter As Integer = 0
                                    Do
                                        str = Net.WebUtility.HtmlDecode(ComplaintReader.ReadLine())
                                        cf.DescriptionOfOffense &= vbCrLf & str.Replace("<DescriptionOfOffense>", "").Replace("</DescriptionOfOffense>", "").Trim()
                                        counter += 1
                                    Loop While Not str.Contains("</DescriptionOfOffense>") AndAlso counter <= 10
                                End If
                            ElseIf str.Contains("<ChargeClass>") Then
                                cf.ChargeClass = str.Replace("<ChargeClass>", "").Replace("</ChargeClass>", "").Trim()
                            ElseIf str.Contains("<CaseType>") Then
                                cf.CaseType = str.Replace("<CaseType>", "").Replace("</CaseType>", "").Trim()
                            End If
                            str = Net.WebUtility.HtmlDecode(ComplaintReader.ReadLine())
                        Loop
                        'Sort the list.
                        If gCitationData.ChargeList IsNot Nothing AndAlso gCitationData.ChargeList.Count > 0 Then
                            ' Sort uses ChargeFields' own default comparison, so the grid order is
                            ' whatever that comparison defines. Each charge then becomes one grid
                            ' row, and its last two cells are left empty.
                            gCitationData.ChargeList.Sort()
                            For Each cf In gCitationData.ChargeList
                                Me.dgCharges.Rows.Add(cf.ChargeOrderNum, cf.StatuteID, cf.StatuteDesc, cf.ChargeClass, cf.CaseType, Nothing, Nothing)
                            Next
                        End If
                    End If
                Catch ex As Exception
                    'something went wrong here.
                End Try
                ' This read is the only one that moves the outer loop forward. Lines taken by the
                ' charge block's inner reads are not seen again here.
                str = Net.WebUtility.HtmlDecode(ComplaintReader.ReadLine())
            Loop
        End If
        ' The file is closed only after the loop has read to its end.
        ComplaintReader.Close()
        ComplaintReader = Nothing
        ' Lowered only after every line is processed, so the flag stays True for the whole time
        ' controls are being filled from the file.
        _loadingPreviousComplaint = False
    End Sub

End Class
