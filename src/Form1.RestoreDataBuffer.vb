Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Function to move DataBuffer values into text boxes"
    Private Sub RestoreDataBuffer()

        ' Tempbyte holds a scan mask while its channel weights are subtracted one by one.
        Dim Tempbyte As Byte
        Dim Tempstring As String = ""

        '   Checks for end bits that tell the program it is a DRADATO radio.
        If DataBuffer(ID1Location) <> ID1Value Or DataBuffer(ID2Location) <> ID2Value Or DataBuffer(ID3Location) <> ID3Value Or DataBuffer(ID4Location) <> ID4Value Then
            ' Reached when any of the four markers differs: 0x55 in byte 0, 0xAA in byte 1, 0x00
            ' at ID3Location or 0xFF at ID4Location. VB's Or does not short-circuit, so all four
            ' bytes are indexed even when the first already fails. ID3Location and ID4Location
            ' must therefore lie inside DataBuffer. Nothing on the form is changed on this path.
            MsgBox("Data Error")
            Exit Sub
        End If

        ' ExchangeJ10J100Procedure runs only when the byte at 199 disagrees with this form. That
        ' means a J10 form with a value other than 50, or another form with exactly 50. It is
        ' called before any field is read, so whatever it leaves in DataBuffer is what the rest of
        ' this method shows.
        If J10Version = True Then    '   If reading a J10 into a J10 form then set version byte to 2
            If DataBuffer(199) <> 50 Then
                ExchangeJ10J100Procedure()
            End If
            ' The current model name is kept in OldModelName before the buffer's name replaces it.
            ' Both branches do this the same way.
            OldModelName = ModelName.Text
            ModelName.Text = RestoreDataBufferInHex(ModelNameLocation, 16)
        Else
            If DataBuffer(199) = 50 Then
                '   Bring up Migration Screen
                ExchangeJ10J100Procedure()
            End If
            OldModelName = ModelName.Text
            ModelName.Text = RestoreDataBufferInHex(ModelNameLocation, 16)
        End If

        '   If there is no name their is a 255 in the first byte of the name which is not a valid character
        '   If it is a 255 clear the name of the text box
        If DataBuffer(Channel1NameLocation) = &HFF Then
            ' Only the first byte of the 16-byte name is checked. A name starting with 0xFF is
            ' shown empty whatever the other bytes hold.
            Channel1Name.Text = ""
        Else
            Channel1Name.Text = RestoreDataBufferTruncate(Channel1NameLocation, 16)
        End If
        If DataBuffer(Channel2NameLocation) = &HFF Then
            Channel2Name.Text = ""
        Else
            Channel2Name.Text = RestoreDataBufferTruncate(Channel2NameLocation, 16)
        End If

        If DataBuffer(Channel3NameLocation) = &HFF Then
            Channel3Name.Text = ""
        Else
            Channel3Name.Text = RestoreDataBufferTruncate(Channel3NameLocation, 16)
        End If

        If DataBuffer(Channel4NameLocation) = &HFF Then
            Channel4Name.Text = ""
        Else
            Channel4Name.Text = RestoreDataBufferTruncate(Channel4NameLocation, 16)
        End If

        If DataBuffer(Channel5NameLocation) = &HFF Then
            Channel5Name.Text = ""
        Else
            Channel5Name.Text = RestoreDataBufferTruncate(Channel5NameLocation, 16)
        End If

        ' Any non-zero byte ticks a channel-enable box, so 0xFF counts as enabled. The scan
        ' fallback further down depends on these boxes.
        If DataBuffer(Ch2YesLocation) = 0 Then
            Ch2Yes.Checked = False
        Else
            Ch2Yes.Checked = True
        End If

        If DataBuffer(Ch3YesLocation) = 0 Then
            Ch3Yes.Checked = False
        Else
            Ch3Yes.Checked = True
        End If

        If DataBuffer(Ch4YesLocation) = 0 Then
            Ch4Yes.Checked = False
        Else
            Ch4Yes.Checked = True
        End If

        If DataBuffer(Ch5YesLocation) = 0 Then
            Ch5Yes.Checked = False
        Else
            Ch5Yes.Checked = True
        End If

        ' Switch positions out of range are clamped to the last entry. The function, alert, clock
        ' and scan-off-time selectors below fall back to the first entry instead. Example: a
        ' stored 9 with four items selects index 3.
        If DataBuffer(SwitchPosition1Location) > SwitchPosition1.Items.Count - 1 Then
            SwitchPosition1.SelectedIndex = SwitchPosition1.Items.Count - 1
        Else
            SwitchPosition1.SelectedIndex = DataBuffer(SwitchPosition1Location)
        End If

        If DataBuffer(SwitchPosition3Location) > SwitchPosition3.Items.Count - 1 Then
            SwitchPosition3.SelectedIndex = SwitchPosition3.Items.Count - 1
        Else
            SwitchPosition3.SelectedIndex = DataBuffer(SwitchPosition3Location)
        End If

        If DataBuffer(SwitchPosition2Location) > SwitchPosition2.Items.Count - 1 Then
            SwitchPosition2.SelectedIndex = SwitchPosition2.Items.Count - 1
        Else
            SwitchPosition2.SelectedIndex = DataBuffer(SwitchPosition2Location)
        End If

        ' The range for all four position functions comes from positionTwoFrequency's length, not
        ' from each combo's item count. That array must not be longer than any of these lists, or
        ' a large stored value will throw here.
        If DataBuffer(position1FunctionLocation) > positionTwoFrequency.Length - 1 Then
            position1Function.SelectedIndex = 0
        Else
            position1Function.SelectedIndex = DataBuffer(position1FunctionLocation)
        End If
        If DataBuffer(position2FunctionLocation) > positionTwoFrequency.Length - 1 Then
            position2Function.SelectedIndex = 0
        Else
            position2Function.SelectedIndex = DataBuffer(position2FunctionLocation)
        End If
        If DataBuffer(position3FunctionLocation) > positionTwoFrequency.Length - 1 Then
            position3Function.SelectedIndex = 0
        Else
            position3Function.SelectedIndex = DataBuffer(position3FunctionLocation)
        End If
        If DataBuffer(position4FunctionLocation) > positionTwoFrequency.Length - 1 Then
            position4Function.SelectedIndex = 0
        Else
            position4Function.SelectedIndex = DataBuffer(position4FunctionLocation)
        End If

        ' Alert values past the end of the list select index 0.
        If DataBuffer(position1AlertLocation) > position1Alert.Items.Count - 1 Then
            position1Alert.SelectedIndex = 0
        Else
            position1Alert.SelectedIndex = DataBuffer(position1AlertLocation)
        End If
        If DataBuffer(position2AlertLocation) > position2Alert.Items.Count - 1 Then
            position2Alert.SelectedIndex = 0
        Else
            position2Alert.SelectedIndex = DataBuffer(position2AlertLocation)
        End If
        If DataBuffer(position3AlertLocation) > position3Alert.Items.Count - 1 Then
            position3Alert.SelectedIndex = 0
        Else
            position3Alert.SelectedIndex = DataBuffer(position3AlertLocation)
        End If
        If DataBuffer(position4AlertLocation) > position4Alert.Items.Count - 1 Then
            position4Alert.SelectedIndex = 0
        Else
            position4Alert.SelectedIndex = DataBuffer(position4AlertLocation)
        End If

        ' Off-duty and PTL flags follow the same rule: any non-zero byte ticks the box.
        If DataBuffer(position1OffdutyLocation) = 0 Then
            position1Offduty.Checked = False
        Else
            position1Offduty.Checked = True
        End If
        If DataBuffer(position2OffdutyLocation) = 0 Then
            position2Offduty.Checked = False
        Else
            position2Offduty.Checked = True
        End If
        If DataBuffer(position3OffdutyLocation) = 0 Then
            position3Offduty.Checked = False
        Else
            position3Offduty.Checked = True
        End If
        If DataBuffer(position4OffdutyLocation) = 0 Then
            position4Offduty.Checked = False
        Else
            position4Offduty.Checked = True
        End If

        If DataBuffer(position1PTLLocation) = 0 Then
            position1PTL.Checked = False
        Else
            position1PTL.Checked = True
        End If
        If DataBuffer(position2PTLLocation) = 0 Then
            position2PTL.Checked = False
        Else
            position2PTL.Checked = True
        End If
        If DataBuffer(position3PTLLocation) = 0 Then
            position3PTL.Checked = False
        Else
            position3PTL.Checked = True
        End If
        If DataBuffer(position4PTLLocation) = 0 Then
            position4PTL.Checked = False
        Else
            position4PTL.Checked = True
        End If

        ' A clock value past the end of the list selects index 0.
        If DataBuffer(ClockselectionLocation) > Clockselection.Items.Count - 1 Then
            Clockselection.SelectedIndex = 0
        Else
            Clockselection.SelectedIndex = DataBuffer(ClockselectionLocation)
        End If

        ' Unlike the other flags, only exactly 1 ticks SimulcastYes; 0, 2 and 0xFF all leave it
        ' clear.
        If DataBuffer(SimulcastYesLocation) = 1 Then
            SimulcastYes.Checked = True
        Else
            SimulcastYes.Checked = False
        End If

        ' Scan off times past the end of either list select index 0.
        If DataBuffer(ChannelPriorityScanBSOffTimeLocation) > ChannelPriorityScanBSOffTime.Items.Count - 1 Then
            ChannelPriorityScanBSOffTime.SelectedIndex = 0
        Else
            ChannelPriorityScanBSOffTime.SelectedIndex = DataBuffer(ChannelPriorityScanBSOffTimeLocation)
        End If

        If DataBuffer(SelectiveScanBSOffTimeLocation) > SelectiveScanBSOffTime.Items.Count - 1 Then
            SelectiveScanBSOffTime.SelectedIndex = 0
        Else
            SelectiveScanBSOffTime.SelectedIndex = DataBuffer(SelectiveScanBSOffTimeLocation)
        End If

        ' An F1 byte of 0xFF skips this whole block. The F1, F2, priority scan and channel scan
        ' boxes then keep the states they had before this load.
        If DataBuffer(F1ChannelLocation) <> &HFF Then
            ' Clear check boxes as if channel #1 was selected
            F1ChannelCh1.CheckState = System.Windows.Forms.CheckState.Unchecked
            F1ChannelCh2.CheckState = System.Windows.Forms.CheckState.Unchecked
            F1ChannelCh3.CheckState = System.Windows.Forms.CheckState.Unchecked
            F1ChannelCh4.CheckState = System.Windows.Forms.CheckState.Unchecked
            F1ChannelCh5.CheckState = System.Windows.Forms.CheckState.Unchecked

            ' Any value other than 2 to 5, including 0 and 1, selects channel 1, so exactly one F1
            ' box ends up ticked.
            Select Case DataBuffer(F1ChannelLocation)
                Case 5
                    F1ChannelCh5.CheckState = System.Windows.Forms.CheckState.Checked
                Case 4
                    F1ChannelCh4.CheckState = System.Windows.Forms.CheckState.Checked
                Case 3
                    F1ChannelCh3.CheckState = System.Windows.Forms.CheckState.Checked
                Case 2
                    F1ChannelCh2.CheckState = System.Windows.Forms.CheckState.Checked
                Case Else
                    F1ChannelCh1.CheckState = System.Windows.Forms.CheckState.Checked
            End Select
            ' F2 is read only when the F1 byte is not 0xFF. Its own byte gets no 0xFF test, and
            ' such a value falls through to channel 1.
            F2ChannelCh1.CheckState = System.Windows.Forms.CheckState.Unchecked
            F2ChannelCh2.CheckState = System.Windows.Forms.CheckState.Unchecked
            F2ChannelCh3.CheckState = System.Windows.Forms.CheckState.Unchecked
            F2ChannelCh4.CheckState = System.Windows.Forms.CheckState.Unchecked
            F2ChannelCh5.CheckState = System.Windows.Forms.CheckState.Unchecked

            Select Case DataBuffer(F2ChannelLocation)
                Case 5
                    F2ChannelCh5.CheckState = System.Windows.Forms.CheckState.Checked
                Case 4
                    F2ChannelCh4.CheckState = System.Windows.Forms.CheckState.Checked
                Case 3
                    F2ChannelCh3.CheckState = System.Windows.Forms.CheckState.Checked
                Case 2
                    F2ChannelCh2.CheckState = System.Windows.Forms.CheckState.Checked
                Case Else
                    F2ChannelCh1.CheckState = System.Windows.Forms.CheckState.Checked
            End Select

            PriorityScanCh1.CheckState = System.Windows.Forms.CheckState.Unchecked
            PriorityScanCh2.CheckState = System.Windows.Forms.CheckState.Unchecked
            PriorityScanCh3.CheckState = System.Windows.Forms.CheckState.Unchecked
            PriorityScanCh4.CheckState = System.Windows.Forms.CheckState.Unchecked
            PriorityScanCh5.CheckState = System.Windows.Forms.CheckState.Unchecked

            ' The priority scan byte is a channel mask with weights 16, 8, 4, 2 and 1 for channels
            ' 5 down to 1, peeled off largest first. Example: 11 ticks channel 4 and leaves 3,
            ' then ticks channel 2 and leaves 1, then ticks channel 1.
            Tempbyte = DataBuffer(PriorityScanChannelLocation)
            ' A zero mask, or one equal to 256, falls back to channel 1 plus every
            ' channel whose ChNYes box is ticked. The Ch2Yes to Ch5Yes boxes must therefore be
            ' restored before this point, or the fallback would use the previous load's settings.
            If Tempbyte = 0 Or Tempbyte = 256 Then
                PriorityScanCh1.CheckState = System.Windows.Forms.CheckState.Checked
                If Ch2Yes.Checked = True Then
                    PriorityScanCh2.CheckState = System.Windows.Forms.CheckState.Checked
                End If
                If Ch3Yes.Checked = True Then
                    PriorityScanCh3.CheckState = System.Windows.Forms.CheckState.Checked
                End If
                If Ch4Yes.Checked = True Then
                    PriorityScanCh4.CheckState = System.Windows.Forms.CheckState.Checked
                End If
                If Ch5Yes.Checked = True Then
                    PriorityScanCh5.CheckState = System.Windows.Forms.CheckState.Checked
                End If
            ElseIf Tempbyte > 15 Then
                PriorityScanCh5.CheckState = System.Windows.Forms.CheckState.Checked
                Tempbyte = Tempbyte - 16
            End If
            ' These tests also run after the fallback branch; with a zero mask they add nothing.
            If Tempbyte > 7 Then
                PriorityScanCh4.CheckState = System.Windows.Forms.CheckState.Checked
                Tempbyte = Tempbyte - 8
            End If
            If Tempbyte > 3 Then
                PriorityScanCh3.CheckState = System.Windows.Forms.CheckState.Checked
                Tempbyte = Tempbyte - 4
            End If
            If Tempbyte > 1 Then
                PriorityScanCh2.CheckState = System.Windows.Forms.CheckState.Checked
                Tempbyte = Tempbyte - 2
            End If
            If Tempbyte > 0 Then
                PriorityScanCh1.CheckState = System.Windows.Forms.CheckState.Checked
            End If

            ChannelScanCh1.CheckState = System.Windows.Forms.CheckState.Unchecked
            ChannelScanCh2.CheckState = System.Windows.Forms.CheckState.Unchecked
            ChannelScanCh3.CheckState = System.Windows.Forms.CheckState.Unchecked
            ChannelScanCh4.CheckState = System.Windows.Forms.CheckState.Unchecked
            ChannelScanCh5.CheckState = System.Windows.Forms.CheckState.Unchecked

            ' The channel scan byte uses the same mask layout and the same fallback as the
            ' priority scan byte. Example: 6 ticks channel 3, leaves 2, then ticks channel 2.
            Tempbyte = DataBuffer(ChannelScanChannelLocation)
            If Tempbyte = 0 Or Tempbyte = 256 Then
                ChannelScanCh1.CheckState = System.Windows.Forms.CheckState.Checked
                If Ch2Yes.Checked = True Then
                    ChannelScanCh2.CheckState = System.Windows.Forms.CheckState.Checked
                End If
                If Ch3Yes.Checked = True Then
                    ChannelScanCh3.CheckState = System.Windows.Forms.CheckState.Checked
                End If
                If Ch4Yes.Checked = True Then
                    ChannelScanCh4.CheckState = System.Windows.Forms.CheckState.Checked
                End If
                If Ch5Yes.Checked = True Then
                    ChannelScanCh5.CheckState = System.Windows.Forms.CheckState.Checked
                End If
            ElseIf Tempbyte > 15 Then
                ChannelScanCh5.CheckState = System.Windows.Forms.CheckState.Checked
                Tempbyte = Tempbyte - 16
            End If
            If Tempbyte > 7 Then
                ChannelScanCh4.CheckState = System.Windows.Forms.CheckState.Checked
                Tempbyte = Tempbyte - 8
            End If
            If Tempbyte > 3 Then
                ChannelScanCh3.CheckState = System.Windows.Forms.CheckState.Checked
                Tempbyte = Tempbyte - 4
            End If
            If Tempbyte > 1 Then
                ChannelScanCh2.CheckState = System.Windows.Forms.CheckState.Checked
                Tempbyte = Tempbyte - 2
            End If
            If Tempbyte > 0 Then
                ChannelScanCh1.CheckState = System.Windows.Forms.CheckState.Checked
            End If
        End If


        ' Zero selects the first entry. Any other value, 0xFF included, selects the second.
        If DataBuffer(TwoToneAddressSpecialTextLocation) = &H0 Then
            TwoToneAddressOrSpecialTextComboBox.SelectedIndex = 0
        Else
            TwoToneAddressOrSpecialTextComboBox.SelectedIndex = 1
        End If

        ' Values above 30 are clamped to 30 before display.
        If DataBuffer(BackLightHoldTimeLocation) > 30 Then
            BacklightHoldTime.Text = "30"
        Else
            BacklightHoldTime.Text = DataBuffer(BackLightHoldTimeLocation).ToString
        End If

        ' 0xFF shows the text "1.0" instead of selecting an entry. Any other value is used as the
        ' index unchecked, and one past the list's end raises ArgumentOutOfRangeException out of
        ' this method.
        If DataBuffer(ManualAlertTimeLocation) = &HFF Then
            ManualAlertTime.Text = "1.0"
        Else
            ManualAlertTime.SelectedIndex = DataBuffer(ManualAlertTimeLocation)
        End If

        ' The raw byte is shown with a "0" appended: a stored 25 displays as "250".
        Tempstring = Convert.ToDecimal(DataBuffer(ScanTimeForScanLocation)).ToString
        Tempstring = Tempstring + "0"  ' Display number in tenths of seconds
        ScanTimeForScan.Text = Tempstring

        ' A stored 1 selects index 0. A value that lands beyond the list throws and is replaced by
        ' index 2.
        Try
            DefaultScanMode.SelectedIndex = DataBuffer(DefaultScanModeLocation) - 1
        Catch ex As Exception
            DefaultScanMode.SelectedIndex = 2 ' Set to Scan - Default
        End Try

        LcdContrast.Text = DataBuffer(LcdContrastValueLocation).ToString
        ' Used as an index with no range check. A value past the list's end throws out of this
        ' method, and every field after this one keeps its old value.
        RecordingMode.SelectedIndex = DataBuffer(RecordingModeLocation)

        SerialNumber.Text = RestoreDataBufferInHex(SerialNumberLocation, 16)
        LowEndFrequencyBand.Text = RestoreDataBufferTestFrequencyInBCD(LowEndFrequencyBandLocation)
        HighEndFrequencyBand.Text = RestoreDataBufferTestFrequencyInBCD(HighEndFrequencyBandLocation)

        ' Function Set 1 is decoded from the highest weight down. Each test "Int(value / weight)
        ' <> 0" picks out one flag only because every larger weight has already been subtracted,
        ' so these blocks must stay in this order. Example with a stored 44: 44/32 gives 1 and
        ' leaves 12, so LCD on time. 12/16 gives 0, so DD/MM. 12/8 gives 1 and leaves 4, so Volume
        ' control. 4/4 gives 1 and leaves 0, so Channel Name.
        If Int(DataBuffer(FunctionSet1Location) / &H80) <> 0 Then
            ' The reduced value is written back into DataBuffer. After a load, anything that reads
            ' this byte sees only what is left, not the value read from the receiver.
            DataBuffer(FunctionSet1Location) = DataBuffer(FunctionSet1Location) - &H80
            EnableVoiceRecording.Checked = True
        Else
            EnableVoiceRecording.Checked = False
        End If

        If Int(DataBuffer(FunctionSet1Location) / &H40) <> 0 Then
            DataBuffer(FunctionSet1Location) = DataBuffer(FunctionSet1Location) - &H40
            EnableBatterySaving.Checked = True
        Else
            EnableBatterySaving.Checked = False
        End If

        If Int(DataBuffer(FunctionSet1Location) / &H20) <> 0 Then
            DataBuffer(FunctionSet1Location) = DataBuffer(FunctionSet1Location) - &H20
            BacklightOnOption.Text = "LCD on time"
        Else
            BacklightOnOption.Text = "Press any key"
        End If

        If Int(DataBuffer(FunctionSet1Location) / &H10) <> 0 Then
            DataBuffer(FunctionSet1Location) = DataBuffer(FunctionSet1Location) - &H10
            DateFormat.Text = "MM/DD"
        Else
            DateFormat.Text = "DD/MM"
        End If

        If Int(DataBuffer(FunctionSet1Location) / &H8) <> 0 Then
            DataBuffer(FunctionSet1Location) = DataBuffer(FunctionSet1Location) - &H8
            AlertVolumeOption.Text = "Volume control"
        Else
            AlertVolumeOption.Text = "Maximum"
        End If

        ' Two flags choose among three standby screens. Weight 4 set gives Channel Name, whatever
        ' weight 2 holds. Weight 2 alone gives Special text. Neither gives Time & Date.
        If Int(DataBuffer(FunctionSet1Location) / &H4) <> 0 Then
            DataBuffer(FunctionSet1Location) = DataBuffer(FunctionSet1Location) - &H4
            StandbyScreen.Text = "Channel Name"
            ' Weight 2 is still removed in this branch, so the byte is reduced the same way
            ' whichever screen is chosen.
            If Int(DataBuffer(FunctionSet1Location) / &H2) <> 0 Then
                DataBuffer(FunctionSet1Location) = DataBuffer(FunctionSet1Location) - &H2
            End If
        Else
            If Int(DataBuffer(FunctionSet1Location) / &H2) <> 0 Then
                DataBuffer(FunctionSet1Location) = DataBuffer(FunctionSet1Location) - &H2
                StandbyScreen.Text = "Special text"
            Else
                StandbyScreen.Text = "Time & Date"
            End If
        End If

        ' The count is shown as one character by adding 48, the code of "0": 3 becomes "3". Values
        ' of 10 or more give non-digit characters, such as ":" for 10.
        NumberOfPowerUpBeep.Text = ChrW(DataBuffer(NumberOfPowerUpBeepLocation) + 48)
        NumberOfPowerUpVibrate.Text = ChrW(DataBuffer(NumberOfPowerUpVibrateLocation) + 48)

        ' Battery on and off times use the same "append a 0" display as the scan time: 12 shows
        ' "120".
        Tempstring = Convert.ToDecimal(DataBuffer(BatteryPowerOnTimeLocation)).ToString
        Tempstring = Tempstring + "0"
        BatteryPowerOnTime.Text = Tempstring

        Tempstring = Convert.ToDecimal(DataBuffer(BatteryPowerOffTimeLocation)).ToString
        Tempstring = Tempstring + "0"
        BatteryPowerOffTime.Text = Tempstring

        ' Zero is shown as "non-limit"; other values are shown as plain numbers.
        If DataBuffer(LcdHoldTimeLocation) = 0 Then
            LcdHoldTime.Text = "non-limit"
        Else
            LcdHoldTime.Text = Convert.ToDecimal(DataBuffer(LcdHoldTimeLocation)).ToString
        End If

        ' Both texts are read as 16-byte fields with no 0xFF test, unlike the channel names.
        StandbyScreenSpecialText.Text = RestoreDataBufferTruncate(StandbyScreenSpecialTextLocation, 16)
        PowerUpMessage.Text = RestoreDataBufferTruncate(PowerUpMessageLocation, 16)

        ' Both are used as indexes without range checks, so a value past a list's end throws out
        ' of this method.
        ToneFrequencyResolution.SelectedIndex = DataBuffer(ToneFrequencyResolutionLocation)
        ScanWaitingTime.SelectedIndex = DataBuffer(ScanWaitingTimeLocation)
        ' One stored byte drives two combos. ScanWaitingTimeInScan copies the index just set
        ' rather than reading DataBuffer again.
        ScanWaitingTimeInScan.SelectedIndex = ScanWaitingTime.SelectedIndex
        ' Bring in Function Set 2
        If Int(DataBuffer(FunctionSet2Location) / &H80) <> 0 Then
            DataBuffer(FunctionSet2Location) = DataBuffer(FunctionSet2Location) - &H80
        End If

        If Int(DataBuffer(FunctionSet2Location) / &H40) <> 0 Then
            DataBuffer(FunctionSet2Location) = DataBuffer(FunctionSet2Location) - &H40
            PushToListen.Text = "Yes"
        Else
            PushToListen.Text = "No"
        End If

        If Int(DataBuffer(FunctionSet2Location) / &H20) <> 0 Then
            DataBuffer(FunctionSet2Location) = DataBuffer(FunctionSet2Location) - &H20
        End If

        If Int(DataBuffer(FunctionSet2Location) / &H10) <> 0 Then
            DataBuffer(FunctionSet2Location) = DataBuffer(FunctionSet2Location) - &H10
        End If

        If Int(DataBuffer(FunctionSet2Location) / &H8) <> 0 Then
            DataBuffer(FunctionSet2Location) = DataBuffer(FunctionSet2Location) - &H8
        End If

        If Int(DataBuffer(FunctionSet2Location) / &H4) <> 0 Then
            DataBuffer(FunctionSet2Location) = DataBuffer(FunctionSet2Location) - &H4
        End If

        If Int(DataBuffer(FunctionSet2Location) / &H2) <> 0 Then
            DataBuffer(FunctionSet2Location) = DataBuffer(FunctionSet2Location) - &H2
            EnablePrivateOption.Checked = True
        Else
            EnablePrivateOption.Checked = False
        End If

        ' The inter-tone gap is used as an index without a range check.
        DurationOfInterToneGap.SelectedIndex = DataBuffer(DurationOfInterToneGapLocation)

        ' The detecting time is doubled and then shown with a "0" appended: a stored 7 displays as
        ' "140".
        Tempstring = Convert.ToDecimal(DataBuffer(Tone1DetectingTimeLocation) * 2).ToString
        Tempstring = Tempstring + "0"
        Tone1DetectingTime.Text = Tempstring

        Tempstring = Convert.ToDecimal(DataBuffer(Tone2DetectingTimeLocation) * 2).ToString
        Tempstring = Tempstring + "0"
        Tone2DetectingTime.Text = Tempstring

        '   End of Function Set 2

        '   Long tone length is set in a particular way allways an even number and value -1
        '   thus I am subtracting 4 in combo box
        LongToneLength.SelectedIndex = ((DataBuffer(LongToneLengthLocation) Mod 33) - 4)
        ' This value is read from the fixed byte 422 rather than a named location, so moving the
        ' layout constants does not move this field.
        LongToneIgnoreErrorTonePeriod.SelectedIndex = DataBuffer(LongToneIgnoreErrorTonePeriodLocation)
        ' A stored 1 selects index 0 for both reset mode and N factor. Neither value is
        ' range-checked, so 0 gives -1 and leaves nothing selected.
        ModeOfReset.SelectedIndex = DataBuffer(ModeOfResetLocation) - 1
        NFactorSetting.SelectedIndex = DataBuffer(NFactorSettingLocation) - 1
        ' The time-out timer byte is used as an index unchecked.
        TimeOutTimer.SelectedIndex = DataBuffer(TimeOutTimerLocation)

        ' Same "append a 0" display: 15 shows "150".
        Tempstring = Convert.ToDecimal(DataBuffer(ScanBackTimeForPriorityScanLocation)).ToString
        Tempstring = Tempstring + "0"
        ScanBackTimeForPriorityScan.Text = Tempstring

        ' The stored value is reduced modulo 5 and then lowered by 1. So 3 selects index 2, 6
        ' selects index 0, and 5 gives -1, which leaves no entry selected.
        StayingTimeOnF2ForPriorityScan.SelectedIndex = (DataBuffer(StayingTimeOnF2ForPriorityScanLocation) Mod 5) - 1

        '   Begin Function SET #3
        If Int(DataBuffer(FunctionSet3Location) / &H80) <> 0 Then
            DataBuffer(FunctionSet3Location) = DataBuffer(FunctionSet3Location) - &H80
            EnableLowBatteryDisplay.Checked = True
        Else
            EnableLowBatteryDisplay.Checked = False
        End If

        If Int(DataBuffer(FunctionSet3Location) / &H40) <> 0 Then
            DataBuffer(FunctionSet3Location) = DataBuffer(FunctionSet3Location) - &H40
            EnableLowBatteryAlarm.Checked = True
        Else
            EnableLowBatteryAlarm.Checked = False
        End If

        If Int(DataBuffer(FunctionSet3Location) / &H20) <> 0 Then
            DataBuffer(FunctionSet3Location) = DataBuffer(FunctionSet3Location) - &H20
        End If

        If Int(DataBuffer(FunctionSet3Location) / &H10) <> 0 Then
            DataBuffer(FunctionSet3Location) = DataBuffer(FunctionSet3Location) - &H10
            AlertTimeOption.Text = "Manual Alert time"
        Else
            AlertTimeOption.Text = "Automatic Alert time"
        End If

        If Int(DataBuffer(FunctionSet3Location) / &H8) <> 0 Then
            DataBuffer(FunctionSet3Location) = DataBuffer(FunctionSet3Location) - &H8
        End If

        If Int(DataBuffer(FunctionSet3Location) / &H4) <> 0 Then
            DataBuffer(FunctionSet3Location) = DataBuffer(FunctionSet3Location) - &H4
            MessageNumberOrder.Text = "Decrement"
        Else
            MessageNumberOrder.Text = "Increment"
        End If

        If Int(DataBuffer(FunctionSet3Location) / &H2) <> 0 Then
            DataBuffer(FunctionSet3Location) = DataBuffer(FunctionSet3Location) - &H2
            AbilityProtectMessage.Checked = True
        Else
            AbilityProtectMessage.Checked = False
        End If

        ' Whatever remains after the subtractions above ticks AbilityDeleteMessage when it is
        ' non-zero.
        If Int(DataBuffer(FunctionSet3Location)) <> 0 Then
            AbilityDeleteMessage.Checked = True
        Else
            AbilityDeleteMessage.Checked = False
        End If
        '   End of Function Set #3
        '--------------------------------
        '   Begin battery voltage level set up
        ' Give it a try if it gives an exception - probably has not been
        ' set up and should be set to a default
        Try
            '   MLow to Low
            MLowToLowVoltage.SelectedIndex = CInt(((DataBuffer(MLowToLowLocation) - 150) * 2) / 5)
        Catch ex As Exception
            ' If DataBuffer is not setup - Set to the default value
            MLowToLowVoltage.SelectedIndex = 10
        End Try

        '   Begin battery voltage level set up
        Try
            ' MHigh To MLow Low
            MHighToMLowVoltage.SelectedIndex = CInt(((DataBuffer(MHighToMLowLocation) - 150) * 2) / 5)
        Catch ex As Exception
            ' If DataBuffer is not setup - Set to the default value
            MHighToMLowVoltage.SelectedIndex = 14
        End Try

        ' Like the two levels above, this index is (raw - 150) * 2 / 5, rounded by CInt. One list
        ' step is therefore 2.5 raw units: 175 gives 10, and 154 gives 2 (1.6 rounded). Raw 146 or
        ' less gives an index below -1, which throws and takes the Catch default. 147 and 148 give
        ' -1 and leave nothing selected. The middle level reads the fixed byte 430 rather than a
        ' named location.
        Try
            '   High To M High
            HighToMHighVoltage.SelectedIndex = CInt(((DataBuffer(HighToMHighLocation) - 150) * 2) / 5)
        Catch ex As Exception
            ' If DataBuffer is not setup - Set to the default value
            HighToMHighVoltage.SelectedIndex = 18
        End Try

        '   Begin channel Frequency set up
        CH1Frequency.Text = RestoreDataBufferChannelFrequencyInBCD(Ch1FrequencyLocation)
        ' Channel 1's frequency above reads the fixed offset 512, while channels 2 to 5 use named
        ' locations.
        Ch2Frequency.Text = RestoreDataBufferChannelFrequencyInBCD(Ch2FrequencyLocation)
        Ch3Frequency.Text = RestoreDataBufferChannelFrequencyInBCD(Ch3FrequencyLocation)
        Ch4Frequency.Text = RestoreDataBufferChannelFrequencyInBCD(Ch4FrequencyLocation)
        Ch5Frequency.Text = RestoreDataBufferChannelFrequencyInBCD(Ch5FrequencyLocation)
        '   End Channel Frequency set up
        '   Begin Tone and priority set up for Channel 1 Address 1
        Ch1Address1Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address1Tone1MaskedTextBoxLocation)
        ' Each address is a five-byte record: tone 1 at its named location, tone 2 at the literal
        ' offset, and a status byte two bytes after tone 2. Addresses step by 5 (770, 775, 780)
        ' and channels by 80 (770, 850, 930, 1010, 1090). These literals are separate from the
        ' named constants, so a layout change must update both.
        Ch1Address1Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(770)
        ' Priority, off-duty, enable and cadence are all decoded from the same status byte, here
        ' 772.
        Ch1Address1Priority.Checked = RestoreDataBufferPriority(772)
        Ch1Address1OffDuty.Checked = RestoreDataBufferOffDuty(772)
        Ch1Address1Yes.Checked = RestoreDataBufferAddressYes(772)
        Ch1Address1Cadence.SelectedIndex = RestoreDataBufferCadence(772)
        '   End Tone and priority set up for Channel 1 Address 1
        '   Begin Tone and priority set up for Channel 1 Address 2
        Ch1Address2Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address2Tone1MaskedTextBoxLocation)
        Ch1Address2Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(775)
        Ch1Address2Priority.Checked = RestoreDataBufferPriority(777)
        Ch1Address2OffDuty.Checked = RestoreDataBufferOffDuty(777)
        Ch1Address2Yes.Checked = RestoreDataBufferAddressYes(777)
        Ch1Address2Cadence.SelectedIndex = RestoreDataBufferCadence(777)
        '   End Tone and priority set up for Channel 1 Address 2
        '   Begin Tone and priority set up for Channel 1 Address 3
        Ch1Address3Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address3Tone1MaskedTextBoxLocation)
        Ch1Address3Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(780)
        Ch1Address3Priority.Checked = RestoreDataBufferPriority(782)
        Ch1Address3OffDuty.Checked = RestoreDataBufferOffDuty(782)
        Ch1Address3Yes.Checked = RestoreDataBufferAddressYes(782)
        Ch1Address3Cadence.SelectedIndex = RestoreDataBufferCadence(782)
        '   End Tone and priority set up for Channel 1 Address 3
        '   Begin Tone and priority set up for Channel 1 Address 4
        Ch1Address4Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address4Tone1MaskedTextBoxLocation)
        Ch1Address4Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(785)
        Ch1Address4Priority.Checked = RestoreDataBufferPriority(787)
        Ch1Address4OffDuty.Checked = RestoreDataBufferOffDuty(787)
        Ch1Address4Yes.Checked = RestoreDataBufferAddressYes(787)
        Ch1Address4Cadence.SelectedIndex = RestoreDataBufferCadence(787)
        '   End Tone and priority set up for Channel 1 Address 4
        '   Begin Tone and priority set up for Channel 1 Address 5
        Ch1Address5Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address5Tone1MaskedTextBoxLocation)
        Ch1Address5Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(790)
        Ch1Address5Priority.Checked = RestoreDataBufferPriority(792)
        Ch1Address5OffDuty.Checked = RestoreDataBufferOffDuty(792)
        Ch1Address5Yes.Checked = RestoreDataBufferAddressYes(792)
        Ch1Address5Cadence.SelectedIndex = RestoreDataBufferCadence(792)
        '   End Tone and priority set up for Channel 1 Address 5
        '   Begin Tone and priority set up for Channel 1 Address 6
        Ch1Address6Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address6Tone1MaskedTextBoxLocation)
        Ch1Address6Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(795)
        Ch1Address6Priority.Checked = RestoreDataBufferPriority(797)
        Ch1Address6OffDuty.Checked = RestoreDataBufferOffDuty(797)
        Ch1Address6Yes.Checked = RestoreDataBufferAddressYes(797)
        Ch1Address6Cadence.SelectedIndex = RestoreDataBufferCadence(797)
        '   End Tone and priority set up for Channel 1 Address 6
        '   Begin Tone and priority set up for Channel 1 Address 7
        Ch1Address7Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address7Tone1MaskedTextBoxLocation)
        Ch1Address7Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(800)
        Ch1Address7Priority.Checked = RestoreDataBufferPriority(802)
        Ch1Address7OffDuty.Checked = RestoreDataBufferOffDuty(802)
        Ch1Address7Yes.Checked = RestoreDataBufferAddressYes(802)
        Ch1Address7Cadence.SelectedIndex = RestoreDataBufferCadence(802)
        '   End Tone and priority set up for Channel 1 Address 7
        '   Begin Tone and priority set up for Channel 1 Address 8
        Ch1Address8Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address8Tone1MaskedTextBoxLocation)
        Ch1Address8Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(805)
        Ch1Address8Priority.Checked = RestoreDataBufferPriority(807)
        Ch1Address8OffDuty.Checked = RestoreDataBufferOffDuty(807)
        Ch1Address8Yes.Checked = RestoreDataBufferAddressYes(807)
        Ch1Address8Cadence.SelectedIndex = RestoreDataBufferCadence(807)
        '   End Tone and priority set up for Channel 1 Address 8
        '   Begin Tone and priority set up for Channel 1 Address 9
        Ch1Address9Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address9Tone1MaskedTextBoxLocation)
        Ch1Address9Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(810)
        Ch1Address9Priority.Checked = RestoreDataBufferPriority(812)
        Ch1Address9OffDuty.Checked = RestoreDataBufferOffDuty(812)
        Ch1Address9Yes.Checked = RestoreDataBufferAddressYes(812)
        Ch1Address9Cadence.SelectedIndex = RestoreDataBufferCadence(812)
        '   End Tone and priority set up for Channel 1 Address 9
        '   Begin Tone and priority set up for Channel 1 Address 10
        Ch1Address10Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address10Tone1MaskedTextBoxLocation)
        Ch1Address10Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(815)
        Ch1Address10Priority.Checked = RestoreDataBufferPriority(817)
        Ch1Address10OffDuty.Checked = RestoreDataBufferOffDuty(817)
        Ch1Address10Yes.Checked = RestoreDataBufferAddressYes(817)
        Ch1Address10Cadence.SelectedIndex = RestoreDataBufferCadence(817)
        '   End Tone and priority set up for Channel 1 Address 10
        '   Begin Tone and priority set up for Channel 1 Address 11
        Ch1Address11Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address11Tone1MaskedTextBoxLocation)
        ' Addresses 11 to 15 read no second tone, only tone 1 and the status byte. The status
        ' bytes keep the five-byte step (822, 827, 832).
        Ch1Address11Priority.Checked = RestoreDataBufferPriority(822)
        Ch1Address11OffDuty.Checked = RestoreDataBufferOffDuty(822)
        Ch1Address11Yes.Checked = RestoreDataBufferAddressYes(822)
        Ch1Address11Cadence.SelectedIndex = RestoreDataBufferCadence(822)
        '   End Tone and priority set up for Channel 1 Address 11
        '   Begin Tone and priority set up for Channel 1 Address 12
        Ch1Address12Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address12Tone1MaskedTextBoxLocation)
        Ch1Address12Priority.Checked = RestoreDataBufferPriority(827)
        Ch1Address12OffDuty.Checked = RestoreDataBufferOffDuty(827)
        Ch1Address12Yes.Checked = RestoreDataBufferAddressYes(827)
        Ch1Address12Cadence.SelectedIndex = RestoreDataBufferCadence(827)
        '   End Tone and priority set up for Channel 1 Address 12
        '   Begin Tone and priority set up for Channel 1 Address 13
        Ch1Address13Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address13Tone1MaskedTextBoxLocation)
        Ch1Address13Priority.Checked = RestoreDataBufferPriority(832)
        Ch1Address13OffDuty.Checked = RestoreDataBufferOffDuty(832)
        Ch1Address13Yes.Checked = RestoreDataBufferAddressYes(832)
        Ch1Address13Cadence.SelectedIndex = RestoreDataBufferCadence(832)
        '   End Tone and priority set up for Channel 1 Address 13
        '   Begin Tone and priority set up for Channel 1 Address 14
        Ch1Address14Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address14Tone1MaskedTextBoxLocation)
        Ch1Address14Priority.Checked = RestoreDataBufferPriority(837)
        Ch1Address14OffDuty.Checked = RestoreDataBufferOffDuty(837)
        Ch1Address14Yes.Checked = RestoreDataBufferAddressYes(837)
        Ch1Address14Cadence.SelectedIndex = RestoreDataBufferCadence(837)
        '   End Tone and priority set up for Channel 1 Address 14
        '   Begin Tone and priority set up for Channel 1 Address 15
        Ch1Address15Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch1Address15Tone1MaskedTextBoxLocation)
        Ch1Address15Priority.Checked = RestoreDataBufferPriority(842)
        Ch1Address15OffDuty.Checked = RestoreDataBufferOffDuty(842)
        Ch1Address15Yes.Checked = RestoreDataBufferAddressYes(842)
        Ch1Address15Cadence.SelectedIndex = RestoreDataBufferCadence(842)
        '   End Tone and priority set up for Channel 1 Address 15
        '   Begin Tone and priority set up for Channel 2 Address 1
        Ch2Address1Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address1Tone1MaskedTextBoxLocation)
        Ch2Address1Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(850)
        Ch2Address1Priority.Checked = RestoreDataBufferPriority(852)
        Ch2Address1OffDuty.Checked = RestoreDataBufferOffDuty(852)
        Ch2Address1Yes.Checked = RestoreDataBufferAddressYes(852)
        ' For channel 2 addresses 1 to 14, the cadence is reduced modulo 16 before it is used as
        ' an index, so 18 selects 2. Address 15 and the other channels take the returned value
        ' unchanged.
        Ch2Address1Cadence.SelectedIndex = RestoreDataBufferCadence(852) Mod 16
        '   End Tone and priority set up for Channel 2 Address 1
        '   Begin Tone and priority set up for Channel 2 Address 2
        Ch2Address2Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address2Tone1MaskedTextBoxLocation)
        Ch2Address2Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(855)
        Ch2Address2Priority.Checked = RestoreDataBufferPriority(857)
        Ch2Address2OffDuty.Checked = RestoreDataBufferOffDuty(857)
        Ch2Address2Yes.Checked = RestoreDataBufferAddressYes(857)
        Ch2Address2Cadence.SelectedIndex = RestoreDataBufferCadence(857) Mod 16
        '   End Tone and priority set up for Channel 2 Address 2
        '   Begin Tone and priority set up for Channel 2 Address 3
        Ch2Address3Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address3Tone1MaskedTextBoxLocation)
        Ch2Address3Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(860)
        Ch2Address3Priority.Checked = RestoreDataBufferPriority(862)
        Ch2Address3OffDuty.Checked = RestoreDataBufferOffDuty(862)
        Ch2Address3Yes.Checked = RestoreDataBufferAddressYes(862)
        Ch2Address3Cadence.SelectedIndex = RestoreDataBufferCadence(862) Mod 16
        '   End Tone and priority set up for Channel 2 Address 3
        '   Begin Tone and priority set up for Channel 2 Address 4
        Ch2Address4Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address4Tone1MaskedTextBoxLocation)
        Ch2Address4Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(865)
        Ch2Address4Priority.Checked = RestoreDataBufferPriority(867)
        Ch2Address4OffDuty.Checked = RestoreDataBufferOffDuty(867)
        Ch2Address4Yes.Checked = RestoreDataBufferAddressYes(867)
        Ch2Address4Cadence.SelectedIndex = RestoreDataBufferCadence(867) Mod 16
        '   End Tone and priority set up for Channel 2 Address 4
        '   Begin Tone and priority set up for Channel 2 Address 5
        Ch2Address5Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address5Tone1MaskedTextBoxLocation)
        Ch2Address5Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(870)
        Ch2Address5Priority.Checked = RestoreDataBufferPriority(872)
        Ch2Address5OffDuty.Checked = RestoreDataBufferOffDuty(872)
        Ch2Address5Yes.Checked = RestoreDataBufferAddressYes(872)
        Ch2Address5Cadence.SelectedIndex = RestoreDataBufferCadence(872) Mod 16
        '   End Tone and priority set up for Channel 2 Address 5
        '   Begin Tone and priority set up for Channel 2 Address 6
        Ch2Address6Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address6Tone1MaskedTextBoxLocation)
        Ch2Address6Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(875)
        Ch2Address6Priority.Checked = RestoreDataBufferPriority(877)
        Ch2Address6OffDuty.Checked = RestoreDataBufferOffDuty(877)
        Ch2Address6Yes.Checked = RestoreDataBufferAddressYes(877)
        Ch2Address6Cadence.SelectedIndex = RestoreDataBufferCadence(877) Mod 16
        '   End Tone and priority set up for Channel 2 Address 6
        '   Begin Tone and priority set up for Channel 2 Address 7
        Ch2Address7Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address7Tone1MaskedTextBoxLocation)
        Ch2Address7Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(880)
        Ch2Address7Priority.Checked = RestoreDataBufferPriority(882)
        Ch2Address7OffDuty.Checked = RestoreDataBufferOffDuty(882)
        Ch2Address7Yes.Checked = RestoreDataBufferAddressYes(882)
        Ch2Address7Cadence.SelectedIndex = RestoreDataBufferCadence(882) Mod 16
        '   End Tone and priority set up for Channel 2 Address 7
        '   Begin Tone and priority set up for Channel 2 Address 8
        Ch2Address8Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address8Tone1MaskedTextBoxLocation)
        Ch2Address8Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(885)
        Ch2Address8Priority.Checked = RestoreDataBufferPriority(887)
        Ch2Address8OffDuty.Checked = RestoreDataBufferOffDuty(887)
        Ch2Address8Yes.Checked = RestoreDataBufferAddressYes(887)
        Ch2Address8Cadence.SelectedIndex = RestoreDataBufferCadence(887) Mod 16
        '   End Tone and priority set up for Channel 2 Address 8
        '   Begin Tone and priority set up for Channel 2 Address 9
        Ch2Address9Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address9Tone1MaskedTextBoxLocation)
        Ch2Address9Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(890)
        Ch2Address9Priority.Checked = RestoreDataBufferPriority(892)
        Ch2Address9OffDuty.Checked = RestoreDataBufferOffDuty(892)
        Ch2Address9Yes.Checked = RestoreDataBufferAddressYes(892)
        Ch2Address9Cadence.SelectedIndex = RestoreDataBufferCadence(892) Mod 16
        '   End Tone and priority set up for Channel 2 Address 9
        '   Begin Tone and priority set up for Channel 2 Address 10
        Ch2Address10Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address10Tone1MaskedTextBoxLocation)
        Ch2Address10Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(895)
        Ch2Address10Priority.Checked = RestoreDataBufferPriority(897)
        Ch2Address10OffDuty.Checked = RestoreDataBufferOffDuty(897)
        Ch2Address10Yes.Checked = RestoreDataBufferAddressYes(897)
        Ch2Address10Cadence.SelectedIndex = RestoreDataBufferCadence(897) Mod 16
        '   End Tone and priority set up for Channel 2 Address 10
        '   Begin Tone and priority set up for Channel 2 Address 11
        Ch2Address11Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address11Tone1MaskedTextBoxLocation)
        Ch2Address11Priority.Checked = RestoreDataBufferPriority(902)
        Ch2Address11OffDuty.Checked = RestoreDataBufferOffDuty(902)
        Ch2Address11Yes.Checked = RestoreDataBufferAddressYes(902)
        Ch2Address11Cadence.SelectedIndex = RestoreDataBufferCadence(902) Mod 16
        '   End Tone and priority set up for Channel 2 Address 11
        '   Begin Tone and priority set up for Channel 2 Address 12
        Ch2Address12Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address12Tone1MaskedTextBoxLocation)
        Ch2Address12Priority.Checked = RestoreDataBufferPriority(907)
        Ch2Address12OffDuty.Checked = RestoreDataBufferOffDuty(907)
        Ch2Address12Yes.Checked = RestoreDataBufferAddressYes(907)
        Ch2Address12Cadence.SelectedIndex = RestoreDataBufferCadence(907) Mod 16
        '   End Tone and priority set up for Channel 2 Address 12
        '   Begin Tone and priority set up for Channel 2 Address 13
        Ch2Address13Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address13Tone1MaskedTextBoxLocation)
        Ch2Address13Priority.Checked = RestoreDataBufferPriority(912)
        Ch2Address13OffDuty.Checked = RestoreDataBufferOffDuty(912)
        Ch2Address13Yes.Checked = RestoreDataBufferAddressYes(912)
        Ch2Address13Cadence.SelectedIndex = RestoreDataBufferCadence(912) Mod 16
        '   End Tone and priority set up for Channel 2 Address 13
        '   Begin Tone and priority set up for Channel 2 Address 14
        Ch2Address14Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address14Tone1MaskedTextBoxLocation)
        Ch2Address14Priority.Checked = RestoreDataBufferPriority(917)
        Ch2Address14OffDuty.Checked = RestoreDataBufferOffDuty(917)
        Ch2Address14Yes.Checked = RestoreDataBufferAddressYes(917)
        Ch2Address14Cadence.SelectedIndex = RestoreDataBufferCadence(917) Mod 16
        '   End Tone and priority set up for Channel 2 Address 14
        '   Begin Tone and priority set up for Channel 2 Address 15
        Ch2Address15Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch2Address15Tone1MaskedTextBoxLocation)
        Ch2Address15Priority.Checked = RestoreDataBufferPriority(922)
        Ch2Address15OffDuty.Checked = RestoreDataBufferOffDuty(922)
        Ch2Address15Yes.Checked = RestoreDataBufferAddressYes(922)
        ' This cadence is not reduced modulo 16, unlike the fourteen channel 2 addresses above.
        Ch2Address15Cadence.SelectedIndex = RestoreDataBufferCadence(922)
        '   End Tone and priority set up for Channel 2 Address 15
        '   Begin Tone and priority set up for Channel 3 Address 1
        Ch3Address1Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address1Tone1MaskedTextBoxLocation)
        Ch3Address1Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(930)
        Ch3Address1Priority.Checked = RestoreDataBufferPriority(932)
        Ch3Address1OffDuty.Checked = RestoreDataBufferOffDuty(932)
        Ch3Address1Yes.Checked = RestoreDataBufferAddressYes(932)
        Ch3Address1Cadence.SelectedIndex = RestoreDataBufferCadence(932)
        '   End Tone and priority set up for Channel 3 Address 1
        '   Begin Tone and priority set up for Channel 3 Address 2
        Ch3Address2Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address2Tone1MaskedTextBoxLocation)
        Ch3Address2Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(935)
        Ch3Address2Priority.Checked = RestoreDataBufferPriority(937)
        Ch3Address2OffDuty.Checked = RestoreDataBufferOffDuty(937)
        Ch3Address2Yes.Checked = RestoreDataBufferAddressYes(937)
        Ch3Address2Cadence.SelectedIndex = RestoreDataBufferCadence(937)
        '   End Tone and priority set up for Channel 3 Address 2
        '   Begin Tone and priority set up for Channel 3 Address 3
        Ch3Address3Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address3Tone1MaskedTextBoxLocation)
        Ch3Address3Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(940)
        Ch3Address3Priority.Checked = RestoreDataBufferPriority(942)
        Ch3Address3OffDuty.Checked = RestoreDataBufferOffDuty(942)
        Ch3Address3Yes.Checked = RestoreDataBufferAddressYes(942)
        Ch3Address3Cadence.SelectedIndex = RestoreDataBufferCadence(942)
        '   End Tone and priority set up for Channel 3 Address 3
        '   Begin Tone and priority set up for Channel 3 Address 4
        Ch3Address4Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address4Tone1MaskedTextBoxLocation)
        Ch3Address4Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(945)
        Ch3Address4Priority.Checked = RestoreDataBufferPriority(947)
        Ch3Address4OffDuty.Checked = RestoreDataBufferOffDuty(947)
        Ch3Address4Yes.Checked = RestoreDataBufferAddressYes(947)
        Ch3Address4Cadence.SelectedIndex = RestoreDataBufferCadence(947)
        '   End Tone and priority set up for Channel 3 Address 4
        '   Begin Tone and priority set up for Channel 3 Address 5
        Ch3Address5Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address5Tone1MaskedTextBoxLocation)
        Ch3Address5Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(950)
        Ch3Address5Priority.Checked = RestoreDataBufferPriority(952)
        Ch3Address5OffDuty.Checked = RestoreDataBufferOffDuty(952)
        Ch3Address5Yes.Checked = RestoreDataBufferAddressYes(952)
        Ch3Address5Cadence.SelectedIndex = RestoreDataBufferCadence(952)
        '   End Tone and priority set up for Channel 3 Address 5
        '   Begin Tone and priority set up for Channel 3 Address 6
        Ch3Address6Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address6Tone1MaskedTextBoxLocation)
        Ch3Address6Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(955)
        Ch3Address6Priority.Checked = RestoreDataBufferPriority(957)
        Ch3Address6OffDuty.Checked = RestoreDataBufferOffDuty(957)
        Ch3Address6Yes.Checked = RestoreDataBufferAddressYes(957)
        Ch3Address6Cadence.SelectedIndex = RestoreDataBufferCadence(957)
        '   End Tone and priority set up for Channel 3 Address 6
        '   Begin Tone and priority set up for Channel 3 Address 7
        Ch3Address7Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address7Tone1MaskedTextBoxLocation)
        Ch3Address7Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(960)
        Ch3Address7Priority.Checked = RestoreDataBufferPriority(962)
        Ch3Address7OffDuty.Checked = RestoreDataBufferOffDuty(962)
        Ch3Address7Yes.Checked = RestoreDataBufferAddressYes(962)
        Ch3Address7Cadence.SelectedIndex = RestoreDataBufferCadence(962)
        '   End Tone and priority set up for Channel 3 Address 7
        '   Begin Tone and priority set up for Channel 3 Address 8
        Ch3Address8Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address8Tone1MaskedTextBoxLocation)
        Ch3Address8Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(965)
        Ch3Address8Priority.Checked = RestoreDataBufferPriority(967)
        Ch3Address8OffDuty.Checked = RestoreDataBufferOffDuty(967)
        Ch3Address8Yes.Checked = RestoreDataBufferAddressYes(967)
        Ch3Address8Cadence.SelectedIndex = RestoreDataBufferCadence(967)
        '   End Tone and priority set up for Channel 3 Address 8
        '   Begin Tone and priority set up for Channel 3 Address 9
        Ch3Address9Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address9Tone1MaskedTextBoxLocation)
        Ch3Address9Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(970)
        Ch3Address9Priority.Checked = RestoreDataBufferPriority(972)
        Ch3Address9OffDuty.Checked = RestoreDataBufferOffDuty(972)
        Ch3Address9Yes.Checked = RestoreDataBufferAddressYes(972)
        Ch3Address9Cadence.SelectedIndex = RestoreDataBufferCadence(972)
        '   End Tone and priority set up for Channel 3 Address 9
        '   Begin Tone and priority set up for Channel 3 Address 10
        Ch3Address10Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address10Tone1MaskedTextBoxLocation)
        Ch3Address10Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(975)
        Ch3Address10Priority.Checked = RestoreDataBufferPriority(977)
        Ch3Address10OffDuty.Checked = RestoreDataBufferOffDuty(977)
        Ch3Address10Yes.Checked = RestoreDataBufferAddressYes(977)
        Ch3Address10Cadence.SelectedIndex = RestoreDataBufferCadence(977)
        '   End Tone and priority set up for Channel 3 Address 10
        '   Begin Tone and priority set up for Channel 3 Address 11
        Ch3Address11Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address11Tone1MaskedTextBoxLocation)
        Ch3Address11Priority.Checked = RestoreDataBufferPriority(982)
        Ch3Address11OffDuty.Checked = RestoreDataBufferOffDuty(982)
        Ch3Address11Yes.Checked = RestoreDataBufferAddressYes(982)
        Ch3Address11Cadence.SelectedIndex = RestoreDataBufferCadence(982)
        '   End Tone and priority set up for Channel 3 Address 11
        '   Begin Tone and priority set up for Channel 3 Address 12
        Ch3Address12Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address12Tone1MaskedTextBoxLocation)
        Ch3Address12Priority.Checked = RestoreDataBufferPriority(987)
        Ch3Address12OffDuty.Checked = RestoreDataBufferOffDuty(987)
        Ch3Address12Yes.Checked = RestoreDataBufferAddressYes(987)
        Ch3Address12Cadence.SelectedIndex = RestoreDataBufferCadence(987)
        '   End Tone and priority set up for Channel 3 Address 12
        '   Begin Tone and priority set up for Channel 3 Address 13
        Ch3Address13Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address13Tone1MaskedTextBoxLocation)
        Ch3Address13Priority.Checked = RestoreDataBufferPriority(992)
        Ch3Address13OffDuty.Checked = RestoreDataBufferOffDuty(992)
        Ch3Address13Yes.Checked = RestoreDataBufferAddressYes(992)
        Ch3Address13Cadence.SelectedIndex = RestoreDataBufferCadence(992)
        '   End Tone and priority set up for Channel 3 Address 13
        '   Begin Tone and priority set up for Channel 3 Address 14
        Ch3Address14Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address14Tone1MaskedTextBoxLocation)
        Ch3Address14Priority.Checked = RestoreDataBufferPriority(997)
        Ch3Address14OffDuty.Checked = RestoreDataBufferOffDuty(997)
        Ch3Address14Yes.Checked = RestoreDataBufferAddressYes(997)
        Ch3Address14Cadence.SelectedIndex = RestoreDataBufferCadence(997)
        '   End Tone and priority set up for Channel 3 Address 14
        '   Begin Tone and priority set up for Channel 3 Address 15
        Ch3Address15Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch3Address15Tone1MaskedTextBoxLocation)
        Ch3Address15Priority.Checked = RestoreDataBufferPriority(1002)
        Ch3Address15OffDuty.Checked = RestoreDataBufferOffDuty(1002)
        Ch3Address15Yes.Checked = RestoreDataBufferAddressYes(1002)
        Ch3Address15Cadence.SelectedIndex = RestoreDataBufferCadence(1002)
        '   End Tone and priority set up for Channel 3 Address 15
        '   Begin Tone and priority set up for Channel 4 Address 1
        Ch4Address1Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address1Tone1MaskedTextBoxLocation)
        Ch4Address1Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1010)
        Ch4Address1Priority.Checked = RestoreDataBufferPriority(1012)
        Ch4Address1OffDuty.Checked = RestoreDataBufferOffDuty(1012)
        Ch4Address1Yes.Checked = RestoreDataBufferAddressYes(1012)
        Ch4Address1Cadence.SelectedIndex = RestoreDataBufferCadence(1012)
        '   End Tone and priority set up for Channel 4 Address 1
        '   Begin Tone and priority set up for Channel 4 Address 2
        Ch4Address2Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address2Tone1MaskedTextBoxLocation)
        Ch4Address2Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1015)
        Ch4Address2Priority.Checked = RestoreDataBufferPriority(1017)
        Ch4Address2OffDuty.Checked = RestoreDataBufferOffDuty(1017)
        Ch4Address2Yes.Checked = RestoreDataBufferAddressYes(1017)
        Ch4Address2Cadence.SelectedIndex = RestoreDataBufferCadence(1017)

        '   End Tone and priority set up for Channel 4 Address 2
        '   Begin Tone and priority set up for Channel 4 Address 3
        Ch4Address3Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address3Tone1MaskedTextBoxLocation)
        Ch4Address3Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1020)
        Ch4Address3Priority.Checked = RestoreDataBufferPriority(1022)
        Ch4Address3OffDuty.Checked = RestoreDataBufferOffDuty(1022)
        Ch4Address3Yes.Checked = RestoreDataBufferAddressYes(1022)
        Ch4Address3Cadence.SelectedIndex = RestoreDataBufferCadence(1022)
        '   End Tone and priority set up for Channel 4 Address 3
        '   Begin Tone and priority set up for Channel 4 Address 4
        Ch4Address4Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address4Tone1MaskedTextBoxLocation)
        Ch4Address4Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1025)
        Ch4Address4Priority.Checked = RestoreDataBufferPriority(1027)
        Ch4Address4OffDuty.Checked = RestoreDataBufferOffDuty(1027)
        Ch4Address4Yes.Checked = RestoreDataBufferAddressYes(1027)
        Ch4Address4Cadence.SelectedIndex = RestoreDataBufferCadence(1027)
        '   End Tone and priority set up for Channel 4 Address 4
        '   Begin Tone and priority set up for Channel 4 Address 5
        Ch4Address5Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address5Tone1MaskedTextBoxLocation)
        Ch4Address5Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1030)
        Ch4Address5Priority.Checked = RestoreDataBufferPriority(1032)
        Ch4Address5OffDuty.Checked = RestoreDataBufferOffDuty(1032)
        Ch4Address5Yes.Checked = RestoreDataBufferAddressYes(1032)
        Ch4Address5Cadence.SelectedIndex = RestoreDataBufferCadence(1032)
        '   End Tone and priority set up for Channel 4 Address 5
        '   Begin Tone and priority set up for Channel 4 Address 6
        Ch4Address6Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address6Tone1MaskedTextBoxLocation)
        Ch4Address6Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1035)
        Ch4Address6Priority.Checked = RestoreDataBufferPriority(1037)
        Ch4Address6OffDuty.Checked = RestoreDataBufferOffDuty(1037)
        Ch4Address6Yes.Checked = RestoreDataBufferAddressYes(1037)
        Ch4Address6Cadence.SelectedIndex = RestoreDataBufferCadence(1037)
        '   End Tone and priority set up for Channel 4 Address 6
        '   Begin Tone and priority set up for Channel 4 Address 7
        Ch4Address7Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address7Tone1MaskedTextBoxLocation)
        Ch4Address7Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1040)
        Ch4Address7Priority.Checked = RestoreDataBufferPriority(1042)
        Ch4Address7OffDuty.Checked = RestoreDataBufferOffDuty(1042)
        Ch4Address7Yes.Checked = RestoreDataBufferAddressYes(1042)
        Ch4Address7Cadence.SelectedIndex = RestoreDataBufferCadence(1042)
        '   End Tone and priority set up for Channel 4 Address 7
        '   Begin Tone and priority set up for Channel 4 Address 8
        Ch4Address8Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address8Tone1MaskedTextBoxLocation)
        Ch4Address8Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1045)
        Ch4Address8Priority.Checked = RestoreDataBufferPriority(1047)
        Ch4Address8OffDuty.Checked = RestoreDataBufferOffDuty(1047)
        Ch4Address8Yes.Checked = RestoreDataBufferAddressYes(1047)
        Ch4Address8Cadence.SelectedIndex = RestoreDataBufferCadence(1047)
        '   End Tone and priority set up for Channel 4 Address 8
        '   Begin Tone and priority set up for Channel 4 Address 9
        Ch4Address9Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address9Tone1MaskedTextBoxLocation)
        Ch4Address9Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1050)
        Ch4Address9Priority.Checked = RestoreDataBufferPriority(1052)
        Ch4Address9OffDuty.Checked = RestoreDataBufferOffDuty(1052)
        Ch4Address9Yes.Checked = RestoreDataBufferAddressYes(1052)
        Ch4Address9Cadence.SelectedIndex = RestoreDataBufferCadence(1052)
        '   End Tone and priority set up for Channel 4 Address 9
        '   Begin Tone and priority set up for Channel 4 Address 10
        Ch4Address10Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address10Tone1MaskedTextBoxLocation)
        Ch4Address10Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1055)
        Ch4Address10Priority.Checked = RestoreDataBufferPriority(1057)
        Ch4Address10OffDuty.Checked = RestoreDataBufferOffDuty(1057)
        Ch4Address10Yes.Checked = RestoreDataBufferAddressYes(1057)
        Ch4Address10Cadence.SelectedIndex = RestoreDataBufferCadence(1057)
        '   End Tone and priority set up for Channel 4 Address 10
        '   Begin Tone and priority set up for Channel 4 Address 11
        Ch4Address11Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address11Tone1MaskedTextBoxLocation)
        Ch4Address11Priority.Checked = RestoreDataBufferPriority(1062)
        Ch4Address11OffDuty.Checked = RestoreDataBufferOffDuty(1062)
        Ch4Address11Yes.Checked = RestoreDataBufferAddressYes(1062)
        Ch4Address11Cadence.SelectedIndex = RestoreDataBufferCadence(1062)
        '   End Tone and priority set up for Channel 4 Address 11
        '   Begin Tone and priority set up for Channel 4 Address 12
        Ch4Address12Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address12Tone1MaskedTextBoxLocation)
        Ch4Address12Priority.Checked = RestoreDataBufferPriority(1067)
        Ch4Address12OffDuty.Checked = RestoreDataBufferOffDuty(1067)
        Ch4Address12Yes.Checked = RestoreDataBufferAddressYes(1067)
        Ch4Address12Cadence.SelectedIndex = RestoreDataBufferCadence(1067)
        '   End Tone and priority set up for Channel 4 Address 12
        '   Begin Tone and priority set up for Channel 4 Address 13
        Ch4Address13Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address13Tone1MaskedTextBoxLocation)
        Ch4Address13Priority.Checked = RestoreDataBufferPriority(1072)
        Ch4Address13OffDuty.Checked = RestoreDataBufferOffDuty(1072)
        Ch4Address13Yes.Checked = RestoreDataBufferAddressYes(1072)
        Ch4Address13Cadence.SelectedIndex = RestoreDataBufferCadence(1072)
        '   End Tone and priority set up for Channel 4 Address 13
        '   Begin Tone and priority set up for Channel 4 Address 14
        Ch4Address14Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address14Tone1MaskedTextBoxLocation)
        Ch4Address14Priority.Checked = RestoreDataBufferPriority(1077)
        Ch4Address14OffDuty.Checked = RestoreDataBufferOffDuty(1077)
        Ch4Address14Yes.Checked = RestoreDataBufferAddressYes(1077)
        Ch4Address14Cadence.SelectedIndex = RestoreDataBufferCadence(1077)
        '   End Tone and priority set up for Channel 4 Address 14
        '   Begin Tone and priority set up for Channel 4 Address 15
        Ch4Address15Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch4Address15Tone1MaskedTextBoxLocation)
        Ch4Address15Priority.Checked = RestoreDataBufferPriority(1082)
        Ch4Address15OffDuty.Checked = RestoreDataBufferOffDuty(1082)
        Ch4Address15Yes.Checked = RestoreDataBufferAddressYes(1082)
        Ch4Address15Cadence.SelectedIndex = RestoreDataBufferCadence(1082)
        '   End Tone and priority set up for Channel 4 Address 15
        '   Begin Tone and priority set up for Channel 5 Address 1
        Ch5Address1Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address1Tone1MaskedTextBoxLocation)
        Ch5Address1Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1090)
        Ch5Address1Priority.Checked = RestoreDataBufferPriority(1092)
        Ch5Address1OffDuty.Checked = RestoreDataBufferOffDuty(1092)
        Ch5Address1Yes.Checked = RestoreDataBufferAddressYes(1092)
        Ch5Address1Cadence.SelectedIndex = RestoreDataBufferCadence(1092)
        '   End Tone and priority set up for Channel 5 Address 1
        '   Begin Tone and priority set up for Channel 5 Address 2
        Ch5Address2Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address2Tone1MaskedTextBoxLocation)
        Ch5Address2Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1095)
        Ch5Address2Priority.Checked = RestoreDataBufferPriority(1097)
        Ch5Address2OffDuty.Checked = RestoreDataBufferOffDuty(1097)
        Ch5Address2Yes.Checked = RestoreDataBufferAddressYes(1097)
        Ch5Address2Cadence.SelectedIndex = RestoreDataBufferCadence(1097)
        '   End Tone and priority set up for Channel 5 Address 2
        '   Begin Tone and priority set up for Channel 5 Address 3
        Ch5Address3Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address3Tone1MaskedTextBoxLocation)
        Ch5Address3Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1100)
        Ch5Address3Priority.Checked = RestoreDataBufferPriority(1102)
        Ch5Address3OffDuty.Checked = RestoreDataBufferOffDuty(1102)
        Ch5Address3Yes.Checked = RestoreDataBufferAddressYes(1102)
        Ch5Address3Cadence.SelectedIndex = RestoreDataBufferCadence(1102)
        '   End Tone and priority set up for Channel 5 Address 3
        '   Begin Tone and priority set up for Channel 5 Address 4
        Ch5Address4Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address4Tone1MaskedTextBoxLocation)
        Ch5Address4Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1105)
        Ch5Address4Priority.Checked = RestoreDataBufferPriority(1107)
        Ch5Address4OffDuty.Checked = RestoreDataBufferOffDuty(1107)
        Ch5Address4Yes.Checked = RestoreDataBufferAddressYes(1107)
        Ch5Address4Cadence.SelectedIndex = RestoreDataBufferCadence(1107)
        '   End Tone and priority set up for Channel 5 Address 4
        '   Begin Tone and priority set up for Channel 5 Address 5
        Ch5Address5Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address5Tone1MaskedTextBoxLocation)
        Ch5Address5Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1110)
        Ch5Address5Priority.Checked = RestoreDataBufferPriority(1112)
        Ch5Address5OffDuty.Checked = RestoreDataBufferOffDuty(1112)
        Ch5Address5Yes.Checked = RestoreDataBufferAddressYes(1112)
        Ch5Address5Cadence.SelectedIndex = RestoreDataBufferCadence(1112)
        '   End Tone and priority set up for Channel 5 Address 5
        '   Begin Tone and priority set up for Channel 5 Address 6
        Ch5Address6Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address6Tone1MaskedTextBoxLocation)
        Ch5Address6Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1115)
        Ch5Address6Priority.Checked = RestoreDataBufferPriority(1117)
        Ch5Address6OffDuty.Checked = RestoreDataBufferOffDuty(1117)
        Ch5Address6Yes.Checked = RestoreDataBufferAddressYes(1117)
        Ch5Address6Cadence.SelectedIndex = RestoreDataBufferCadence(1117)
        '   End Tone and priority set up for Channel 5 Address 6
        '   Begin Tone and priority set up for Channel 5 Address 7
        Ch5Address7Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address7Tone1MaskedTextBoxLocation)
        Ch5Address7Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1120)
        Ch5Address7Priority.Checked = RestoreDataBufferPriority(1122)
        Ch5Address7OffDuty.Checked = RestoreDataBufferOffDuty(1122)
        Ch5Address7Yes.Checked = RestoreDataBufferAddressYes(1122)
        Ch5Address7Cadence.SelectedIndex = RestoreDataBufferCadence(1122)
        '   End Tone and priority set up for Channel 5 Address 7
        '   Begin Tone and priority set up for Channel 5 Address 8
        Ch5Address8Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address8Tone1MaskedTextBoxLocation)
        Ch5Address8Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1125)
        Ch5Address8Priority.Checked = RestoreDataBufferPriority(1127)
        Ch5Address8OffDuty.Checked = RestoreDataBufferOffDuty(1127)
        Ch5Address8Yes.Checked = RestoreDataBufferAddressYes(1127)
        Ch5Address8Cadence.SelectedIndex = RestoreDataBufferCadence(1127)
        '   End Tone and priority set up for Channel 5 Address 8
        '   Begin Tone and priority set up for Channel 5 Address 9
        Ch5Address9Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address9Tone1MaskedTextBoxLocation)
        Ch5Address9Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1130)
        Ch5Address9Priority.Checked = RestoreDataBufferPriority(1132)
        Ch5Address9OffDuty.Checked = RestoreDataBufferOffDuty(1132)
        Ch5Address9Yes.Checked = RestoreDataBufferAddressYes(1132)
        Ch5Address9Cadence.SelectedIndex = RestoreDataBufferCadence(1132)
        '   End Tone and priority set up for Channel 5 Address 9
        '   Begin Tone and priority set up for Channel 5 Address 10
        Ch5Address10Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address10Tone1MaskedTextBoxLocation)
        Ch5Address10Tone2MaskedTextBox.Text = RestoreDataBufferToneInValue(1135)
        Ch5Address10Priority.Checked = RestoreDataBufferPriority(1137)
        Ch5Address10OffDuty.Checked = RestoreDataBufferOffDuty(1137)
        Ch5Address10Yes.Checked = RestoreDataBufferAddressYes(1137)
        Ch5Address10Cadence.SelectedIndex = RestoreDataBufferCadence(1137)
        '   End Tone and priority set up for Channel 5 Address 10
        '   Begin Tone and priority set up for Channel 5 Address 11
        Ch5Address11Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address11Tone1MaskedTextBoxLocation)
        Ch5Address11Priority.Checked = RestoreDataBufferPriority(1142)
        Ch5Address11OffDuty.Checked = RestoreDataBufferOffDuty(1142)
        Ch5Address11Yes.Checked = RestoreDataBufferAddressYes(1142)
        Ch5Address11Cadence.SelectedIndex = RestoreDataBufferCadence(1142)
        '   End Tone and priority set up for Channel 5 Address 11
        '   Begin Tone and priority set up for Channel 5 Address 12
        Ch5Address12Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address12Tone1MaskedTextBoxLocation)
        Ch5Address12Priority.Checked = RestoreDataBufferPriority(1147)
        Ch5Address12OffDuty.Checked = RestoreDataBufferOffDuty(1147)
        Ch5Address12Yes.Checked = RestoreDataBufferAddressYes(1147)
        Ch5Address12Cadence.SelectedIndex = RestoreDataBufferCadence(1147)
        '   End Tone and priority set up for Channel 5 Address 12
        '   Begin Tone and priority set up for Channel 5 Address 13
        Ch5Address13Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address13Tone1MaskedTextBoxLocation)
        Ch5Address13Priority.Checked = RestoreDataBufferPriority(1152)
        Ch5Address13OffDuty.Checked = RestoreDataBufferOffDuty(1152)
        Ch5Address13Yes.Checked = RestoreDataBufferAddressYes(1152)
        Ch5Address13Cadence.SelectedIndex = RestoreDataBufferCadence(1152)
        '   End Tone and priority set up for Channel 5 Address 13
        '   Begin Tone and priority set up for Channel 5 Address 14
        Ch5Address14Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address14Tone1MaskedTextBoxLocation)
        Ch5Address14Priority.Checked = RestoreDataBufferPriority(1157)
        Ch5Address14OffDuty.Checked = RestoreDataBufferOffDuty(1157)
        Ch5Address14Yes.Checked = RestoreDataBufferAddressYes(1157)
        Ch5Address14Cadence.SelectedIndex = RestoreDataBufferCadence(1157)
        '   End Tone and priority set up for Channel 5 Address 14
        '   Begin Tone and priority set up for Channel 5 Address 15
        Ch5Address15Tone1MaskedTextBox.Text = RestoreDataBufferToneInValue(Ch5Address15Tone1MaskedTextBoxLocation)
        Ch5Address15Priority.Checked = RestoreDataBufferPriority(1162)
        Ch5Address15OffDuty.Checked = RestoreDataBufferOffDuty(1162)
        Ch5Address15Yes.Checked = RestoreDataBufferAddressYes(1162)
        Ch5Address15Cadence.SelectedIndex = RestoreDataBufferCadence(1162)
        '   End Tone and priority set up for Channel 5 Address 15
        '   Begin Text set up channel addresses
        Ch1Address1TextBox.Text = RestoreDataBufferTruncate(Ch1Address1TextBoxLocation, 14)
        ' Address texts, including the line above, are read as 14-byte fields, two bytes shorter
        ' than the channel names, with no 0xFF test.
        Ch1Address2TextBox.Text = RestoreDataBufferTruncate(Ch1Address2TextBoxLocation, 14)
        Ch1Address3TextBox.Text = RestoreDataBufferTruncate(Ch1Address3TextBoxLocation, 14)
        Ch1Address4TextBox.Text = RestoreDataBufferTruncate(Ch1Address4TextBoxLocation, 14)
        Ch1Address5TextBox.Text = RestoreDataBufferTruncate(Ch1Address5TextBoxLocation, 14)
        Ch1Address6TextBox.Text = RestoreDataBufferTruncate(Ch1Address6TextBoxLocation, 14)
        Ch1Address7TextBox.Text = RestoreDataBufferTruncate(Ch1Address7TextBoxLocation, 14)
        Ch1Address8TextBox.Text = RestoreDataBufferTruncate(Ch1Address8TextBoxLocation, 14)
        Ch1Address9TextBox.Text = RestoreDataBufferTruncate(Ch1Address9TextBoxLocation, 14)
        Ch1Address10TextBox.Text = RestoreDataBufferTruncate(Ch1Address10TextBoxLocation, 14)
        Ch1Address11TextBox.Text = RestoreDataBufferTruncate(Ch1Address11TextBoxLocation, 14)
        Ch1Address12TextBox.Text = RestoreDataBufferTruncate(Ch1Address12TextBoxLocation, 14)
        Ch1Address13TextBox.Text = RestoreDataBufferTruncate(Ch1Address13TextBoxLocation, 14)
        Ch1Address14TextBox.Text = RestoreDataBufferTruncate(Ch1Address14TextBoxLocation, 14)
        Ch1Address15TextBox.Text = RestoreDataBufferTruncate(Ch1Address15TextBoxLocation, 14)
        Ch2Address1TextBox.Text = RestoreDataBufferTruncate(Ch2Address1TextBoxLocation, 14)
        Ch2Address2TextBox.Text = RestoreDataBufferTruncate(Ch2Address2TextBoxLocation, 14)
        Ch2Address3TextBox.Text = RestoreDataBufferTruncate(Ch2Address3TextBoxLocation, 14)
        Ch2Address4TextBox.Text = RestoreDataBufferTruncate(Ch2Address4TextBoxLocation, 14)
        Ch2Address5TextBox.Text = RestoreDataBufferTruncate(Ch2Address5TextBoxLocation, 14)
        Ch2Address6TextBox.Text = RestoreDataBufferTruncate(Ch2Address6TextBoxLocation, 14)
        Ch2Address7TextBox.Text = RestoreDataBufferTruncate(Ch2Address7TextBoxLocation, 14)
        Ch2Address8TextBox.Text = RestoreDataBufferTruncate(Ch2Address8TextBoxLocation, 14)
        Ch2Address9TextBox.Text = RestoreDataBufferTruncate(Ch2Address9TextBoxLocation, 14)
        Ch2Address10TextBox.Text = RestoreDataBufferTruncate(Ch2Address10TextBoxLocation, 14)
        Ch2Address11TextBox.Text = RestoreDataBufferTruncate(Ch2Address11TextBoxLocation, 14)
        Ch2Address12TextBox.Text = RestoreDataBufferTruncate(Ch2Address12TextBoxLocation, 14)
        Ch2Address13TextBox.Text = RestoreDataBufferTruncate(Ch2Address13TextBoxLocation, 14)
        Ch2Address14TextBox.Text = RestoreDataBufferTruncate(Ch2Address14TextBoxLocation, 14)
        Ch2Address15TextBox.Text = RestoreDataBufferTruncate(Ch2Address15TextBoxLocation, 14)
        Ch3Address1TextBox.Text = RestoreDataBufferTruncate(Ch3Address1TextBoxLocation, 14)
        Ch3Address2TextBox.Text = RestoreDataBufferTruncate(Ch3Address2TextBoxLocation, 14)
        Ch3Address3TextBox.Text = RestoreDataBufferTruncate(Ch3Address3TextBoxLocation, 14)
        Ch3Address4TextBox.Text = RestoreDataBufferTruncate(Ch3Address4TextBoxLocation, 14)
        Ch3Address5TextBox.Text = RestoreDataBufferTruncate(Ch3Address5TextBoxLocation, 14)
        Ch3Address6TextBox.Text = RestoreDataBufferTruncate(Ch3Address6TextBoxLocation, 14)
        Ch3Address7TextBox.Text = RestoreDataBufferTruncate(Ch3Address7TextBoxLocation, 14)
        Ch3Address8TextBox.Text = RestoreDataBufferTruncate(Ch3Address8TextBoxLocation, 14)
        Ch3Address9TextBox.Text = RestoreDataBufferTruncate(Ch3Address9TextBoxLocation, 14)
        Ch3Address10TextBox.Text = RestoreDataBufferTruncate(Ch3Address10TextBoxLocation, 14)
        Ch3Address11TextBox.Text = RestoreDataBufferTruncate(Ch3Address11TextBoxLocation, 14)
        Ch3Address12TextBox.Text = RestoreDataBufferTruncate(Ch3Address12TextBoxLocation, 14)
        Ch3Address13TextBox.Text = RestoreDataBufferTruncate(Ch3Address13TextBoxLocation, 14)
        Ch3Address14TextBox.Text = RestoreDataBufferTruncate(Ch3Address14TextBoxLocation, 14)
        Ch3Address15TextBox.Text = RestoreDataBufferTruncate(Ch3Address15TextBoxLocation, 14)
        Ch4Address1TextBox.Text = RestoreDataBufferTruncate(Ch4Address1TextBoxLocation, 14)
        Ch4Address2TextBox.Text = RestoreDataBufferTruncate(Ch4Address2TextBoxLocation, 14)
        Ch4Address3TextBox.Text = RestoreDataBufferTruncate(Ch4Address3TextBoxLocation, 14)
        Ch4Address4TextBox.Text = RestoreDataBufferTruncate(Ch4Address4TextBoxLocation, 14)
        Ch4Address5TextBox.Text = RestoreDataBufferTruncate(Ch4Address5TextBoxLocation, 14)
        Ch4Address6TextBox.Text = RestoreDataBufferTruncate(Ch4Address6TextBoxLocation, 14)
        Ch4Address7TextBox.Text = RestoreDataBufferTruncate(Ch4Address7TextBoxLocation, 14)
        Ch4Address8TextBox.Text = RestoreDataBufferTruncate(Ch4Address8TextBoxLocation, 14)
        Ch4Address9TextBox.Text = RestoreDataBufferTruncate(Ch4Address9TextBoxLocation, 14)
        Ch4Address10TextBox.Text = RestoreDataBufferTruncate(Ch4Address10TextBoxLocation, 14)
        Ch4Address11TextBox.Text = RestoreDataBufferTruncate(Ch4Address11TextBoxLocation, 14)
        Ch4Address12TextBox.Text = RestoreDataBufferTruncate(Ch4Address12TextBoxLocation, 14)
        Ch4Address13TextBox.Text = RestoreDataBufferTruncate(Ch4Address13TextBoxLocation, 14)
        Ch4Address14TextBox.Text = RestoreDataBufferTruncate(Ch4Address14TextBoxLocation, 14)
        Ch4Address15TextBox.Text = RestoreDataBufferTruncate(Ch4Address15TextBoxLocation, 14)
        Ch5Address1TextBox.Text = RestoreDataBufferTruncate(Ch5Address1TextBoxLocation, 14)
        Ch5Address2TextBox.Text = RestoreDataBufferTruncate(Ch5Address2TextBoxLocation, 14)
        Ch5Address3TextBox.Text = RestoreDataBufferTruncate(Ch5Address3TextBoxLocation, 14)
        Ch5Address4TextBox.Text = RestoreDataBufferTruncate(Ch5Address4TextBoxLocation, 14)
        Ch5Address5TextBox.Text = RestoreDataBufferTruncate(Ch5Address5TextBoxLocation, 14)
        Ch5Address6TextBox.Text = RestoreDataBufferTruncate(Ch5Address6TextBoxLocation, 14)
        Ch5Address7TextBox.Text = RestoreDataBufferTruncate(Ch5Address7TextBoxLocation, 14)
        Ch5Address8TextBox.Text = RestoreDataBufferTruncate(Ch5Address8TextBoxLocation, 14)
        Ch5Address9TextBox.Text = RestoreDataBufferTruncate(Ch5Address9TextBoxLocation, 14)
        Ch5Address10TextBox.Text = RestoreDataBufferTruncate(Ch5Address10TextBoxLocation, 14)
        Ch5Address11TextBox.Text = RestoreDataBufferTruncate(Ch5Address11TextBoxLocation, 14)
        Ch5Address12TextBox.Text = RestoreDataBufferTruncate(Ch5Address12TextBoxLocation, 14)
        Ch5Address13TextBox.Text = RestoreDataBufferTruncate(Ch5Address13TextBoxLocation, 14)
        Ch5Address14TextBox.Text = RestoreDataBufferTruncate(Ch5Address14TextBoxLocation, 14)
        Ch5Address15TextBox.Text = RestoreDataBufferTruncate(Ch5Address15TextBoxLocation, 14)
    End Sub
#End Region
End Class
