Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load is raised once, before the form is first displayed. Code placed here runs before the
    ''' user sees any of these settings, which makes it the place to fill the option lists and
    ''' labels.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The user edition opens this form only after the Read Menu has read the pager into DataBuffer.
        ' It is shown as Read shows it, once the Read Menu's timer tick that opened this form has ended.
        If Form2.UserCYDEVEXVersion = True Then BeginInvoke(New MethodInvoker(AddressOf RestoreDataBuffer))
    End Sub
End Class
