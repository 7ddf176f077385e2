<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CustomSteps
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CustomSteps))
        Me.grpFiles = New System.Windows.Forms.GroupBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.txtTarget = New System.Windows.Forms.TextBox()
        Me.grpMunip = New System.Windows.Forms.GroupBox()
        Me.cboMunip = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCancelChoose = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.grpFiles.SuspendLayout()
        Me.grpMunip.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpFiles
        '
        Me.grpFiles.Controls.Add(Me.lblTitle)
        Me.grpFiles.Controls.Add(Me.Label1)
        Me.grpFiles.Controls.Add(Me.Label2)
        Me.grpFiles.Controls.Add(Me.btnBrowse)
        Me.grpFiles.Controls.Add(Me.txtTarget)
        Me.grpFiles.Location = New System.Drawing.Point(12, 61)
        Me.grpFiles.Name = "grpFiles"
        Me.grpFiles.Size = New System.Drawing.Size(661, 124)
        Me.grpFiles.TabIndex = 10
        Me.grpFiles.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(18, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(357, 24)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "PDF/XML Report Files Location Selection"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(551, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "A CriminalComplaint sub-folder will be created to store files and XML && PDF repo" & _
            "rt files"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(501, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 17)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "\CriminalComplaint\"
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(22, 74)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(98, 34)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Browse Folders"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'txtTarget
        '
        Me.txtTarget.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTarget.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTarget.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTarget.Location = New System.Drawing.Point(126, 80)
        Me.txtTarget.Name = "txtTarget"
        Me.txtTarget.Size = New System.Drawing.Size(374, 23)
        Me.txtTarget.TabIndex = 2
        '
        'grpMunip
        '
        Me.grpMunip.Controls.Add(Me.cboMunip)
        Me.grpMunip.Controls.Add(Me.Label3)
        Me.grpMunip.Location = New System.Drawing.Point(12, 187)
        Me.grpMunip.Name = "grpMunip"
        Me.grpMunip.Size = New System.Drawing.Size(661, 92)
        Me.grpMunip.TabIndex = 11
        Me.grpMunip.TabStop = False
        '
        'cboMunip
        '
        Me.cboMunip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMunip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMunip.FormattingEnabled = True
        Me.cboMunip.Items.AddRange(New Object() {"010 ALGONQUIN", "020 BARRINGTON HILLS", "030 BULL VALLEY", "034 CARPENTERSVILLE", "035 CARY", "055 CRYSTAL LAKE", "056 CRYSTAL LAKE PARK DISTRICT", "255 DRUG ENFORCEMENT AGENCY TASK FORCE", "065 FOX LAKE", "075 FOX RIVER GROVE", "100 HARVARD", "105 HEBRON", "110 HOLIDAY HILLS", "115 HUNTLEY", "184 IL ATTORNEY GENERAL", "120 IL COMMERCE COMMISSION", "181 IL DEPT OF AGRICULTURE", "180 IL DEPT OF CONSERVATION", "183 IL DEPT OF PUBLIC AID", "182 IL DEPT OF REVENUE", "211 IL STATE POLICE DIST 15 OVERWEIGHT", "210 IL STATE POLICE DIST 2 OVERWEIGHT", "052 ILLINOIS STATE POLICE - DIST 15", "051 ILLINOIS STATE POLICE - DIST 2", "125 ISLAND LAKE", "215 JOHNSBURG", "130 LAKE IN THE HILLS", "135 LAKEMOOR", "140 LAKEWOOD", "145 MARENGO", "150 MC CULLOM LAKE", "155 PELTEVIA", "046 PELTEVIA COUNTY ANIMAL CONTROL", "054 PELTEVIA COUNTY COLLEGE", "053 PELTEVIA COUNTY CONSERVATION DIST.", "047 PELTEVIA COUNTY HEALTH DEPT", "050 PelteVia COUNTY SHERIFF", "209 PELTEVIA COUNTY SHERIFF OVERWEIGHT", "257 METRA POLICE", "250 NO CTRL NARCOTICS TASK FORCE", "175 OAKWOOD HILLS", "080 PORT BARRINGTON", "185 PRAIRIE GROVE", "190 RICHMOND", "194 SECRETARY OF STATE INVESTIGATION", "200 SPRING GROVE", "225 UNION", "235 WONDER LAKE", "240 WOODSTOCK"})
        Me.cboMunip.Location = New System.Drawing.Point(96, 50)
        Me.cboMunip.Name = "cboMunip"
        Me.cboMunip.Size = New System.Drawing.Size(456, 24)
        Me.cboMunip.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(158, 24)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Agency Selection"
        '
        'btnCancelChoose
        '
        Me.btnCancelChoose.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelChoose.Location = New System.Drawing.Point(461, 290)
        Me.btnCancelChoose.Name = "btnCancelChoose"
        Me.btnCancelChoose.Size = New System.Drawing.Size(103, 34)
        Me.btnCancelChoose.TabIndex = 13
        Me.btnCancelChoose.Text = "Cancel"
        Me.btnCancelChoose.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(570, 290)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(103, 34)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(661, 38)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "CriminalComplaint requires the following in order to function"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(17, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(403, 20)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Please complete this form in order to use the application"
        '
        'CustomSteps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 338)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnCancelChoose)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpMunip)
        Me.Controls.Add(Me.grpFiles)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CustomSteps"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Criminal Complaint First Run Configuration"
        Me.grpFiles.ResumeLayout(False)
        Me.grpFiles.PerformLayout()
        Me.grpMunip.ResumeLayout(False)
        Me.grpMunip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpFiles As System.Windows.Forms.GroupBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents txtTarget As System.Windows.Forms.TextBox
    Friend WithEvents grpMunip As System.Windows.Forms.GroupBox
    Friend WithEvents cboMunip As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCancelChoose As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
