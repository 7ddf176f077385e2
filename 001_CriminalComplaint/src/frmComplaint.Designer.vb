Partial Class frmComplaint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtReportNumber = New System.Windows.Forms.MaskedTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDefendantInfo = New System.Windows.Forms.Label()
        Me.btnDataClip = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDefLast = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDefFirst = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDefMiddle = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboDefSuffix = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDefAddress = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDefCity = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDefState = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDefZip = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtDefDOB = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDefSex = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboDefRace = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtDefPhone = New System.Windows.Forms.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDefDLN = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtDefDLNState = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboAgency = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtDCNNumber = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtSAONumber = New System.Windows.Forms.TextBox()
        Me.pnlOfficer = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtComplainant = New System.Windows.Forms.TextBox()
        Me.chkArrestOccurred = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtOfficerName = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtBadgeNumber = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.dtArrestDate = New PelteViaLib.PelteViaDateTimePicker()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtArrestTime = New System.Windows.Forms.MaskedTextBox()
        Me.grpWarrantlessArrest = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.rdoWarrantlessYes = New System.Windows.Forms.RadioButton()
        Me.rdoWarrantlessNo = New System.Windows.Forms.RadioButton()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.dtSwornDate = New PelteViaLib.PelteViaDateTimePicker()
        Me.pnlCourtInfo = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.grpCourtDate = New System.Windows.Forms.GroupBox()
        Me.rdoCourtDateToBeSet = New System.Windows.Forms.RadioButton()
        Me.rdoCourtDate = New System.Windows.Forms.RadioButton()
        Me.dtCourtDate = New System.Windows.Forms.DateTimePicker()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.cboCourtTime = New System.Windows.Forms.ComboBox()
        Me.grpBond = New System.Windows.Forms.GroupBox()
        Me.rdoBondToBeSet = New System.Windows.Forms.RadioButton()
        Me.rdoBondAmount = New System.Windows.Forms.RadioButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtBond = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.rdoCoDefYes = New System.Windows.Forms.RadioButton()
        Me.rdoCoDefNo = New System.Windows.Forms.RadioButton()
        Me.btnVehicleInfo = New System.Windows.Forms.Button()
        Me.pnlOffense = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.dtChargeDate = New PelteViaLib.PelteViaDateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnClearChargeInput = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblClass = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblCaseType = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtOffenseDesc = New System.Windows.Forms.RichTextBox()
        Me.btnEditNarrative = New System.Windows.Forms.Button()
        Me.btnAddCharge = New System.Windows.Forms.Button()
        Me.pnlCharge = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.dgCharges = New System.Windows.Forms.DataGridView()
        Me.colChargeNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colStatute = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCaseType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colEdit = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colDelete = New System.Windows.Forms.DataGridViewImageColumn()
        Me.pnlOutput = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnPreview = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnPrintPDF = New System.Windows.Forms.Button()
        Me.btnOpenExisting = New System.Windows.Forms.Button()
        Me.toolUIDesc = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlOfficer.SuspendLayout()
        Me.grpWarrantlessArrest.SuspendLayout()
        Me.pnlCourtInfo.SuspendLayout()
        Me.grpCourtDate.SuspendLayout()
        Me.grpBond.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlOffense.SuspendLayout()
        Me.pnlCharge.SuspendLayout()
        Me.pnlOutput.SuspendLayout()
        CType(Me.dgCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.txtReportNumber)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(6, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(480, 36)
        Me.Panel3.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Report #"
        '
        'txtReportNumber
        '
        Me.txtReportNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtReportNumber.Location = New System.Drawing.Point(66, 7)
        Me.txtReportNumber.Mask = "AAAA-00-000000"
        Me.txtReportNumber.Name = "txtReportNumber"
        Me.txtReportNumber.Size = New System.Drawing.Size(110, 20)
        Me.txtReportNumber.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label20.Location = New System.Drawing.Point(186, 11)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(126, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "(format AAAA-##-######)"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtDefDLNState)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.txtDefDLN)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.txtDefPhone)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.cboDefRace)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.cboDefSex)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtDefDOB)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtDefZip)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtDefState)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtDefCity)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtDefAddress)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cboDefSuffix)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtDefMiddle)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtDefFirst)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtDefLast)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnDataClip)
        Me.Panel1.Controls.Add(Me.lblDefendantInfo)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(6, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(480, 166)
        Me.Panel1.TabIndex = 1
        '
        'lblDefendantInfo
        '
        Me.lblDefendantInfo.AutoSize = True
        Me.lblDefendantInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefendantInfo.Location = New System.Drawing.Point(8, 6)
        Me.lblDefendantInfo.Name = "lblDefendantInfo"
        Me.lblDefendantInfo.Size = New System.Drawing.Size(160, 16)
        Me.lblDefendantInfo.TabIndex = 0
        Me.lblDefendantInfo.Text = "Defendant Information"
        '
        'btnDataClip
        '
        Me.btnDataClip.Location = New System.Drawing.Point(384, 3)
        Me.btnDataClip.Name = "btnDataClip"
        Me.btnDataClip.Size = New System.Drawing.Size(88, 24)
        Me.btnDataClip.TabIndex = 1
        Me.btnDataClip.Text = "Data Clip"
        Me.btnDataClip.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Last Name"
        '
        'txtDefLast
        '
        Me.txtDefLast.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDefLast.Location = New System.Drawing.Point(8, 46)
        Me.txtDefLast.Name = "txtDefLast"
        Me.txtDefLast.Size = New System.Drawing.Size(150, 20)
        Me.txtDefLast.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(164, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "First"
        '
        'txtDefFirst
        '
        Me.txtDefFirst.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDefFirst.Location = New System.Drawing.Point(164, 46)
        Me.txtDefFirst.Name = "txtDefFirst"
        Me.txtDefFirst.Size = New System.Drawing.Size(120, 20)
        Me.txtDefFirst.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(290, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Middle"
        '
        'txtDefMiddle
        '
        Me.txtDefMiddle.Location = New System.Drawing.Point(290, 46)
        Me.txtDefMiddle.Name = "txtDefMiddle"
        Me.txtDefMiddle.Size = New System.Drawing.Size(100, 20)
        Me.txtDefMiddle.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(396, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Suffix"
        '
        'cboDefSuffix
        '
        Me.cboDefSuffix.FormattingEnabled = True
        Me.cboDefSuffix.Items.AddRange(New Object() {"", "JR", "SR", "II", "III", "IV"})
        Me.cboDefSuffix.Location = New System.Drawing.Point(396, 46)
        Me.cboDefSuffix.Name = "cboDefSuffix"
        Me.cboDefSuffix.Size = New System.Drawing.Size(76, 21)
        Me.cboDefSuffix.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Address"
        '
        'txtDefAddress
        '
        Me.txtDefAddress.Location = New System.Drawing.Point(8, 90)
        Me.txtDefAddress.Name = "txtDefAddress"
        Me.txtDefAddress.Size = New System.Drawing.Size(200, 20)
        Me.txtDefAddress.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(214, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "City"
        '
        'txtDefCity
        '
        Me.txtDefCity.Location = New System.Drawing.Point(214, 90)
        Me.txtDefCity.Name = "txtDefCity"
        Me.txtDefCity.Size = New System.Drawing.Size(130, 20)
        Me.txtDefCity.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(350, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "State"
        '
        'txtDefState
        '
        Me.txtDefState.Location = New System.Drawing.Point(350, 90)
        Me.txtDefState.Name = "txtDefState"
        Me.txtDefState.Size = New System.Drawing.Size(40, 20)
        Me.txtDefState.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(396, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Zip"
        '
        'txtDefZip
        '
        Me.txtDefZip.Location = New System.Drawing.Point(396, 90)
        Me.txtDefZip.Name = "txtDefZip"
        Me.txtDefZip.Size = New System.Drawing.Size(76, 20)
        Me.txtDefZip.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 116)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "DOB"
        '
        'txtDefDOB
        '
        Me.txtDefDOB.Location = New System.Drawing.Point(8, 134)
        Me.txtDefDOB.Mask = "00/00/0000"
        Me.txtDefDOB.Name = "txtDefDOB"
        Me.txtDefDOB.Size = New System.Drawing.Size(76, 20)
        Me.txtDefDOB.TabIndex = 19
        Me.txtDefDOB.ValidatingType = GetType(Date)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(90, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Sex"
        '
        'cboDefSex
        '
        Me.cboDefSex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDefSex.FormattingEnabled = True
        Me.cboDefSex.Items.AddRange(New Object() {"M", "F"})
        Me.cboDefSex.Location = New System.Drawing.Point(90, 134)
        Me.cboDefSex.Name = "cboDefSex"
        Me.cboDefSex.Size = New System.Drawing.Size(48, 21)
        Me.cboDefSex.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(144, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Race"
        '
        'cboDefRace
        '
        Me.cboDefRace.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDefRace.FormattingEnabled = True
        Me.cboDefRace.Items.AddRange(New Object() {"W", "B", "H", "A", "I", "U"})
        Me.cboDefRace.Location = New System.Drawing.Point(144, 134)
        Me.cboDefRace.Name = "cboDefRace"
        Me.cboDefRace.Size = New System.Drawing.Size(48, 21)
        Me.cboDefRace.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(198, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Phone"
        '
        'txtDefPhone
        '
        Me.txtDefPhone.Location = New System.Drawing.Point(198, 134)
        Me.txtDefPhone.Mask = "(999) 000-0000"
        Me.txtDefPhone.Name = "txtDefPhone"
        Me.txtDefPhone.Size = New System.Drawing.Size(100, 20)
        Me.txtDefPhone.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(304, 116)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 13)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "DL #"
        '
        'txtDefDLN
        '
        Me.txtDefDLN.Location = New System.Drawing.Point(304, 134)
        Me.txtDefDLN.Name = "txtDefDLN"
        Me.txtDefDLN.Size = New System.Drawing.Size(110, 20)
        Me.txtDefDLN.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(420, 116)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 13)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "DL State"
        '
        'txtDefDLNState
        '
        Me.txtDefDLNState.Location = New System.Drawing.Point(420, 134)
        Me.txtDefDLNState.Name = "txtDefDLNState"
        Me.txtDefDLNState.Size = New System.Drawing.Size(52, 20)
        Me.txtDefDLNState.TabIndex = 29
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtSAONumber)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.txtDCNNumber)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.cboAgency)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(6, 220)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(480, 70)
        Me.Panel2.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(140, 16)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Agency Information"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Agency"
        '
        'cboAgency
        '
        Me.cboAgency.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cboAgency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAgency.FormattingEnabled = True
        Me.cboAgency.Location = New System.Drawing.Point(8, 44)
        Me.cboAgency.Name = "cboAgency"
        Me.cboAgency.Size = New System.Drawing.Size(220, 21)
        Me.cboAgency.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(234, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "DCN #"
        '
        'txtDCNNumber
        '
        Me.txtDCNNumber.Location = New System.Drawing.Point(234, 44)
        Me.txtDCNNumber.Name = "txtDCNNumber"
        Me.txtDCNNumber.Size = New System.Drawing.Size(115, 20)
        Me.txtDCNNumber.TabIndex = 4
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(355, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(39, 13)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "SAO #"
        '
        'txtSAONumber
        '
        Me.txtSAONumber.Location = New System.Drawing.Point(355, 44)
        Me.txtSAONumber.Name = "txtSAONumber"
        Me.txtSAONumber.Size = New System.Drawing.Size(117, 20)
        Me.txtSAONumber.TabIndex = 6
        '
        'pnlOfficer
        '
        Me.pnlOfficer.Controls.Add(Me.grpWarrantlessArrest)
        Me.pnlOfficer.Controls.Add(Me.txtArrestTime)
        Me.pnlOfficer.Controls.Add(Me.Label34)
        Me.pnlOfficer.Controls.Add(Me.dtArrestDate)
        Me.pnlOfficer.Controls.Add(Me.Label33)
        Me.pnlOfficer.Controls.Add(Me.txtBadgeNumber)
        Me.pnlOfficer.Controls.Add(Me.Label32)
        Me.pnlOfficer.Controls.Add(Me.txtOfficerName)
        Me.pnlOfficer.Controls.Add(Me.Label27)
        Me.pnlOfficer.Controls.Add(Me.chkArrestOccurred)
        Me.pnlOfficer.Controls.Add(Me.txtComplainant)
        Me.pnlOfficer.Controls.Add(Me.Label31)
        Me.pnlOfficer.Controls.Add(Me.Label30)
        Me.pnlOfficer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOfficer.Location = New System.Drawing.Point(6, 296)
        Me.pnlOfficer.Name = "pnlOfficer"
        Me.pnlOfficer.Size = New System.Drawing.Size(480, 168)
        Me.pnlOfficer.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 6)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(196, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Officer / Arrest Information"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Complainant"
        '
        'txtComplainant
        '
        Me.txtComplainant.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtComplainant.Location = New System.Drawing.Point(8, 44)
        Me.txtComplainant.Name = "txtComplainant"
        Me.txtComplainant.Size = New System.Drawing.Size(220, 20)
        Me.txtComplainant.TabIndex = 2
        '
        'chkArrestOccurred
        '
        Me.chkArrestOccurred.AutoSize = True
        Me.chkArrestOccurred.Location = New System.Drawing.Point(240, 46)
        Me.chkArrestOccurred.Name = "chkArrestOccurred"
        Me.chkArrestOccurred.Size = New System.Drawing.Size(140, 17)
        Me.chkArrestOccurred.TabIndex = 3
        Me.chkArrestOccurred.Text = "Arrest Already Occurred"
        Me.chkArrestOccurred.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 70)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(86, 13)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Arresting Officer"
        '
        'txtOfficerName
        '
        Me.txtOfficerName.BackColor = System.Drawing.Color.LightGray
        Me.txtOfficerName.Enabled = False
        Me.txtOfficerName.Location = New System.Drawing.Point(8, 88)
        Me.txtOfficerName.Name = "txtOfficerName"
        Me.txtOfficerName.Size = New System.Drawing.Size(180, 20)
        Me.txtOfficerName.TabIndex = 5
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(194, 70)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 13)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "Badge #"
        '
        'txtBadgeNumber
        '
        Me.txtBadgeNumber.BackColor = System.Drawing.Color.LightGray
        Me.txtBadgeNumber.Enabled = False
        Me.txtBadgeNumber.Location = New System.Drawing.Point(194, 88)
        Me.txtBadgeNumber.Name = "txtBadgeNumber"
        Me.txtBadgeNumber.Size = New System.Drawing.Size(80, 20)
        Me.txtBadgeNumber.TabIndex = 7
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(280, 70)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 13)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "Arrest Date"
        '
        'dtArrestDate
        '
        Me.dtArrestDate.Enabled = False
        Me.dtArrestDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtArrestDate.InitialColor = System.Drawing.Color.LightGray
        Me.dtArrestDate.Location = New System.Drawing.Point(280, 88)
        Me.dtArrestDate.Name = "dtArrestDate"
        Me.dtArrestDate.Size = New System.Drawing.Size(100, 20)
        Me.dtArrestDate.TabIndex = 9
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(386, 70)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 13)
        Me.Label34.TabIndex = 10
        Me.Label34.Text = "Arrest Time"
        '
        'txtArrestTime
        '
        Me.txtArrestTime.BackColor = System.Drawing.Color.LightGray
        Me.txtArrestTime.Enabled = False
        Me.txtArrestTime.Location = New System.Drawing.Point(386, 88)
        Me.txtArrestTime.Mask = "00:00"
        Me.txtArrestTime.Name = "txtArrestTime"
        Me.txtArrestTime.Size = New System.Drawing.Size(50, 20)
        Me.txtArrestTime.TabIndex = 11
        Me.txtArrestTime.ValidatingType = GetType(Date)
        '
        'grpWarrantlessArrest
        '
        Me.grpWarrantlessArrest.Controls.Add(Me.dtSwornDate)
        Me.grpWarrantlessArrest.Controls.Add(Me.Label37)
        Me.grpWarrantlessArrest.Controls.Add(Me.rdoWarrantlessNo)
        Me.grpWarrantlessArrest.Controls.Add(Me.rdoWarrantlessYes)
        Me.grpWarrantlessArrest.Controls.Add(Me.Label35)
        Me.grpWarrantlessArrest.Location = New System.Drawing.Point(8, 114)
        Me.grpWarrantlessArrest.Name = "grpWarrantlessArrest"
        Me.grpWarrantlessArrest.Size = New System.Drawing.Size(464, 46)
        Me.grpWarrantlessArrest.TabIndex = 12
        Me.grpWarrantlessArrest.TabStop = False
        Me.grpWarrantlessArrest.Text = ""
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(8, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(102, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Warrantless Arrest?"
        '
        'rdoWarrantlessYes
        '
        Me.rdoWarrantlessYes.AutoSize = True
        Me.rdoWarrantlessYes.Location = New System.Drawing.Point(132, 17)
        Me.rdoWarrantlessYes.Name = "rdoWarrantlessYes"
        Me.rdoWarrantlessYes.Size = New System.Drawing.Size(43, 17)
        Me.rdoWarrantlessYes.TabIndex = 1
        Me.rdoWarrantlessYes.TabStop = True
        Me.rdoWarrantlessYes.Text = "Yes"
        Me.rdoWarrantlessYes.UseVisualStyleBackColor = True
        '
        'rdoWarrantlessNo
        '
        Me.rdoWarrantlessNo.AutoSize = True
        Me.rdoWarrantlessNo.Location = New System.Drawing.Point(182, 17)
        Me.rdoWarrantlessNo.Name = "rdoWarrantlessNo"
        Me.rdoWarrantlessNo.Size = New System.Drawing.Size(39, 17)
        Me.rdoWarrantlessNo.TabIndex = 2
        Me.rdoWarrantlessNo.TabStop = True
        Me.rdoWarrantlessNo.Text = "No"
        Me.rdoWarrantlessNo.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(248, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(62, 13)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Sworn Date"
        '
        'dtSwornDate
        '
        Me.dtSwornDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtSwornDate.Location = New System.Drawing.Point(318, 15)
        Me.dtSwornDate.Name = "dtSwornDate"
        Me.dtSwornDate.Size = New System.Drawing.Size(110, 20)
        Me.dtSwornDate.TabIndex = 4
        '
        'pnlCourtInfo
        '
        Me.pnlCourtInfo.Controls.Add(Me.grpBond)
        Me.pnlCourtInfo.Controls.Add(Me.grpCourtDate)
        Me.pnlCourtInfo.Controls.Add(Me.Label38)
        Me.pnlCourtInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCourtInfo.Location = New System.Drawing.Point(6, 470)
        Me.pnlCourtInfo.Name = "pnlCourtInfo"
        Me.pnlCourtInfo.Size = New System.Drawing.Size(480, 130)
        Me.pnlCourtInfo.TabIndex = 4
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(130, 16)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Court Information"
        '
        'grpCourtDate
        '
        Me.grpCourtDate.Controls.Add(Me.cboCourtTime)
        Me.grpCourtDate.Controls.Add(Me.Label39)
        Me.grpCourtDate.Controls.Add(Me.dtCourtDate)
        Me.grpCourtDate.Controls.Add(Me.rdoCourtDate)
        Me.grpCourtDate.Controls.Add(Me.rdoCourtDateToBeSet)
        Me.grpCourtDate.Location = New System.Drawing.Point(8, 26)
        Me.grpCourtDate.Name = "grpCourtDate"
        Me.grpCourtDate.Size = New System.Drawing.Size(250, 96)
        Me.grpCourtDate.TabIndex = 1
        Me.grpCourtDate.TabStop = False
        Me.grpCourtDate.Text = "Court Date"
        '
        'rdoCourtDateToBeSet
        '
        Me.rdoCourtDateToBeSet.AutoSize = True
        Me.rdoCourtDateToBeSet.Location = New System.Drawing.Point(10, 20)
        Me.rdoCourtDateToBeSet.Name = "rdoCourtDateToBeSet"
        Me.rdoCourtDateToBeSet.Size = New System.Drawing.Size(70, 17)
        Me.rdoCourtDateToBeSet.TabIndex = 0
        Me.rdoCourtDateToBeSet.TabStop = True
        Me.rdoCourtDateToBeSet.Text = "To Be Set"
        Me.rdoCourtDateToBeSet.UseVisualStyleBackColor = True
        '
        'rdoCourtDate
        '
        Me.rdoCourtDate.AutoSize = True
        Me.rdoCourtDate.Location = New System.Drawing.Point(10, 46)
        Me.rdoCourtDate.Name = "rdoCourtDate"
        Me.rdoCourtDate.Size = New System.Drawing.Size(48, 17)
        Me.rdoCourtDate.TabIndex = 1
        Me.rdoCourtDate.TabStop = True
        Me.rdoCourtDate.Text = "Date"
        Me.rdoCourtDate.UseVisualStyleBackColor = True
        '
        'dtCourtDate
        '
        Me.dtCourtDate.Enabled = False
        Me.dtCourtDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtCourtDate.Location = New System.Drawing.Point(84, 44)
        Me.dtCourtDate.Name = "dtCourtDate"
        Me.dtCourtDate.Size = New System.Drawing.Size(150, 20)
        Me.dtCourtDate.TabIndex = 2
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(10, 73)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(58, 13)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "Court Time"
        '
        'cboCourtTime
        '
        Me.cboCourtTime.Enabled = False
        Me.cboCourtTime.FormattingEnabled = True
        Me.cboCourtTime.Items.AddRange(New Object() {"9:00 AM", "9:30 AM", "10:00 AM", "10:30 AM", "11:00 AM", "1:00 PM", "1:30 PM", "2:00 PM", "2:30 PM", "3:00 PM"})
        Me.cboCourtTime.Location = New System.Drawing.Point(84, 70)
        Me.cboCourtTime.Name = "cboCourtTime"
        Me.cboCourtTime.Size = New System.Drawing.Size(150, 21)
        Me.cboCourtTime.TabIndex = 4
        '
        'grpBond
        '
        Me.grpBond.Controls.Add(Me.txtBond)
        Me.grpBond.Controls.Add(Me.Label40)
        Me.grpBond.Controls.Add(Me.rdoBondAmount)
        Me.grpBond.Controls.Add(Me.rdoBondToBeSet)
        Me.grpBond.Location = New System.Drawing.Point(266, 26)
        Me.grpBond.Name = "grpBond"
        Me.grpBond.Size = New System.Drawing.Size(206, 96)
        Me.grpBond.TabIndex = 2
        Me.grpBond.TabStop = False
        Me.grpBond.Text = "Bond"
        '
        'rdoBondToBeSet
        '
        Me.rdoBondToBeSet.AutoSize = True
        Me.rdoBondToBeSet.Location = New System.Drawing.Point(10, 20)
        Me.rdoBondToBeSet.Name = "rdoBondToBeSet"
        Me.rdoBondToBeSet.Size = New System.Drawing.Size(70, 17)
        Me.rdoBondToBeSet.TabIndex = 0
        Me.rdoBondToBeSet.TabStop = True
        Me.rdoBondToBeSet.Text = "To Be Set"
        Me.rdoBondToBeSet.UseVisualStyleBackColor = True
        '
        'rdoBondAmount
        '
        Me.rdoBondAmount.AutoSize = True
        Me.rdoBondAmount.Location = New System.Drawing.Point(10, 46)
        Me.rdoBondAmount.Name = "rdoBondAmount"
        Me.rdoBondAmount.Size = New System.Drawing.Size(61, 17)
        Me.rdoBondAmount.TabIndex = 1
        Me.rdoBondAmount.TabStop = True
        Me.rdoBondAmount.Text = "Amount"
        Me.rdoBondAmount.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(84, 49)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(13, 13)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "$"
        '
        'txtBond
        '
        Me.txtBond.BackColor = System.Drawing.Color.LightGray
        Me.txtBond.Enabled = False
        Me.txtBond.Location = New System.Drawing.Point(98, 46)
        Me.txtBond.Name = "txtBond"
        Me.txtBond.Size = New System.Drawing.Size(96, 20)
        Me.txtBond.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoCoDefNo)
        Me.GroupBox1.Controls.Add(Me.rdoCoDefYes)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 600)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 48)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = ""
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(8, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(82, 13)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Co-Defendants?"
        '
        'rdoCoDefYes
        '
        Me.rdoCoDefYes.AutoSize = True
        Me.rdoCoDefYes.Location = New System.Drawing.Point(110, 17)
        Me.rdoCoDefYes.Name = "rdoCoDefYes"
        Me.rdoCoDefYes.Size = New System.Drawing.Size(43, 17)
        Me.rdoCoDefYes.TabIndex = 1
        Me.rdoCoDefYes.TabStop = True
        Me.rdoCoDefYes.Text = "Yes"
        Me.rdoCoDefYes.UseVisualStyleBackColor = True
        '
        'rdoCoDefNo
        '
        Me.rdoCoDefNo.AutoSize = True
        Me.rdoCoDefNo.Location = New System.Drawing.Point(160, 17)
        Me.rdoCoDefNo.Name = "rdoCoDefNo"
        Me.rdoCoDefNo.Size = New System.Drawing.Size(39, 17)
        Me.rdoCoDefNo.TabIndex = 2
        Me.rdoCoDefNo.TabStop = True
        Me.rdoCoDefNo.Text = "No"
        Me.rdoCoDefNo.UseVisualStyleBackColor = True
        '
        'btnVehicleInfo
        '
        Me.btnVehicleInfo.Image = My.Resources.Resources.vehicle_info_icon
        Me.btnVehicleInfo.Location = New System.Drawing.Point(312, 606)
        Me.btnVehicleInfo.Name = "btnVehicleInfo"
        Me.btnVehicleInfo.Size = New System.Drawing.Size(174, 42)
        Me.btnVehicleInfo.TabIndex = 6
        Me.btnVehicleInfo.Text = "Vehicle Info"
        Me.btnVehicleInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnVehicleInfo.UseVisualStyleBackColor = True
        '
        'pnlOffense
        '
        Me.pnlOffense.Controls.Add(Me.btnAddCharge)
        Me.pnlOffense.Controls.Add(Me.btnEditNarrative)
        Me.pnlOffense.Controls.Add(Me.txtOffenseDesc)
        Me.pnlOffense.Controls.Add(Me.Label28)
        Me.pnlOffense.Controls.Add(Me.lblCaseType)
        Me.pnlOffense.Controls.Add(Me.Label25)
        Me.pnlOffense.Controls.Add(Me.lblClass)
        Me.pnlOffense.Controls.Add(Me.Label24)
        Me.pnlOffense.Controls.Add(Me.btnClearChargeInput)
        Me.pnlOffense.Controls.Add(Me.Label23)
        Me.pnlOffense.Controls.Add(Me.dtChargeDate)
        Me.pnlOffense.Controls.Add(Me.Label26)
        Me.pnlOffense.Controls.Add(Me.Label22)
        Me.pnlOffense.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOffense.Location = New System.Drawing.Point(492, 6)
        Me.pnlOffense.Name = "pnlOffense"
        Me.pnlOffense.Size = New System.Drawing.Size(486, 206)
        Me.pnlOffense.TabIndex = 7
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 16)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Offense"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(290, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Charge Date"
        '
        'dtChargeDate
        '
        Me.dtChargeDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtChargeDate.InitialColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtChargeDate.Location = New System.Drawing.Point(366, 6)
        Me.dtChargeDate.Name = "dtChargeDate"
        Me.dtChargeDate.Size = New System.Drawing.Size(110, 20)
        Me.dtChargeDate.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 29)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Statute"
        '
        'btnClearChargeInput
        '
        Me.btnClearChargeInput.Enabled = False
        Me.btnClearChargeInput.Image = My.Resources.Resources.cancelTiny
        Me.btnClearChargeInput.Location = New System.Drawing.Point(393, 45)
        Me.btnClearChargeInput.Name = "btnClearChargeInput"
        Me.btnClearChargeInput.Size = New System.Drawing.Size(85, 25)
        Me.btnClearChargeInput.TabIndex = 21
        Me.btnClearChargeInput.Text = "Clear"
        Me.btnClearChargeInput.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClearChargeInput.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 80)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 13)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Class"
        '
        'lblClass
        '
        Me.lblClass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblClass.Location = New System.Drawing.Point(50, 77)
        Me.lblClass.Name = "lblClass"
        Me.lblClass.Size = New System.Drawing.Size(60, 20)
        Me.lblClass.TabIndex = 23
        Me.lblClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(124, 80)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 13)
        Me.Label25.TabIndex = 24
        Me.Label25.Text = "Case Type"
        '
        'lblCaseType
        '
        Me.lblCaseType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCaseType.Location = New System.Drawing.Point(186, 77)
        Me.lblCaseType.Name = "lblCaseType"
        Me.lblCaseType.Size = New System.Drawing.Size(60, 20)
        Me.lblCaseType.TabIndex = 25
        Me.lblCaseType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(12, 102)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(92, 13)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "Offense Narrative"
        '
        'txtOffenseDesc
        '
        Me.txtOffenseDesc.Location = New System.Drawing.Point(12, 120)
        Me.txtOffenseDesc.Name = "txtOffenseDesc"
        Me.txtOffenseDesc.Size = New System.Drawing.Size(375, 78)
        Me.txtOffenseDesc.TabIndex = 27
        '
        'btnEditNarrative
        '
        Me.btnEditNarrative.Enabled = False
        Me.btnEditNarrative.Location = New System.Drawing.Point(393, 120)
        Me.btnEditNarrative.Name = "btnEditNarrative"
        Me.btnEditNarrative.Size = New System.Drawing.Size(85, 36)
        Me.btnEditNarrative.TabIndex = 28
        Me.btnEditNarrative.Text = "Edit Narrative"
        Me.btnEditNarrative.UseVisualStyleBackColor = True
        '
        'btnAddCharge
        '
        Me.btnAddCharge.Enabled = False
        Me.btnAddCharge.Location = New System.Drawing.Point(393, 162)
        Me.btnAddCharge.Name = "btnAddCharge"
        Me.btnAddCharge.Size = New System.Drawing.Size(85, 36)
        Me.btnAddCharge.TabIndex = 29
        Me.btnAddCharge.Text = "Add Charge"
        Me.btnAddCharge.UseVisualStyleBackColor = True
        '
        'pnlCharge
        '
        Me.pnlCharge.Controls.Add(Me.dgCharges)
        Me.pnlCharge.Controls.Add(Me.Label29)
        Me.pnlCharge.Controls.Add(Me.Label21)
        Me.pnlCharge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCharge.Location = New System.Drawing.Point(492, 218)
        Me.pnlCharge.Name = "pnlCharge"
        Me.pnlCharge.Size = New System.Drawing.Size(486, 362)
        Me.pnlCharge.TabIndex = 8
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 16)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Charges"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label29.Location = New System.Drawing.Point(80, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(330, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Click the edit icon to review a charge, the delete icon to remove it"
        '
        'dgCharges
        '
        Me.dgCharges.AllowUserToAddRows = False
        Me.dgCharges.AllowUserToDeleteRows = False
        Me.dgCharges.AllowUserToResizeRows = False
        Me.dgCharges.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgCharges.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCharges.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colChargeNum, Me.colStatute, Me.colDesc, Me.colClass, Me.colCaseType, Me.colEdit, Me.colDelete})
        Me.dgCharges.Location = New System.Drawing.Point(8, 26)
        Me.dgCharges.MultiSelect = False
        Me.dgCharges.Name = "dgCharges"
        Me.dgCharges.ReadOnly = True
        Me.dgCharges.RowHeadersVisible = False
        Me.dgCharges.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgCharges.Size = New System.Drawing.Size(470, 328)
        Me.dgCharges.TabIndex = 2
        '
        'colChargeNum
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colChargeNum.DefaultCellStyle = DataGridViewCellStyle1
        Me.colChargeNum.HeaderText = "#"
        Me.colChargeNum.Name = "colChargeNum"
        Me.colChargeNum.ReadOnly = True
        Me.colChargeNum.Width = 30
        '
        'colStatute
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colStatute.DefaultCellStyle = DataGridViewCellStyle2
        Me.colStatute.HeaderText = "Statute"
        Me.colStatute.Name = "colStatute"
        Me.colStatute.ReadOnly = True
        Me.colStatute.Width = 110
        '
        'colDesc
        '
        Me.colDesc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colDesc.DefaultCellStyle = DataGridViewCellStyle3
        Me.colDesc.HeaderText = "Description"
        Me.colDesc.Name = "colDesc"
        Me.colDesc.ReadOnly = True
        '
        'colClass
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colClass.DefaultCellStyle = DataGridViewCellStyle4
        Me.colClass.HeaderText = "Class"
        Me.colClass.Name = "colClass"
        Me.colClass.ReadOnly = True
        Me.colClass.Width = 45
        '
        'colCaseType
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colCaseType.DefaultCellStyle = DataGridViewCellStyle5
        Me.colCaseType.HeaderText = "Case Type"
        Me.colCaseType.Name = "colCaseType"
        Me.colCaseType.ReadOnly = True
        Me.colCaseType.Width = 64
        '
        'colEdit
        '
        Me.colEdit.HeaderText = "Edit"
        Me.colEdit.Image = My.Resources.Resources.verified
        Me.colEdit.Name = "colEdit"
        Me.colEdit.ReadOnly = True
        Me.colEdit.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colEdit.Width = 36
        '
        'colDelete
        '
        Me.colDelete.HeaderText = "Delete"
        Me.colDelete.Image = My.Resources.Resources.Delete
        Me.colDelete.Name = "colDelete"
        Me.colDelete.ReadOnly = True
        Me.colDelete.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDelete.Width = 44
        '
        'pnlOutput
        '
        Me.pnlOutput.Controls.Add(Me.btnOpenExisting)
        Me.pnlOutput.Controls.Add(Me.btnPrintPDF)
        Me.pnlOutput.Controls.Add(Me.btnPrint)
        Me.pnlOutput.Controls.Add(Me.btnPreview)
        Me.pnlOutput.Controls.Add(Me.btnSave)
        Me.pnlOutput.Controls.Add(Me.Label41)
        Me.pnlOutput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOutput.Location = New System.Drawing.Point(492, 586)
        Me.pnlOutput.Name = "pnlOutput"
        Me.pnlOutput.Size = New System.Drawing.Size(486, 68)
        Me.pnlOutput.TabIndex = 9
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(8, 4)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(50, 16)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Output"
        '
        'btnSave
        '
        Me.btnSave.Image = My.Resources.Resources.Save
        Me.btnSave.Location = New System.Drawing.Point(8, 25)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(88, 36)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnPreview
        '
        Me.btnPreview.Location = New System.Drawing.Point(100, 25)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(88, 36)
        Me.btnPreview.TabIndex = 2
        Me.btnPreview.Text = "Preview"
        Me.btnPreview.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(192, 25)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(88, 36)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnPrintPDF
        '
        Me.btnPrintPDF.Location = New System.Drawing.Point(284, 25)
        Me.btnPrintPDF.Name = "btnPrintPDF"
        Me.btnPrintPDF.Size = New System.Drawing.Size(88, 36)
        Me.btnPrintPDF.TabIndex = 4
        Me.btnPrintPDF.Text = "Print + PDF"
        Me.btnPrintPDF.UseVisualStyleBackColor = True
        '
        'btnOpenExisting
        '
        Me.btnOpenExisting.Location = New System.Drawing.Point(376, 25)
        Me.btnOpenExisting.Name = "btnOpenExisting"
        Me.btnOpenExisting.Size = New System.Drawing.Size(102, 36)
        Me.btnOpenExisting.TabIndex = 5
        Me.btnOpenExisting.Text = "Open Existing"
        Me.btnOpenExisting.UseVisualStyleBackColor = True
        '
        'frmComplaint
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(984, 686)
        Me.Controls.Add(Me.pnlOutput)
        Me.Controls.Add(Me.pnlCharge)
        Me.Controls.Add(Me.pnlOffense)
        Me.Controls.Add(Me.btnVehicleInfo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlCourtInfo)
        Me.Controls.Add(Me.pnlOfficer)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmComplaint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Criminal Complaint"
        CType(Me.dgCharges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlOfficer.ResumeLayout(False)
        Me.pnlOfficer.PerformLayout()
        Me.grpWarrantlessArrest.ResumeLayout(False)
        Me.grpWarrantlessArrest.PerformLayout()
        Me.pnlCourtInfo.ResumeLayout(False)
        Me.pnlCourtInfo.PerformLayout()
        Me.grpCourtDate.ResumeLayout(False)
        Me.grpCourtDate.PerformLayout()
        Me.grpBond.ResumeLayout(False)
        Me.grpBond.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlOffense.ResumeLayout(False)
        Me.pnlOffense.PerformLayout()
        Me.pnlCharge.ResumeLayout(False)
        Me.pnlCharge.PerformLayout()
        Me.pnlOutput.ResumeLayout(False)
        Me.pnlOutput.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblDefendantInfo As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtDefDLNState As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDefZip As System.Windows.Forms.TextBox
    Friend WithEvents txtDefState As System.Windows.Forms.TextBox
    Friend WithEvents txtDefCity As System.Windows.Forms.TextBox
    Friend WithEvents txtDefAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDefSuffix As System.Windows.Forms.ComboBox
    Friend WithEvents txtDefLast As System.Windows.Forms.TextBox
    Friend WithEvents txtDefMiddle As System.Windows.Forms.TextBox
    Friend WithEvents txtDefFirst As System.Windows.Forms.TextBox
    Friend WithEvents cboDefRace As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDefSex As System.Windows.Forms.ComboBox
    Friend WithEvents txtDefDOB As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtDefPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtDefDLN As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboAgency As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtSAONumber As System.Windows.Forms.TextBox
    Friend WithEvents txtDCNNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents pnlCharge As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents dgCharges As System.Windows.Forms.DataGridView
    Friend WithEvents pnlOffense As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents btnDataClip As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblCaseType As System.Windows.Forms.Label
    Friend WithEvents lblClass As System.Windows.Forms.Label
    Friend WithEvents btnAddCharge As System.Windows.Forms.Button
    Friend WithEvents btnClearChargeInput As System.Windows.Forms.Button
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents btnEditNarrative As System.Windows.Forms.Button
    Friend WithEvents pnlOfficer As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtComplainant As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtBadgeNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtOfficerName As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents dtChargeDate As PelteViaLib.PelteViaDateTimePicker
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents grpWarrantlessArrest As System.Windows.Forms.GroupBox
    Friend WithEvents dtSwornDate As PelteViaLib.PelteViaDateTimePicker
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents rdoWarrantlessNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoWarrantlessYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtArrestTime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents dtArrestDate As PelteViaLib.PelteViaDateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoCoDefNo As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCoDefYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents pnlCourtInfo As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents rdoCourtDate As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCourtDateToBeSet As System.Windows.Forms.RadioButton
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents rdoBondAmount As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBondToBeSet As System.Windows.Forms.RadioButton
    Friend WithEvents txtBond As System.Windows.Forms.TextBox
    Friend WithEvents cboCourtTime As System.Windows.Forms.ComboBox
    Friend WithEvents grpCourtDate As System.Windows.Forms.GroupBox
    Friend WithEvents grpBond As System.Windows.Forms.GroupBox
    Friend WithEvents pnlOutput As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
End Class
