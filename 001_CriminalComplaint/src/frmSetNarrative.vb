Imports LongFormComplaintLibrary

Public Class frmSetNarrative

    Dim _ActiveStatute As Statute
    Dim _OriginalNarrative As String
    Public SavedNarrative As String
    Public SavedNarrativeTextOnly As String

    Sub New(ByVal ActiveStatute As Statute, ByVal OriginalNarrative As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _ActiveStatute = ActiveStatute
        _OriginalNarrative = OriginalNarrative
    End Sub

    Private Sub frmSetNarrative_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load the existing narrative into the narrative textbox
        txtNarrative.Rtf = _OriginalNarrative
        Try
            'Look for an existing asterisk in the narrative and color everything from there on red
            'Also, force all instances of multiple consecutive red asterisks in the narrative to red so a saved narrative isn't confusing if edited later outside
            '                         the application
            txtNarrative.SelectionStart = txtNarrative.Find("*")
            txtNarrative.SelectionLength = txtNarrative.TextLength - txtNarrative.SelectionStart
            txtNarrative.SelectionColor = Color.Red
            ' \cf1 and \cf0 are RTF color-table switches; the red above makes table entry 1 red.
            ' Each whole run of two or more asterisks is wrapped once, so a longer run is not split.
            txtNarrative.Rtf = System.Text.RegularExpressions.Regex.Replace(txtNarrative.Rtf, "\*{2,}", "\cf1 $0\cf0")
            txtNarrative.Refresh()
        Catch ex As Exception
            'It's possible no asterisk was found, so just ignore the error
        End Try

        txtAsterisks.Text = ""
        If Not _ActiveStatute Is Nothing AndAlso Not _ActiveStatute.Asterisks Is Nothing AndAlso _ActiveStatute.Asterisks.Length > 0 Then
            For Each Asterisk As StatutesStatuteAsterisksAsterisk In _ActiveStatute.Asterisks
                txtAsterisks.Text &= Asterisk.Value & vbCrLf
            Next
        End If

        txtNotes.Text = ""
        If Not _ActiveStatute Is Nothing AndAlso Not _ActiveStatute.Notes Is Nothing AndAlso _ActiveStatute.Notes.Length > 0 Then
            For Each Note As StatutesStatuteNotes In _ActiveStatute.Notes
                txtNotes.Text &= Note.Note & vbCrLf
            Next
        End If

        txtNarrative.Focus()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        'Set the narrative variable and close with "Yes" result
        SavedNarrative = txtNarrative.Rtf
        ' SavedNarrative holds the RTF and this holds the same text without formatting. Both stay
        ' Nothing on Cancel.
        SavedNarrativeTextOnly = txtNarrative.Text
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'Close with "Cancel" result
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmSetNarrative_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' At the 641 minimum, 641 - 40 = 601, the designer width of the boxes. Setting Width below
        ' raises Resize again.
        If Me.Width >= 641 Then
            txtNarrative.Width = Me.Width - 40
            txtAsterisks.Width = Me.Width - 40
            txtNotes.Width = Me.Width - 40
        Else
            Me.Width = 641
        End If

        ' At 572 this reproduces the designer layout: 572 - 297 = 275 narrative height, 572 - 87 =
        ' 485 button top.
        If Me.Height >= 572 Then
            txtNarrative.Height = Me.Height - 297
            lblAsterisks.Top = Me.Height - 258
            txtAsterisks.Top = Me.Height - 240
            lblNotes.Top = Me.Height - 162
            txtNotes.Top = Me.Height - 144
            btnSave.Top = Me.Height - 87
            btnClose.Top = Me.Height - 87
        Else
            Me.Height = 572
        End If
    End Sub
End Class
