''' <summary>
''' A drop-down list of items grouped by case type. The box is given one list per case type; item 0
''' of each list is the group's heading, shown bold on grey, and cannot be chosen. Typing the start
''' of an item's text finds it. An optional button next to the box drops the list down.
''' </summary>
Public Class QueryComboBox
    Inherits UserControl

    Private WithEvents _Combo As HeaderComboBox
    Private WithEvents _PopUpButton As Button

    ' The heading items, item 0 of each list given to the constructor.
    Private _Headers As New List(Of QueryComboBoxItem)
    ' The last index that was accepted; a heading being picked goes back to it.
    Private _LastIndex As Integer = -1
    Private _DisplayPopUpButton As Boolean = False
    Private _AllowComboBoxEntry As Boolean = False

    ''' <summary>
    ''' Fills the box from the lists in the order given. Item 0 of each list is its heading.
    ''' </summary>
    Public Sub New(ByVal QueryObjectList As List(Of List(Of QueryComboBoxItem)))
        MyBase.New()

        _Combo = New HeaderComboBox
        _Combo.Headers = _Headers
        With _Combo
            .DropDownStyle = ComboBoxStyle.DropDownList
            .DrawMode = DrawMode.OwnerDrawFixed
            .Location = New Point(0, 0)
        End With

        _PopUpButton = New Button
        With _PopUpButton
            .TabStop = False
            .Visible = False
        End With

        For Each itemList As List(Of QueryComboBoxItem) In QueryObjectList
            If itemList.Count > 0 Then
                _Headers.Add(itemList(0))
                For Each item As QueryComboBoxItem In itemList
                    _Combo.Items.Add(item)
                Next
            End If
        Next

        Me.Controls.Add(_Combo)
        Me.Controls.Add(_PopUpButton)
        Me.Width = _Combo.Width
        LayoutParts()
    End Sub

