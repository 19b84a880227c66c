' Event handlers for the options form. They grey out and disable dependent fields to match the
' current reset mode, standby screen choice, voice recording and battery saving settings. They
' also check and reformat the low and high frequency band edges, and save the spooled data to a
' file. Saving first checks the form's error flags for tone and channel frequencies in a fixed
' order. Only when none is set does it call SpoolDataBuffer and then write DataBuffer to the file
' the user picks.
Imports System.IO
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

#Region "Mark Display Board Setting as invalid if the data is outside the rang of the display"

#End Region

#Region "Mode of Reset, set Enable or Disable color of field, then auto reset or manual reset etc."

    Private Sub ModeOfReset_SelectedIndexChanged(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles ModeOfReset.SelectedIndexChanged
        ' Matching is on the exact display text of the selected item. Text that matches no Case
        ' leaves both fields as they were. The first three modes disable both fields.
        Select Case ModeOfReset.Text
            Case "Manual reset"
                NFactorSetting.BackColor = Color.LightGray
                TimeOutTimer.BackColor = Color.LightGray
                NFactorSetting.Enabled = False
                TimeOutTimer.Enabled = False
            Case "Auto reset"
                NFactorSetting.BackColor = Color.LightGray
                TimeOutTimer.BackColor = Color.LightGray
                NFactorSetting.Enabled = False
                TimeOutTimer.Enabled = False
            Case "Revert reset"
                NFactorSetting.BackColor = Color.LightGray
                TimeOutTimer.BackColor = Color.LightGray
                NFactorSetting.Enabled = False
                TimeOutTimer.Enabled = False
            ' Both N-factor modes enable only NFactorSetting. TimeOutTimer stays disabled.
            Case "N-factor auto reset"
                NFactorSetting.BackColor = Color.White
                TimeOutTimer.BackColor = Color.LightGray
                NFactorSetting.Enabled = True
                TimeOutTimer.Enabled = False
            Case "N-factor revert reset"
                NFactorSetting.BackColor = Color.White
                TimeOutTimer.BackColor = Color.LightGray
                NFactorSetting.Enabled = True
                TimeOutTimer.Enabled = False
            ' Only this mode enables TimeOutTimer, and NFactorSetting is disabled.
            Case "Time out Timer"
                NFactorSetting.BackColor = Color.LightGray
                TimeOutTimer.BackColor = Color.White
                NFactorSetting.Enabled = False
                TimeOutTimer.Enabled = True
        End Select
    End Sub
#End Region

#Region "Stand By Screen, type of displayed text on not set Enable and set Disable, ReadOnly and cursor"
    Private Sub StandbyScreen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StandbyScreen.SelectedIndexChanged
        ' Only "Special text" makes the box editable. The other two choices make it read-only but
        ' leave it enabled, so its text stays visible. Unmatched text changes nothing.
        Select Case StandbyScreen.Text
            Case "Time & Date"
                StandbyScreenSpecialText.BackColor = Color.LightGray
                StandbyScreenSpecialText.Cursor = Cursors.Default
                StandbyScreenSpecialText.ReadOnly = True
            Case "Special text"
                StandbyScreenSpecialText.BackColor = Color.White
                StandbyScreenSpecialText.Cursor = Cursors.IBeam
                StandbyScreenSpecialText.ReadOnly = False
            Case "Channel Name"
                StandbyScreenSpecialText.BackColor = Color.LightGray
                StandbyScreenSpecialText.Cursor = Cursors.Default
                StandbyScreenSpecialText.ReadOnly = True
        End Select
    End Sub
#End Region

#Region "If Voice Recording is not enabled, set Control cannot be used"
    Private Sub EnableVoiceRecording_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableVoiceRecording.CheckedChanged
        ' Unchecked voice recording does not disable the two ability controls. Turning AutoCheck
        ' off means clicks no longer toggle them, and their current checked state is kept. They
        ' are marked with the darker Gray, while the two list controls are disabled outright.
        If EnableVoiceRecording.Checked = False Then
            AbilityDeleteMessage.BackColor = Color.Gray
            AbilityProtectMessage.BackColor = Color.Gray
            MessageNumberOrder.BackColor = Color.LightGray
            RecordingMode.BackColor = Color.LightGray
            AbilityDeleteMessage.AutoCheck = False
            AbilityProtectMessage.AutoCheck = False
            MessageNumberOrder.Enabled = False
            RecordingMode.Enabled = False
        Else
            ' LightGray is the normal colour here for the two ability controls. White is used for
            ' the editable list controls.
            AbilityDeleteMessage.BackColor = Color.LightGray
            AbilityProtectMessage.BackColor = Color.LightGray
            MessageNumberOrder.BackColor = Color.White
            RecordingMode.BackColor = Color.White
            AbilityDeleteMessage.AutoCheck = True
            AbilityProtectMessage.AutoCheck = True
            MessageNumberOrder.Enabled = True
            RecordingMode.Enabled = True
        End If
    End Sub
#End Region

#Region "If Voice Battery Saving is not enabled, set Control cannot be used"
    Private Sub EnableBatterySaving_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableBatterySaving.CheckedChanged
        ' All four timing fields follow the checkbox together, as two on/off pairs and two scan
        ' off-times.
        If EnableBatterySaving.Checked = True Then
            BatteryPowerOnTime.BackColor = Color.White
            BatteryPowerOffTime.BackColor = Color.White
            BatteryPowerOnTime.Enabled = True
            BatteryPowerOffTime.Enabled = True
            ChannelPriorityScanBSOffTime.BackColor = Color.White
            SelectiveScanBSOffTime.BackColor = Color.White
            ChannelPriorityScanBSOffTime.Enabled = True
            SelectiveScanBSOffTime.Enabled = True
        Else
            BatteryPowerOnTime.BackColor = Color.LightGray
            BatteryPowerOffTime.BackColor = Color.LightGray
            BatteryPowerOnTime.Enabled = False
            BatteryPowerOffTime.Enabled = False
            ChannelPriorityScanBSOffTime.BackColor = Color.LightGray
            SelectiveScanBSOffTime.BackColor = Color.LightGray
            ChannelPriorityScanBSOffTime.Enabled = False
            SelectiveScanBSOffTime.Enabled = False
        End If
    End Sub
#End Region

#Region "Factory Setting, Transfer to whether was right or wrong in terms of type, if right to be coverted to any type and display"
    Private Sub LowEndFrequencyBand_Validating(ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) Handles LowEndFrequencyBand.Validating
        Try
            Dim LowEndFrequencyBandBuf As Single
            ' Assigning Text to a Single uses Visual Basic's implicit string conversion. Text that
            ' cannot be read as a number, including an empty box, raises InvalidCastException, and
            ' the result is discarded.
            LowEndFrequencyBandBuf = LowEndFrequencyBand.Text
        Catch ex As InvalidCastException
            ' Bringing the factory tab forward shows the user which field failed. Cancelling the
            ' Validating event keeps focus in the box until the entry is fixed.
            TabControl2.SelectedTab = FactorySettingTabPage
            e.Cancel = True
            Beep()
            Exit Sub
        End Try
        Dim Band As Single
        ' Reaching here means the same conversion succeeded above, so it cannot raise
        ' InvalidCastException now.
        Band = LowEndFrequencyBand.Text
        ' The format pads to three integer digits and rounds to four decimals. For example, "12.5"
        ' becomes "012.5000" and "146.123456" becomes "146.1235".
        LowEndFrequencyBand.Text = Format(Band, "000.0000")
    End Sub
    Private Sub HighEndFrequencyBand_Validating(ByVal sender As Object, _
ByVal e As System.ComponentModel.CancelEventArgs) Handles HighEndFrequencyBand.Validating
        ' Same check-then-format steps as the low band edge, on the high edge box.
        Try
            Dim HighEndFrequencyBandBuf As Single
            HighEndFrequencyBandBuf = HighEndFrequencyBand.Text
        Catch ex As InvalidCastException
            TabControl2.SelectedTab = FactorySettingTabPage
            e.Cancel = True
            Beep()
            Exit Sub
        End Try
        Dim Band As Single
        Band = HighEndFrequencyBand.Text
        ' The same "000.0000" format keeps both band edges in one fixed-width form.
        HighEndFrequencyBand.Text = Format(Band, "000.0000")
    End Sub
#End Region

#Region "Prevent saving if wrong Frequency entry has been detected"
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' The groups are tested in this order, and only the first group with any flag set is
        ' reported. The flags for the five tones or channels are combined with Or, so one failing
        ' entry blocks the save.
        If General1ToneFrequencySeparationError Or General2ToneFrequencySeparationError Or _
    General3ToneFrequencySeparationError Or General4ToneFrequencySeparationError Or _
    General5ToneFrequencySeparationError Then
            Notice.Text = "Tone Frequency Error. No save"
            Exit Sub
        ElseIf General1ToneFrequencyExceptionError Or General2ToneFrequencyExceptionError Or _
    General3ToneFrequencyExceptionError Or General4ToneFrequencyExceptionError Or _
    General5ToneFrequencyExceptionError Then
            Notice.Text = "Tone Frequency Setting Error. No save"
            Exit Sub
        ElseIf General1ToneFrequencyRangeError Or General2ToneFrequencyRangeError Or _
    General3ToneFrequencyRangeError Or General4ToneFrequencyRangeError Or _
    General5ToneFrequencyRangeError Then
            Notice.Text = "Tone Frequency Error. No save"
            Exit Sub
        ElseIf Ch1FrequencyExceptionError Or Ch2FrequencyExceptionError Or _
    Ch3FrequencyExceptionError Or Ch4FrequencyExceptionError Or _
    Ch5FrequencyExceptionError Then
            Notice.Text = "Channel Frequency Setting Error.  No save"
            Exit Sub
        ElseIf Ch1FrequencyDivisionError Or Ch2FrequencyDivisionError Or _
    Ch3FrequencyDivisionError Or Ch4FrequencyDivisionError Or _
    Ch5FrequencyDivisionError Then
            Notice.Text = "Channel Frequency Error.  No save"
            Exit Sub
        ElseIf Ch1FrequencyRangeError Or Ch2FrequencyRangeError Or _
    Ch3FrequencyRangeError Or Ch4FrequencyRangeError Or _
    Ch5FrequencyRangeError Then
            Notice.Text = "Channel Frequency Out of Range Error. No save"
            Exit Sub
        Else
            ' A single space clears the notice label once all checks pass.
            Notice.Text = " "
        End If
        ' SpoolDataBuffer runs before the dialog opens. It therefore runs even when the user then
        ' cancels and nothing is written.
        SpoolDataBuffer()
        Dim SaveDialog As New SaveFileDialog
        If SaveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' FileMode.Create replaces any existing file of that name. Encoding.Default only
            ' matters for any text the writer encodes. What Write emits depends on DataBuffer's
            ' declared type.
            Dim FileReg As New BinaryWriter(File.Open(SaveDialog.FileName, FileMode.Create), System.Text.Encoding.Default)
            FileReg.Write(DataBuffer)
            ' Close flushes the writer and closes the file stream it wraps.
            FileReg.Close()
        End If
    End Sub
#End Region

End Class
