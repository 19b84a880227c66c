' Rearranges the second tab control and related controls when the radio model changes. Each
' TabPages routine first adds or removes pages according to the previous model, read from
' characters 8 to 11 of OldModelName. It then inserts the Two Tone page and, depending on
' Form2.UserCYDEVEXVersion, the factory page if they are absent. Next it sets the channel check
' boxes, the header padding and the model label, and finally calls the per-page reconfiguration
' routines. The configuration routines rebuild the switch-position combo boxes, using the
' SwitchPosition set when J10Version is True and the positionNFunction set otherwise, and keep the
' user's choice where they can. The General 1 routine takes the band and the default channel 1
' frequency from characters of ModelName.Text.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Declaration of the variables  


    'This subroutine is used for the transfering the tabpages depending of each model 
    Private Sub TabPages2132()
        ' The previous model's pages are removed or added first, so the fixed indexes in the
        ' Insert calls below count positions in the layout that is left. Only the previous models
        ' listed here change the pages. Any other value, including the current model, leaves them
        ' as they are.
        Select Case Mid(OldModelName, 8, 4)

            Case "2124"  'Old J10 model
                TabControl2.TabPages.Insert(4, VoiceRecordTabPage)

            Case "2125"   'Old J10 model
                TabControl2.TabPages.Remove(General2TabPage)
                TabControl2.TabPages.Insert(4, VoiceRecordTabPage)

            Case "2142"   'Old J10 model
                TabControl2.TabPages.Remove(General2TabPage)

            ' The 2133 and 2152 branches both drop General2 to General5 and differ only in the
            ' voice page insert. This matches TabPages2125, where the 2152 branch removes the
            ' voice page and the 2133 branch does not.
            Case "2133"   'Old J10 model
                TabControl2.TabPages.Remove(General2TabPage)
                TabControl2.TabPages.Remove(General3TabPage)
                TabControl2.TabPages.Remove(General4TabPage)
                TabControl2.TabPages.Remove(General5TabPage)
                TabControl2.TabPages.Insert(4, VoiceRecordTabPage)

            Case "2152"   'Old J10 model
                TabControl2.TabPages.Remove(General2TabPage)
                TabControl2.TabPages.Remove(General3TabPage)
                TabControl2.TabPages.Remove(General4TabPage)
                TabControl2.TabPages.Remove(General5TabPage)

        End Select

        ' The Contains check keeps the Two Tone page from being inserted twice when the previous
        ' model already showed it. Index 2 puts it third among the pages left after the switch
        ' above.
        If Not TabControl2.TabPages.Contains(TwoToneTabPage) Then
            TabControl2.TabPages.Insert(2, TwoToneTabPage)
        End If

        ' The factory page is added only when Form2.UserCYDEVEXVersion is False. Otherwise it is left
        ' as the previous model had it.
        If Not Form2.UserCYDEVEXVersion Then
            ' The index differs per routine (6 here, 5 for 2125 and 7125, 4 for 2124 and 7124)
            ' because each one is a position in that model's own page order.
            If Not TabControl2.TabPages.Contains(FactorySettingTabPage) Then
                TabControl2.TabPages.Insert(6, FactorySettingTabPage)
            End If
        End If

        ' A single-frequency model clears every extra-channel box. None of these routines touch
        ' Ch1Yes.
        Ch2Yes.Checked = False
        Ch3Yes.Checked = False
        Ch4Yes.Checked = False
        Ch5Yes.Checked = False

        ' The horizontal padding of the tab headers is set per model, and for some models it also
        ' depends on Form2.UserCYDEVEXVersion.
        TabControl2.Padding = New System.Drawing.Point(17, 3)

        ' Rebuilds the switch combo boxes with the single-frequency lists and keeps earlier
        ' choices that still fall within the allowed range.
        ReconfigurateSingleFrequencyConfigurationTabPage()

        ' The 2xxx routines write ModelID, while the 7xxx routines write J100ModelID.
        ModelID.Text = "2132:Single Frequency W/Voice Recording"

        ' The band is read from ModelName.Text, so ModelName must already hold the new model's
        ' name when this runs.
        ReconfigurateSingleFrequencyGeneral1TabPage()


        ' Only 2132 makes the channel 1 box background depend on the Two Tone combo. The match is
        ' an exact, case-sensitive comparison with "Special Text". The other routines always use
        ' light gray.
        If TwoToneAddressOrSpecialTextComboBox.Text = "Special Text" Then
            Ch1TextBoxBackColorWhite()
        Else
            Ch1TextBoxBackColorLightGray()
        End If

        ReconfigureSingleFrequencyTwoToneTabPage()

        ReconfigurateSingleFrequencyOthersTabPage()

        ' 2132 uses the without-scan factory variant, 2124 and 7124 use the no-display variant,
        ' and the two-frequency routines use the with-display variant.
        ReconfigurateWithoutScanFactorySettingTabPage()

    End Sub
    'This subroutine is used for the transfering the tabpages depending of each model 
    Private Sub TabPages7125()
        ' Coming from 7124 or 7132, General2 goes in at index 2, ahead of the Two Tone insert at
        ' index 3 below, so both pages keep their relative order.
        Select Case Mid(OldModelName, 8, 4)

            Case "7124"  'Old J10 model
                TabControl2.TabPages.Insert(2, General2TabPage)

            Case "7132"  'Old J10 model
                TabControl2.TabPages.Insert(2, General2TabPage)
                TabControl2.TabPages.Remove(VoiceRecordTabPage)

            Case "7142"  'Old J10 model
                TabControl2.TabPages.Remove(VoiceRecordTabPage)

        End Select

        If Not TabControl2.TabPages.Contains(TwoToneTabPage) Then
            TabControl2.TabPages.Insert(3, TwoToneTabPage)
        End If

        If Not Form2.UserCYDEVEXVersion Then
            If Not TabControl2.TabPages.Contains(FactorySettingTabPage) Then
                TabControl2.TabPages.Insert(5, FactorySettingTabPage)
            End If
        End If


        ' A two-frequency model checks the channel 2 box and clears channels 3 to 5.
        Ch2Yes.Checked = True
        Ch3Yes.Checked = False
        Ch4Yes.Checked = False
        Ch5Yes.Checked = False

        If Not Form2.UserCYDEVEXVersion Then
            TabControl2.Padding = New System.Drawing.Point(21, 3)
        Else
            TabControl2.Padding = New System.Drawing.Point(33, 3)
        End If

        ReconfigurateTwoFrequencyConfigurationTabPage()

        ' A 7xxx model, so the label written is J100ModelID rather than ModelID.
        J100ModelID.Text = "7125:Two Frequency"

        ReconfigurateTwoFrequencyGeneral1and2TabPage()

        Ch1TextBoxBackColorLightGray()
        Ch2TextBoxbackColorLightGray()
        ' The Two Tone page is inserted above even when Form2.UserCYDEVEXVersion is True. Only its
        ' reconfiguration is skipped in that case.
        If Not Form2.UserCYDEVEXVersion Then
            ReconfigureTwoFrequencyTwoToneTabPage()
        End If
        ReconfigurateTwoFrequencyWithDisplayScanOthersTabPage()

        ' The two-frequency routines always use the with-display factory variant, whatever the
        ' scan or display setup of the previous model.
        ReconfigurateWithDisplayFactorySettingTabPage()

    End Sub
    'This subroutine is used for the transfering the tabpages depending of each model 
    Private Sub TabPages2125()
        ' Coming from 2133 or 2152, General2 is kept because the two-frequency layout also shows
        ' it. Only General3 to General5 (and, from 2152, the voice page) are dropped.
        Select Case Mid(OldModelName, 8, 4)

            Case "2124"  'Old J10 model
                TabControl2.TabPages.Insert(2, General2TabPage)

            Case "2132"  'Old J10 model
                TabControl2.TabPages.Insert(2, General2TabPage)
                TabControl2.TabPages.Remove(VoiceRecordTabPage)

            Case "2142"   'Old J10 model
                TabControl2.TabPages.Remove(VoiceRecordTabPage)

            Case "2133"  'Old J10 model
                TabControl2.TabPages.Remove(General3TabPage)
                TabControl2.TabPages.Remove(General4TabPage)
                TabControl2.TabPages.Remove(General5TabPage)

            Case "2152"  'Old J10 model
                TabControl2.TabPages.Remove(General3TabPage)
                TabControl2.TabPages.Remove(General4TabPage)
                TabControl2.TabPages.Remove(General5TabPage)
                TabControl2.TabPages.Remove(VoiceRecordTabPage)

        End Select

        ' Index 3 here, against 2 in the single-frequency routines, leaves room for General2,
        ' which those layouts remove.
        If Not TabControl2.TabPages.Contains(TwoToneTabPage) Then
            TabControl2.TabPages.Insert(3, TwoToneTabPage)
        End If

        If Not Form2.UserCYDEVEXVersion Then
            If Not TabControl2.TabPages.Contains(FactorySettingTabPage) Then
                TabControl2.TabPages.Insert(5, FactorySettingTabPage)
            End If
        End If

        Ch2Yes.Checked = True
        Ch3Yes.Checked = False
        Ch4Yes.Checked = False
        Ch5Yes.Checked = False

        ' Unlike 7125, 2125 uses one padding value whatever Form2.UserCYDEVEXVersion is.
        TabControl2.Padding = New System.Drawing.Point(15, 3)

        ReconfigurateTwoFrequencyConfigurationTabPage()

        ModelID.Text = "2125:Two Frequency"

        ReconfigurateTwoFrequencyGeneral1and2TabPage()

        Ch1TextBoxBackColorLightGray()
        Ch2TextBoxbackColorLightGray()
        If Not Form2.UserCYDEVEXVersion Then
            ReconfigureTwoFrequencyTwoToneTabPage()
        End If

        ReconfigurateTwoFrequencyWithDisplayScanOthersTabPage()

        ReconfigurateWithDisplayFactorySettingTabPage()

    End Sub
    'This subroutine is used for the transfering the tabpages depending of each model 
    Private Sub TabPages7124()
        ' Moving to the 7124 layout drops General2 after 7125 or 7142 and the voice page after
        ' 7132 or 7142, because this layout shows neither.
        Select Case Mid(OldModelName, 8, 4)

            Case "7125"  'Old J10 model
                TabControl2.TabPages.Remove(General2TabPage)

            Case "7132"  'Old J10 model
                TabControl2.TabPages.Remove(VoiceRecordTabPage)

            Case "7142"  'Old J10 model
                TabControl2.TabPages.Remove(General2TabPage)
                TabControl2.TabPages.Remove(VoiceRecordTabPage)

        End Select
        If Not TabControl2.TabPages.Contains(TwoToneTabPage) Then
            TabControl2.TabPages.Insert(2, TwoToneTabPage)
        End If

        If Not Form2.UserCYDEVEXVersion Then
            If Not TabControl2.TabPages.Contains(FactorySettingTabPage) Then
                TabControl2.TabPages.Insert(4, FactorySettingTabPage)
            End If
        End If

        Ch2Yes.Checked = False
        Ch3Yes.Checked = False
        Ch4Yes.Checked = False
        Ch5Yes.Checked = False

        If Not Form2.UserCYDEVEXVersion Then
            TabControl2.Padding = New System.Drawing.Point(36, 3)
        Else
            TabControl2.Padding = New System.Drawing.Point(55, 3)
        End If

        ' The label is set before the configuration page is rebuilt here, while 2124 does the same
        ' after ModelID. The two routines otherwise call the same steps in the same order.
        J100ModelID.Text = "7124:Single Frequency"

        ReconfigurateSingleFrequencyConfigurationTabPage()

        ReconfigurateSingleFrequencyGeneral1TabPage()

        Ch1TextBoxBackColorLightGray()

        ReconfigureSingleFrequencyTwoToneTabPage()

        ReconfigurateSingleFrequencyOthersTabPage()

        ReconfigurateNoDisplayFactorySettingTabPage()

    End Sub
    'This subroutine is used for the transfering the tabpages depending of each model 
    Private Sub TabPages2124()
        ' Coming from 2152, all four extra General pages and the voice page go, which leaves the
        ' base single-frequency set.
        Select Case Mid(OldModelName, 8, 4)

            Case "2125"  'Old J10 model
                TabControl2.TabPages.Remove(General2TabPage)

            Case "2132"  'Old J10 model
                TabControl2.TabPages.Remove(VoiceRecordTabPage)

            Case "2142"   'Old J10 model
                TabControl2.TabPages.Remove(General2TabPage)
                TabControl2.TabPages.Remove(VoiceRecordTabPage)

            Case "2133"  'Old J10 model
                TabControl2.TabPages.Remove(General2TabPage)
                TabControl2.TabPages.Remove(General3TabPage)
                TabControl2.TabPages.Remove(General4TabPage)
                TabControl2.TabPages.Remove(General5TabPage)

            Case "2152"  'Old J10 model
                TabControl2.TabPages.Remove(General2TabPage)
                TabControl2.TabPages.Remove(General3TabPage)
                TabControl2.TabPages.Remove(General4TabPage)
                TabControl2.TabPages.Remove(General5TabPage)
                TabControl2.TabPages.Remove(VoiceRecordTabPage)

        End Select

        If Not TabControl2.TabPages.Contains(TwoToneTabPage) Then
            TabControl2.TabPages.Insert(2, TwoToneTabPage)
        End If

        If Not Form2.UserCYDEVEXVersion Then
            If Not TabControl2.TabPages.Contains(FactorySettingTabPage) Then
                TabControl2.TabPages.Insert(4, FactorySettingTabPage)
            End If
        End If

        Ch2Yes.Checked = False
        Ch3Yes.Checked = False
        Ch4Yes.Checked = False
        Ch5Yes.Checked = False

        TabControl2.Padding = New System.Drawing.Point(26, 3)

        ModelID.Text = "2124:Single Frequency"

        ReconfigurateSingleFrequencyConfigurationTabPage()

        ReconfigurateSingleFrequencyGeneral1TabPage()

        Ch1TextBoxBackColorLightGray()

        ReconfigureSingleFrequencyTwoToneTabPage()

        ReconfigurateSingleFrequencyOthersTabPage()

        ' Both single-frequency models without voice recording use the no-display factory variant.
        ' 2132 uses the without-scan one instead.
        ReconfigurateNoDisplayFactorySettingTabPage()

    End Sub
    'This subroutine is vary the position switch depending if it is a J10 or J100
    Private Sub ReconfigurateSingleFrequencyConfigurationTabPage()
        ' CByte below accepts only 0 to 255, so each combo box is expected to have a selection
        ' when this runs.
        Dim index As Byte

        ' J10Version selects the three SwitchPosition boxes. Otherwise the four positionNFunction
        ' boxes are rebuilt.
        If J10Version Then
            ' A selection after the cutoff entry is not kept. For example, if the cutoff text sits
            ' at index 4, a selection of 6 resets to 0 and a selection of 3 stays 3. If the text
            ' is missing, IndexOf gives -1, so any selection resets.
            If SwitchPosition1.SelectedIndex > SwitchPosition1.Items.IndexOf("F1 tone/vibrate alert off duty") Then
                index = 0
            Else
                index = CByte(SwitchPosition1.SelectedIndex)
            End If
            ' SelectedIndex is read before Clear because clearing the items drops the selection.
            ' The kept index is then used as a position in SwitchPositionSingleFrequency.
            SwitchPosition1.Items.Clear()
            SwitchPosition1.Items.AddRange(SwitchPositionSingleFrequency)
            SwitchPosition1.SelectedIndex = index
            If SwitchPosition2.SelectedIndex > SwitchPosition2.Items.IndexOf("F1 tone/vibrate alert off duty") Then
                ' Each switch box falls back to a different default (0, 1 and 2 for the three
                ' boxes), while the other branch resets every box to 0.
                index = 1
            Else
                index = CByte(SwitchPosition2.SelectedIndex)
            End If
            SwitchPosition2.Items.Clear()
            SwitchPosition2.Items.AddRange(SwitchPositionSingleFrequency)
            SwitchPosition2.SelectedIndex = index
            If SwitchPosition3.SelectedIndex > SwitchPosition3.Items.IndexOf("F1 tone/vibrate alert off duty") Then
                index = 2
            Else
                index = CByte(SwitchPosition3.SelectedIndex)
            End If
            SwitchPosition3.Items.Clear()
            SwitchPosition3.Items.AddRange(SwitchPositionSingleFrequency)
            SwitchPosition3.SelectedIndex = index

        Else

            ' This branch uses "F1 Monitor" as its cutoff entry instead of the J10 one.
            If position1Function.SelectedIndex > position1Function.Items.IndexOf("F1 Monitor") Then
                index = 0
            Else
                index = CByte(position1Function.SelectedIndex)
            End If
            position1Function.Items.Clear()
            position1Function.Items.AddRange(positionSingleFrequency)
            position1Function.SelectedIndex = index
            If position2Function.SelectedIndex > position2Function.Items.IndexOf("F1 Monitor") Then
                index = 0
            Else
                index = CByte(position2Function.SelectedIndex)
            End If
            position2Function.Items.Clear()
            position2Function.Items.AddRange(positionSingleFrequency)
            position2Function.SelectedIndex = index
            If position3Function.SelectedIndex > position3Function.Items.IndexOf("F1 Monitor") Then
                index = 0
            Else
                index = CByte(position3Function.SelectedIndex)
            End If
            position3Function.Items.Clear()
            position3Function.Items.AddRange(positionSingleFrequency)
            position3Function.SelectedIndex = index
            If position4Function.SelectedIndex > position4Function.Items.IndexOf("F1 Monitor") Then
                index = 0
            Else
                index = CByte(position4Function.SelectedIndex)
            End If
            position4Function.Items.Clear()
            position4Function.Items.AddRange(positionSingleFrequency)
            position4Function.SelectedIndex = index

        End If

    End Sub
    'This subroutine is vary the position switch depending if it is a J10 or J100
    Private Sub ReconfigurateTwoFrequencyConfigurationTabPage()
        Dim index As Byte

        If J10Version Then
            ' No cutoff is checked here, so each index is kept as is. Each new list must have more
            ' entries than the kept index, or the SelectedIndex assignment throws an
            ' ArgumentOutOfRangeException.
            index = CByte(SwitchPosition1.SelectedIndex)
            SwitchPosition1.Items.Clear()
            SwitchPosition1.Items.AddRange(SwitchPositionTwoFrequency)
            SwitchPosition1.SelectedIndex = index
            index = CByte(SwitchPosition2.SelectedIndex)
            SwitchPosition2.Items.Clear()
            ' The second switch gets its own two-frequency list, while the first and third share
            ' one.
            SwitchPosition2.Items.AddRange(SwitchPosition2TwoFrequency)
            SwitchPosition2.SelectedIndex = index
            index = CByte(SwitchPosition3.SelectedIndex)
            SwitchPosition3.Items.Clear()
            SwitchPosition3.Items.AddRange(SwitchPositionTwoFrequency)
            SwitchPosition3.SelectedIndex = index
        Else
            index = CByte(position1Function.SelectedIndex)
            position1Function.Items.Clear()
            position1Function.Items.AddRange(positionTwoFrequency)
            position1Function.SelectedIndex = index
            index = CByte(position2Function.SelectedIndex)
            position2Function.Items.Clear()
            position2Function.Items.AddRange(positionTwoFrequency)
            position2Function.SelectedIndex = index
            index = CByte(position3Function.SelectedIndex)
            position3Function.Items.Clear()
            position3Function.Items.AddRange(positionTwoFrequency)
            position3Function.SelectedIndex = index
            index = CByte(position4Function.SelectedIndex)
            position4Function.Items.Clear()
            position4Function.Items.AddRange(positionTwoFrequency)
            position4Function.SelectedIndex = index

        End If

    End Sub
    'This subroutine is used to base the band of the radio on the model name in single frequency mode
    Private Sub ReconfigurateSingleFrequencyGeneral1TabPage()
        Dim TemporaryString As String
        ' Character 2 of ModelName.Text picks VHF for "3" and UHF for "4". Any other character
        ' leaves every band field unchanged.
        TemporaryString = Mid(ModelName.Text, 2, 1)

        Select Case TemporaryString
        'VHF 138MHz to 174MHz (single channel model) 138 to 144MHz (dual channel model) 
            Case "3"
                VHFOrUHF.Text = "3:VHF"
                Dim TemporaryString2 As String
                ' Character 12 holds the band letter. A letter not listed leaves the band fields
                ' as they were, even though VHFOrUHF has already been updated.
                TemporaryString2 = Mid(ModelName.Text, 12, 1)
                Select Case TemporaryString2

                    Case "A"
                        CH1Band.Text = VHFA143151
                        ' The default channel 1 frequency sits at or near the middle of the band.
                        ' For B, (151 + 159) / 2 = 155 gives "155.0000", while D gives 170 rather
                        ' than 171.
                        CH1Frequency.Text = "147.0000"
                        ' The "000.0000" format pads to three integer digits and four decimals, so
                        ' 143 becomes "143.0000".
                        LowEndFrequencyBand.Text = Format(143, "000.0000")
                        HighEndFrequencyBand.Text = Format(151, "000.0000")
                        Band.Text = "A:143-151"

                    Case "B"
                        CH1Band.Text = VHFB151159
                        CH1Frequency.Text = "155.0000"
                        LowEndFrequencyBand.Text = Format(151, "000.0000")
                        HighEndFrequencyBand.Text = Format(159, "000.0000")
                        Band.Text = "B:151-159"

                    Case "C"
                        CH1Band.Text = VHFC159167
                        CH1Frequency.Text = "163.0000"
                        LowEndFrequencyBand.Text = Format(159, "000.0000")
                        HighEndFrequencyBand.Text = Format(167, "000.0000")
                        Band.Text = "C:159-167"

                    Case "D"
                        CH1Band.Text = VHFD167175
                        CH1Frequency.Text = "170.0000"
                        LowEndFrequencyBand.Text = Format(167, "000.0000")
                        HighEndFrequencyBand.Text = Format(175, "000.0000")
                        Band.Text = "D:167-175"
                    Case "E"
                        CH1Band.Text = VHFE138143
                        CH1Frequency.Text = "140.0000"
                        ' Band E takes its low end from VHFE138143Min rather than a literal, so
                        ' changing that field changes the low end shown without touching the Band
                        ' label text.
                        LowEndFrequencyBand.Text = Format(VHFE138143Min, "000.0000")
                        HighEndFrequencyBand.Text = Format(143, "000.0000")
                        Band.Text = "E:135-143"

                End Select
        'UHF 406MHz to 512MHz (single channel model) 450 to 470MHz (dual channel model)
            Case "4"
                VHFOrUHF.Text = "4:UHF"
                Dim TemporaryString2 As String
                TemporaryString2 = Mid(ModelName.Text, 12, 1)

                Select Case TemporaryString2

                    Case "A"
                        CH1Band.Text = UHFA450458
                        CH1Frequency.Text = "454.0000"
                        ' UHF A takes its low end from UHFA450458Min rather than a literal.
                        LowEndFrequencyBand.Text = Format(UHFA450458Min, "000.0000")
                        HighEndFrequencyBand.Text = Format(458, "000.0000")
                        Band.Text = "A:450-458"

                    Case "B"
                        CH1Band.Text = UHFB458464
                        CH1Frequency.Text = "461.0000"
                        LowEndFrequencyBand.Text = Format(458, "000.0000")
                        HighEndFrequencyBand.Text = Format(464, "000.0000")
                        Band.Text = "B:458-464"

                    Case "C"
                        CH1Band.Text = UHFC464470
                        CH1Frequency.Text = "467.0000"
                        LowEndFrequencyBand.Text = Format(464, "000.0000")
                        HighEndFrequencyBand.Text = Format(470, "000.0000")
                        Band.Text = "C:464-470"

                    Case "D"
                        CH1Band.Text = UHFD470476
                        CH1Frequency.Text = "473.0000"
                        LowEndFrequencyBand.Text = Format(470, "000.0000")
                        HighEndFrequencyBand.Text = Format(476, "000.0000")
                        Band.Text = "D:470-476"

                    Case "E"
                        CH1Band.Text = UHFE476482
                        CH1Frequency.Text = "479.0000"
                        LowEndFrequencyBand.Text = Format(476, "000.0000")
                        HighEndFrequencyBand.Text = Format(482, "000.0000")
                        Band.Text = "E:476-482"

                    Case "F"
                        CH1Band.Text = UHFF482488
                        CH1Frequency.Text = "485.0000"
                        LowEndFrequencyBand.Text = Format(482, "000.0000")
                        HighEndFrequencyBand.Text = Format(488, "000.0000")
                        Band.Text = "F:482-488"

                    Case "G"
                        CH1Band.Text = UHFG488494
                        CH1Frequency.Text = "491.0000"
                        LowEndFrequencyBand.Text = Format(488, "000.0000")
                        HighEndFrequencyBand.Text = Format(494, "000.0000")
                        Band.Text = "G:488-494"

                    Case "H"
                        CH1Band.Text = UHFH494500
                        CH1Frequency.Text = "497.0000"
                        LowEndFrequencyBand.Text = Format(494, "000.0000")
                        HighEndFrequencyBand.Text = Format(500, "000.0000")
                        Band.Text = "H:494-500"

                    Case "I"
                        CH1Band.Text = UHFI500506
                        CH1Frequency.Text = "503.0000"
                        LowEndFrequencyBand.Text = Format(500, "000.0000")
                        HighEndFrequencyBand.Text = Format(506, "000.0000")
                        Band.Text = "I:500-506"

                    Case "J"
                        CH1Band.Text = UHFJ506512
                        CH1Frequency.Text = "509.0000"
                        LowEndFrequencyBand.Text = Format(506, "000.0000")
                        HighEndFrequencyBand.Text = Format(512, "000.0000")
                        Band.Text = "J:506-512"

                    Case "K"
                        ' The UHF letters K to M cover 406 to 430, below A's 450, so the letter
                        ' order does not follow frequency order.
                        CH1Band.Text = UHFK406414
                        CH1Frequency.Text = "410.0000"
                        ' Band K takes its low end from UHFK406414Min rather than a literal.
                        LowEndFrequencyBand.Text = Format(UHFK406414Min, "000.0000")
                        HighEndFrequencyBand.Text = Format(414, "000.0000")
                        Band.Text = "K:406-414"

                    Case "L"
                        CH1Band.Text = UHFL414422
                        CH1Frequency.Text = "418.0000"
                        LowEndFrequencyBand.Text = Format(414, "000.0000")
                        HighEndFrequencyBand.Text = Format(422, "000.0000")
                        Band.Text = "L:414-422"

                    Case "M"
                        CH1Band.Text = UHFM422430
                        CH1Frequency.Text = "426.0000"
                        LowEndFrequencyBand.Text = Format(422, "000.0000")
                        HighEndFrequencyBand.Text = Format(430, "000.0000")
                        Band.Text = "M:422-430"

                    Case "N"
                        ' Band N, 453 to 461, overlaps parts of A (450 to 458) and B (458 to 464).
                        ' Both of its ends come from the UHFN453461Min and UHFN453461Max fields.
                        CH1Band.Text = UHFN453461
                        CH1Frequency.Text = "457.0000"
                        LowEndFrequencyBand.Text = Format(UHFN453461Min, "000.0000")
                        HighEndFrequencyBand.Text = Format(UHFN453461Max, "000.0000")
                        Band.Text = "N:453-461"

                End Select

        End Select

    End Sub
End Class
