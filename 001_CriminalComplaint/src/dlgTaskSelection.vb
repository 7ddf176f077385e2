Public Class dlgTaskSelection

    Public Sub New(ByVal TitleText As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = TitleText
        ' Caption gets the bare title; the label appends " Successfully!", so "Complaint Saved"
        ' reads "Complaint Saved Successfully!".
        lblTitle.Text = TitleText + " Successfully!"
    End Sub

    Private Sub btnStay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStay.Click
        Me.DialogResult = Windows.Forms.DialogResult.Ignore
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Callers read Yes as new complaint, No as load, Ignore as continue; setting DialogResult
        ' closes the modal dialog.
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Closing this dialog first ends its own message loop, so that the exit also ends the main one.
        Me.Close()
        Application.Exit()
    End Sub
End Class
