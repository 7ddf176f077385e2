<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChargeReview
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChargeReview))
        Me.dgCharges = New System.Windows.Forms.DataGridView()
        Me.colChgNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colStatuteID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colStatuteDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCaseType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpChargeDetail = New System.Windows.Forms.GroupBox()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtOffenseDesc = New System.Windows.Forms.TextBox()
        Me.txtCaseType = New System.Windows.Forms.TextBox()
        Me.txtChargeClass = New System.Windows.Forms.TextBox()
        Me.txtStatuteDesc = New System.Windows.Forms.TextBox()
        Me.txtStatuteID = New System.Windows.Forms.TextBox()
        Me.txtChargeNum = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        CType(Me.dgCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpChargeDetail.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgCharges
        '
        Me.dgCharges.AllowUserToAddRows = False
        Me.dgCharges.AllowUserToResizeRows = False
        Me.dgCharges.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCharges.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colChgNum, Me.colStatuteID, Me.colStatuteDesc, Me.colClass, Me.colCaseType})
        Me.dgCharges.Location = New System.Drawing.Point(12, 12)
        Me.dgCharges.MultiSelect = False
        Me.dgCharges.Name = "dgCharges"
        Me.dgCharges.RowHeadersVisible = False
        Me.dgCharges.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgCharges.Size = New System.Drawing.Size(592, 159)
        Me.dgCharges.TabIndex = 0
        '
        'colChgNum
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colChgNum.DefaultCellStyle = DataGridViewCellStyle1
        Me.colChgNum.HeaderText = "#"
        Me.colChgNum.Name = "colChgNum"
        Me.colChgNum.ReadOnly = True
        Me.colChgNum.Width = 30
        '
        'colStatuteID
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colStatuteID.DefaultCellStyle = DataGridViewCellStyle2
        Me.colStatuteID.HeaderText = "Statute"
        Me.colStatuteID.Name = "colStatuteID"
        Me.colStatuteID.ReadOnly = True
        Me.colStatuteID.Width = 140
        '
        'colStatuteDesc
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colStatuteDesc.DefaultCellStyle = DataGridViewCellStyle3
        Me.colStatuteDesc.HeaderText = "Description"
        Me.colStatuteDesc.Name = "colStatuteDesc"
        Me.colStatuteDesc.ReadOnly = True
        Me.colStatuteDesc.Width = 260
        '
        'colClass
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colClass.DefaultCellStyle = DataGridViewCellStyle4
        Me.colClass.HeaderText = "Class"
        Me.colClass.Name = "colClass"
        Me.colClass.ReadOnly = True
        Me.colClass.Width = 60
        '
        'colCaseType
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colCaseType.DefaultCellStyle = DataGridViewCellStyle5
        Me.colCaseType.HeaderText = "Case Type"
        Me.colCaseType.Name = "colCaseType"
        Me.colCaseType.ReadOnly = True
        Me.colCaseType.Width = 81
        '
        'grpChargeDetail
        '
        Me.grpChargeDetail.Controls.Add(Me.btnDelete)
        Me.grpChargeDetail.Controls.Add(Me.Label6)
        Me.grpChargeDetail.Controls.Add(Me.txtOffenseDesc)
        Me.grpChargeDetail.Controls.Add(Me.txtCaseType)
        Me.grpChargeDetail.Controls.Add(Me.txtChargeClass)
        Me.grpChargeDetail.Controls.Add(Me.txtStatuteDesc)
        Me.grpChargeDetail.Controls.Add(Me.txtStatuteID)
        Me.grpChargeDetail.Controls.Add(Me.txtChargeNum)
        Me.grpChargeDetail.Controls.Add(Me.Label5)
        Me.grpChargeDetail.Controls.Add(Me.Label4)
        Me.grpChargeDetail.Controls.Add(Me.Label3)
        Me.grpChargeDetail.Controls.Add(Me.Label2)
        Me.grpChargeDetail.Controls.Add(Me.Label1)
        Me.grpChargeDetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpChargeDetail.Location = New System.Drawing.Point(12, 181)
        Me.grpChargeDetail.Name = "grpChargeDetail"
        Me.grpChargeDetail.Size = New System.Drawing.Size(592, 161)
        Me.grpChargeDetail.TabIndex = 1
        Me.grpChargeDetail.TabStop = False
        Me.grpChargeDetail.Text = "Charge Detail"
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = My.Resources.Resources.Delete
        Me.btnDelete.Location = New System.Drawing.Point(176, 20)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(119, 23)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "Remove Charge"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(316, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Offense Description"
        '
        'txtOffenseDesc
        '
        Me.txtOffenseDesc.BackColor = System.Drawing.Color.White
        Me.txtOffenseDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOffenseDesc.Location = New System.Drawing.Point(319, 36)
        Me.txtOffenseDesc.Multiline = True
        Me.txtOffenseDesc.Name = "txtOffenseDesc"
        Me.txtOffenseDesc.Size = New System.Drawing.Size(252, 110)
        Me.txtOffenseDesc.TabIndex = 10
        '
        'txtCaseType
        '
        Me.txtCaseType.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtCaseType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaseType.Location = New System.Drawing.Point(125, 126)
        Me.txtCaseType.Name = "txtCaseType"
        Me.txtCaseType.ReadOnly = True
        Me.txtCaseType.Size = New System.Drawing.Size(170, 20)
        Me.txtCaseType.TabIndex = 9
        '
        'txtChargeClass
        '
        Me.txtChargeClass.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtChargeClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChargeClass.Location = New System.Drawing.Point(125, 100)
        Me.txtChargeClass.Name = "txtChargeClass"
        Me.txtChargeClass.ReadOnly = True
        Me.txtChargeClass.Size = New System.Drawing.Size(170, 20)
        Me.txtChargeClass.TabIndex = 8
        '
        'txtStatuteDesc
        '
        Me.txtStatuteDesc.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtStatuteDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatuteDesc.Location = New System.Drawing.Point(125, 74)
        Me.txtStatuteDesc.Name = "txtStatuteDesc"
        Me.txtStatuteDesc.ReadOnly = True
        Me.txtStatuteDesc.Size = New System.Drawing.Size(170, 20)
        Me.txtStatuteDesc.TabIndex = 7
        '
        'txtStatuteID
        '
        Me.txtStatuteID.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtStatuteID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatuteID.Location = New System.Drawing.Point(125, 48)
        Me.txtStatuteID.Name = "txtStatuteID"
        Me.txtStatuteID.ReadOnly = True
        Me.txtStatuteID.Size = New System.Drawing.Size(170, 20)
        Me.txtStatuteID.TabIndex = 6
        '
        'txtChargeNum
        '
        Me.txtChargeNum.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtChargeNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChargeNum.Location = New System.Drawing.Point(125, 22)
        Me.txtChargeNum.Name = "txtChargeNum"
        Me.txtChargeNum.ReadOnly = True
        Me.txtChargeNum.Size = New System.Drawing.Size(45, 20)
        Me.txtChargeNum.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Case Type"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Charge Class"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Statute Description"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Statute ID"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Citation Charge #"
        '
        'btnSave
        '
        Me.btnSave.Image = My.Resources.Resources.Save
        Me.btnSave.Location = New System.Drawing.Point(331, 348)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(132, 31)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save and Close"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Image = My.Resources.Resources.exitIcon
        Me.btnCancel.Location = New System.Drawing.Point(469, 348)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(135, 31)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmChargeReview
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(616, 386)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.grpChargeDetail)
        Me.Controls.Add(Me.dgCharges)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmChargeReview"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Charge Review"
        CType(Me.dgCharges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpChargeDetail.ResumeLayout(False)
        Me.grpChargeDetail.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgCharges As System.Windows.Forms.DataGridView
    Friend WithEvents grpChargeDetail As System.Windows.Forms.GroupBox
    Friend WithEvents txtChargeClass As System.Windows.Forms.TextBox
    Friend WithEvents txtStatuteDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtStatuteID As System.Windows.Forms.TextBox
    Friend WithEvents txtChargeNum As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtOffenseDesc As System.Windows.Forms.TextBox
    Friend WithEvents txtCaseType As System.Windows.Forms.TextBox
    Friend WithEvents colChgNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colStatuteID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colStatuteDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCaseType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