#Region "Properties"

    ''' <summary>
    ''' False: only listed items can be chosen. True: any text can be typed into the box.
    ''' </summary>
    Public Property QueryAllowComboBoxEntry As Boolean
        Get
            Return _AllowComboBoxEntry
        End Get
        Set(ByVal value As Boolean)
            _AllowComboBoxEntry = value
            If value Then
                _Combo.DropDownStyle = ComboBoxStyle.DropDown
            Else
                _Combo.DropDownStyle = ComboBoxStyle.DropDownList
            End If
            LayoutParts()
        End Set
    End Property

    ''' <summary>
    ''' Shows the button beside the box that drops the list down.
    ''' </summary>
    Public Property QueryDisplayPopUpButton As Boolean
        Get
            Return _DisplayPopUpButton
        End Get
        Set(ByVal value As Boolean)
            _DisplayPopUpButton = value
            _PopUpButton.Visible = value
            LayoutParts()
        End Set
    End Property

    ''' <summary>
    ''' The back colour of the box and its list.
    ''' </summary>
    Public Property QueryComboBoxColor As Color
        Get
            Return _Combo.BackColor
        End Get
        Set(ByVal value As Color)
            _Combo.BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' The back colour of the control behind the box and button.
    ''' </summary>
    Public Property QueryControlBackColor As Color
        Get
            Return Me.BackColor
        End Get
        Set(ByVal value As Color)
            Me.BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' The width of the whole control, box and button together.
    ''' </summary>
    Public Property QueryControlWidth As Integer
        Get
            Return Me.Width
        End Get
        Set(ByVal value As Integer)
            Me.Width = value
        End Set
    End Property

    ''' <summary>
    ''' The chosen QueryComboBoxItem, or Nothing. When typing is allowed, text that matches no
    ''' item comes back as a String. Setting Nothing clears the box; setting a heading is ignored.
    ''' </summary>
    Public Property QueryBoxSelectedItem As Object
        Get
            If _Combo.SelectedIndex >= 0 Then
                Return _Combo.SelectedItem
            ElseIf _AllowComboBoxEntry AndAlso _Combo.Text <> "" Then
                Return _Combo.Text
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Object)
            If value Is Nothing Then
                _Combo.SelectedIndex = -1
                _Combo.Text = ""
            ElseIf Not _Headers.Contains(TryCast(value, QueryComboBoxItem)) Then
                _Combo.SelectedItem = value
            End If
        End Set
    End Property

#End Region

#Region "Events"

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        LayoutParts()
    End Sub

    Private Sub _PopUpButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _PopUpButton.Click
        _Combo.Focus()
        _Combo.DroppedDown = True
    End Sub

    ''' <summary>
    ''' The button shows a small down arrow, drawn so that it does not depend on the font.
    ''' </summary>
    Private Sub _PopUpButton_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles _PopUpButton.Paint
        Dim centerX As Integer = _PopUpButton.Width \ 2
        Dim centerY As Integer = _PopUpButton.Height \ 2
        e.Graphics.FillPolygon(Brushes.Black, New Point() {
            New Point(centerX - 4, centerY - 2), New Point(centerX + 5, centerY - 2), New Point(centerX, centerY + 3)})
    End Sub

    ''' <summary>
    ''' A heading cannot be chosen: the box goes back to the item chosen before it.
    ''' </summary>
    Private Sub _Combo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles _Combo.SelectedIndexChanged
        If _Combo.SelectedIndex >= 0 AndAlso _Headers.Contains(TryCast(_Combo.SelectedItem, QueryComboBoxItem)) Then
            _Combo.SelectedIndex = _LastIndex
        Else
            _LastIndex = _Combo.SelectedIndex
        End If
    End Sub

    ''' <summary>
    ''' Headings are drawn bold and grey on a grey band; items are indented under them.
    ''' </summary>
    Private Sub _Combo_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs) Handles _Combo.DrawItem
        If e.Index < 0 Then
            e.DrawBackground()
            Return
        End If

        Dim item As Object = _Combo.Items(e.Index)
        Dim textFlags As TextFormatFlags = TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or _
            TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine

        If _Headers.Contains(TryCast(item, QueryComboBoxItem)) Then
            e.Graphics.FillRectangle(Brushes.Gainsboro, e.Bounds)
            Using headerFont As New Font(e.Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, item.ToString, headerFont, e.Bounds, Color.DimGray, textFlags)
            End Using
        Else
            e.DrawBackground()
            Dim textBounds As Rectangle = e.Bounds
            ' Items in the list sit under their heading; the box itself shows the text unindented.
            If (e.State And DrawItemState.ComboBoxEdit) <> DrawItemState.ComboBoxEdit Then
                textBounds.X += 12
                textBounds.Width -= 12
            End If
            TextRenderer.DrawText(e.Graphics, item.ToString, e.Font, textBounds, e.ForeColor, textFlags)
            e.DrawFocusRectangle()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Places the box and, when shown, the button at its right, and fits the height to the box.
    ''' </summary>
    Private Sub LayoutParts()
        Dim buttonWidth As Integer = 0
        If _DisplayPopUpButton Then
            buttonWidth = _Combo.Height
        End If
        _Combo.Width = Me.Width - buttonWidth
        _PopUpButton.SetBounds(Me.Width - buttonWidth, 0, buttonWidth, _Combo.Height)
        If Me.Height <> _Combo.Height Then
            Me.Height = _Combo.Height
        End If
    End Sub

    ''' <summary>
    ''' The inner box. Its up and down keys step over the headings; otherwise they would stop at
    ''' the first heading they meet, since a heading cannot be chosen.
    ''' </summary>
    Private Class HeaderComboBox
        Inherits ComboBox

        Public Headers As List(Of QueryComboBoxItem)

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Up Then
                Dim stepBy As Integer = If(e.KeyCode = Keys.Down, 1, -1)
                Dim index As Integer = Me.SelectedIndex + stepBy
                Do While index >= 0 AndAlso index < Me.Items.Count AndAlso _
                    Headers.Contains(TryCast(Me.Items(index), QueryComboBoxItem))
                    index += stepBy
                Loop
                If index >= 0 AndAlso index < Me.Items.Count Then
                    Me.SelectedIndex = index
                End If
                e.Handled = True
            Else
                MyBase.OnKeyDown(e)
            End If
        End Sub

    End Class

End Class
