' Switches the form between the J10 and J100 pager screens and keeps the model-name string, the
' tab pages and the switch-position option controls in step with each other. ModelName is the hub.
' The exchange routines flip J10Version and write a model name, and the model combos rebuild a
' name through YesButton_Click. Each change of ModelName.Text runs ModelName_TextChanged, which
' picks a TabPages routine from characters 8 to 11. OldModelName must hold the previous name
' before ModelName.Text is written, because that handler compares against it, and
' DisableModelIDSelectedIndexChangeOnce stops the combo writes it triggers from looping back. The
' four position handlers share one set of rules and each finishes with
' positionFunctionSelectiveCallScan.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the J100 screen on a freshly initialized form. It writes the 7142 model name, which
    ''' runs ModelName_TextChanged, then shows the switch-position grid and loads default switch
    ''' functions. It also hides the channel address columns and shifts the remaining controls left
    ''' and up, and hides the settings the J100 screen does not use.
    ''' </summary>
    Private Sub ChangeToJ100()
        ' InitializeAll runs first so every control below starts from its initial state and the
        ' settings here override it.
        InitializeAll()
        ' Writing the name raises ModelName_TextChanged before OldModelName is updated on the next
        ' line, so the handler compares against the name held before this call; OldModelName takes
        ' the new name once the handler returns.
        ModelName.Text = "A3A1WDA7142B"
        OldModelName = ModelName.Text
        ' These four values are what YesButton_Click reads back: '3', 'A', '7142' and 'B' give 'A'
        ' & '3' & 'A1WD' & 'A' & '7142' & 'B' = A3A1WDA7142B, the name written above, so a later
        ' rebuild from the combos reproduces it.
        VHFOrUHF.Text = "3:VHF"
        ChannelSpacing.Text = "A:Wide"
        Band.Text = "B:151-159"
        J100ModelID.Text = "7142:Two Frequency W/Voice Recording"

        ' CYDEVEX users get 22 as the horizontal tab padding and everyone else gets 34;
        ' the J10 screen uses 26 instead.
        If Form2.UserCYDEVEXVersion = True Then
            TabControl2.Padding = New System.Drawing.Point(22, 3)
        Else
            TabControl2.Padding = New System.Drawing.Point(34, 3)
        End If


        ' Shows the header row and the four rows of switch-position controls (function, alert,
        ' off-duty, PTL) together with their help box.
        SwitchPositionLabel.Visible = True
        FunctionLabel.Visible = True
        SwitchAlertLabel.Visible = True
        OffdutyLabel.Visible = True
        PTLLabel.Visible = True
        position1Label.Visible = True
        position1Function.Visible = True
        position1Alert.Visible = True
        position1Offduty.Visible = True
        position1PTL.Visible = True
        position2Label.Visible = True
        position2Function.Visible = True
        position2Alert.Visible = True
        position2Offduty.Visible = True
        position2PTL.Visible = True
        position3Label.Visible = True
        position3Function.Visible = True
        position3Alert.Visible = True
        position3Offduty.Visible = True
        position3PTL.Visible = True
        position4Label.Visible = True
        position4Function.Visible = True
        position4Alert.Visible = True
        position4Offduty.Visible = True
        position4PTL.Visible = True
        SwitchPositionRichTextBox.Visible = True
        ' The J100 model ID box is hidden for CYDEVEX users and shown otherwise.
        If Form2.UserCYDEVEXVersion = True Then
            J100ModelID.Visible = False
        Else
            J100ModelID.Visible = True
        End If
        ' Checked before the position functions are loaded. While Ch2Yes is unchecked, the
        ' position handlers reset any selection whose second character is not '1' to index 0. That
        ' would undo 'Channel Scan' and 'F2 Selective Call' below if those assignments raise the
        ' handlers.
        Ch2Yes.Checked = True

        ' 2008.2.27.Standard
        position1Function.Text = "F1 Selective Call"
        position1Alert.Text = "Tone alert"
        ' Off-duty and PTL start cleared for every position; position 2's Channel Scan is one of
        ' the functions whose handler also disables both boxes.
        position1Offduty.CheckState = CheckState.Unchecked
        position1PTL.CheckState = CheckState.Unchecked
        position2Function.Text = "Channel Scan"
        position2Alert.Text = "Tone/Vibrate alert"
        position2Offduty.CheckState = CheckState.Unchecked
        position2PTL.CheckState = CheckState.Unchecked
        position3Function.Text = "F2 Selective Call"
        position3Alert.Text = "Tone alert"
        position3Offduty.CheckState = CheckState.Unchecked
        position3PTL.CheckState = CheckState.Unchecked
        position4Function.Text = "F1 Selective Call"
        position4Alert.Text = "Vibrate alert"
        position4Offduty.CheckState = CheckState.Unchecked
        position4PTL.CheckState = CheckState.Unchecked

        ' ANA
        Ch1ChannelNameLabel.Visible = False
        ' With the channel name and all 15 address text boxes of channel 1 hidden, only the
        ' off-duty, priority and cadence columns remain, and they are moved left below.
        Channel1Name.Visible = False
        Ch1TextLabel.Visible = False
        Ch1Address1TextBox.Visible = False
        Ch1Address2TextBox.Visible = False
        Ch1Address3TextBox.Visible = False
        Ch1Address4TextBox.Visible = False
        Ch1Address5TextBox.Visible = False
        Ch1Address6TextBox.Visible = False
        Ch1Address7TextBox.Visible = False
        Ch1Address8TextBox.Visible = False
        Ch1Address9TextBox.Visible = False
        Ch1Address10TextBox.Visible = False
        Ch1Address11TextBox.Visible = False
        Ch1Address12TextBox.Visible = False
        Ch1Address13TextBox.Visible = False
        Ch1Address14TextBox.Visible = False
        Ch1Address15TextBox.Visible = False

        ' Header labels sit at y 85 and the columns at x 345, 395 and 453. Rows step down by about
        ' 24 pixels from y 110 (110, 134, 157 … 442 for row 15), and each cadence control sits 3
        ' or 4 pixels higher than its row.
        Ch1OffdutyLabel.Location = New System.Drawing.Point(320, 85)
        Ch1PriorityLabel.Location = New System.Drawing.Point(380, 85)
        Ch1CadenceLabel.Location = New System.Drawing.Point(450, 85)

        Ch1Address1OffDuty.Location = New System.Drawing.Point(345, 110)
        Ch1Address1Priority.Location = New System.Drawing.Point(395, 110)
        Ch1Address1Cadence.Location = New System.Drawing.Point(453, 106)
        Ch1Address2OffDuty.Location = New System.Drawing.Point(345, 134)
        Ch1Address2Priority.Location = New System.Drawing.Point(395, 134)
        Ch1Address2Cadence.Location = New System.Drawing.Point(453, 130)
        Ch1Address3OffDuty.Location = New System.Drawing.Point(345, 157)
        Ch1Address3Priority.Location = New System.Drawing.Point(395, 157)
        Ch1Address3Cadence.Location = New System.Drawing.Point(453, 154)
        Ch1Address4OffDuty.Location = New System.Drawing.Point(345, 181)
        Ch1Address4Priority.Location = New System.Drawing.Point(395, 181)
        Ch1Address4Cadence.Location = New System.Drawing.Point(453, 178)
        Ch1Address5OffDuty.Location = New System.Drawing.Point(345, 205)
        Ch1Address5Priority.Location = New System.Drawing.Point(395, 205)
        Ch1Address5Cadence.Location = New System.Drawing.Point(453, 202)
        Ch1Address6OffDuty.Location = New System.Drawing.Point(345, 229)
        Ch1Address6Priority.Location = New System.Drawing.Point(395, 229)
        Ch1Address6Cadence.Location = New System.Drawing.Point(453, 225)
        Ch1Address7OffDuty.Location = New System.Drawing.Point(345, 253)
        Ch1Address7Priority.Location = New System.Drawing.Point(395, 253)
        Ch1Address7Cadence.Location = New System.Drawing.Point(453, 249)
        Ch1Address8OffDuty.Location = New System.Drawing.Point(345, 276)
        Ch1Address8Priority.Location = New System.Drawing.Point(395, 276)
        Ch1Address8Cadence.Location = New System.Drawing.Point(453, 272)
        Ch1Address9OffDuty.Location = New System.Drawing.Point(345, 299)
        Ch1Address9Priority.Location = New System.Drawing.Point(395, 299)
        Ch1Address9Cadence.Location = New System.Drawing.Point(453, 296)
        Ch1Address10OffDuty.Location = New System.Drawing.Point(345, 323)
        Ch1Address10Priority.Location = New System.Drawing.Point(395, 323)
        Ch1Address10Cadence.Location = New System.Drawing.Point(453, 320)
        Ch1Address11OffDuty.Location = New System.Drawing.Point(345, 347)
        Ch1Address11Priority.Location = New System.Drawing.Point(395, 347)
        Ch1Address11Cadence.Location = New System.Drawing.Point(453, 344)
        Ch1Address12OffDuty.Location = New System.Drawing.Point(345, 371)
        Ch1Address12Priority.Location = New System.Drawing.Point(395, 371)
        Ch1Address12Cadence.Location = New System.Drawing.Point(453, 368)
        Ch1Address13OffDuty.Location = New System.Drawing.Point(345, 395)
        Ch1Address13Priority.Location = New System.Drawing.Point(395, 395)
        Ch1Address13Cadence.Location = New System.Drawing.Point(453, 391)
        Ch1Address14OffDuty.Location = New System.Drawing.Point(345, 419)
        Ch1Address14Priority.Location = New System.Drawing.Point(395, 419)
        Ch1Address14Cadence.Location = New System.Drawing.Point(453, 415)
        Ch1Address15OffDuty.Location = New System.Drawing.Point(345, 442)
        Ch1Address15Priority.Location = New System.Drawing.Point(395, 442)
        Ch1Address15Cadence.Location = New System.Drawing.Point(453, 439)

        ' Channel 2 gets the same hiding and exactly the same coordinates as channel 1, so the two
        ' channel pages look alike and a layout change to one has to be copied to the other.
        Ch2ChannelNameLabel.Visible = False
        Channel2Name.Visible = False
        Ch2TextLabel.Visible = False
        Ch2Address1TextBox.Visible = False
        Ch2Address2TextBox.Visible = False
        Ch2Address3TextBox.Visible = False
        Ch2Address4TextBox.Visible = False
        Ch2Address5TextBox.Visible = False
        Ch2Address6TextBox.Visible = False
        Ch2Address7TextBox.Visible = False
        Ch2Address8TextBox.Visible = False
        Ch2Address9TextBox.Visible = False
        Ch2Address10TextBox.Visible = False
        Ch2Address11TextBox.Visible = False
        Ch2Address12TextBox.Visible = False
        Ch2Address13TextBox.Visible = False
        Ch2Address14TextBox.Visible = False
        Ch2Address15TextBox.Visible = False

        Ch2OffdutyLabel.Location = New System.Drawing.Point(320, 85)
        Ch2PriorityLabel.Location = New System.Drawing.Point(380, 85)
        Ch2CadenceLabel.Location = New System.Drawing.Point(450, 85)

        Ch2Address1OffDuty.Location = New System.Drawing.Point(345, 110)
        Ch2Address1Priority.Location = New System.Drawing.Point(395, 110)
        Ch2Address1Cadence.Location = New System.Drawing.Point(453, 106)
        Ch2Address2OffDuty.Location = New System.Drawing.Point(345, 134)
        Ch2Address2Priority.Location = New System.Drawing.Point(395, 134)
        Ch2Address2Cadence.Location = New System.Drawing.Point(453, 130)
        Ch2Address3OffDuty.Location = New System.Drawing.Point(345, 157)
        Ch2Address3Priority.Location = New System.Drawing.Point(395, 157)
        Ch2Address3Cadence.Location = New System.Drawing.Point(453, 154)
        Ch2Address4OffDuty.Location = New System.Drawing.Point(345, 181)
        Ch2Address4Priority.Location = New System.Drawing.Point(395, 181)
        Ch2Address4Cadence.Location = New System.Drawing.Point(453, 178)
        Ch2Address5OffDuty.Location = New System.Drawing.Point(345, 205)
        Ch2Address5Priority.Location = New System.Drawing.Point(395, 205)
        Ch2Address5Cadence.Location = New System.Drawing.Point(453, 202)
        Ch2Address6OffDuty.Location = New System.Drawing.Point(345, 229)
        Ch2Address6Priority.Location = New System.Drawing.Point(395, 229)
        Ch2Address6Cadence.Location = New System.Drawing.Point(453, 225)
        Ch2Address7OffDuty.Location = New System.Drawing.Point(345, 253)
        Ch2Address7Priority.Location = New System.Drawing.Point(395, 253)
        Ch2Address7Cadence.Location = New System.Drawing.Point(453, 249)
        Ch2Address8OffDuty.Location = New System.Drawing.Point(345, 276)
        Ch2Address8Priority.Location = New System.Drawing.Point(395, 276)
        Ch2Address8Cadence.Location = New System.Drawing.Point(453, 272)
        Ch2Address9OffDuty.Location = New System.Drawing.Point(345, 299)
        Ch2Address9Priority.Location = New System.Drawing.Point(395, 299)
        Ch2Address9Cadence.Location = New System.Drawing.Point(453, 296)
        Ch2Address10OffDuty.Location = New System.Drawing.Point(345, 323)
        Ch2Address10Priority.Location = New System.Drawing.Point(395, 323)
        Ch2Address10Cadence.Location = New System.Drawing.Point(453, 320)
        Ch2Address11OffDuty.Location = New System.Drawing.Point(345, 347)
        Ch2Address11Priority.Location = New System.Drawing.Point(395, 347)
        Ch2Address11Cadence.Location = New System.Drawing.Point(453, 344)
        Ch2Address12OffDuty.Location = New System.Drawing.Point(345, 371)
        Ch2Address12Priority.Location = New System.Drawing.Point(395, 371)
        Ch2Address12Cadence.Location = New System.Drawing.Point(453, 368)
        Ch2Address13OffDuty.Location = New System.Drawing.Point(345, 395)
        Ch2Address13Priority.Location = New System.Drawing.Point(395, 395)
        Ch2Address13Cadence.Location = New System.Drawing.Point(453, 391)
        Ch2Address14OffDuty.Location = New System.Drawing.Point(345, 419)
        Ch2Address14Priority.Location = New System.Drawing.Point(395, 419)
        Ch2Address14Cadence.Location = New System.Drawing.Point(453, 415)
        Ch2Address15OffDuty.Location = New System.Drawing.Point(345, 442)
        Ch2Address15Priority.Location = New System.Drawing.Point(395, 442)
        Ch2Address15Cadence.Location = New System.Drawing.Point(453, 439)
        Ch2Yes.CheckState = CheckState.Checked
        ' The message delete, protect and numbering options are hidden, and Recording Mode moves
        ' up to y 111 to take their place.
        AbilityDeleteMessageLabel.Visible = False
        AbilityDeleteMessage.Visible = False
        AbilityProtectMessageLabel.Visible = False
        AbilityProtectMessage.Visible = False
        MessageNumberOrderLabel.Visible = False
        MessageNumberOrder.Visible = False
        RecordingModeLabel.Location = New System.Drawing.Point(69, 114)
        RecordingMode.Location = New System.Drawing.Point(242, 111)
        ' The LCD contrast settings are hidden and clock selection is shown; its value is set to
        ' High near the end of this routine.
        LcdContrastLabel.Visible = False
        LcdContrastRichTextBox.Visible = False
        LcdContrast.Visible = False
        LcdContrastValueLabel.Visible = False
        ClockselectionLabel.Visible = True
        Clockselection.Visible = True
        ClockselectionRichTextBox.Visible = True

        ' The test frequency label, the low and high band-edge fields and their help box are all
        ' hidden.
        TestFrequencyLabel.Visible = False

        LowEndFrequencyBandLabel.Visible = False
        LowEndFrequencyBandMHzLabel.Visible = False
        LowEndFrequencyBand.Visible = False

        HighEndFrequencyBandLabel.Visible = False
        HighEndFrequencyBandMHzLabel.Visible = False
        HighEndFrequencyBand.Visible = False
        TestFrequencyRichTextBox.Visible = False
        ' With the LOW BATTERY display option hidden, the alarm row moves to y 256. The three
        ' voltage threshold rows follow at y 288, 319 and 351, about 31 pixels apart, with the
        ' label at x 93, the voltage box at 213 and the unit at 304. The help box is resized to
        ' 406 by 168 to fit.
        EnableLOWBATTERYDisplayLabel.Visible = False
        EnableLOWBATTERYDisplay.Visible = False
        EnableLOWBATTERYAlarmLabel.Location = New System.Drawing.Point(59, 256)
        EnableLOWBATTERYAlarm.Location = New System.Drawing.Point(391, 259)
        HighToMHighLabel.Location = New System.Drawing.Point(93, 288)
        HighToMHighVoltage.Location = New System.Drawing.Point(213, 286)
        HighToMHighVLabel.Location = New System.Drawing.Point(304, 288)
        MHighToMLowLabel.Location = New System.Drawing.Point(93, 319)
        MHighToMLowVoltage.Location = New System.Drawing.Point(213, 317)
        MHighToMLowVLabel.Location = New System.Drawing.Point(304, 319)
        MLowToLowLabel.Location = New System.Drawing.Point(93, 351)
        MLowToLowVoltage.Location = New System.Drawing.Point(213, 349)
        MLowToLowVLabel.Location = New System.Drawing.Point(304, 351)
        LowBatteryRichTextBox.Size = New System.Drawing.Size(406, 168)
        Clockselection.Text = "High"
        ' Runs last, after the model name, defaults and layout above are in place.
        ReconfigurateTwoFrequencyWithDisplayScanOthersTabPage()

    End Sub


    ''' <summary>
    ''' Performs the same toggle as ExchangeJ10J100_Click but can be called without a click. Unlike
    ''' the click handler, it leaves J10OldVersion untouched and, on the way to J10, ends on the
    ''' 2152 name whatever Form2.UserCYDEVEXVersion is.
    ''' </summary>
    Private Sub ExchangeJ10J100Procedure()
        If J10Version = True Then
            ' Going to J100: the name passes through the J10 model 2152 while J10Version is still
            ' True, and only then does ChangeToJ100 write the J100 name 7142.
            OldModelName = ModelName.Text
            ModelName.Text = "A3A1WDA2152B"
            J10Version = False
            ExchangeJ10J100Flag = True
            ChangeToJ100()
        Else
            ' Going to J10: the name passes through 7142 and InitializeAll resets the controls.
            ' Then 2152 is written with OldModelName set from the current name just before. If
            ' that name is a 7xxx name, ModelName_TextChanged sees the family digit change and
            ' rebuilds the J10 page set before applying TabPages2133 and the Voice Record page.
            OldModelName = ModelName.Text
            ModelName.Text = "A3A1WDA7142B"
            J10Version = True
            ExchangeJ10J100Flag = True
            InitializeAll()
            OldModelName = ModelName.Text
            ModelName.Text = "A3A1WDA2152B"
            ReconfigurateTwoFrequencyWithDisplayScanOthersTabPage()

            TabControl2.Padding = New System.Drawing.Point(26, 3)

        End If
    End Sub

    ''' <summary>
    ''' Button handler for the J10/J100 toggle. J10Version says which screen is showing now. Each
    ''' branch records the current name in OldModelName, writes a name of the other family, flips
    ''' J10Version, raises ExchangeJ10J100Flag and clears J10OldVersion.
    ''' </summary>
    Private Sub ExchangeJ10J100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExchangeJ10J100.Click
        If J10Version = True Then
            J10OldVersion = False
            OldModelName = ModelName.Text
            ModelName.Text = "A3A1WDA2152B"
            J10Version = False
            ExchangeJ10J100Flag = True
            ChangeToJ100()
        Else
            J10OldVersion = False
            OldModelName = ModelName.Text
            ModelName.Text = "A3A1WDA7142B"
            J10Version = True
            ExchangeJ10J100Flag = True
            InitializeAll()
            ' CYDEVEX users keep "A3A1WDA7142B" as ModelName on the J10 screen. Only other users get
            ' "A3A1WDA2152B", with the old name kept in OldModelName.
            If Form2.UserCYDEVEXVersion = False Then
                OldModelName = ModelName.Text
                ModelName.Text = "A3A1WDA2152B"

            End If
            ReconfigurateTwoFrequencyWithDisplayScanOthersTabPage()

            TabControl2.Padding = New System.Drawing.Point(26, 3)

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the 12-character model name from the combos. OldModelName takes the current name
    ''' first, so the ModelName_TextChanged run raised by the assignment can compare old and new.
    ''' </summary>
    Private Sub YesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesButton.Click
        ' VHF/UHF digit, spacing letter (the current one until a spacing is picked), the four-digit
        ' model and the band letter make the name.
        Dim Spacing As String = Mid(ChannelSpacing.Text & Mid(ModelName.Text, 7, 1), 1, 1)
        OldModelName = ModelName.Text
        ' J10Version picks which combo supplies the four model digits: ModelID on the J10 screen,
        ' J100ModelID on the J100 screen.
        If J10Version = True Then
            ModelName.Text = "A" & Mid(VHFOrUHF.Text, 1, 1) & "A1WD" & Spacing & Mid(ModelID.Text, 1, 4) & Mid(Band.Text, 1, 1)
        Else
            ModelName.Text = "A" & Mid(VHFOrUHF.Text, 1, 1) & "A1WD" & Spacing & Mid(J100ModelID.Text, 1, 4) & Mid(Band.Text, 1, 1)
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both model combos; each user pick rebuilds the name through
    ''' YesButton_Click, which in turn runs ModelName_TextChanged.
    ''' </summary>
    Private Sub ModelID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModelID.SelectedIndexChanged, J100ModelID.SelectedIndexChanged
        ' The TabPages routines write the model back into these combos; that echo is skipped.
        If DisableModelIDSelectedIndexChangeOnce = True Then Exit Sub
        YesButton_Click(sender, e)
    End Sub

    ''' <summary>
    ''' In 'A3A1WDA7142B' characters 8 to 11 are '7142', and character 8 alone is the family digit,
    ''' 2 for J10 and 7 for J100. The flag stays True for the whole handler, so combo writes made
    ''' during it, such as ModelID.SelectedIndex = 5 below, do not rebuild the name again. A name
    ''' whose four digits match no case changes no pages here.
    ''' </summary>
    Private Sub ModelName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModelName.TextChanged
        ' Characters 8 to 11 name the model; its routine rearranges the pages from OldModelName.
        DisableModelIDSelectedIndexChangeOnce = True
        If Mid(ModelName.Text, 8, 1) <> Mid(OldModelName, 8, 1) Then
            ' Between J10 (2xxx) and J100 (7xxx) the routines know only their own family's models,
            ' so the pages start from the family's full model, 7142 or 2152.
            Dim Pages As New List(Of TabPage)(New TabPage() {Configuration, General1TabPage, General2TabPage, General3TabPage, General4TabPage, _
                General5TabPage, TwoToneTabPage, DisplayTabPage, VoiceRecordTabPage, ScanOthersTabPage})
            ' Pages starts as the full J10 set in tab order, and a 7 family drops General3,
            ' General4, General5 and Display. OldModelName is overwritten here, so the previous
            ' name is no longer available later in this handler.
            OldModelName = "A3A1WDA2152B"
            If Mid(ModelName.Text, 8, 1) = "7" Then
                Pages.RemoveAll(Function(Page) Page Is General3TabPage OrElse Page Is General4TabPage OrElse Page Is General5TabPage OrElse Page Is DisplayTabPage)
                OldModelName = "A3A1WDA7142B"
            End If
            ' Factory Setting stays in the list only for users not on the CYDEVEX version, and it
            ' goes last.
            If Form2.UserCYDEVEXVersion = False Then Pages.Add(FactorySettingTabPage)
            ' Pages not in the list are removed from the highest index down, so each RemoveAt
            ' leaves the indexes still to be visited unchanged.
            For Index As Integer = TabControl2.TabPages.Count - 1 To 0 Step -1
                If Not Pages.Contains(TabControl2.TabPages(Index)) Then TabControl2.TabPages.RemoveAt(Index)
            Next
            ' Each missing page is inserted at its list position, walking upward. When the kept
            ' pages are already in list order, the control ends in exactly the list order: with
            ' Configuration and General1 present and General2 absent, General2 goes in at index 2.
            For Index As Integer = 0 To Pages.Count - 1
                If Not TabControl2.TabPages.Contains(Pages(Index)) Then TabControl2.TabPages.Insert(Index, Pages(Index))
            Next
        End If
        Select Case Mid(ModelName.Text, 8, 4)
            Case "2124" : TabPages2124()
            Case "2125" : TabPages2125()
            Case "2132" : TabPages2132()
            Case "2133" : TabPages2133()
            Case "2142" : TabPages2142()
            Case "2152"
                ' 2152 is 2133 with the Voice Record page.
                TabPages2133()
                ' Index 8 is Voice Record's place in the full J10 list (Configuration 0 … Display
                ' 7, Voice Record 8, Scan Others 9); the Contains check keeps it from being added
                ' twice.
                If TabControl2.TabPages.Contains(VoiceRecordTabPage) = False Then
                    TabControl2.TabPages.Insert(8, VoiceRecordTabPage)
                End If
                ' This write to ModelID happens while the flag is True, so
                ' ModelID_SelectedIndexChanged exits instead of rebuilding the name.
                ModelID.SelectedIndex = 5
            Case "7124" : TabPages7124()
            Case "7125" : TabPages7125()
            Case "7132" : TabPages7132()
            Case "7142" : TabPages7142()
        End Select
        ' Cleared at the end so later user picks in either combo rebuild the name again.
        DisableModelIDSelectedIndexChangeOnce = False
    End Sub

    ''' <summary>
    ''' Applies the rules for switch position 1; positions 2 to 4 repeat them with their own
    ''' controls. With Ch2Yes unchecked, only functions whose second character is '1' are kept. 'F1
    ''' Monitor' stays, while 'F2 Selective Call' ('2') and 'Channel Scan' ('h') fall back to index
    ''' 0. Setting a different SelectedIndex raises this handler again for the new item before this
    ''' run continues.
    ''' </summary>
    Private Sub position1Function_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles position1Function.SelectedIndexChanged

        If Mid(position1Function.Text, 2, 1) <> "1" And Ch2Yes.Checked = False Then
            position1Function.SelectedIndex = 0
        End If

        ' Monitor and scan functions do not allow Offduty and PTL
        If position1Function.Text = "F1 Monitor" Or position1Function.Text = "F2 Monitor" Or position1Function.Text = "Priority Scan" Or position1Function.Text = "Channel Scan" Then
            position1Offduty.CheckState = CheckState.Unchecked
            position1Offduty.Enabled = False
            position1PTL.CheckState = CheckState.Unchecked
            position1PTL.Enabled = False
        Else
            ' For every other function both boxes are re-enabled but keep whatever check state
            ' they had.
            position1Offduty.Enabled = True
            position1PTL.Enabled = True
        End If
        ' Re-checked after each position change because any of the four positions can turn the
        ' scan waiting time on.
        positionFunctionSelectiveCallScan()
    End Sub

    ''' <summary>
    ''' Same rules as position 1, applied to position 2's function, off-duty and PTL controls.
    ''' </summary>
    Private Sub position2Function_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles position2Function.SelectedIndexChanged

        If Mid(position2Function.Text, 2, 1) <> "1" And Ch2Yes.Checked = False Then
            position2Function.SelectedIndex = 0
        End If

        If position2Function.Text = "F1 Monitor" Or position2Function.Text = "F2 Monitor" Or position2Function.Text = "Priority Scan" Or position2Function.Text = "Channel Scan" Then
            position2Offduty.CheckState = CheckState.Unchecked
            position2Offduty.Enabled = False
            position2PTL.CheckState = CheckState.Unchecked
            position2PTL.Enabled = False
        Else
            position2Offduty.Enabled = True
            position2PTL.Enabled = True
        End If
        positionFunctionSelectiveCallScan()
    End Sub

    ''' <summary>
    ''' Same rules as position 1, applied to position 3's controls.
    ''' </summary>
    Private Sub position3Function_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles position3Function.SelectedIndexChanged

        If Mid(position3Function.Text, 2, 1) <> "1" And Ch2Yes.Checked = False Then
            position3Function.SelectedIndex = 0
        End If

        If position3Function.Text = "F1 Monitor" Or position3Function.Text = "F2 Monitor" Or position3Function.Text = "Priority Scan" Or position3Function.Text = "Channel Scan" Then
            position3Offduty.CheckState = CheckState.Unchecked
            position3Offduty.Enabled = False
            position3PTL.CheckState = CheckState.Unchecked
            position3PTL.Enabled = False
        Else
            position3Offduty.Enabled = True
            position3PTL.Enabled = True
        End If
        positionFunctionSelectiveCallScan()
    End Sub

    ''' <summary>
    ''' Same rules as position 1, applied to position 4's controls.
    ''' </summary>
    Private Sub position4Function_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles position4Function.SelectedIndexChanged
        If Mid(position4Function.Text, 2, 1) <> "1" And Ch2Yes.Checked = False Then
            position4Function.SelectedIndex = 0
        End If

        If position4Function.Text = "F1 Monitor" Or position4Function.Text = "F2 Monitor" Or position4Function.Text = "Priority Scan" Or position4Function.Text = "Channel Scan" Then
            position4Offduty.CheckState = CheckState.Unchecked
            position4Offduty.Enabled = False
            position4PTL.CheckState = CheckState.Unchecked
            position4PTL.Enabled = False
        Else
            position4Offduty.Enabled = True
            position4PTL.Enabled = True
        End If
        positionFunctionSelectiveCallScan()
    End Sub

    ''' <summary>
    ''' On the J100 screen, shows the scan waiting time label, box and seconds label when at least
    ''' one of the four positions is 'Selective Call Scan' and hides them when none is. On the J10
    ''' screen their visibility is left as it is.
    ''' </summary>
    Private Sub positionFunctionSelectiveCallScan()

        If J10Version = False Then
            If position1Function.Text <> "Selective Call Scan" And position2Function.Text <> "Selective Call Scan" And _
            position3Function.Text <> "Selective Call Scan" And position4Function.Text <> "Selective Call Scan" Then
                ScanWaitingTimeLabel.Visible = False
                ScanWaitingTime.Visible = False
                ScanWaitingTimesecLabel.Visible = False
            Else
                ScanWaitingTimeLabel.Visible = True
                ScanWaitingTime.Visible = True
                ScanWaitingTimesecLabel.Visible = True
            End If
        End If
    End Sub


End Class
