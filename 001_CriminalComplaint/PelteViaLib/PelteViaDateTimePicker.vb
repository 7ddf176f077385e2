''' <summary>
''' A DateTimePicker whose colour is set through InitialColor.
''' </summary>
Public Class PelteViaDateTimePicker
    Inherits DateTimePicker

    Private _InitialColor As Color = SystemColors.Window

    ''' <summary>
    ''' The colour the picker shows, used for both the box and the drop-down calendar.
    ''' </summary>
    Public Property InitialColor As Color
        Get
            Return _InitialColor
        End Get
        Set(ByVal value As Color)
            _InitialColor = value
            Me.BackColor = value
            Me.CalendarMonthBackground = value
        End Set
    End Property

End Class
