Imports PelteViaLib

''' <summary>
''' The statute box: two case-type lists, each headed by its case type description.
''' </summary>
<TestFixture>
Public Class PelteViaLibTests

    ''' <summary>
    ''' Header items carry Nothing as their value and statute items carry a value; the tests expect
    ''' a header to be refused as a selection and a valued item to be kept.
    ''' </summary>
    Private _FelonyHeader As QueryComboBoxItem
    Private _Theft As QueryComboBoxItem
    Private _MisdemeanorHeader As QueryComboBoxItem
    Private _Dui As QueryComboBoxItem
    Private _Box As QueryComboBox
    Private _Combo As ComboBox

    <SetUp>
    Public Sub SetUp()
        ' Items and box are rebuilt before each test, so a selection made in one test cannot carry
        ' into the next; TearDown disposes the box.
        _FelonyHeader = New QueryComboBoxItem("FELONY", Nothing)
        _Theft = New QueryComboBoxItem("720-5/16-1 - THEFT - 3", "theft")
        _MisdemeanorHeader = New QueryComboBoxItem("MISDEMEANOR", Nothing)
        _Dui = New QueryComboBoxItem("625-5/11-501 - DUI - A", "dui")
        ' Each inner list is one case type, with its header first and then its statutes; all four
        ' items end up in the inner ComboBox, which is why the tests find them with Items.IndexOf.
        _Box = New QueryComboBox(New List(Of List(Of QueryComboBoxItem)) From {
            New List(Of QueryComboBoxItem) From {_FelonyHeader, _Theft},
            New List(Of QueryComboBoxItem) From {_MisdemeanorHeader, _Dui}})
        _Box.QueryAllowComboBoxEntry = False
        ' The user picks from the box's inner drop-down list.
        _Combo = _Box.Controls.OfType(Of ComboBox)().First()
    End Sub

    <TearDown>
    Public Sub TearDown()
        _Box.Dispose()
    End Sub

    <Test>
    Public Sub PickedItemIsTheSelectedItem()
        ' Choosing by index on the inner ComboBox acts as a user pick; the wrapper must then
        ' report that same instance, not an equal copy.
        _Combo.SelectedIndex = _Combo.Items.IndexOf(_Dui)

        Assert.AreSame(_Dui, _Box.QueryBoxSelectedItem)
        Assert.AreEqual("dui", CType(_Box.QueryBoxSelectedItem, QueryComboBoxItem).ItemValue)
    End Sub

    <Test>
    Public Sub HeaderCannotBeSelected()
        ' Theft is chosen first so there is a valid selection for a refused header to leave in
        ' place, both when picked from the list and when set through the property.
        _Combo.SelectedIndex = _Combo.Items.IndexOf(_Theft)

        _Combo.SelectedIndex = _Combo.Items.IndexOf(_MisdemeanorHeader)
        Assert.AreSame(_Theft, _Box.QueryBoxSelectedItem)

        _Box.QueryBoxSelectedItem = _FelonyHeader
        Assert.AreSame(_Theft, _Box.QueryBoxSelectedItem)
    End Sub

    <Test>
    Public Sub SettingNothingClearsTheBox()
        _Box.QueryBoxSelectedItem = _Theft

        _Box.QueryBoxSelectedItem = Nothing

        Assert.IsNull(_Box.QueryBoxSelectedItem)
        ' Clearing must empty the shown text as well as the property.
        Assert.AreEqual("", _Combo.Text)
    End Sub

End Class
