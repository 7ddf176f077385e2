<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChooseNewOpen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChooseNewOpen))
        Me.grpSelections = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstPreviousComplaints = New System.Windows.Forms.ListBox
        Me.rdoOpenExisting = New System.Windows.Forms.RadioButton
        Me.rdoCreateNew = New System.Windows.Forms.RadioButton
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grpSelections.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpSelections
        '
        Me.grpSelections.Controls.Add(Me.PictureBox1)
        Me.grpSelections.Controls.Add(Me.Label1)
        Me.grpSelections.Controls.Add(Me.lstPreviousComplaints)
        Me.grpSelections.Controls.Add(Me.rdoOpenExisting)
        Me.grpSelections.Controls.Add(Me.rdoCreateNew)
        Me.grpSelections.Location = New System.Drawing.Point(12, 12)
        Me.grpSelections.Name = "grpSelections"
        Me.grpSelections.Size = New System.Drawing.Size(353, 428)
        Me.grpSelections.TabIndex = 0
        Me.grpSelections.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = My.Resources.Resources._22ndCourtSeal_Medium
        Me.PictureBox1.Image = My.Resources.Resources._22ndCourtSealSmall
        Me.PictureBox1.Location = New System.Drawing.Point(10, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(83, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Create New or Open Existing?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstPreviousComplaints
        '
        Me.lstPreviousComplaints.BackColor = System.Drawing.SystemColors.Window
        Me.lstPreviousComplaints.Enabled = False
        Me.lstPreviousComplaints.FormattingEnabled = True
        Me.lstPreviousComplaints.Location = New System.Drawing.Point(10, 87)
        Me.lstPreviousComplaints.Name = "lstPreviousComplaints"
        Me.lstPreviousComplaints.Size = New System.Drawing.Size(337, 329)
        Me.lstPreviousComplaints.TabIndex = 2
        '
        'rdoOpenExisting
        '
        Me.rdoOpenExisting.AutoSize = True
        Me.rdoOpenExisting.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoOpenExisting.Location = New System.Drawing.Point(95, 58)
        Me.rdoOpenExisting.Name = "rdoOpenExisting"
        Me.rdoOpenExisting.Size = New System.Drawing.Size(179, 21)
        Me.rdoOpenExisting.TabIndex = 1
        Me.rdoOpenExisting.Text = "Open Existing Complaint"
        Me.rdoOpenExisting.UseVisualStyleBackColor = True
        '
        'rdoCreateNew
        '
        Me.rdoCreateNew.AutoSize = True
        Me.rdoCreateNew.Checked = True
        Me.rdoCreateNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoCreateNew.Location = New System.Drawing.Point(95, 35)
        Me.rdoCreateNew.Name = "rdoCreateNew"
        Me.rdoCreateNew.Size = New System.Drawing.Size(165, 21)
        Me.rdoCreateNew.TabIndex = 0
        Me.rdoCreateNew.TabStop = True
        Me.rdoCreateNew.Text = "Create New Complaint"
        Me.rdoCreateNew.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(22, 446)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(162, 38)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(197, 446)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(162, 38)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmChooseNewOpen
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(378, 496)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpSelections)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmChooseNewOpen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Criminal Complaint"
        Me.grpSelections.ResumeLayout(False)
        Me.grpSelections.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpSelections As System.Windows.Forms.GroupBox
    Friend WithEvents lstPreviousComplaints As System.Windows.Forms.ListBox
    Friend WithEvents rdoOpenExisting As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCreateNew As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
