' Holds two tests that decide whether two tone frequencies, given as text, lie too close together,
' and a routine that switches the form's layout by hiding one group of controls and showing and
' repositioning others. Both tests convert their inputs to Single and compare the first tone
' against an open window around the second tone. The window's half-width is the form-level
' fraction ToneFrequencySeparation times the second tone. The tests differ only in how an exact
' match is judged: the first accepts identical frequencies and the second rejects them. The layout
' routine writes fixed coordinates rather than offsets, so repeating the call leaves the form as
' it was.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns False only when the first tone is inside the window around the second tone but not
    ''' equal to it, so a repeated tone is allowed while a near miss is refused. For example, with
    ''' ToneFrequencySeparation at 0.05 and a second tone of 1000, the window runs from 950 to 1050,
    ''' exclusive. A first tone of 1020 fails and 1000 passes. A first tone of 950 or 1050 also
    ''' passes, because the comparisons are strict.
    ''' </summary>
    Public Function ToneFrequencySeparationCheckOK(ByVal Tone1Frequency As String, ByVal Tone2Frequency As String) As Boolean

        ' A text of four spaces and a period passes at once, before any numeric conversion; Or
        ' evaluates both comparisons, which does no harm here since both are plain string tests.
        If Tone1Frequency = "    ." Or Tone2Frequency = "    ." Then Return True

        ' Implicit String to Single conversion follows the current culture and throws
        ' InvalidCastException on text that is not a number, so callers must pass numeric text or
        ' the sentinel above.
        Dim Tone1Frequency_Sngl As Single = Tone1Frequency
        Dim Tone2Frequency_Sngl As Single = Tone2Frequency

        ' A zero second tone passes; the window would be zero wide at that point, so no first tone
        ' could fall inside it anyway.
        If Tone2Frequency_Sngl = 0 Then Return True

        ' Bounds are scaled from the second tone only, so swapping the arguments can change the
        ' result near the edges. With 0.05, checking 1000 against 1052 gives a window of 999.4 to
        ' 1104.6 and fails. Checking 1052 against 1000 gives a window of 950 to 1050 and passes.
        If Tone1Frequency_Sngl > Tone2Frequency_Sngl * (1 - ToneFrequencySeparation) _
            AndAlso _
        Tone1Frequency_Sngl < Tone2Frequency_Sngl * (1 + ToneFrequencySeparation) Then
            ' Exact equality is exempted, so two inputs that convert to the same Single value are
            ' accepted even though they sit in the middle of the window.
            If Tone1Frequency_Sngl <> Tone2Frequency_Sngl Then Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Uses the same window test without the equality exemption, so identical frequencies are
    ''' refused as well. With 0.05 and a second tone of 1000, a first tone of 1000 returns False
    ''' here but True from ToneFrequencySeparationCheckOK.
    ''' </summary>
    Public Function ToneFrequencyNotEqualSeparationCheckOK(ByVal Tone1Frequency As String, ByVal Tone2Frequency As String) As Boolean

        ' The sentinel and zero-tone early exits match the other check, so both functions return
        ' True whenever either input is that sentinel or the second tone is zero.
        If Tone1Frequency = "    ." Or Tone2Frequency = "    ." Then Return True

        Dim Tone1Frequency_Sngl As Single = Tone1Frequency
        Dim Tone2Frequency_Sngl As Single = Tone2Frequency

        If Tone2Frequency_Sngl = 0 Then Return True

        If Tone1Frequency_Sngl > Tone2Frequency_Sngl * (1 - ToneFrequencySeparation) _
            AndAlso _
        Tone1Frequency_Sngl < Tone2Frequency_Sngl * (1 + ToneFrequencySeparation) Then
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Hides the switch-position grid and the model control, and shows the channel name and address
    ''' text boxes of both channels. It moves the off-duty, priority and cadence columns to fixed
    ''' coordinates. It also shows the LCD contrast, test-frequency and low-battery display
    ''' controls, hides the clock-selection controls, and relocates the low-battery alarm and
    ''' voltage threshold rows. Every property is set to an absolute value, so the result does not
    ''' depend on the form's earlier state.
    ''' </summary>
    Private Sub RemoveJ100Components()
        SwitchPositionLabel.Visible = False
        FunctionLabel.Visible = False
        SwitchAlertLabel.Visible = False
        OffdutyLabel.Visible = False
        PTLLabel.Visible = False

        ' Each of the four switch positions has a label plus function, alert, off-duty and PTL
        ' controls; all twenty are hidden together with the header box.
        SwitchPositionRichTextBox.Visible = False
        position1Label.Visible = False
        position1Function.Visible = False
        position1Alert.Visible = False
        position1Offduty.Visible = False
        position1PTL.Visible = False
        position2Label.Visible = False
        position2Function.Visible = False
        position2Alert.Visible = False
        position2Offduty.Visible = False
        position2PTL.Visible = False
        position3Label.Visible = False
        position3Function.Visible = False
        position3Alert.Visible = False
        position3Offduty.Visible = False
        position3PTL.Visible = False
        position4Label.Visible = False
        position4Function.Visible = False
        position4Alert.Visible = False
        position4Offduty.Visible = False
        position4PTL.Visible = False

        J100ModelID.Visible = False

        Ch1ChannelNameLabel.Visible = True

        Channel1Name.Visible = True

        Ch1TextLabel.Visible = True
        ' There are fifteen address text boxes, matching the fifteen off-duty, priority and
        ' cadence rows positioned below.
        Ch1Address1TextBox.Visible = True
        Ch1Address2TextBox.Visible = True
        Ch1Address3TextBox.Visible = True
        Ch1Address4TextBox.Visible = True
        Ch1Address5TextBox.Visible = True
        Ch1Address6TextBox.Visible = True
        Ch1Address7TextBox.Visible = True
        Ch1Address8TextBox.Visible = True
        Ch1Address9TextBox.Visible = True
        Ch1Address10TextBox.Visible = True
        Ch1Address11TextBox.Visible = True
        Ch1Address12TextBox.Visible = True
        Ch1Address13TextBox.Visible = True
        Ch1Address14TextBox.Visible = True
        Ch1Address15TextBox.Visible = True

        ' Column headers sit at y 85, with x 483, 542 and 601 heading the off-duty, priority and
        ' cadence columns at x 510, 560 and 604.
        Ch1OffdutyLabel.Location = New Point(483, 85)
        Ch1PriorityLabel.Location = New Point(542, 85)
        Ch1CadenceLabel.Location = New Point(601, 85)

        ' Rows step down 23 or 24 pixels from y 110 to y 442. Each cadence control sits 3 or 4
        ' pixels above its row's off-duty and priority controls.
        Ch1Address1OffDuty.Location = New Point(510, 110)
        Ch1Address1Priority.Location = New Point(560, 110)
        Ch1Address1Cadence.Location = New Point(604, 106)
        Ch1Address2OffDuty.Location = New Point(510, 134)
        Ch1Address2Priority.Location = New Point(560, 134)
        Ch1Address2Cadence.Location = New Point(604, 130)
        Ch1Address3OffDuty.Location = New Point(510, 157)
        Ch1Address3Priority.Location = New Point(560, 157)
        Ch1Address3Cadence.Location = New Point(604, 154)
        Ch1Address4OffDuty.Location = New Point(510, 181)
        Ch1Address4Priority.Location = New Point(560, 181)
        Ch1Address4Cadence.Location = New Point(604, 178)
        Ch1Address5OffDuty.Location = New Point(510, 205)
        Ch1Address5Priority.Location = New Point(560, 205)
        Ch1Address5Cadence.Location = New Point(604, 202)
        Ch1Address6OffDuty.Location = New Point(510, 229)
        Ch1Address6Priority.Location = New Point(560, 229)
        Ch1Address6Cadence.Location = New Point(604, 225)
        Ch1Address7OffDuty.Location = New Point(510, 253)
        Ch1Address7Priority.Location = New Point(560, 253)
        Ch1Address7Cadence.Location = New Point(604, 249)
        Ch1Address8OffDuty.Location = New Point(510, 276)
        Ch1Address8Priority.Location = New Point(560, 276)
        Ch1Address8Cadence.Location = New Point(604, 272)
        Ch1Address9OffDuty.Location = New Point(510, 299)
        Ch1Address9Priority.Location = New Point(560, 299)
        Ch1Address9Cadence.Location = New Point(604, 296)
        Ch1Address10OffDuty.Location = New Point(510, 323)
        Ch1Address10Priority.Location = New Point(560, 323)
        Ch1Address10Cadence.Location = New Point(604, 320)
        Ch1Address11OffDuty.Location = New Point(510, 347)
        Ch1Address11Priority.Location = New Point(560, 347)
        Ch1Address11Cadence.Location = New Point(604, 344)
        Ch1Address12OffDuty.Location = New Point(510, 371)
        Ch1Address12Priority.Location = New Point(560, 371)
        Ch1Address12Cadence.Location = New Point(604, 368)
        Ch1Address13OffDuty.Location = New Point(510, 395)
        Ch1Address13Priority.Location = New Point(560, 395)
        Ch1Address13Cadence.Location = New Point(604, 391)
        Ch1Address14OffDuty.Location = New Point(510, 419)
        Ch1Address14Priority.Location = New Point(560, 419)
        Ch1Address14Cadence.Location = New Point(604, 415)
        Ch1Address15OffDuty.Location = New Point(510, 442)
        Ch1Address15Priority.Location = New Point(560, 442)
        Ch1Address15Cadence.Location = New Point(604, 439)

        Ch2ChannelNameLabel.Visible = True
        Channel2Name.Visible = True
        Ch2TextLabel.Visible = True
        Ch2Address1TextBox.Visible = True
        Ch2Address2TextBox.Visible = True
        Ch2Address3TextBox.Visible = True
        Ch2Address4TextBox.Visible = True
        Ch2Address5TextBox.Visible = True
        Ch2Address6TextBox.Visible = True
        Ch2Address7TextBox.Visible = True
        Ch2Address8TextBox.Visible = True
        Ch2Address9TextBox.Visible = True
        Ch2Address10TextBox.Visible = True
        Ch2Address11TextBox.Visible = True
        Ch2Address12TextBox.Visible = True
        Ch2Address13TextBox.Visible = True
        Ch2Address14TextBox.Visible = True
        Ch2Address15TextBox.Visible = True


        ' Location is measured from each control's parent, so these identical values place Channel
        ' 2's controls at the same offsets within their parent as Channel 1's within theirs. A
        ' change to one channel's column positions needs the matching change in the other
        ' channel's block.
        Ch2OffdutyLabel.Location = New Point(483, 85)
        Ch2PriorityLabel.Location = New Point(542, 85)
        Ch2CadenceLabel.Location = New Point(601, 85)

        Ch2Address1OffDuty.Location = New Point(510, 110)
        Ch2Address1Priority.Location = New Point(560, 110)
        Ch2Address1Cadence.Location = New Point(604, 106)
        Ch2Address2OffDuty.Location = New Point(510, 134)
        Ch2Address2Priority.Location = New Point(560, 134)
        Ch2Address2Cadence.Location = New Point(604, 130)
        Ch2Address3OffDuty.Location = New Point(510, 157)
        Ch2Address3Priority.Location = New Point(560, 157)
        Ch2Address3Cadence.Location = New Point(604, 154)
        Ch2Address4OffDuty.Location = New Point(510, 181)
        Ch2Address4Priority.Location = New Point(560, 181)
        Ch2Address4Cadence.Location = New Point(604, 178)
        Ch2Address5OffDuty.Location = New Point(510, 205)
        Ch2Address5Priority.Location = New Point(560, 205)
        Ch2Address5Cadence.Location = New Point(604, 202)
        Ch2Address6OffDuty.Location = New Point(510, 229)
        Ch2Address6Priority.Location = New Point(560, 229)
        Ch2Address6Cadence.Location = New Point(604, 225)
        Ch2Address7OffDuty.Location = New Point(510, 253)
        Ch2Address7Priority.Location = New Point(560, 253)
        Ch2Address7Cadence.Location = New Point(604, 249)
        Ch2Address8OffDuty.Location = New Point(510, 276)
        Ch2Address8Priority.Location = New Point(560, 276)
        Ch2Address8Cadence.Location = New Point(604, 272)
        Ch2Address9OffDuty.Location = New Point(510, 299)
        Ch2Address9Priority.Location = New Point(560, 299)
        Ch2Address9Cadence.Location = New Point(604, 296)
        Ch2Address10OffDuty.Location = New Point(510, 323)
        Ch2Address10Priority.Location = New Point(560, 323)
        Ch2Address10Cadence.Location = New Point(604, 320)
        Ch2Address11OffDuty.Location = New Point(510, 347)
        Ch2Address11Priority.Location = New Point(560, 347)
        Ch2Address11Cadence.Location = New Point(604, 344)
        Ch2Address12OffDuty.Location = New Point(510, 371)
        Ch2Address12Priority.Location = New Point(560, 371)
        Ch2Address12Cadence.Location = New Point(604, 368)
        Ch2Address13OffDuty.Location = New Point(510, 395)
        Ch2Address13Priority.Location = New Point(560, 395)
        Ch2Address13Cadence.Location = New Point(604, 391)
        Ch2Address14OffDuty.Location = New Point(510, 419)
        Ch2Address14Priority.Location = New Point(560, 419)
        Ch2Address14Cadence.Location = New Point(604, 415)
        Ch2Address15OffDuty.Location = New Point(510, 442)
        Ch2Address15Priority.Location = New Point(560, 442)
        Ch2Address15Cadence.Location = New Point(604, 439)

        LcdContrastLabel.Visible = True
        LcdContrast.Visible = True
        LcdContrastValueLabel.Visible = True
        LcdContrastRichTextBox.Visible = True

        ' Clock selection is hidden while the test-frequency band controls below are shown.
        ClockselectionLabel.Visible = False
        ClockselectionRichTextBox.Visible = False
        Clockselection.Visible = False

        TestFrequencyLabel.Visible = True
        LowEndFrequencyBandLabel.Visible = True
        LowEndFrequencyBandMHzLabel.Visible = True
        LowEndFrequencyBand.Visible = True
        HighEndFrequencyBandLabel.Visible = True
        HighEndFrequencyBandMHzLabel.Visible = True
        HighEndFrequencyBand.Visible = True
        TestFrequencyRichTextBox.Visible = True

        EnableLOWBATTERYDisplayLabel.Visible = True
        EnableLowBatteryDisplay.Visible = True

        ' The alarm row starts at y 288, and the three voltage threshold rows follow at y 319, 351
        ' and 383, about 32 pixels apart. Each threshold row's label, voltage box and V label
        ' share x 93, 213 and 304, with the voltage box 2 or 3 pixels higher than its labels.
        EnableLOWBATTERYAlarmLabel.Location = New Point(59, 288)
        EnableLowBatteryAlarm.Location = New Point(391, 289)

        HighToMHighLabel.Location = New Point(93, 319)
        HighToMHighVoltage.Location = New Point(213, 317)
        HighToMHighVLabel.Location = New Point(304, 319)
        MHighToMLowLabel.Location = New Point(93, 351)
        MHighToMLowVoltage.Location = New Point(213, 349)
        MHighToMLowVLabel.Location = New Point(304, 351)
        MLowToLowLabel.Location = New Point(93, 383)
        MLowToLowVoltage.Location = New Point(213, 380)
        MLowToLowVLabel.Location = New Point(304, 383)

        ' 406 wide and 196 high.
        LowBatteryRichTextBox.Size = New Size(406, 196)
    End Sub
End Class
