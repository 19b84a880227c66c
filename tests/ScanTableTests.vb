''' <summary>
''' Checks the rules Form1's handlers keep across the per-channel boxes: only one F1 channel, at
''' least one scanned channel with a fallback to channel 1, read-only grey address boxes outside
''' Special Text, and the tone checks. Some tests set Checked directly, which runs only the
''' CheckedChanged handlers, while others use Click, which goes through OnClick as a mouse click
''' would.
''' </summary>
<Collection("Forms")>
Public Class ScanTableTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub

    <Fact>
    Public Sub TurningOffTheOnlyScannedChannelFallsBackToChannel1()
        Dim Main As Form1 = Start(False)
        ' Channel 2 is made the only enabled channel and channel 1 scans nothing; unchecking
        ' channel 2 last leaves no scanned channel, and the handlers are expected to check channel
        ' 1's priority and channel scan again.
        Main.Ch2Yes.Checked = True
        Main.PriorityScanCh1.Checked = False
        Main.ChannelScanCh1.Checked = False
        Main.Ch3Yes.Checked = False
        Main.Ch4Yes.Checked = False
        Main.Ch5Yes.Checked = False
        Main.Ch2Yes.Checked = False
        Assert.True(Main.PriorityScanCh1.Checked)
        Assert.True(Main.ChannelScanCh1.Checked)
        Assert.False(Main.PriorityScanCh2.Checked)
    End Sub

    <Fact>
    Public Sub ClicksKeepOneF1ChannelAndAtLeastOneScannedChannel()
        Dim Main As Form1 = Start(False)
        Click(Main.F1ChannelCh2)
        Assert.True(Main.F1ChannelCh2.Checked)
        Assert.False(Main.F1ChannelCh1.Checked)
        ' Clicking the checked F1 box again does not uncheck it, so one F1 channel stays chosen.
        Click(Main.F1ChannelCh2)
        Assert.True(Main.F1ChannelCh2.Checked)
        For Each Box As CheckBox In New CheckBox() {Main.PriorityScanCh1, Main.PriorityScanCh2, Main.PriorityScanCh3, Main.PriorityScanCh4, Main.PriorityScanCh5}
            If Box.Checked Then Click(Box)
        Next
        ' Even after every checked priority box has been clicked, channel 1's box is checked.
        Assert.True(Main.PriorityScanCh1.Checked)
        ' With channel 3 disabled, the click on its F1 box is refused and the F1 choice stays on
        ' channel 2.
        Main.Ch3Yes.Checked = False
        Click(Main.F1ChannelCh3)
        Assert.False(Main.F1ChannelCh3.Checked)
        Assert.True(Main.F1ChannelCh2.Checked)
    End Sub

    <Fact>
    Public Sub LeavingSpecialTextGreysTheAddressTextBoxes()
        Dim Main As Form1 = Start(False)
        Main.TwoToneAddressOrSpecialTextComboBox.Text = "Special Text"
        Assert.False(Main.Ch1Address1TextBox.ReadOnly)
        Main.TwoToneAddressOrSpecialTextComboBox.SelectedIndex = 0
        Assert.True(Main.Ch1Address1TextBox.ReadOnly)
        Assert.Equal(Color.LightGray, Main.Ch1Address1TextBox.BackColor)
    End Sub

    <Fact>
    Public Sub AToneLeftUnreadableInOneBoxIsFlaggedWhenAnotherToneOfItsChannelIsChecked()
        Dim Main As Form1 = Start(False)
        ' The mask cannot read this tone, and the channel-wide check is expected to raise the
        ' General3 flag for it.
        Main.Ch3Address1Tone1MaskedTextBox.Text = "1 2 ."
        Main.WholeChannel3ToneFrequencySeparationCheckOk()
        Assert.True(Main.General3ToneFrequencyExceptionError)
    End Sub

    <Fact>
    Public Sub PuttingAToneRightAfterAnErrorLeavesTheTabsFree()
        Dim Main As Form1 = Start(False)
        Main.TabControl2.SelectedTab = Main.General3TabPage
        ' As an error message leaves it: the handler that cancels every tab change is attached.
        AddHandler Main.TabControl2.Deselecting, CType([Delegate].CreateDelegate(GetType(TabControlCancelEventHandler), Main, "TabControl2_Deselecting"), TabControlCancelEventHandler)
        ' The Validated handler is called by name, as the control would raise it; the test expects
        ' the tabs to be free afterwards, so the selection below must take effect.
        Run(Main, "Ch3Address1Tone1MaskedTextBox_Validated", Main.Ch3Address1Tone1MaskedTextBox, EventArgs.Empty)
        Main.TabControl2.SelectedTab = Main.General2TabPage
        Assert.Same(Main.General2TabPage, Main.TabControl2.SelectedTab)
    End Sub
End Class
