Public Class frmCoDefendants
    Public CoDefendants As List(Of String)

    Public Sub New(ByVal CoDefs As List(Of String))

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If CoDefs Is Nothing = False AndAlso CoDefs.Count > 0 Then
            ' A Nothing or empty list leaves CoDefendants as Nothing, so Load shows an empty box.
            CoDefendants = CoDefs
        End If

    End Sub

    Private Sub frmCoDefendants_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If CoDefendants Is Nothing = False AndAlso CoDefendants.Count > 0 Then
            For Each CoDefendant As String In CoDefendants
                txtCoDefendants.Text &= CoDefendant.Trim & vbNewLine
            Next

        End If

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        Dim ArrLines() As String
        If txtCoDefendants.Text Is Nothing OrElse txtCoDefendants.Text.Trim.Length = 0 Then
            MessageBox.Show("You have not entered any Co-Defendant information.  Please enter information and try again, or click cancel to return to previous screen." & vbTab, "No Info Entered", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        Else
            ' Lines end in CR LF, or in LF alone under Mono. "A" CR LF "B" CR LF gives "A", "B" and
            ' a final empty entry, which is not kept as a name.
            ArrLines = txtCoDefendants.Text.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
        End If
        If ArrLines.Length = 0 Then
            MessageBox.Show("You have not entered any Co-Defendant information.  Please enter information and try again, or click cancel to return to previous screen." & vbTab, "No Info Entered", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        Else
            CoDefendants = New List(Of String)
            For Each Line As String In ArrLines
                If Line.Trim.Length > 0 Then CoDefendants.Add(Line.Trim)
            Next
            ' This replaces any earlier list. Setting DialogResult ends a ShowDialog call.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub


End Class
