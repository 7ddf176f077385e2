' A dialog that reloads the data clips from the list XML into the shared gDataClips and lists each
' one by defendant name, with the clip object kept in the item's Tag. Selecting an item fills the
' detail labels and enables Insert. Insert or a double-click copies the selected clip into
' SelectedDataClip and returns OK. Close returns Cancel.
Imports LongFormComplaintLibrary
Public Class frmDataClips

    ''' <summary>
    ''' Set to a clip only by btnInsert_Click; load and Clear reset it to Nothing.
    ''' </summary>
    Public SelectedDataClip As DataClip

    Private Sub frmDataClips_Load(ByVal sender As System.Object, _
               ByVal e As System.EventArgs) Handles MyBase.Load

        ' Overwrites the shared global on every load, so other code sees the freshly read list.
        gDataClips = GetLists.GetDataClips(gListXMLPath)
        lstDataClips.Items.Clear()
        ' A Nothing or empty result leaves the list blank.
        If Not gDataClips Is Nothing AndAlso gDataClips.Count > 0 Then
            Dim dc As DataClip
            Dim lvi As ListViewItem
            For Each dc In gDataClips
                lvi = New ListViewItem
                lvi.Tag = dc
                ' For example, "Smith", "John", "Q" displays as "Smith, John Q".
                lvi.Text = dc.DefLastName & ", " & dc.DefFirstName & " " & dc.DefMiddleInitial
                lstDataClips.Items.Add(lvi)
            Next
        End If
        SelectedDataClip = Nothing
        ' Insert stays off until an item is selected.
        Me.btnInsert.Enabled = False
    End Sub

    Private Sub lstDataClips_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstDataClips.SelectedIndexChanged
        ' When the selection becomes empty, the labels keep their last values.
        If lstDataClips.SelectedItems.Count > 0 Then
            Dim lvi As ListViewItem
            lvi = lstDataClips.SelectedItems(0)
            If Not lvi.Tag Is Nothing And TypeOf lvi.Tag Is DataClip Then
                Dim dc As DataClip
                dc = CType(lvi.Tag, DataClip)
                With dc
                    Me.lblDLNum.Text = .DLNumber
                    Me.lblDLState.Text = .DLState
                    Me.lblFirstName.Text = .DefFirstName
                    Me.lblMiddleInitial.Text = .DefMiddleInitial
                    Me.lblLastName.Text = .DefLastName
                    Me.lblAddress.Text = .DefAddress
                    Me.lblCity.Text = .DefCity
                    Me.lblState.Text = .DefState
                    Me.lblDLClass.Text = .DefDLClass
                    Me.lblSex.Text = .DefSex
                End With
                Me.btnInsert.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the labels and Insert are reset; a selected list item stays selected.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Me.SelectedDataClip = Nothing
        With Me
            .lblAddress.Text = ""
            .lblCity.Text = ""
            .lblDLClass.Text = ""
            .lblDLNum.Text = ""
            .lblDLState.Text = ""
            .lblFirstName.Text = ""
            .lblLastName.Text = ""
            .lblMiddleInitial.Text = ""
            .lblSex.Text = ""
            .lblState.Text = ""
        End With
        Me.btnInsert.Enabled = False
    End Sub

    ''' <summary>
    ''' Also handles double-click, and does nothing with no selection.
    ''' </summary>
    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click, lstDataClips.DoubleClick
        If lstDataClips.SelectedItems.Count > 0 Then
            Dim lvi As ListViewItem
            lvi = lstDataClips.SelectedItems(0)
            Me.SelectedDataClip = CType(lvi.Tag, DataClip)
            ' Setting DialogResult closes a dialog shown with ShowDialog, handing SelectedDataClip
            ' to the caller.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub
End Class
