''' <summary>
''' Loading form shown while frmComplaint starts; frmComplaint.UpdateText writes each step into
''' LoadStatus.
''' </summary>
Public Class LFCSplash

End Class
