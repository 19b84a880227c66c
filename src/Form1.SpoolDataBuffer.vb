' Builds the radio's configuration image in the shared DataBuffer array from the current state of
' the form's controls. One method reads each combo box, check box and text box, converts its value
' to a byte, a flag bit, a space-padded text field or a frequency, and stores it at a fixed offset
' held in a matching ...Location field. Multi-byte values go through SpoolDataBufferInHex, the two
' BCD spoolers and SpoolDataBufferToneInValue, each given a start offset. Form2.UserCYDEVEXVersion
' decides whether the buffer starts from a fresh 255 fill or keeps its earlier contents, and
' J10OldVersion decides whether the F1, F2 and scan bytes are written. Every conversion runs on
' the control values at call time, so an unparsable or out-of-range entry raises an exception
' partway through and leaves the buffer partly written.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters throughout: the optional 255 fill comes first, each text area is space-filled
    ''' before its strings are written, and each flag byte is zeroed before bits are added to it.
    ''' The tone section further down calls SpoolDataBufferToneInValue for 5 channels by 15
    ''' addresses. Addresses 1 to 10 pass their Tone2 text box, while addresses 11 to 15 pass the
    ''' constant string "6553.5" as the second tone. The last argument of each of those calls is a
    ''' cadence SelectedIndex.
    ''' </summary>
    Private Sub SpoolDataBuffer()
        'spool data in data buffer and wait to be sent to the radio 
        Dim BufferCount As Integer

        ' When UserCYDEVEXVersion is True the buffer is not cleared, so every byte this method does
        ' not write keeps the value it had before the call. That includes the serial number field
        ' and, when J10OldVersion is set, the F1, F2 and scan bytes.
        If Form2.UserCYDEVEXVersion = False Then
            'fill the uninitalized part of data buffer with $ff
            For BufferCount = 0 To 4095
                ' The loop covers indices 0 through 4095, so DataBuffer must hold at least 4096
                ' elements. Every location written below is expected to fall in that range, and
                ' any byte this method never writes is left at 255.
                DataBuffer(BufferCount) = 255
            Next

        End If

        'spool the name of channel
        For BufferCount = 0 To 79
            ' Spaces go into the 80 bytes starting at Channel1NameLocation before any name is
            ' written. A name shorter than its field then leaves trailing spaces rather than 255
            ' or an older name's characters. The channel 2 to 5 name fields get this padding only
            ' when their locations lie inside that 80-byte run.
            DataBuffer(Channel1NameLocation + BufferCount) = Asc(" ")
        Next BufferCount
        ' The length passed is the character count of the text box. How many bytes the helper
        ' writes therefore follows what was typed, not the width of the field.
        Call SpoolDataBufferInHex(Channel1NameLocation, Len(Channel1Name.Text), Channel1Name.Text)
        Call SpoolDataBufferInHex(Channel2NameLocation, Len(Channel2Name.Text), Channel2Name.Text)
        Call SpoolDataBufferInHex(Channel3NameLocation, Len(Channel3Name.Text), Channel3Name.Text)
        Call SpoolDataBufferInHex(Channel4NameLocation, Len(Channel4Name.Text), Channel4Name.Text)
        Call SpoolDataBufferInHex(Channel5NameLocation, Len(Channel5Name.Text), Channel5Name.Text)


        ' SelectedIndex is the zero-based position of the selected item, and it is stored as is.
        ' With no selection the index is -1, and CByte then throws an OverflowException. The same
        ' holds for every CByte(SelectedIndex) below.
        DataBuffer(ManualAlertTimeLocation) = CByte(ManualAlertTime.SelectedIndex)
        DataBuffer(SwitchPosition1Location) = CByte(SwitchPosition1.SelectedIndex)
        DataBuffer(SwitchPosition2Location) = CByte(SwitchPosition2.SelectedIndex)
        DataBuffer(SwitchPosition3Location) = CByte(SwitchPosition3.SelectedIndex)

        ' The byte is the list position, not the item text. Reordering or inserting items in these
        ' combo boxes changes the values sent to the radio.
        DataBuffer(position1FunctionLocation) = CByte(position1Function.SelectedIndex)
        DataBuffer(position2FunctionLocation) = CByte(position2Function.SelectedIndex)
        DataBuffer(position3FunctionLocation) = CByte(position3Function.SelectedIndex)
        DataBuffer(position4FunctionLocation) = CByte(position4Function.SelectedIndex)


        ' Same index-to-byte mapping as the function bytes above, one byte per switch position.
        DataBuffer(position1AlertLocation) = CByte(position1Alert.SelectedIndex)
        DataBuffer(position2AlertLocation) = CByte(position2Alert.SelectedIndex)
        DataBuffer(position3AlertLocation) = CByte(position3Alert.SelectedIndex)
        DataBuffer(position4AlertLocation) = CByte(position4Alert.SelectedIndex)

        ' A Boolean stored into the buffer converts to 0 when unchecked and to the all-bits-set
        ' value of the element type when checked, not to 1. The off-duty and PTL bytes therefore
        ' differ from the simulcast byte below, which is written as 1 or 0.
        DataBuffer(position1OffdutyLocation) = position1Offduty.Checked
        DataBuffer(position2OffdutyLocation) = position2Offduty.Checked
        DataBuffer(position3OffdutyLocation) = position3Offduty.Checked
        DataBuffer(position4OffdutyLocation) = position4Offduty.Checked

        ' Same Boolean-to-byte conversion as the off-duty bytes: all bits set when checked, 0 when
        ' not.
        DataBuffer(position1PTLLocation) = position1PTL.Checked
        DataBuffer(position2PTLLocation) = position2PTL.Checked
        DataBuffer(position3PTLLocation) = position3PTL.Checked
        DataBuffer(position4PTLLocation) = position4PTL.Checked


        ' Clock selection follows the same index mapping, with -1 throwing when nothing is
        ' selected.
        DataBuffer(ClockselectionLocation) = CByte(Clockselection.SelectedIndex)

        ' The code writes an explicit 1 or 0 here instead of assigning Checked directly, so this
        ' byte never takes the all-bits-set value.
        If SimulcastYes.Checked = True Then
            DataBuffer(SimulcastYesLocation) = 1
        Else
            DataBuffer(SimulcastYesLocation) = 0
        End If

        ' Two independent back-off times, each stored as the index of its selected list entry.
        DataBuffer(ChannelPriorityScanBSOffTimeLocation) = CByte(ChannelPriorityScanBSOffTime.SelectedIndex)
        DataBuffer(SelectiveScanBSOffTimeLocation) = CByte(SelectiveScanBSOffTime.SelectedIndex)
        ' When J10OldVersion is True nothing below is written until the End If. F1, F2 and both
        ' scan masks then stay at 255 after a fresh fill, or keep their earlier bytes when the
        ' buffer was not cleared.
        If J10OldVersion Then
        Else
            ' One Byte variable is reused for the F1 channel, the F2 channel and both scan masks.
            ' It is reset to 0 before each mask is built.
            Dim channel As Byte
            'f1 channel
            If F1ChannelCh1.Checked = True Then
                ' The first checked button in order Ch1 to Ch5 wins. Channel numbers are stored
                ' 1-based, so Ch3 gives 3.
                channel = 1
            ElseIf F1ChannelCh2.Checked Then
                channel = 2
            ElseIf F1ChannelCh3.Checked Then
                channel = 3
            ElseIf F1ChannelCh4.Checked Then
                channel = 4
            ElseIf F1ChannelCh5.Checked Then
                channel = 5
            Else
                ' With no button checked, channel 1 is stored, so the byte is always between 1 and
                ' 5.
                channel = 1
            End If
            ' The F1 byte is written before channel is reused for F2.
            DataBuffer(F1ChannelLocation) = channel
            'f2channel
            If F2ChannelCh1.Checked = True Then
                ' Same first-checked rule and 1-based numbering as F1, written to
                ' F2ChannelLocation.
                channel = 1
            ElseIf F2ChannelCh2.Checked Then
                channel = 2
            ElseIf F2ChannelCh3.Checked Then
                channel = 3
            ElseIf F2ChannelCh4.Checked Then
                channel = 4
            ElseIf F2ChannelCh5.Checked Then
                channel = 5
            Else
                ' This branch gives the same fallback to channel 1 as F1.
                channel = 1
            End If
            DataBuffer(F2ChannelLocation) = channel
            'scan priority buffer
            channel = 0
            ' Each channel adds its own bit: Ch1 = 1, Ch2 = 2, Ch3 = 4, Ch4 = 8 and Ch5 = 16. With
            ' Ch1 and Ch3 checked, the value is 1 + 4 = 5. With all five checked it is 31, which
            ' fits in a byte.
            If PriorityScanCh1.Checked Then
                channel = channel + 1
            End If
            If PriorityScanCh2.Checked Then
                channel = channel + 2
            End If
            If PriorityScanCh3.Checked Then
                channel = channel + 4
            End If
            If PriorityScanCh4.Checked Then
                channel = channel + 8
            End If
            If PriorityScanCh5.Checked Then
                channel = channel + 16
            End If
            ' An empty mask is never stored. With no channel checked the byte becomes 1, the same
            ' as Ch1 alone.
            If channel = 0 Then
                DataBuffer(PriorityScanChannelLocation) = 1
            Else
                DataBuffer(PriorityScanChannelLocation) = channel

            End If
            'scan channel buffer
            channel = 0
            ' The channel scan mask uses the same bit layout as the priority mask: Ch1 = 1 up to
            ' Ch5 = 16.
            If ChannelScanCh1.Checked Then
                channel = channel + 1
            End If
            If ChannelScanCh2.Checked Then
                channel = channel + 2
            End If
            If ChannelScanCh3.Checked Then
                channel = channel + 4
            End If
            If ChannelScanCh4.Checked Then
                channel = channel + 8
            End If
            If ChannelScanCh5.Checked Then
                channel = channel + 16
            End If
            ' The same rule applies here: an all-clear selection is stored as 1 (Ch1) instead of
            ' 0.
            If channel = 0 Then
                DataBuffer(ChannelScanChannelLocation) = 1
            Else
                DataBuffer(ChannelScanChannelLocation) = channel
            End If
        End If



        'radio channel yes buffer
        DataBuffer(Ch3YesLocation) = 0
        ' Ch3 to Ch5 are zeroed first. For any model code not matched below, they stay 0 whatever
        ' their check boxes show.
        DataBuffer(Ch4YesLocation) = 0
        DataBuffer(Ch5YesLocation) = 0
        ' Mid is 1-based, so this compares characters 8 to 11 of the model name. If the text is
        ' shorter, Mid returns a shorter or empty string, nothing matches, and the Else branch
        ' runs. For these four codes the Ch2 byte is forced to 0 and the Ch3 to Ch5 bytes keep
        ' their zeros.
        If Mid(ModelName.Text, 8, 4) = "2124" Or Mid(ModelName.Text, 8, 4) = "2132" Or Mid(ModelName.Text, 8, 4) = "7124" Or Mid(ModelName.Text, 8, 4) = "7132" Then
            DataBuffer(Ch2YesLocation) = 0

        Else
            ' For every other model the Ch2 byte follows its check box, with the same Boolean
            ' conversion as the off-duty bytes: all bits set when checked, 0 when not.
            DataBuffer(Ch2YesLocation) = Ch2Yes.Checked

            ' Only the model codes 2133 and 2152 take the Ch3 to Ch5 check boxes. Other models
            ' reaching this branch keep those three bytes at 0.
            If Mid(ModelName.Text, 8, 4) = "2133" OrElse Mid(ModelName.Text, 8, 4) = "2152" Then
                DataBuffer(Ch3YesLocation) = Ch3Yes.Checked
                DataBuffer(Ch4YesLocation) = Ch4Yes.Checked
                DataBuffer(Ch5YesLocation) = Ch5Yes.Checked


            End If
        End If
        ' The selected index is assigned without CByte. It still goes through the implicit
        ' conversion to the buffer's element type.
        DataBuffer(TwoToneAddressSpecialTextLocation) = TwoToneAddressOrSpecialTextComboBox.SelectedIndex

        ' CByte on text parses the number and rounds it. Non-numeric text throws
        ' InvalidCastException, and values outside 0 to 255 throw OverflowException. The scan time
        ' on the next line is divided by 10 first, and CByte rounds halves to even: "50" gives 5,
        ' "45" gives 4 (4.5 rounds down) and "55" gives 6.
        DataBuffer(BackLightHoldTimeLocation) = CByte(BacklightHoldTime.Text)
        'scan time for scan
        DataBuffer(ScanTimeForScanLocation) = CByte(CDbl(ScanTimeForScan.Text) / 10)

        ' The combo box index is shifted up by one, so the first item is stored as 1. The LCD
        ' contrast and recording mode on the following lines are stored as the parsed number and
        ' the raw index.
        DataBuffer(DefaultScanModeLocation) = DefaultScanMode.SelectedIndex + 1

        'LCD contrast value

        DataBuffer(LcdContrastValueLocation) = CByte(LcdContrast.Text)

        'record mode value

        DataBuffer(RecordingModeLocation) = CByte(RecordingMode.SelectedIndex)
        'set id1 and id 2 for 0xaa5555
        DataBuffer(ID1Location) = ID1Value
        ' The ID bytes come from the form's ID1Value to ID4Value fields, not from any control, so
        ' they are written the same way on every call.
        DataBuffer(ID2Location) = ID2Value
        DataBuffer(ID3Location) = ID3Value

        DataBuffer(ID4Location) = ID4Value


        'spool in some values to databuffer
        If Form2.UserCYDEVEXVersion = True Then

            'initalized user cydevex version
            For BufferCount = ModelNameLocation To 207
                ' In this mode the buffer was not cleared. Every byte from ModelNameLocation
                ' through 207 inclusive is reset to 255 so that a shorter model name cannot leave
                ' characters of an older one. If ModelNameLocation were above 207, the loop would
                ' not run.
                DataBuffer(BufferCount) = 255
            Next

        End If
        ' The model name is written in both modes, after the 255 reset above, so its trailing
        ' bytes are 255 rather than spaces.
        Call SpoolDataBufferInHex(ModelNameLocation, Len(ModelName.Text), ModelName.Text)

        If Form2.UserCYDEVEXVersion = False Then
            ' The serial number text box is spooled only when the buffer was freshly filled.
            Call SpoolDataBufferInHex(SerialNumberLocation, Len(SerialNumber.Text), SerialNumber.Text)

        End If

        ' Both band edges go to SpoolDataBufferTestFrequencyInBCD as typed, with their own
        ' character counts.
        Call SpoolDataBufferTestFrequencyInBCD(LowEndFrequencyBandLocation, Len(LowEndFrequencyBand.Text), LowEndFrequencyBand.Text)
        ' The high band edge is written the same way. Both edges are also parsed again just below
        ' to derive the middle frequency.
        Call SpoolDataBufferTestFrequencyInBCD(HighEndFrequencyBandLocation, Len(HighEndFrequencyBand.Text), HighEndFrequencyBand.Text)

        ' The midpoint is held in a Single, so the exact Decimal average is narrowed before
        ' formatting.
        Dim MiddleFrequencyBandValue As Single
        ' CDec throws on text that is not a number. Example: 136 and 174 sum to 310, and half of
        ' that is 155.
        MiddleFrequencyBandValue = (CDec(LowEndFrequencyBand.Text) + CDec(HighEndFrequencyBand.Text)) / 2

        ' The "000.0" pattern gives three integer digits and one decimal. So 155 becomes "155.0",
        ' and a band of 45 to 50 gives 47.5, which becomes "047.5".
        MiddleFrequencyBand = Format(MiddleFrequencyBandValue, "000.0")

        ' The string passed has the fixed shape produced by Format, so its length is 5 whenever
        ' the midpoint is below 1000.
        Call SpoolDataBufferTestFrequencyInBCD(MiddleFrequencyBandLocation, Len(MiddleFrequencyBand.ToString), MiddleFrequencyBand.ToString)
        'set datafunction set 1 to zero

        DataBuffer(FunctionSet1Location) = 0

        ' FunctionSet1 was zeroed just above, so the bits below add up from 0. Bit 7 (&H80) is set
        ' only if voice recording is checked and characters 8 to 11 of the model name are none of
        ' 2124, 2125, 2133, 7124 or 7125. And does not short-circuit, so every Mid comparison is
        ' evaluated.
        If EnableVoiceRecording.Checked And Not Mid(ModelName.Text, 8, 4) = "2124" And Not Mid(ModelName.Text, 8, 4) = "2125" And Not Mid(ModelName.Text, 8, 4) = "2133" And Not Mid(ModelName.Text, 8, 4) = "7124" And Not Mid(ModelName.Text, 8, 4) = "7125" Then
            DataBuffer(FunctionSet1Location) += &H80

        End If
        If EnableBatterySaving.Checked = True Then
            ' Battery saving sets bit 6.
            DataBuffer(FunctionSet1Location) += 64
        End If

        ' The tests below compare the selected item with fixed strings. If the item text differs
        ' in any way, including no selection, the bit stays clear.
        If BacklightOnOption.SelectedItem = "LCD on time" Then
            ' Bit 5 is set for the "LCD on time" backlight option.
            DataBuffer(FunctionSet1Location) += 32

        End If
        If DateFormat.SelectedItem = "MM/DD" Then
            ' Bit 4 is set for the "MM/DD" date format. Any other format leaves it clear.
            DataBuffer(FunctionSet1Location) += 16
        End If
        If AlertVolumeOption.SelectedItem = "Volume control" Then
            ' Bit 3 is set when alert volume is "Volume control".
            DataBuffer(FunctionSet1Location) += 8
        End If
        ' The standby screen choices are exclusive. "Channel Name" sets bit 2, "Special text" sets
        ' bit 1, and any other item sets neither.
        If StandbyScreen.SelectedItem = "Channel Name" Then
            DataBuffer(FunctionSet1Location) += 4
        ElseIf StandbyScreen.SelectedItem = "Special text" Then
            DataBuffer(FunctionSet1Location) += 2
        End If

        ' Bit 0 is set on every call. Example: voice recording allowed and checked, battery saving
        ' on, MM/DD and "Channel Name" give 128 + 64 + 16 + 4 + 1 = 213 (&HD5).
        DataBuffer(FunctionSet1Location) += 1


        'number of power up beep, vibrate

        DataBuffer(NumberOfPowerUpBeepLocation) = CByte(NumberOfPowerUpBeep.Text)
        ' The power-up beep and vibrate counts are parsed from text with CByte, so each must be a
        ' number from 0 to 255. The battery on and off times that follow are divided by 10 first,
        ' so "30" is stored as 3.
        DataBuffer(NumberOfPowerUpVibrateLocation) = CByte(NumberOfPowerUpVibrate.Text)


        'Battery power on time 

        DataBuffer(BatteryPowerOnTimeLocation) = CByte(CDbl(BatteryPowerOnTime.Text) / 10)

        'Battery power off time 

        DataBuffer(BatteryPowerOffTimeLocation) = CByte(CDbl(BatteryPowerOffTime.Text) / 10)

        'Lcd hOLD TIME 
        If LcdHoldTime.Text = "non-limit" Then
            ' The literal text "non-limit" maps to 0. Any other text must parse as a number from 0
            ' to 255.
            DataBuffer(LcdHoldTimeLocation) = 0
        Else
            DataBuffer(LcdHoldTimeLocation) = CByte(LcdHoldTime.Text)
        End If

        'standby screen special text

        For BufferCount = 0 To 15
            ' These 16 bytes are space-filled so the special text is padded with spaces after its
            ' last character.
            DataBuffer(StandbyScreenSpecialTextLocation + BufferCount) = Asc(" ")
        Next BufferCount
        ' The special text is written over the spaces with the length of the typed text.
        Call SpoolDataBufferInHex(StandbyScreenSpecialTextLocation, Len(StandbyScreenSpecialText.Text), StandbyScreenSpecialText.Text)



        For BufferCount = 0 To 15
            ' The power-up message gets the same 16-byte space padding before its text is written.
            DataBuffer(PowerUpMessageLocation + BufferCount) = Asc(" ")
        Next BufferCount
        Call SpoolDataBufferInHex(PowerUpMessageLocation, Len(PowerUpMessage.Text), PowerUpMessage.Text)

        ' Both bytes are raw SelectedIndex values without CByte, like the two-tone address byte
        ' above.
        DataBuffer(ToneFrequencyResolutionLocation) = ToneFrequencyResolution.SelectedIndex
        DataBuffer(ScanWaitingTimeLocation) = ScanWaitingTime.SelectedIndex
        ' The byte is reset before bits are added. Without this, += would add onto the 255 fill or
        ' onto the value from an earlier call.
        DataBuffer(FunctionSet2Location) = 0

        ' This compares the displayed text of SwitchPosition2, whose index was stored separately
        ' earlier. Bit 4 is set only when that text is exactly "Scan".
        If SwitchPosition2.Text = "Scan" Then
            DataBuffer(FunctionSet2Location) += 16
        End If
        If PushToListen.Text = "Yes" Then
            ' Bit 6 is set when PushToListen shows "Yes".
            DataBuffer(FunctionSet2Location) += 64
        End If
        If EnablePrivateOption.Checked Then
            ' Bit 1 is set for the private option.
            DataBuffer(FunctionSet2Location) += 2
        End If
        ' Bit 0 is always set. Example: "Scan" plus the private option gives 16 + 2 + 1 = 19. Bits
        ' 2, 3, 5 and 7 are never set by this method.
        DataBuffer(FunctionSet2Location) += 1

        ' The gap is stored in steps of 250: "500" gives 2 and "750" gives 3. CByte rounds any
        ' remainder, with halves going to even.
        DataBuffer(DurationOfInterToneGapLocation) = CByte(CDbl(DurationOfInterToneGap.Text) / 250)


        ' Detecting times are stored in steps of 20: "100" gives 5. A value above 5100 overflows
        ' the byte.
        DataBuffer(Tone1DetectingTimeLocation) = CByte(CDbl(Tone1DetectingTime.Text) / 20)


        ' Tone 2 uses the same scale of 20 per step as tone 1.
        DataBuffer(Tone2DetectingTimeLocation) = CByte(CDbl(Tone2DetectingTime.Text) / 20)

        ' The ignore period uses the same 250-per-step scale as the inter-tone gap.
        DataBuffer(LongToneIgnoreErrorTonePeriodLocation) = CByte(CDbl(LongToneIgnoreErrorTonePeriod.Text) / 250)


        ' The length is multiplied by 4, so "2.5" is stored as 10. A value above 63.75 overflows.
        DataBuffer(LongToneLengthLocation) = CByte(CDbl(LongToneLength.Text) * 4)

        ' Reset mode is stored 1-based: index 0 becomes 1, and no selection (-1) becomes 0 instead
        ' of throwing.
        DataBuffer(ModeOfResetLocation) = CByte(ModeOfReset.SelectedIndex + 1)


        ' The setting is doubled, so "1.5" is stored as 3.
        DataBuffer(NFactorSettingLocation) = CByte(CDbl(NFactorSetting.Text) * 2)
        ' The stored value is twice the entry minus one: "1" gives 1 and "5" gives 9. An entry of
        ' "0" gives -1, which makes CByte throw OverflowException.
        DataBuffer(TimeOutTimerLocation) = CByte((CDbl(TimeOutTimer.Text) * 2) - 1)

        ' Scan-back time is stored in tenths, like the scan time, so "20" gives 2.
        DataBuffer(ScanBackTimeForPriorityScanLocation) = CByte(CDbl(ScanBackTimeForPriorityScan.Text) / 10)
        ' The staying time is doubled, so "1.5" gives 3.
        DataBuffer(StayingTimeOnF2ForPriorityScanLocation) = CByte(CDbl(StayingTimeOnF2ForPriorityScan.Text) * 2)
        ' The byte is cleared before flags are added, as with the other function sets. Bit 3
        ' (value 8) is never set here.
        DataBuffer(FunctionSet3Location) = 0

        If EnableLowBatteryDisplay.Checked Then
            ' Low battery display sets bit 7.
            DataBuffer(FunctionSet3Location) += &H80
        End If
        If EnableLowBatteryAlarm.Checked Then
            ' Low battery alarm sets bit 6.
            DataBuffer(FunctionSet3Location) += 64
        End If
        ' Bit 5 depends only on character 7 of the model name being "B". A name shorter than 7
        ' characters leaves it clear.
        If Mid(ModelName.Text, 7, 1) = "B" Then
            DataBuffer(FunctionSet3Location) += 32
        End If
        If AlertTimeOption.Text = "Manual Alert time" Then
            ' Bit 4 is set when the alert time option text is "Manual Alert time", which matches
            ' the ManualAlertTime byte written earlier.
            DataBuffer(FunctionSet3Location) += 16
        End If
        If MessageNumberOrder.Text = "Decrement" Then
            ' A "Decrement" message order sets bit 2.
            DataBuffer(FunctionSet3Location) += 4
        End If
        If AbilityProtectMessage.Checked Then
            ' Bit 1 is set when messages can be protected.
            DataBuffer(FunctionSet3Location) += 2
        End If
        If AbilityDeleteMessage.Checked Then
            ' Bit 0 is set when messages can be deleted. Example: display, alarm, a "B" model and
            ' delete give 128 + 64 + 32 + 1 = 225.
            DataBuffer(FunctionSet3Location) += 1
        End If


        ' The voltage is scaled to hundredths and halved, so each step is 0.02. For example,
        ' "3.60" gives 360 / 2 = 180. The result must stay within 0 to 255, or CByte throws.
        DataBuffer(MLowToLowLocation) = CByte((CDbl(MLowToLowVoltage.Text) * 100) / 2)
        ' Same 0.02-per-step scaling for the next threshold.
        DataBuffer(MHighToMLowLocation) = CByte((CDbl(MHighToMLowVoltage.Text) * 100) / 2)
        ' Same 0.02-per-step scaling for the top threshold.
        DataBuffer(HighToMHighLocation) = CByte((CDbl(HighToMHighVoltage.Text) * 100) / 2)


        'spool channel frequency name
        Call SpoolDataBufferChannelFrequencyInBCD(Ch1FrequencyLocation, Len(CH1Frequency.Text), CH1Frequency.Text)
        ' All five channel frequencies are spooled whatever the Ch2 to Ch5 yes bytes say, so a
        ' disabled channel still carries its typed frequency.
        Call SpoolDataBufferChannelFrequencyInBCD(Ch2FrequencyLocation, Len(Ch2Frequency.Text), Ch2Frequency.Text)
        Call SpoolDataBufferChannelFrequencyInBCD(Ch3FrequencyLocation, Len(Ch3Frequency.Text), Ch3Frequency.Text)
        Call SpoolDataBufferChannelFrequencyInBCD(Ch4FrequencyLocation, Len(Ch4Frequency.Text), Ch4Frequency.Text)
        ' Ch5 is the last frequency. The per-address tone settings for all 75 addresses are
        ' spooled after it, before the message text.
        Call SpoolDataBufferChannelFrequencyInBCD(Ch5FrequencyLocation, Len(Ch5Frequency.Text), Ch5Frequency.Text)

        '1
        Call SpoolDataBufferToneInValue(Ch1Address1Tone1MaskedTextBoxLocation, Ch1Address1Tone1MaskedTextBox.Text, Ch1Address1Tone2MaskedTextBox.Text, Ch1Address1Yes.Checked, Ch1Address1OffDuty.Checked, Ch1Address1Priority.Checked, Ch1Address1Cadence.SelectedIndex)
        '2
        Call SpoolDataBufferToneInValue(Ch1Address2Tone1MaskedTextBoxLocation, Ch1Address2Tone1MaskedTextBox.Text, Ch1Address2Tone2MaskedTextBox.Text, Ch1Address2Yes.Checked, Ch1Address2OffDuty.Checked, Ch1Address2Priority.Checked, Ch1Address2Cadence.SelectedIndex)
        '3
        Call SpoolDataBufferToneInValue(Ch1Address3Tone1MaskedTextBoxLocation, Ch1Address3Tone1MaskedTextBox.Text, Ch1Address3Tone2MaskedTextBox.Text, Ch1Address3Yes.Checked, Ch1Address3OffDuty.Checked, Ch1Address3Priority.Checked, Ch1Address3Cadence.SelectedIndex)
        '4
        Call SpoolDataBufferToneInValue(Ch1Address4Tone1MaskedTextBoxLocation, Ch1Address4Tone1MaskedTextBox.Text, Ch1Address4Tone2MaskedTextBox.Text, Ch1Address4Yes.Checked, Ch1Address4OffDuty.Checked, Ch1Address4Priority.Checked, Ch1Address4Cadence.SelectedIndex)
        '5
        Call SpoolDataBufferToneInValue(Ch1Address5Tone1MaskedTextBoxLocation, Ch1Address5Tone1MaskedTextBox.Text, Ch1Address5Tone2MaskedTextBox.Text, Ch1Address5Yes.Checked, Ch1Address5OffDuty.Checked, Ch1Address5Priority.Checked, Ch1Address5Cadence.SelectedIndex)
        '6
        Call SpoolDataBufferToneInValue(Ch1Address6Tone1MaskedTextBoxLocation, Ch1Address6Tone1MaskedTextBox.Text, Ch1Address6Tone2MaskedTextBox.Text, Ch1Address6Yes.Checked, Ch1Address6OffDuty.Checked, Ch1Address6Priority.Checked, Ch1Address6Cadence.SelectedIndex)
        '7
        Call SpoolDataBufferToneInValue(Ch1Address7Tone1MaskedTextBoxLocation, Ch1Address7Tone1MaskedTextBox.Text, Ch1Address7Tone2MaskedTextBox.Text, Ch1Address7Yes.Checked, Ch1Address7OffDuty.Checked, Ch1Address7Priority.Checked, Ch1Address7Cadence.SelectedIndex)
        '8
        Call SpoolDataBufferToneInValue(Ch1Address8Tone1MaskedTextBoxLocation, Ch1Address8Tone1MaskedTextBox.Text, Ch1Address8Tone2MaskedTextBox.Text, Ch1Address8Yes.Checked, Ch1Address8OffDuty.Checked, Ch1Address8Priority.Checked, Ch1Address8Cadence.SelectedIndex)

        '9
        Call SpoolDataBufferToneInValue(Ch1Address9Tone1MaskedTextBoxLocation, Ch1Address9Tone1MaskedTextBox.Text, Ch1Address9Tone2MaskedTextBox.Text, Ch1Address9Yes.Checked, Ch1Address9OffDuty.Checked, Ch1Address9Priority.Checked, Ch1Address9Cadence.SelectedIndex)
        '10
        Call SpoolDataBufferToneInValue(Ch1Address10Tone1MaskedTextBoxLocation, Ch1Address10Tone1MaskedTextBox.Text, Ch1Address10Tone2MaskedTextBox.Text, Ch1Address10Yes.Checked, Ch1Address10OffDuty.Checked, Ch1Address10Priority.Checked, Ch1Address10Cadence.SelectedIndex)
        '11
        Call SpoolDataBufferToneInValue(Ch1Address11Tone1MaskedTextBoxLocation, Ch1Address11Tone1MaskedTextBox.Text, "6553.5", Ch1Address11Yes.Checked, Ch1Address11OffDuty.Checked, Ch1Address11Priority.Checked, Ch1Address11Cadence.SelectedIndex)
        '12
        Call SpoolDataBufferToneInValue(Ch1Address12Tone1MaskedTextBoxLocation, Ch1Address12Tone1MaskedTextBox.Text, "6553.5", Ch1Address12Yes.Checked, Ch1Address12OffDuty.Checked, Ch1Address12Priority.Checked, Ch1Address12Cadence.SelectedIndex)
        '13
        Call SpoolDataBufferToneInValue(Ch1Address13Tone1MaskedTextBoxLocation, Ch1Address13Tone1MaskedTextBox.Text, "6553.5", Ch1Address13Yes.Checked, Ch1Address13OffDuty.Checked, Ch1Address13Priority.Checked, Ch1Address13Cadence.SelectedIndex)
        '14
        Call SpoolDataBufferToneInValue(Ch1Address14Tone1MaskedTextBoxLocation, Ch1Address14Tone1MaskedTextBox.Text, "6553.5", Ch1Address14Yes.Checked, Ch1Address14OffDuty.Checked, Ch1Address14Priority.Checked, Ch1Address14Cadence.SelectedIndex)
        '15
        Call SpoolDataBufferToneInValue(Ch1Address15Tone1MaskedTextBoxLocation, Ch1Address15Tone1MaskedTextBox.Text, "6553.5", Ch1Address15Yes.Checked, Ch1Address15OffDuty.Checked, Ch1Address15Priority.Checked, Ch1Address15Cadence.SelectedIndex)
        '1
        Call SpoolDataBufferToneInValue(Ch2Address1Tone1MaskedTextBoxLocation, Ch2Address1Tone1MaskedTextBox.Text, Ch2Address1Tone2MaskedTextBox.Text, Ch2Address1Yes.Checked, Ch2Address1OffDuty.Checked, Ch2Address1Priority.Checked, Ch2Address1Cadence.SelectedIndex)
        '2
        Call SpoolDataBufferToneInValue(Ch2Address2Tone1MaskedTextBoxLocation, Ch2Address2Tone1MaskedTextBox.Text, Ch2Address2Tone2MaskedTextBox.Text, Ch2Address2Yes.Checked, Ch2Address2OffDuty.Checked, Ch2Address2Priority.Checked, Ch2Address2Cadence.SelectedIndex)
        '3
        Call SpoolDataBufferToneInValue(Ch2Address3Tone1MaskedTextBoxLocation, Ch2Address3Tone1MaskedTextBox.Text, Ch2Address3Tone2MaskedTextBox.Text, Ch2Address3Yes.Checked, Ch2Address3OffDuty.Checked, Ch2Address3Priority.Checked, Ch2Address3Cadence.SelectedIndex)
        '4
        Call SpoolDataBufferToneInValue(Ch2Address4Tone1MaskedTextBoxLocation, Ch2Address4Tone1MaskedTextBox.Text, Ch2Address4Tone2MaskedTextBox.Text, Ch2Address4Yes.Checked, Ch2Address4OffDuty.Checked, Ch2Address4Priority.Checked, Ch2Address4Cadence.SelectedIndex)
        '5
        Call SpoolDataBufferToneInValue(Ch2Address5Tone1MaskedTextBoxLocation, Ch2Address5Tone1MaskedTextBox.Text, Ch2Address5Tone2MaskedTextBox.Text, Ch2Address5Yes.Checked, Ch2Address5OffDuty.Checked, Ch2Address5Priority.Checked, Ch2Address5Cadence.SelectedIndex)
        '6
        Call SpoolDataBufferToneInValue(Ch2Address6Tone1MaskedTextBoxLocation, Ch2Address6Tone1MaskedTextBox.Text, Ch2Address6Tone2MaskedTextBox.Text, Ch2Address6Yes.Checked, Ch2Address6OffDuty.Checked, Ch2Address6Priority.Checked, Ch2Address6Cadence.SelectedIndex)
        '7
        Call SpoolDataBufferToneInValue(Ch2Address7Tone1MaskedTextBoxLocation, Ch2Address7Tone1MaskedTextBox.Text, Ch2Address7Tone2MaskedTextBox.Text, Ch2Address7Yes.Checked, Ch2Address7OffDuty.Checked, Ch2Address7Priority.Checked, Ch2Address7Cadence.SelectedIndex)
        '8
        Call SpoolDataBufferToneInValue(Ch2Address8Tone1MaskedTextBoxLocation, Ch2Address8Tone1MaskedTextBox.Text, Ch2Address8Tone2MaskedTextBox.Text, Ch2Address8Yes.Checked, Ch2Address8OffDuty.Checked, Ch2Address8Priority.Checked, Ch2Address8Cadence.SelectedIndex)


        '9
        Call SpoolDataBufferToneInValue(Ch2Address9Tone1MaskedTextBoxLocation, Ch2Address9Tone1MaskedTextBox.Text, Ch2Address9Tone2MaskedTextBox.Text, Ch2Address9Yes.Checked, Ch2Address9OffDuty.Checked, Ch2Address9Priority.Checked, Ch2Address9Cadence.SelectedIndex)

        '10
        Call SpoolDataBufferToneInValue(Ch2Address10Tone1MaskedTextBoxLocation, Ch2Address10Tone1MaskedTextBox.Text, Ch2Address10Tone2MaskedTextBox.Text, Ch2Address10Yes.Checked, Ch2Address10OffDuty.Checked, Ch2Address10Priority.Checked, Ch2Address10Cadence.SelectedIndex)
        '11
        Call SpoolDataBufferToneInValue(Ch2Address11Tone1MaskedTextBoxLocation, Ch2Address11Tone1MaskedTextBox.Text, "6553.5", Ch2Address11Yes.Checked, Ch2Address11OffDuty.Checked, Ch2Address11Priority.Checked, Ch2Address11Cadence.SelectedIndex)
        '12
        Call SpoolDataBufferToneInValue(Ch2Address12Tone1MaskedTextBoxLocation, Ch2Address12Tone1MaskedTextBox.Text, "6553.5", Ch2Address12Yes.Checked, Ch2Address12OffDuty.Checked, Ch2Address12Priority.Checked, Ch2Address12Cadence.SelectedIndex)
        '13
        Call SpoolDataBufferToneInValue(Ch2Address13Tone1MaskedTextBoxLocation, Ch2Address13Tone1MaskedTextBox.Text, "6553.5", Ch2Address13Yes.Checked, Ch2Address13OffDuty.Checked, Ch2Address13Priority.Checked, Ch2Address13Cadence.SelectedIndex)
        '14
        Call SpoolDataBufferToneInValue(Ch2Address14Tone1MaskedTextBoxLocation, Ch2Address14Tone1MaskedTextBox.Text, "6553.5", Ch2Address14Yes.Checked, Ch2Address14OffDuty.Checked, Ch2Address14Priority.Checked, Ch2Address14Cadence.SelectedIndex)
        '15
        Call SpoolDataBufferToneInValue(Ch2Address15Tone1MaskedTextBoxLocation, Ch2Address15Tone1MaskedTextBox.Text, "6553.5", Ch2Address15Yes.Checked, Ch2Address15OffDuty.Checked, Ch2Address15Priority.Checked, Ch2Address15Cadence.SelectedIndex)
        '1
        Call SpoolDataBufferToneInValue(Ch3Address1Tone1MaskedTextBoxLocation, Ch3Address1Tone1MaskedTextBox.Text, Ch3Address1Tone2MaskedTextBox.Text, Ch3Address1Yes.Checked, Ch3Address1OffDuty.Checked, Ch3Address1Priority.Checked, Ch3Address1Cadence.SelectedIndex)
        '2
        Call SpoolDataBufferToneInValue(Ch3Address2Tone1MaskedTextBoxLocation, Ch3Address2Tone1MaskedTextBox.Text, Ch3Address2Tone2MaskedTextBox.Text, Ch3Address2Yes.Checked, Ch3Address2OffDuty.Checked, Ch3Address2Priority.Checked, Ch3Address2Cadence.SelectedIndex)
        '3
        Call SpoolDataBufferToneInValue(Ch3Address3Tone1MaskedTextBoxLocation, Ch3Address3Tone1MaskedTextBox.Text, Ch3Address3Tone2MaskedTextBox.Text, Ch3Address3Yes.Checked, Ch3Address3OffDuty.Checked, Ch3Address3Priority.Checked, Ch3Address3Cadence.SelectedIndex)
        '4
        Call SpoolDataBufferToneInValue(Ch3Address4Tone1MaskedTextBoxLocation, Ch3Address4Tone1MaskedTextBox.Text, Ch3Address4Tone2MaskedTextBox.Text, Ch3Address4Yes.Checked, Ch3Address4OffDuty.Checked, Ch3Address4Priority.Checked, Ch3Address4Cadence.SelectedIndex)
        '5
        Call SpoolDataBufferToneInValue(Ch3Address5Tone1MaskedTextBoxLocation, Ch3Address5Tone1MaskedTextBox.Text, Ch3Address5Tone2MaskedTextBox.Text, Ch3Address5Yes.Checked, Ch3Address5OffDuty.Checked, Ch3Address5Priority.Checked, Ch3Address5Cadence.SelectedIndex)
        '6
        Call SpoolDataBufferToneInValue(Ch3Address6Tone1MaskedTextBoxLocation, Ch3Address6Tone1MaskedTextBox.Text, Ch3Address6Tone2MaskedTextBox.Text, Ch3Address6Yes.Checked, Ch3Address6OffDuty.Checked, Ch3Address6Priority.Checked, Ch3Address6Cadence.SelectedIndex)
        '7
        Call SpoolDataBufferToneInValue(Ch3Address7Tone1MaskedTextBoxLocation, Ch3Address7Tone1MaskedTextBox.Text, Ch3Address7Tone2MaskedTextBox.Text, Ch3Address7Yes.Checked, Ch3Address7OffDuty.Checked, Ch3Address7Priority.Checked, Ch3Address7Cadence.SelectedIndex)
        '8
        Call SpoolDataBufferToneInValue(Ch3Address8Tone1MaskedTextBoxLocation, Ch3Address8Tone1MaskedTextBox.Text, Ch3Address8Tone2MaskedTextBox.Text, Ch3Address8Yes.Checked, Ch3Address8OffDuty.Checked, Ch3Address8Priority.Checked, Ch3Address8Cadence.SelectedIndex)

        '9
        Call SpoolDataBufferToneInValue(Ch3Address9Tone1MaskedTextBoxLocation, Ch3Address9Tone1MaskedTextBox.Text, Ch3Address9Tone2MaskedTextBox.Text, Ch3Address9Yes.Checked, Ch3Address9OffDuty.Checked, Ch3Address9Priority.Checked, Ch3Address9Cadence.SelectedIndex)
        '10
        Call SpoolDataBufferToneInValue(Ch3Address10Tone1MaskedTextBoxLocation, Ch3Address10Tone1MaskedTextBox.Text, Ch3Address10Tone2MaskedTextBox.Text, Ch3Address10Yes.Checked, Ch3Address10OffDuty.Checked, Ch3Address10Priority.Checked, Ch3Address10Cadence.SelectedIndex)
        '11
        Call SpoolDataBufferToneInValue(Ch3Address11Tone1MaskedTextBoxLocation, Ch3Address11Tone1MaskedTextBox.Text, "6553.5", Ch3Address11Yes.Checked, Ch3Address11OffDuty.Checked, Ch3Address11Priority.Checked, Ch3Address11Cadence.SelectedIndex)
        '12
        Call SpoolDataBufferToneInValue(Ch3Address12Tone1MaskedTextBoxLocation, Ch3Address12Tone1MaskedTextBox.Text, "6553.5", Ch3Address12Yes.Checked, Ch3Address12OffDuty.Checked, Ch3Address12Priority.Checked, Ch3Address12Cadence.SelectedIndex)
        '13
        Call SpoolDataBufferToneInValue(Ch3Address13Tone1MaskedTextBoxLocation, Ch3Address13Tone1MaskedTextBox.Text, "6553.5", Ch3Address13Yes.Checked, Ch3Address13OffDuty.Checked, Ch3Address13Priority.Checked, Ch3Address13Cadence.SelectedIndex)
        '14
        Call SpoolDataBufferToneInValue(Ch3Address14Tone1MaskedTextBoxLocation, Ch3Address14Tone1MaskedTextBox.Text, "6553.5", Ch3Address14Yes.Checked, Ch3Address14OffDuty.Checked, Ch3Address14Priority.Checked, Ch3Address14Cadence.SelectedIndex)
        '15
        Call SpoolDataBufferToneInValue(Ch3Address15Tone1MaskedTextBoxLocation, Ch3Address15Tone1MaskedTextBox.Text, "6553.5", Ch3Address15Yes.Checked, Ch3Address15OffDuty.Checked, Ch3Address15Priority.Checked, Ch3Address15Cadence.SelectedIndex)
        '1
        Call SpoolDataBufferToneInValue(Ch4Address1Tone1MaskedTextBoxLocation, Ch4Address1Tone1MaskedTextBox.Text, Ch4Address1Tone2MaskedTextBox.Text, Ch4Address1Yes.Checked, Ch4Address1OffDuty.Checked, Ch4Address1Priority.Checked, Ch4Address1Cadence.SelectedIndex)
        '2
        Call SpoolDataBufferToneInValue(Ch4Address2Tone1MaskedTextBoxLocation, Ch4Address2Tone1MaskedTextBox.Text, Ch4Address2Tone2MaskedTextBox.Text, Ch4Address2Yes.Checked, Ch4Address2OffDuty.Checked, Ch4Address2Priority.Checked, Ch4Address2Cadence.SelectedIndex)
        '3
        Call SpoolDataBufferToneInValue(Ch4Address3Tone1MaskedTextBoxLocation, Ch4Address3Tone1MaskedTextBox.Text, Ch4Address3Tone2MaskedTextBox.Text, Ch4Address3Yes.Checked, Ch4Address3OffDuty.Checked, Ch4Address3Priority.Checked, Ch4Address3Cadence.SelectedIndex)
        '4
        Call SpoolDataBufferToneInValue(Ch4Address4Tone1MaskedTextBoxLocation, Ch4Address4Tone1MaskedTextBox.Text, Ch4Address4Tone2MaskedTextBox.Text, Ch4Address4Yes.Checked, Ch4Address4OffDuty.Checked, Ch4Address4Priority.Checked, Ch4Address4Cadence.SelectedIndex)
        '5
        Call SpoolDataBufferToneInValue(Ch4Address5Tone1MaskedTextBoxLocation, Ch4Address5Tone1MaskedTextBox.Text, Ch4Address5Tone2MaskedTextBox.Text, Ch4Address5Yes.Checked, Ch4Address5OffDuty.Checked, Ch4Address5Priority.Checked, Ch4Address5Cadence.SelectedIndex)
        '6
        Call SpoolDataBufferToneInValue(Ch4Address6Tone1MaskedTextBoxLocation, Ch4Address6Tone1MaskedTextBox.Text, Ch4Address6Tone2MaskedTextBox.Text, Ch4Address6Yes.Checked, Ch4Address6OffDuty.Checked, Ch4Address6Priority.Checked, Ch4Address6Cadence.SelectedIndex)
        '7
        Call SpoolDataBufferToneInValue(Ch4Address7Tone1MaskedTextBoxLocation, Ch4Address7Tone1MaskedTextBox.Text, Ch4Address7Tone2MaskedTextBox.Text, Ch4Address7Yes.Checked, Ch4Address7OffDuty.Checked, Ch4Address7Priority.Checked, Ch4Address7Cadence.SelectedIndex)
        '8
        Call SpoolDataBufferToneInValue(Ch4Address8Tone1MaskedTextBoxLocation, Ch4Address8Tone1MaskedTextBox.Text, Ch4Address8Tone2MaskedTextBox.Text, Ch4Address8Yes.Checked, Ch4Address8OffDuty.Checked, Ch4Address8Priority.Checked, Ch4Address8Cadence.SelectedIndex)


        '9
        Call SpoolDataBufferToneInValue(Ch4Address9Tone1MaskedTextBoxLocation, Ch4Address9Tone1MaskedTextBox.Text, Ch4Address9Tone2MaskedTextBox.Text, Ch4Address9Yes.Checked, Ch4Address9OffDuty.Checked, Ch4Address9Priority.Checked, Ch4Address9Cadence.SelectedIndex)
        '10
        Call SpoolDataBufferToneInValue(Ch4Address10Tone1MaskedTextBoxLocation, Ch4Address10Tone1MaskedTextBox.Text, Ch4Address10Tone2MaskedTextBox.Text, Ch4Address10Yes.Checked, Ch4Address10OffDuty.Checked, Ch4Address10Priority.Checked, Ch4Address10Cadence.SelectedIndex)
        '11
        Call SpoolDataBufferToneInValue(Ch4Address11Tone1MaskedTextBoxLocation, Ch4Address11Tone1MaskedTextBox.Text, "6553.5", Ch4Address11Yes.Checked, Ch4Address11OffDuty.Checked, Ch4Address11Priority.Checked, Ch4Address11Cadence.SelectedIndex)
        '12
        Call SpoolDataBufferToneInValue(Ch4Address12Tone1MaskedTextBoxLocation, Ch4Address12Tone1MaskedTextBox.Text, "6553.5", Ch4Address12Yes.Checked, Ch4Address12OffDuty.Checked, Ch4Address12Priority.Checked, Ch4Address12Cadence.SelectedIndex)
        '13
        Call SpoolDataBufferToneInValue(Ch4Address13Tone1MaskedTextBoxLocation, Ch4Address13Tone1MaskedTextBox.Text, "6553.5", Ch4Address13Yes.Checked, Ch4Address13OffDuty.Checked, Ch4Address13Priority.Checked, Ch4Address13Cadence.SelectedIndex)
        '14
        Call SpoolDataBufferToneInValue(Ch4Address14Tone1MaskedTextBoxLocation, Ch4Address14Tone1MaskedTextBox.Text, "6553.5", Ch4Address14Yes.Checked, Ch4Address14OffDuty.Checked, Ch4Address14Priority.Checked, Ch4Address14Cadence.SelectedIndex)
        '15
        Call SpoolDataBufferToneInValue(Ch4Address15Tone1MaskedTextBoxLocation, Ch4Address15Tone1MaskedTextBox.Text, "6553.5", Ch4Address15Yes.Checked, Ch4Address15OffDuty.Checked, Ch4Address15Priority.Checked, Ch4Address15Cadence.SelectedIndex)
        '1
        Call SpoolDataBufferToneInValue(Ch5Address1Tone1MaskedTextBoxLocation, Ch5Address1Tone1MaskedTextBox.Text, Ch5Address1Tone2MaskedTextBox.Text, Ch5Address1Yes.Checked, Ch5Address1OffDuty.Checked, Ch5Address1Priority.Checked, Ch5Address1Cadence.SelectedIndex)
        '2
        Call SpoolDataBufferToneInValue(Ch5Address2Tone1MaskedTextBoxLocation, Ch5Address2Tone1MaskedTextBox.Text, Ch5Address2Tone2MaskedTextBox.Text, Ch5Address2Yes.Checked, Ch5Address2OffDuty.Checked, Ch5Address2Priority.Checked, Ch5Address2Cadence.SelectedIndex)
        '3
        Call SpoolDataBufferToneInValue(Ch5Address3Tone1MaskedTextBoxLocation, Ch5Address3Tone1MaskedTextBox.Text, Ch5Address3Tone2MaskedTextBox.Text, Ch5Address3Yes.Checked, Ch5Address3OffDuty.Checked, Ch5Address3Priority.Checked, Ch5Address3Cadence.SelectedIndex)
        '4
        Call SpoolDataBufferToneInValue(Ch5Address4Tone1MaskedTextBoxLocation, Ch5Address4Tone1MaskedTextBox.Text, Ch5Address4Tone2MaskedTextBox.Text, Ch5Address4Yes.Checked, Ch5Address4OffDuty.Checked, Ch5Address4Priority.Checked, Ch5Address4Cadence.SelectedIndex)
        '5
        Call SpoolDataBufferToneInValue(Ch5Address5Tone1MaskedTextBoxLocation, Ch5Address5Tone1MaskedTextBox.Text, Ch5Address5Tone2MaskedTextBox.Text, Ch5Address5Yes.Checked, Ch5Address5OffDuty.Checked, Ch5Address5Priority.Checked, Ch5Address5Cadence.SelectedIndex)
        '6
        Call SpoolDataBufferToneInValue(Ch5Address6Tone1MaskedTextBoxLocation, Ch5Address6Tone1MaskedTextBox.Text, Ch5Address6Tone2MaskedTextBox.Text, Ch5Address6Yes.Checked, Ch5Address6OffDuty.Checked, Ch5Address6Priority.Checked, Ch5Address6Cadence.SelectedIndex)
        '7
        Call SpoolDataBufferToneInValue(Ch5Address7Tone1MaskedTextBoxLocation, Ch5Address7Tone1MaskedTextBox.Text, Ch5Address7Tone2MaskedTextBox.Text, Ch5Address7Yes.Checked, Ch5Address7OffDuty.Checked, Ch5Address7Priority.Checked, Ch5Address7Cadence.SelectedIndex)
        '8
        Call SpoolDataBufferToneInValue(Ch5Address8Tone1MaskedTextBoxLocation, Ch5Address8Tone1MaskedTextBox.Text, Ch5Address8Tone2MaskedTextBox.Text, Ch5Address8Yes.Checked, Ch5Address8OffDuty.Checked, Ch5Address8Priority.Checked, Ch5Address8Cadence.SelectedIndex)


        '9
        Call SpoolDataBufferToneInValue(Ch5Address9Tone1MaskedTextBoxLocation, Ch5Address9Tone1MaskedTextBox.Text, Ch5Address9Tone2MaskedTextBox.Text, Ch5Address9Yes.Checked, Ch5Address9OffDuty.Checked, Ch5Address9Priority.Checked, Ch5Address9Cadence.SelectedIndex)
        '10
        Call SpoolDataBufferToneInValue(Ch5Address10Tone1MaskedTextBoxLocation, Ch5Address10Tone1MaskedTextBox.Text, Ch5Address10Tone2MaskedTextBox.Text, Ch5Address10Yes.Checked, Ch5Address10OffDuty.Checked, Ch5Address10Priority.Checked, Ch5Address10Cadence.SelectedIndex)
        '11
        Call SpoolDataBufferToneInValue(Ch5Address11Tone1MaskedTextBoxLocation, Ch5Address11Tone1MaskedTextBox.Text, "6553.5", Ch5Address11Yes.Checked, Ch5Address11OffDuty.Checked, Ch5Address11Priority.Checked, Ch5Address11Cadence.SelectedIndex)
        '12
        Call SpoolDataBufferToneInValue(Ch5Address12Tone1MaskedTextBoxLocation, Ch5Address12Tone1MaskedTextBox.Text, "6553.5", Ch5Address12Yes.Checked, Ch5Address12OffDuty.Checked, Ch5Address12Priority.Checked, Ch5Address12Cadence.SelectedIndex)
        '13
        Call SpoolDataBufferToneInValue(Ch5Address13Tone1MaskedTextBoxLocation, Ch5Address13Tone1MaskedTextBox.Text, "6553.5", Ch5Address13Yes.Checked, Ch5Address13OffDuty.Checked, Ch5Address13Priority.Checked, Ch5Address13Cadence.SelectedIndex)
        '14
        Call SpoolDataBufferToneInValue(Ch5Address14Tone1MaskedTextBoxLocation, Ch5Address14Tone1MaskedTextBox.Text, "6553.5", Ch5Address14Yes.Checked, Ch5Address14OffDuty.Checked, Ch5Address14Priority.Checked, Ch5Address14Cadence.SelectedIndex)
        '15
        Call SpoolDataBufferToneInValue(Ch5Address15Tone1MaskedTextBoxLocation, Ch5Address15Tone1MaskedTextBox.Text, "6553.5", Ch5Address15Yes.Checked, Ch5Address15OffDuty.Checked, Ch5Address15Priority.Checked, Ch5Address15Cadence.SelectedIndex)

        'spool the TextMessage 


        For BufferCount = 0 To 239
            ' The 240 bytes from the address-1 message location are spaced out before the 15
            ' messages are written. Each message field is then padded with spaces only if its
            ' location lies inside this run.
            DataBuffer(Ch1Address1TextBoxLocation + BufferCount) = Asc(" ")
        Next BufferCount
        ' Each address text is written at its own location with its typed length, on top of the
        ' spaces.
        Call SpoolDataBufferInHex(Ch1Address1TextBoxLocation, Len(Ch1Address1TextBox.Text), Ch1Address1TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address2TextBoxLocation, Len(Ch1Address2TextBox.Text), Ch1Address2TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address3TextBoxLocation, Len(Ch1Address3TextBox.Text), Ch1Address3TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address4TextBoxLocation, Len(Ch1Address4TextBox.Text), Ch1Address4TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address5TextBoxLocation, Len(Ch1Address5TextBox.Text), Ch1Address5TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address6TextBoxLocation, Len(Ch1Address6TextBox.Text), Ch1Address6TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address7TextBoxLocation, Len(Ch1Address7TextBox.Text), Ch1Address7TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address8TextBoxLocation, Len(Ch1Address8TextBox.Text), Ch1Address8TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address9TextBoxLocation, Len(Ch1Address9TextBox.Text), Ch1Address9TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address10TextBoxLocation, Len(Ch1Address10TextBox.Text), Ch1Address10TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address11TextBoxLocation, Len(Ch1Address11TextBox.Text), Ch1Address11TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address12TextBoxLocation, Len(Ch1Address12TextBox.Text), Ch1Address12TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address13TextBoxLocation, Len(Ch1Address13TextBox.Text), Ch1Address13TextBox.Text)
        Call SpoolDataBufferInHex(Ch1Address14TextBoxLocation, Len(Ch1Address14TextBox.Text), Ch1Address14TextBox.Text)
        ' Address 15 is the last message of channel 1.
        Call SpoolDataBufferInHex(Ch1Address15TextBoxLocation, Len(Ch1Address15TextBox.Text), Ch1Address15TextBox.Text)


        ' Channel 2's message area gets the same 240-byte space fill before its 15 texts are
        ' written.
        For BufferCount = 0 To 239
            DataBuffer(Ch2Address1TextBoxLocation + BufferCount) = Asc(" ")
        Next BufferCount
        Call SpoolDataBufferInHex(Ch2Address1TextBoxLocation, Len(Ch2Address1TextBox.Text), Ch2Address1TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address2TextBoxLocation, Len(Ch2Address2TextBox.Text), Ch2Address2TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address3TextBoxLocation, Len(Ch2Address3TextBox.Text), Ch2Address3TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address4TextBoxLocation, Len(Ch2Address4TextBox.Text), Ch2Address4TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address5TextBoxLocation, Len(Ch2Address5TextBox.Text), Ch2Address5TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address6TextBoxLocation, Len(Ch2Address6TextBox.Text), Ch2Address6TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address7TextBoxLocation, Len(Ch2Address7TextBox.Text), Ch2Address7TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address8TextBoxLocation, Len(Ch2Address8TextBox.Text), Ch2Address8TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address9TextBoxLocation, Len(Ch2Address9TextBox.Text), Ch2Address9TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address10TextBoxLocation, Len(Ch2Address10TextBox.Text), Ch2Address10TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address11TextBoxLocation, Len(Ch2Address11TextBox.Text), Ch2Address11TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address12TextBoxLocation, Len(Ch2Address12TextBox.Text), Ch2Address12TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address13TextBoxLocation, Len(Ch2Address13TextBox.Text), Ch2Address13TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address14TextBoxLocation, Len(Ch2Address14TextBox.Text), Ch2Address14TextBox.Text)
        Call SpoolDataBufferInHex(Ch2Address15TextBoxLocation, Len(Ch2Address15TextBox.Text), Ch2Address15TextBox.Text)

        ' Channel 3 repeats the space fill and the 15 text writes.
        For BufferCount = 0 To 239
            DataBuffer(Ch3Address1TextBoxLocation + BufferCount) = Asc(" ")
        Next BufferCount
        Call SpoolDataBufferInHex(Ch3Address1TextBoxLocation, Len(Ch3Address1TextBox.Text), Ch3Address1TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address2TextBoxLocation, Len(Ch3Address2TextBox.Text), Ch3Address2TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address3TextBoxLocation, Len(Ch3Address3TextBox.Text), Ch3Address3TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address4TextBoxLocation, Len(Ch3Address4TextBox.Text), Ch3Address4TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address5TextBoxLocation, Len(Ch3Address5TextBox.Text), Ch3Address5TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address6TextBoxLocation, Len(Ch3Address6TextBox.Text), Ch3Address6TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address7TextBoxLocation, Len(Ch3Address7TextBox.Text), Ch3Address7TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address8TextBoxLocation, Len(Ch3Address8TextBox.Text), Ch3Address8TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address9TextBoxLocation, Len(Ch3Address9TextBox.Text), Ch3Address9TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address10TextBoxLocation, Len(Ch3Address10TextBox.Text), Ch3Address10TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address11TextBoxLocation, Len(Ch3Address11TextBox.Text), Ch3Address11TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address12TextBoxLocation, Len(Ch3Address12TextBox.Text), Ch3Address12TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address13TextBoxLocation, Len(Ch3Address13TextBox.Text), Ch3Address13TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address14TextBoxLocation, Len(Ch3Address14TextBox.Text), Ch3Address14TextBox.Text)
        Call SpoolDataBufferInHex(Ch3Address15TextBoxLocation, Len(Ch3Address15TextBox.Text), Ch3Address15TextBox.Text)

        ' Channel 4 repeats the same pattern.
        For BufferCount = 0 To 239
            DataBuffer(Ch4Address1TextBoxLocation + BufferCount) = Asc(" ")
        Next BufferCount
        Call SpoolDataBufferInHex(Ch4Address1TextBoxLocation, Len(Ch4Address1TextBox.Text), Ch4Address1TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address2TextBoxLocation, Len(Ch4Address2TextBox.Text), Ch4Address2TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address3TextBoxLocation, Len(Ch4Address3TextBox.Text), Ch4Address3TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address4TextBoxLocation, Len(Ch4Address4TextBox.Text), Ch4Address4TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address5TextBoxLocation, Len(Ch4Address5TextBox.Text), Ch4Address5TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address6TextBoxLocation, Len(Ch4Address6TextBox.Text), Ch4Address6TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address7TextBoxLocation, Len(Ch4Address7TextBox.Text), Ch4Address7TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address8TextBoxLocation, Len(Ch4Address8TextBox.Text), Ch4Address8TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address9TextBoxLocation, Len(Ch4Address9TextBox.Text), Ch4Address9TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address10TextBoxLocation, Len(Ch4Address10TextBox.Text), Ch4Address10TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address11TextBoxLocation, Len(Ch4Address11TextBox.Text), Ch4Address11TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address12TextBoxLocation, Len(Ch4Address12TextBox.Text), Ch4Address12TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address13TextBoxLocation, Len(Ch4Address13TextBox.Text), Ch4Address13TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address14TextBoxLocation, Len(Ch4Address14TextBox.Text), Ch4Address14TextBox.Text)
        Call SpoolDataBufferInHex(Ch4Address15TextBoxLocation, Len(Ch4Address15TextBox.Text), Ch4Address15TextBox.Text)

        ' Channel 5's messages are the last writes of the method. Anything not written by this
        ' point keeps the value set earlier in the call or before it.
        For BufferCount = 0 To 239
            DataBuffer(Ch5Address1TextBoxLocation + BufferCount) = Asc(" ")
        Next BufferCount
        Call SpoolDataBufferInHex(Ch5Address1TextBoxLocation, Len(Ch5Address1TextBox.Text), Ch5Address1TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address2TextBoxLocation, Len(Ch5Address2TextBox.Text), Ch5Address2TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address3TextBoxLocation, Len(Ch5Address3TextBox.Text), Ch5Address3TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address4TextBoxLocation, Len(Ch5Address4TextBox.Text), Ch5Address4TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address5TextBoxLocation, Len(Ch5Address5TextBox.Text), Ch5Address5TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address6TextBoxLocation, Len(Ch5Address6TextBox.Text), Ch5Address6TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address7TextBoxLocation, Len(Ch5Address7TextBox.Text), Ch5Address7TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address8TextBoxLocation, Len(Ch5Address8TextBox.Text), Ch5Address8TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address9TextBoxLocation, Len(Ch5Address9TextBox.Text), Ch5Address9TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address10TextBoxLocation, Len(Ch5Address10TextBox.Text), Ch5Address10TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address11TextBoxLocation, Len(Ch5Address11TextBox.Text), Ch5Address11TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address12TextBoxLocation, Len(Ch5Address12TextBox.Text), Ch5Address12TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address13TextBoxLocation, Len(Ch5Address13TextBox.Text), Ch5Address13TextBox.Text)
        Call SpoolDataBufferInHex(Ch5Address14TextBoxLocation, Len(Ch5Address14TextBox.Text), Ch5Address14TextBox.Text)
        ' After this write the buffer holds every field the form contributes.
        Call SpoolDataBufferInHex(Ch5Address15TextBoxLocation, Len(Ch5Address15TextBox.Text), Ch5Address15TextBox.Text)

    End Sub

End Class
