''' <summary>
''' Checks that Form1's SpoolDataBuffer and RestoreDataBuffer carry the window's entries through the
''' shared DataBuffer and back. Each test starts the factory edition, spools, then disturbs either
''' the window or the buffer before restoring. The Forms collection keeps these tests from running
''' at the same time as others that share the default form instances, and Finish in Dispose closes
''' every window between tests.
''' </summary>
<Collection("Forms")>
Public Class DataBufferTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub

    <Fact>
    Public Sub SpooledSettingsComeBackIntoTheSameEntries()
        Dim Main As Form1 = Start(False)
        Main.LongToneLength.Text = "2.50"
        Main.ModeOfReset.SelectedIndex = 2
        Main.TimeOutTimer.Text = "30.0"
        Main.Ch1Address1Cadence.Text = "B"
        Main.AlertTimeOption.Text = "Manual Alert time"
        Main.Ch1Address1Tone1MaskedTextBox.Text = " 885.0"
        Click(Main.F1ChannelCh2)
        Click(Main.PriorityScanCh1)
        Run(Main, "SpoolDataBuffer")
        ' Each entry is moved off its spooled value, so the asserts below pass only if
        ' RestoreDataBuffer writes it back.
        Main.LongToneLength.SelectedIndex = 0
        Main.ModeOfReset.SelectedIndex = 0
        Main.TimeOutTimer.SelectedIndex = 0
        Main.Ch1Address1Cadence.SelectedIndex = 0
        Main.AlertTimeOption.SelectedIndex = 0
        Main.Ch1Address1Tone1MaskedTextBox.Text = ""
        Click(Main.F1ChannelCh1)
        Click(Main.PriorityScanCh1)
        Run(Main, "RestoreDataBuffer")
        Assert.Equal("2.50", Main.LongToneLength.Text)
        Assert.Equal(2, Main.ModeOfReset.SelectedIndex)
        Assert.Equal("30.0", Main.TimeOutTimer.Text)
        Assert.Equal("B", Main.Ch1Address1Cadence.Text)
        Assert.Equal("Manual Alert time", Main.AlertTimeOption.Text)
        Assert.Equal(" 885.0", Main.Ch1Address1Tone1MaskedTextBox.Text)
        Assert.Equal("A4A1WDA2152B", Main.ModelName.Text)
        Assert.True(Main.F1ChannelCh2.Checked)
        Assert.False(Main.F1ChannelCh1.Checked)
        Assert.False(Main.PriorityScanCh1.Checked)
        Assert.True(Main.PriorityScanCh2.Checked)
    End Sub

    <Fact>
    Public Sub AStatusByteWithCadenceNibbleZeroComesBackAsTheFirstCadence()
        Dim Main As Form1 = Start(False)
        Run(Main, "SpoolDataBuffer")
        ' Overwrites one spooled byte between spool and restore, so the restore reads a value that
        ' no entry on the window produced.
        DataBuffer(772) = 16
        Run(Main, "RestoreDataBuffer")
        Assert.True(Main.Ch1Address1Yes.Checked)
        Assert.Equal(0, Main.Ch1Address1Cadence.SelectedIndex)
    End Sub
End Class
