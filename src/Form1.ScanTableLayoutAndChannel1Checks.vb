' Switches parts of the form between layout variants and validates the channel 1 frequency and the
' tones of its first address. The layout methods only toggle Visible and write fixed Location and
' Size values, so each Add/Remove pair must stay in step: every control one moves, the other moves
' back. ReconfigurateWithoutScanFactorySettingTabPage runs the display layout first and then
' strips the scan off times, so the last call wins. The validation handlers share error flags with
' the General1 page's Leave handler. They also detach and reattach TabControl2's Deselecting
' handler so that an entry in error keeps the user on the General1 page.
Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the five-channel scan grid and moves the alert and private option groups out of its
    ''' way. The alert frame drops from y 238 to 346 and becomes 401 by 111, and the private option
    ''' frame moves beside it at x 464. Each run also presets defaults: F1 is checked on channel 1,
    ''' F2 is unchecked on channel 1 and checked on channel 2. All other boxes keep their states.
    ''' </summary>
    Private Sub AddScanTable()

        With ScanTableRichTextBox
            .Visible = True
            ' The rich text box acts as the frame behind the grid, so sending it to the back keeps
            ' the labels and check boxes drawn over it visible.
            .SendToBack()

            ScanTableLabel.Visible = True
            F1ChannelLabel.Visible = True
            F2ChannelLabel.Visible = True
            PriorityScanLabel.Visible = True
            ChannelScanLabel.Visible = True
            Ch1Label.Visible() = True
            Ch2Label.Visible() = True
            Ch3Label.Visible() = True
            Ch4Label.Visible() = True
            Ch5Label.Visible() = True

            F1ChannelCh1.Visible = True
            F1ChannelCh1.CheckState = CheckState.Checked
            F1ChannelCh2.Visible = True
            F1ChannelCh3.Visible = True
            F1ChannelCh4.Visible = True
            F1ChannelCh5.Visible = True

            F2ChannelCh1.Visible = True
            F2ChannelCh1.CheckState = CheckState.Unchecked
            F2ChannelCh2.Visible = True
            F2ChannelCh2.CheckState = CheckState.Checked
            F2ChannelCh3.Visible = True
            F2ChannelCh4.Visible = True
            F2ChannelCh5.Visible = True

            PriorityScanCh1.Visible = True
            PriorityScanCh2.Visible = True
            PriorityScanCh3.Visible = True
            PriorityScanCh4.Visible = True
            PriorityScanCh5.Visible = True

            ChannelScanCh1.Visible = True
            ChannelScanCh2.Visible = True
            ChannelScanCh3.Visible = True
            ChannelScanCh4.Visible = True
            ChannelScanCh5.Visible = True

            ' Each alert control moves down with its frame, and each of these coordinates has a
            ' partner in RemoveScanTable that puts it back.
            AlertRichTextBox.Location = New Point(48, 346)

            AlertVolumeOptionLabel.Location = New Point(79, 366)
            NumberOfPowerUpBeepLabel.Location = New Point(79, 397)
            NumberOfPowerUpVibrateLabel.Location = New Point(79, 428)

            ' The three option inputs line up at x 255 in this layout, while in the layout without
            ' the grid the volume option sits at 378 and the two counts at 256.
            AlertVolumeOption.Location = New Point(255, 363)
            NumberOfPowerUpBeep.Location = New Point(255, 394)
            NumberOfPowerUpVibrate.Location = New Point(255, 425)

            AlertLabel.Location = New Point(59, 340)
            AlertRichTextBox.Size = New Point(401, 111)
            PrivateOptionRichTextBox.Location = New Point(464, 269)
            EnablePrivateOptionLabel.Location = New Point(495, 298)
            EnablePrivateOption.Location = New Point(631, 300)
            PrivateOptionLabel.Location = New Point(475, 262)
            PrivateOptionRichTextBox.Size = New Point(199, 58)
        End With

    End Sub

    ''' <summary>
    ''' Undoes AddScanTable by hiding the grid and returning the alert frame to y 238 at 503 by 132,
    ''' with the private option frame below it at 48, 396 and 284 wide. The check states that
    ''' AddScanTable presets are not reset here, so they survive a hide and are overwritten on the
    ''' next show.
    ''' </summary>
    Private Sub RemoveScanTable()

        With ScanTableRichTextBox
            .Visible = False
            ScanTableLabel.Visible = False
            F1ChannelLabel.Visible = False
            F2ChannelLabel.Visible = False
            PriorityScanLabel.Visible = False
            ChannelScanLabel.Visible = False
            Ch1Label.Visible() = False
            Ch2Label.Visible() = False
            Ch3Label.Visible() = False
            Ch4Label.Visible() = False
            Ch5Label.Visible() = False

            F1ChannelCh1.Visible = False
            F1ChannelCh2.Visible = False
            F1ChannelCh3.Visible = False
            F1ChannelCh4.Visible = False
            F1ChannelCh5.Visible = False

            F2ChannelCh1.Visible = False
            F2ChannelCh2.Visible = False
            F2ChannelCh3.Visible = False
            F2ChannelCh4.Visible = False
            F2ChannelCh5.Visible = False

            PriorityScanCh1.Visible = False
            PriorityScanCh2.Visible = False
            PriorityScanCh3.Visible = False
            PriorityScanCh4.Visible = False
            PriorityScanCh5.Visible = False

            ChannelScanCh1.Visible = False
            ChannelScanCh2.Visible = False
            ChannelScanCh3.Visible = False
            ChannelScanCh4.Visible = False
            ChannelScanCh5.Visible = False

            AlertRichTextBox.Location = New Point(48, 238)

            AlertVolumeOptionLabel.Location = New Point(79, 267)
            NumberOfPowerUpBeepLabel.Location = New Point(79, 298)
            NumberOfPowerUpVibrateLabel.Location = New Point(79, 331)

            AlertVolumeOption.Location = New Point(378, 264)
            NumberOfPowerUpBeep.Location = New Point(256, 295)
            NumberOfPowerUpVibrate.Location = New Point(256, 328)

            AlertLabel.Location = New Point(59, 229)
            AlertRichTextBox.Size = New Point(503, 132)
            PrivateOptionRichTextBox.Location = New Point(48, 396)
            EnablePrivateOptionLabel.Location = New Point(79, 425)
            EnablePrivateOption.Location = New Point(282, 426)
            PrivateOptionLabel.Location = New Point(59, 389)
            PrivateOptionRichTextBox.Size = New Point(284, 58)
        End With
    End Sub
 
    ''' <summary>
    ''' Uses exactly the same layout as the variant without scan.
    ''' </summary>
    Private Sub ReconfigurateNoDisplayFactorySettingTabPage()
        ReconfigurateWithoutScanFactorySettingTabPage()
    End Sub

    ''' <summary>
    ''' Builds the display layout first and then, unless the user is on the CYDEVEX version, hides
    ''' the scan off times. This overrides any AddScanBSTime call made inside the first step. For
    ''' example, a non-J10 model gains the off times in
    ''' ReconfigurateWithDisplayFactorySettingTabPage and loses them again here, so swapping these
    ''' two calls would leave them visible.
    ''' </summary>
    Private Sub ReconfigurateWithoutScanFactorySettingTabPage()

        ReconfigurateWithDisplayFactorySettingTabPage()

        If Not Form2.UserCYDEVEXVersion Then
            RemoveScanBSTime()
        End If
       
    End Sub

    ''' <summary>
    ''' Shows the standby scan off-time controls and squeezes the battery saving rows. Labels move
    ''' left from x 59 to 41, and the on/off inputs narrow from 86 to 51 at x 220, so they end at
    ''' 271. The msec labels move right to about 398.
    ''' </summary>
    Private Sub AddScanBSTime()

        StandbyLabel.Visible = True
        ChannelPriorityScanLabel.Visible = True
        ChannelPriorityScanBSOffTime.Visible = True
        SelectiveCallScanLabel.Visible = True
        SelectiveScanBSOffTime.Visible = True
        EnableBatterySavingLabel.Location = New Point(41, 77)
        BatteryPowerOnTimeLabel.Location = New Point(41, 109)
        BatteryPowerOffTimeLabel.Location = New Point(41, 142)
        EnableBatterySaving.Location = New Point(188, 79)
        BatteryPowerOnTime.Location = New Point(220, 106)
        BatteryPowerOnTime.Size = New Size(51, 24)
        BatteryPowerOffTime.Location = New Point(220, 139)
        BatteryPowerOffTime.Size = New Size(51, 24)

        BatteryPowerOnTimemsecLabel.Location = New Point(398, 109)
        BatteryPowerOffmsecLabel.Location = New Point(399, 140)


    End Sub
    
    ''' <summary>
    ''' Hides the scan off times and widens the battery inputs back to 86 at x 266, so they end at
    ''' 352 and the msec labels sit just after them at 362. These values must stay the inverse of
    ''' AddScanBSTime, since either method may run after the other.
    ''' </summary>
    Private Sub RemoveScanBSTime()

        StandbyLabel.Visible = False
        ChannelPriorityScanLabel.Visible = False
        ChannelPriorityScanBSOffTime.Visible = False
        SelectiveCallScanLabel.Visible = False
        SelectiveScanBSOffTime.Visible = False
        EnableBatterySavingLabel.Location = New Point(59, 77)
        BatteryPowerOnTimeLabel.Location = New Point(59, 109)
        BatteryPowerOffTimeLabel.Location = New Point(59, 142)
        EnableBatterySaving.Location = New Point(266, 79)
        BatteryPowerOnTime.Location = New Point(266, 106)
        BatteryPowerOnTime.Size = New Size(86, 24)
        BatteryPowerOffTime.Location = New Point(266, 139)
        BatteryPowerOffTime.Size = New Size(86, 24)

        BatteryPowerOnTimemsecLabel.Location = New Point(362, 109)
        BatteryPowerOffmsecLabel.Location = New Point(362, 140)

    End Sub

    Private Sub ReconfigurateWithDisplayFactorySettingTabPage()
        ' J10 models get their scan off times chosen by J10OldVersion and have the LCD contrast,
        ' test frequency and battery threshold controls shown. Other models only gain the scan off
        ' times.
        If J10Version Then

            ' For the CYDEVEX user version the page is left exactly as it is, with no controls shown
            ' or moved.
            If Form2.UserCYDEVEXVersion Then
                Exit Sub
            End If

            If J10OldVersion Then
                RemoveScanBSTime()
            Else
                AddScanBSTime()
            End If

            LcdContrastRichTextBox.Visible = True
            LcdContrastValueLabel.Visible = True
            LcdContrast.Visible = True
            LcdContrastLabel.Visible = True
            TestFrequencyRichTextBox.Visible = True
            LowEndFrequencyBandLabel.Visible = True
            LowEndFrequencyBandMHzLabel.Visible = True
            LowEndFrequencyBand.Visible = True
            HighEndFrequencyBandLabel.Visible = True
            HighEndFrequencyBandMHzLabel.Visible = True
            HighEndFrequencyBand.Visible = True
            TestFrequencyLabel.Visible = True
            EnableLOWBATTERYDisplayLabel.Visible = True
            EnableLowBatteryDisplay.Visible = True
            HighToMHighLabel.Visible = True
            HighToMHighVLabel.Visible = True
            HighToMHighVoltage.Visible = True
            MHighToMLowLabel.Visible = True
            MHighToMLowVLabel.Visible = True
            MHighToMLowVoltage.Visible = True
            ' The lowest threshold label is renamed and moved together with its voltage box and V
            ' label, then the low battery frame is resized to 406 by 196.
            MLowToLowLabel.Text = "M-Low to Low"
            MLowToLowLabel.Location = New Point(93, 383)
            MLowToLowVoltage.Location = New Point(213, 380)
            MLowToLowVLabel.Location = New Point(304, 383)
            EnableLOWBATTERYAlarmLabel.Location = New Point(59, 288)
            EnableLowBatteryAlarm.Location = New Point(391, 289)
            LowBatteryRichTextBox.Size = New Size(406, 196)
        Else
            ' Non-J10, non-CYDEVEX variants always show the scan off times. Nothing here hides them
            ' for the other cases.
            If Not Form2.UserCYDEVEXVersion Then
                AddScanBSTime()
            End If
        End If
    End Sub
 
    ''' <summary>
    ''' Checks the channel 1 frequency against the band chosen in CH1Band and against the channel
    ''' step for that band, then rewrites it in a fixed 000.0000 form. Its error flags are read by
    ''' General1TabPage_Leave, so they are cleared on each pass that gets past parsing.
    ''' </summary>
    Private Sub CH1Frequency_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles CH1Frequency.Validating

        Dim HighBand As String
        Dim LowBand As String
        Dim MHzFrequency As Single
        Dim FrequencyValue As Single

        Try
            ' Assigning the text to a Single throws InvalidCastException for anything non-numeric,
            ' including an empty box. That jump to LabelError skips the clearing below, so earlier
            ' division or range flags stay as they were.
            FrequencyValue = CH1Frequency.Text

        Catch ex As InvalidCastException
            Ch1FrequencyExceptionError = True
            GoTo LabelError
        End Try

        Ch1FrequencyExceptionError = 0
        Ch1FrequencyDivisionError = 0
        Ch1FrequencyRangeError = 0

        ' The band text is read by position: characters 1 to 3 give the low edge and 5 to 7 the
        ' high edge. For "136-174" this yields 136 and 174.0000.
        LowBand = Mid(CH1Band.Text, 1, 3)
        HighBand = Mid(CH1Band.Text, 5, 3) & ".0000"

        ' The text is compared numerically against the decimal bounds, and both ends count as in
        ' band, so 174.0000 passes for the example above.
        Select Case CH1Frequency.Text
            Case CDec(LowBand) To CDec(HighBand)

                ' Bands whose top is at most 175 use the VHF step check and higher bands the UHF
                ' one. With 136-174, the value goes to VHFDivisionCheckOk; with 400-470, it goes
                ' to UHFDivisionCheckOk.
                If CDec(HighBand) <= 175 Then
                    If Not VHFDivisionCheckOk(CH1Frequency.Text) Then
                        Ch1FrequencyDivisionError = 1
                        GoTo LabelError
                    End If
                Else
                    If Not UHFDivisionCheckOk(CH1Frequency.Text) Then
                        Ch1FrequencyDivisionError = 1
                        GoTo LabelError
                    End If
                End If
            ' An out-of-band value warns and sets the range flag, which Save refuses. The value is
            ' still formatted and kept.
            Case Else
                MsgBox("Out of Band Frequency")
                Ch1FrequencyRangeError = True
        End Select

        MHzFrequency = CH1Frequency.Text
        ' Pads to three integer digits and four decimals, so 150.5 becomes 150.5000.
        CH1Frequency.Text = Format(MHzFrequency, "000.0000")

        Exit Sub

' On any error the user is sent back to the General1 page with focus in the frequency box and a
' beep.
LabelError: TabControl2.SelectedTab = General1TabPage
        CH1Frequency.Focus()
        Beep()

    End Sub
    
    ''' <summary>
    ''' Leaving the page while a General1 field is in error switches the tab control straight back to it.
    ''' </summary>
    Private Sub General1TabPage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles General1TabPage.Leave
        ' Only the exception and division flags of the channel frequency are tested here.
        ' Ch1FrequencyRangeError is not part of this test, so an out-of-band value alone does not
        ' hold the user on the page.
        If Ch1FrequencyExceptionError OrElse Ch1FrequencyDivisionError OrElse General1ToneFrequencyExceptionError OrElse General1ToneFrequencySeparationError OrElse General1ToneFrequencyRangeError Then
            TabControl2.SelectedTab = General1TabPage
        End If
    End Sub

    ''' <summary>
    ''' Rows 1 to 10 have two tone boxes and rows 11 to 15 have one. Each box is White when its
    ''' row's Yes box is checked and LightGray when it is not. The method only reads check states
    ''' and sets colours, so calling it repeatedly is harmless.
    ''' </summary>
    Public Sub ResumeGeneral1PageColor()

        If Ch1Address1Yes.CheckState = CheckState.Checked Then
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch1Address2Yes.CheckState = CheckState.Checked Then
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch1Address3Yes.CheckState = CheckState.Checked Then
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch1Address4Yes.CheckState = CheckState.Checked Then
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.LightGray
        End If

        If Ch1Address5Yes.CheckState = CheckState.Checked Then
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch1Address6Yes.CheckState = CheckState.Checked Then
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch1Address7Yes.CheckState = CheckState.Checked Then
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch1Address8Yes.CheckState = CheckState.Checked Then
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch1Address9Yes.CheckState = CheckState.Checked Then
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch1Address10Yes.CheckState = CheckState.Checked Then
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch1Address11Yes.CheckState = CheckState.Checked Then
            Ch1Address11Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address11Tone1MaskedTextBox.BackColor = Color.LightGray
        End If

        If Ch1Address12Yes.CheckState = CheckState.Checked Then
            Ch1Address12Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address12Tone1MaskedTextBox.BackColor = Color.LightGray
        End If

        If Ch1Address13Yes.CheckState = CheckState.Checked Then
            Ch1Address13Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address13Tone1MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch1Address14Yes.CheckState = CheckState.Checked Then
            Ch1Address14Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address14Tone1MaskedTextBox.BackColor = Color.LightGray
        End If

        If Ch1Address15Yes.CheckState = CheckState.Checked Then
            Ch1Address15Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch1Address15Tone1MaskedTextBox.BackColor = Color.LightGray
        End If


    End Sub

    Private Sub Ch1Address1Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch1Address1Tone1MaskedTextBox.Validated

        Dim SingleFrequecyTone1 As Single
        ' A text of four spaces and a point counts as an empty entry. The whole address row is
        ' cleared and its Yes box unchecked, and the handler exits without touching the error
        ' flags or the Deselecting handler.
        If Ch1Address1Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address1Tone1MaskedTextBox.Text = ""
            Ch1Address1Tone2MaskedTextBox.Text = ""
            Ch1Address1TextBox.Text = ""
            Ch1Address1Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            ' A failed conversion keeps focus in the box and jumps to LabelError, leaving the
            ' range and separation flags from the last pass unchanged.
            SingleFrequecyTone1 = Ch1Address1Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address1Tone1MaskedTextBox.Focus()
            Ch1Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam

            General1ToneFrequencyExceptionError = 1
            GoTo LabelError
        End Try
        General1ToneFrequencyExceptionError = 0

        ' Colours are refreshed only after a successful parse, before the range test.
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = 0
        General1ToneFrequencySeparationError = 0

        ' A zero tone skips both the range and separation checks and is only formatted.
        If CSng(Ch1Address1Tone1MaskedTextBox.Text) = 0 Then

        Else

            ' Both bounds are inclusive, so a tone equal to ToneFrequencyMinimum or
            ' ToneFrequencyMaximum passes.
            If CSng(Ch1Address1Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address1Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address1Tone1MaskedTextBox.Focus()
                Ch1Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam

                General1ToneFrequencyRangeError = 1
            End If

            ' The return value is discarded, so the test at LabelError sees a separation problem
            ' only through General1ToneFrequencySeparationError.
            WholeChannel1ToneFrequencySeparationCheckOk()


        End If
        ' Formatting runs even when the range flag was just set, so an out-of-range value is shown
        ' in normal form while the error message appears.
        Ch1Address1Tone1MaskedTextBox.Text = ToneFormat(Ch1Address1Tone1MaskedTextBox.Text)
LabelError:
        ' The Deselecting handler is detached before the tab switch below, so the forced return to
        ' General1 is not intercepted. It is reattached only on error, so leaving the tab is
        ' guarded again; after a clean entry it stays detached. Because each pass removes before
        ' it adds, repeated errors do not stack extra subscriptions from this method.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

        If General1ToneFrequencyExceptionError OrElse General1ToneFrequencySeparationError OrElse General1ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General1TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        End If


    End Sub

    ''' <summary>
    ''' Mirrors the tone 1 handler for the second tone of address 1, and an empty second tone
    ''' likewise clears both tones. Both handlers write the same General1 flags, so the one that ran
    ''' last decides the outcome.
    ''' </summary>
    Private Sub Ch1Address1Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch1Address1Tone2MaskedTextBox.Validated

        Dim SingleFrequecyTone2 As Single

        If Ch1Address1Tone2MaskedTextBox.Text = "    ." Then
            Ch1Address1Tone1MaskedTextBox.Text = ""
            Ch1Address1Tone2MaskedTextBox.Text = ""
            Ch1Address1TextBox.Text = ""
            Ch1Address1Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            SingleFrequecyTone2 = Ch1Address1Tone2MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address1Tone2MaskedTextBox.Focus()
            Ch1Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam

            General1ToneFrequencyExceptionError = 1
            GoTo LabelError
        End Try
        General1ToneFrequencyExceptionError = 0

        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = 0
        General1ToneFrequencySeparationError = 0
        ' As with tone 1, a zero tone bypasses the range and separation checks.
        If CSng(Ch1Address1Tone2MaskedTextBox.Text) = 0 Then

        Else

            If CSng(Ch1Address1Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address1Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address1Tone2MaskedTextBox.Focus()
                Ch1Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam

                General1ToneFrequencyRangeError = 1
            End If

            WholeChannel1ToneFrequencySeparationCheckOk()

        End If
        ' The second tone is formatted the same way whether or not its range flag was set.
        Ch1Address1Tone2MaskedTextBox.Text = ToneFormat(Ch1Address1Tone2MaskedTextBox.Text)

LabelError:
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

        If General1ToneFrequencyExceptionError OrElse General1ToneFrequencySeparationError OrElse General1ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General1TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        End If

    End Sub

End Class
