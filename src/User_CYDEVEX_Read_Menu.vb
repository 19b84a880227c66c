''' <summary>
''' Empty class; the read screen's logic is in UserCYDEVEXReadForm.
''' </summary>
Public Class User_CYDEVEX_Read_Menu

End Class
