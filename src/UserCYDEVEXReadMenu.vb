''' <summary>
''' Empty class; the read screen's logic is in UserCYDEVEXReadForm.
''' </summary>
Public Class UserCYDEVEXReadMenu

End Class
