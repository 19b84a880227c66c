Imports System.Reflection

''' <summary>
''' Drives the program as its own windows join it: the start window's default instance opens the next one.
''' </summary>
Friend Module Program

    Function Forms() As WindowsApplication1.My.MyProject.MyForms
        Return WindowsApplication1.My.MyProject.Forms
    End Function

    ''' <summary>Raises a control's click as a mouse click does (a check box with AutoCheck toggles first).</summary>
    Sub Click(ByVal Target As Control)
        Target.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Calls one of Form1's own routines by name.</summary>
    Function Run(ByVal Target As Object, ByVal Name As String, ByVal ParamArray Arguments() As Object) As Object
        Return Target.GetType().GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(Target, Arguments)
    End Function

    ''' <summary>Starts the program's way: the edition and the port in Form2, then OK.</summary>
    Function Start(ByVal UserEdition As Boolean, Optional ByVal Port As String = "") As Form
        Forms.Form2.PortCom.Text = Port
        Forms.Form2.UserVersionRadioButton.Checked = UserEdition
        Forms.Form2.FactoryVersionRadioButton.Checked = Not UserEdition
        Click(Forms.Form2.OKButton)
        If UserEdition Then Return Forms.UserCYDEVEXReadForm
        Return Forms.Form1
    End Function

    ''' <summary>Closes every window so that the next test starts afresh.</summary>
    Sub Finish()
        For Each Window As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
            Window.Dispose()
        Next
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.UserCYDEVEXReadForm = Nothing
    End Sub
End Module
