Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Load is raised once, before the form is first displayed. Code placed here runs before the
    ''' user sees any of these settings, which makes it the place to fill the option lists and
    ''' labels.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
