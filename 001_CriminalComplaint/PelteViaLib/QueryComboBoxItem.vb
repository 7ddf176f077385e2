''' <summary>
''' One entry of a QueryComboBox: the text shown in the list and the object it stands for.
''' </summary>
Public Class QueryComboBoxItem

    Public Property DisplayValue As String
    Public Property ItemValue As Object

    Public Sub New(ByVal DisplayValue As String, ByVal ItemValue As Object)
        Me.DisplayValue = DisplayValue
        Me.ItemValue = ItemValue
    End Sub

    ''' <summary>
    ''' The combo box shows an item by its ToString, so this is the DisplayValue.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return DisplayValue
    End Function

End Class
