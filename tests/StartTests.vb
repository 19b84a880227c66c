''' <summary>
''' Checks how each edition starts from Form2. The factory edition shows Form1 with its factory page
''' and starting model name, the user edition shows the read menu and hides Form2, and closing the
''' shown window leaves no form open.
''' </summary>
<Collection("Forms")>
Public Class StartTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub

    <Fact>
    Public Sub FactoryEditionOpensTheMainWindowWithTheFactoryPage()
        Dim Main As Form1 = Start(False)
        Assert.True(Main.Visible)
        Assert.EndsWith("V0.3N", Main.Text)
        Assert.Contains(Main.FactorySettingTabPage, Main.TabControl2.TabPages.Cast(Of TabPage)())
        Assert.Equal("A4A1WDA2152B", Main.ModelName.Text)
        Main.Close()
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub UserEditionOpensTheReadMenuFirst()
        Dim ReadMenu As Form = Start(True)
        Assert.True(ReadMenu.Visible)
        Assert.Equal("Read Menu", ReadMenu.Text)
        Assert.False(Forms.Form2.Visible)
        ReadMenu.Close()
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub
End Class
