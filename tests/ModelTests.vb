''' <summary>
''' Checks how choosing a model through the VHF/UHF, band and model ID boxes, or exchanging between
''' the J10 and J100 families, rebuilds the model name and the set and order of pages in
''' TabControl2. It also checks that a two-tone position function shows or hides the scan waiting
''' time.
''' </summary>
<Collection("Forms")>
Public Class ModelTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub

    <Fact>
    Public Sub SetModelNameRearrangesThePages()
        Dim Main As Form1 = Start(False)
        Main.VHFOrUHF.Text = "3:VHF"
        Main.Band.Text = "B:151-159"
        Main.ModelID.Text = "2124:Single Frequency"
        Click(Main.YesButton)
        Assert.Equal("A3A1WDA2124B", Main.ModelName.Text)
        Assert.DoesNotContain(Main.General2TabPage, Main.TabControl2.TabPages.Cast(Of TabPage)())
        Assert.DoesNotContain(Main.VoiceRecordTabPage, Main.TabControl2.TabPages.Cast(Of TabPage)())
        ' No YesButton click here: changing ModelID alone is expected to rebuild the name and
        ' restore the pages, with VoiceRecordTabPage ninth of eleven.
        Main.ModelID.Text = "2152:Multi Frequency W/Voice Recording"
        Assert.Equal("A3A1WDA2152B", Main.ModelName.Text)
        Assert.Equal(11, Main.TabControl2.TabPages.Count)
        Assert.Equal(8, Main.TabControl2.TabPages.IndexOf(Main.VoiceRecordTabPage))
    End Sub

    <Fact>
    Public Sub ExchangeMovesThePagesBetweenTheJ10AndJ100Families()
        Dim Main As Form1 = Start(False)
        Click(Main.ExchangeJ10J100)
        Assert.Equal("A3A1WDA7142B", Main.ModelName.Text)
        ' The whole page list is compared as an array, so this checks both which pages the J100
        ' family shows and their order.
        Assert.Equal(New TabPage() {Main.Configuration, Main.General1TabPage, Main.General2TabPage, Main.TwoToneTabPage, Main.VoiceRecordTabPage, _
            Main.ScanOthersTabPage, Main.FactorySettingTabPage}, Main.TabControl2.TabPages.Cast(Of TabPage)().ToArray())
        Main.J100ModelID.SelectedIndex = 0
        Assert.Equal("A3A1WDA7124B", Main.ModelName.Text)
        Assert.Equal(5, Main.TabControl2.TabPages.Count)
        ' A second exchange returns to the J10 pages; only the count is checked, not the order.
        Click(Main.ExchangeJ10J100)
        Assert.Equal("A3A1WDA2152B", Main.ModelName.Text)
        Assert.Equal(11, Main.TabControl2.TabPages.Count)
    End Sub

    <Fact>
    Public Sub SelectiveCallScanOnAJ100SwitchShowsTheScanWaitingTime()
        Dim Main As Form1 = Start(False)
        Click(Main.ExchangeJ10J100)
        ' The page is selected first because a control's Visible reads False while its tab page is
        ' not shown, which would fail the first assert whatever the handler did.
        Main.TabControl2.SelectedTab = Main.TwoToneTabPage
        Main.position2Function.Text = "Selective Call Scan"
        Assert.True(Main.ScanWaitingTime.Visible)
        Main.position2Function.SelectedIndex = 0
        Assert.False(Main.ScanWaitingTime.Visible)
    End Sub
End Class
