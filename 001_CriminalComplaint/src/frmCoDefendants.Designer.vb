<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCoDefendants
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
        Me.txtCoDefendants = New System.Windows.Forms.TextBox
        Me.grpCoDefendants = New System.Windows.Forms.GroupBox
        Me.btnAccept = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grpCoDefendants.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCoDefendants
        '
        Me.txtCoDefendants.Location = New System.Drawing.Point(6, 19)
        Me.txtCoDefendants.Multiline = True
        Me.txtCoDefendants.Name = "txtCoDefendants"
        Me.txtCoDefendants.Size = New System.Drawing.Size(462, 124)
        Me.txtCoDefendants.TabIndex = 0
        '
        'grpCoDefendants
        '
        Me.grpCoDefendants.Controls.Add(Me.txtCoDefendants)
        Me.grpCoDefendants.Location = New System.Drawing.Point(12, 12)
        Me.grpCoDefendants.Name = "grpCoDefendants"
        Me.grpCoDefendants.Size = New System.Drawing.Size(474, 149)
        Me.grpCoDefendants.TabIndex = 1
        Me.grpCoDefendants.TabStop = False
        Me.grpCoDefendants.Text = "Enter Co-Defendant Infomation (one DEF per line):"
        '
        'btnAccept
        '
        Me.btnAccept.Location = New System.Drawing.Point(12, 167)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(231, 31)
        Me.btnAccept.TabIndex = 2
        Me.btnAccept.Text = "Accept Entry"
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(255, 167)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(231, 31)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel and Exit Screen"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmCoDefendants
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(498, 206)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.grpCoDefendants)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCoDefendants"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Co-Defendants"
        Me.grpCoDefendants.ResumeLayout(False)
        Me.grpCoDefendants.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCoDefendants As System.Windows.Forms.TextBox
    Friend WithEvents grpCoDefendants As System.Windows.Forms.GroupBox
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
