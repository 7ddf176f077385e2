Option Explicit On

Imports System.Xml

Public Class frmChargeReview

    Private _MouseDownRow As Integer
    Private _MouseUpRow As Integer
    Private _SelectedCharge As ChargeFields
    Private _SelectedChargeIndex As Integer = -1
    Private _LocalChargeList As List(Of ChargeFields)

    ''' <summary>
    ''' XmlSerializer round-trips the list to build a copy with new ChargeFields objects, so drags,
    ''' deletes and offense edits never touch the caller's list; only the save step hands the copy
    ''' back.
    ''' </summary>
    Public Sub New(ByVal ChargeList As List(Of ChargeFields), Optional ByVal SelectedChargeIndex As Integer = -1)

        InitializeComponent()

        ''get an internal copy of the chargelist inputted...
        Dim sData As String = ""
        Dim sr As System.IO.StringReader
        Dim oSerializer As Xml.Serialization.XmlSerializer
        Dim oWriter As New System.IO.StringWriter()
        oSerializer = New Xml.Serialization.XmlSerializer(GetType(List(Of ChargeFields)))
        oSerializer.Serialize(oWriter, ChargeList)
        sData = oWriter.ToString()

        sr = New System.IO.StringReader(sData)
        _LocalChargeList = DirectCast(oSerializer.Deserialize(sr), List(Of ChargeFields))
        sr.Close()

        ' ShowDialog clears this preset, so the close box reports Cancel. The caller acts only on
        ' Yes, which a confirmed save alone gives.
        Me.DialogResult = Windows.Forms.DialogResult.No

        If SelectedChargeIndex >= 0 Then
            _SelectedChargeIndex = SelectedChargeIndex
        End If

    End Sub

    Private Sub frmChargeReview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        _MouseDownRow = -1
        _MouseUpRow = -1
        btnDelete.Enabled = False

        PopulateDataGrid()

        If _SelectedChargeIndex >= 0 Then
            ' The index must be below the charge count, or this throws.
            dgCharges.ClearSelection()
            dgCharges.Rows(_SelectedChargeIndex).Selected = True
        End If

    End Sub

    Private Sub PopulateDataGrid()

        dgCharges.Rows.Clear()

        ' Rows are added in list order, so row index i always matches _LocalChargeList(i); the
        ' drag code indexes the list by row number and depends on this.
        For Each charge In _LocalChargeList
            dgCharges.Rows.Add(charge.ChargeOrderNum, _
                               charge.StatuteID, _
                               charge.StatuteDesc, _
                               charge.ChargeClass, _
                               charge.CaseType)
        Next

    End Sub

    Private Sub dgCharges_CellMouseDown(ByVal sender As System.Object, _
                                        ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                                        Handles dgCharges.CellMouseDown

        ' Dragging only starts when there are at least two rows to reorder.
        If dgCharges.Rows.Count > 1 Then
            _MouseDownRow = e.RowIndex
            Me.Cursor = Cursors.SizeAll
        End If

    End Sub

    Private Sub dgCharges_CellMouseUp(ByVal sender As System.Object, _
                                      ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                                      Handles dgCharges.CellMouseUp

        If dgCharges.Rows.Count > 1 Then

            ''check to see if any felony/misdemeanor charges exist on the screen...(we can never allow a TR to become the
            ''first (most important) charge if a felony/misdeamanor charge exists...
            Dim bAnyFelonyMisdemeanorCharges As Boolean = False
            For Each chg As ChargeFields In _LocalChargeList
                ' A charge counts as felony or misdemeanor when its case type is not TR, or when
                ' it is TR with class A.
                If chg.CaseType <> "TR" OrElse (chg.CaseType = "TR" AndAlso chg.ChargeClass = "A") Then
                    bAnyFelonyMisdemeanorCharges = True
                End If
            Next

            _MouseUpRow = e.RowIndex

            ''reorder the charge order list, then re-populate the datagrid...
            ' A drop on the column header gives row -1 and moves nothing.
            If _MouseDownRow >= 0 AndAlso _MouseUpRow >= 0 AndAlso _MouseDownRow <> _MouseUpRow Then

                ' The charge checked is the one that would end up first. Dragging row 0 to row 3
                ' checks list(1), the new top. Dragging row 3 to row 0 checks list(3), the charge
                ' being moved. Any other move leaves row 0 on top, so list(0) is checked.
                Dim RowMoveToPos As Integer = 0

                ''check desired ACTUAL target cell to move selected charge to...
                If _MouseDownRow = 0 AndAlso _MouseUpRow > 0 Then

                    ''moving FROM top of list TO a lower rank...
                    RowMoveToPos = 1

                ElseIf _MouseDownRow > 0 AndAlso _MouseUpRow <= 0 Then

                    ''moving FROM MIDDLE or lower rank to top of list...
                    RowMoveToPos = _MouseDownRow

                End If

                ''if felony/misdemeanor charges exist, only allow the move when the checked position holds a misdemeanor or felony charge...
                If Not bAnyFelonyMisdemeanorCharges OrElse _
                        (bAnyFelonyMisdemeanorCharges AndAlso _LocalChargeList(RowMoveToPos).CaseType = "CM") _
                        OrElse _LocalChargeList(RowMoveToPos).CaseType = "CF" Then

                    If MessageBox.Show("Move [" & _LocalChargeList(_MouseDownRow).StatuteID & "] " & " from position #" & (_MouseDownRow + 1) & "  to #" & (_MouseUpRow + 1) & " [" & _LocalChargeList(_MouseUpRow).StatuteID & "]?", _
                                       "Charge Charge Order", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                        ''we will remove the item and all in between and re-insert it via the SORT function...
                        If _MouseDownRow > _MouseUpRow Then

                            ''move the position UP (add 1 to all those within the span of where we are picking up and dropping...
                            For Each chg As ChargeFields In _LocalChargeList
                                ' Moving up shifts the skipped charges down one place. Dragging
                                ' row 4 (order 5) to row 1 (order 2) turns orders 2, 3 and 4 into
                                ' 3, 4 and 5, and the moved charge gets 2. This assumes each
                                ' ChargeOrderNum equals row index + 1.
                                If chg.ChargeOrderNum >= _MouseUpRow + 1 AndAlso chg.ChargeOrderNum < _MouseDownRow + 1 Then
                                    chg.ChargeOrderNum += 1
                                End If
                            Next

                        Else

                            ''move the position DOWN (subtract 1 to all those within the span of where we are picking up and dropping...
                            For Each chg As ChargeFields In _LocalChargeList
                                ' Moving down shifts the skipped charges up one place. Dragging
                                ' row 1 (order 2) to row 3 (order 4) turns orders 3 and 4 into 2
                                ' and 3, and the moved charge gets 4.
                                If chg.ChargeOrderNum <= _MouseUpRow + 1 AndAlso chg.ChargeOrderNum > _MouseDownRow + 1 Then
                                    chg.ChargeOrderNum -= 1
                                End If
                            Next

                        End If

                        ''set the NEW value of the object we are moving...then sort the list to reset the order within...
                        _LocalChargeList(_MouseDownRow).ChargeOrderNum = _MouseUpRow + 1
                        ' Sort uses the default comparison of ChargeFields, so the renumbered
                        ' order only shows if that comparison orders by ChargeOrderNum.
                        _LocalChargeList.Sort()

                        ''repopulate the data grid...
                        PopulateDataGrid()

                    End If

                ElseIf bAnyFelonyMisdemeanorCharges Then
                    MessageBox.Show("If there is at least one Felony or Misdemeanor charge on the Complaint, the first charge MUST be a Misdemanor or Felony!" & vbTab, "Invalid Selection", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If

            Me.Cursor = Cursors.Arrow

            ' Reset so a later mouse-up without a fresh mouse-down on a row does nothing.
            _MouseDownRow = -1
            _MouseUpRow = -1

        End If

    End Sub

    Private Sub dgCharges_MouseMove(ByVal sender As System.Object, _
                                    ByVal e As System.Windows.Forms.MouseEventArgs) _
                                    Handles dgCharges.MouseMove

        If _MouseDownRow >= 0 Then
            Me.Cursor = Cursors.SizeAll
        End If

    End Sub

    Private Sub dgCharges_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgCharges.SelectionChanged

        If dgCharges.SelectedRows.Count > 0 Then

            ' The charge is found by the order number in column 0, not by row index.
            Dim ChgOrderNumber As Integer = CInt(dgCharges.SelectedRows(0).Cells(colChgNum.Index).Value)
            For Each chg In _LocalChargeList
                If chg.ChargeOrderNum = ChgOrderNumber Then
                    _SelectedCharge = chg
                    ''update details on form...
                    txtChargeNum.Text = CStr(chg.ChargeOrderNum)
                    txtStatuteID.Text = chg.StatuteID
                    txtStatuteDesc.Text = chg.StatuteDesc
                    txtChargeClass.Text = chg.ChargeClass
                    txtCaseType.Text = chg.CaseType
                    txtOffenseDesc.Text = chg.DescriptionOfOffense
                    Exit For
                End If
            Next

            btnDelete.Enabled = True

        End If

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        If Not _SelectedCharge Is Nothing Then
            If MessageBox.Show("Are you sure you want to delete charge #" & dgCharges.SelectedRows(0).Cells(colChgNum.Index).Value & "?" & vbNewLine & vbNewLine & _SelectedCharge.StatuteID & " - " & _SelectedCharge.StatuteDesc & vbNewLine, "Delete Charge?", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' The list and the grid lose the same entry, which keeps row index and list index
                ' in step.
                _LocalChargeList.Remove(_SelectedCharge)
                dgCharges.Rows.RemoveAt(dgCharges.SelectedRows(0).Index)
                ' The charges left are numbered 1 to n again, as the drag code expects.
                For i As Integer = 0 To _LocalChargeList.Count - 1
                    _LocalChargeList(i).ChargeOrderNum = i + 1
                    dgCharges.Rows(i).Cells(colChgNum.Index).Value = i + 1
                Next
                ' With nothing selected, the detail fields are blanked and Remove stays disabled
                ' until a new row is picked.
                dgCharges.ClearSelection()
                _SelectedCharge = Nothing

                txtChargeNum.Text = ""
                txtStatuteID.Text = ""
                txtStatuteDesc.Text = ""
                txtChargeClass.Text = ""
                txtCaseType.Text = ""
                txtOffenseDesc.Text = ""
                btnDelete.Enabled = False
            End If
        Else
            MessageBox.Show("Please select a charge to delete!", "Delete Charge", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        If MessageBox.Show("Are you sure you want to save all changes made to Charges on this complaint?" & vbNewLine & vbNewLine & "Note: Once you save, you cannot go back.", "Save Changes", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            ' The caller's own list is left unchanged; the edited copy replaces the charge list on
            ' gCitationData.
            gCitationData.ChargeList = _LocalChargeList
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            Me.Close()

        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub txtOffenseDesc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOffenseDesc.TextChanged
        If Not _SelectedCharge Is Nothing Then
            ' Edits go straight into the local copy of the selected charge, and they only reach
            ' the complaint through the save step.
            _SelectedCharge.DescriptionOfOffense = txtOffenseDesc.Text
        End If
    End Sub

End Class
