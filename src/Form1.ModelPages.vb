' Rebuilds the second tab control and the default channel fields when the form switches to model
' 2133, 7142, 2142 or 7132. Each routine first adds or removes pages according to the four
' characters of OldModelName from position 8, which its cases compare against earlier model
' numbers. It then makes sure the two-tone page is present and, when Form2.UserCYDEVEXVersion is
' False, the factory settings page, each at a fixed index. After that it sets which channel Yes
' boxes are checked, the tab header padding and the model ID text, and fills channel defaults
' directly or through the shared two-frequency or single-frequency routines. It colours the
' channel text boxes by the two-tone combo box mode and ends with the per-page reconfigure calls.
' The page indices are absolute, so each routine relies on the tab set left by the previous model
' matching the case it comes from.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the tab set and channel fields to model 2133, which checks channel 2 by default and
    ''' fills all five channels with band-specific frequencies taken from ModelName, rather than
    ''' calling the two-frequency General routine.
    ''' </summary>
    Private Sub TabPages2133()

        ' Mid$ takes four characters starting at position 8. A name shorter than 11 characters
        ' yields a shorter string that matches no case, so no pages are added or removed here.
        ' Coming from 2124 or 2132 inserts General2 to General5, while 2125 and 2142 start at
        ' General3 and leave any existing General2 page where it is.
        Select Case Mid$(OldModelName, 8, 4)
            Case "2124"
                ' The inserts run in ascending index order, so each page lands right after the one
                ' inserted before it. The tab page collection rejects an index beyond its current
                ' page count, so the earlier pages must already be there.
                TabControl2.TabPages.Insert(2, General2TabPage)
                TabControl2.TabPages.Insert(3, General3TabPage)
                TabControl2.TabPages.Insert(4, General4TabPage)
                TabControl2.TabPages.Insert(5, General5TabPage)
            Case "2125"
                TabControl2.TabPages.Insert(3, General3TabPage)
                TabControl2.TabPages.Insert(4, General4TabPage)
                TabControl2.TabPages.Insert(5, General5TabPage)
            Case "2132"
                TabControl2.TabPages.Insert(2, General2TabPage)
                TabControl2.TabPages.Insert(3, General3TabPage)
                TabControl2.TabPages.Insert(4, General4TabPage)
                TabControl2.TabPages.Insert(5, General5TabPage)
                ' Coming from 2132, 2142 or 2152 the voice record page is removed, so 2133 never
                ' keeps it from those models. For 2132 and 2142 this happens after the General
                ' pages are inserted.
                TabControl2.TabPages.Remove(VoiceRecordTabPage)
            Case "2142"
                TabControl2.TabPages.Insert(3, General3TabPage)
                TabControl2.TabPages.Insert(4, General4TabPage)
                TabControl2.TabPages.Insert(5, General5TabPage)
                TabControl2.TabPages.Remove(VoiceRecordTabPage)
            Case "2152"
                TabControl2.TabPages.Remove(VoiceRecordTabPage)
        End Select

        ' The Contains check stops the two-tone page from being added a second time when the
        ' previous model already showed it. Otherwise it goes in at index 6, just after the slot
        ' General5 was given above.
        If TabControl2.TabPages.Contains(TwoToneTabPage) = False Then
            TabControl2.TabPages.Insert(6, TwoToneTabPage)
        End If
        ' Only when UserCYDEVEXVersion is False is the factory settings page shown. The same flag
        ' decides whether ReconfigureTwoFrequencyTwoToneTabPage runs below.
        If Form2.UserCYDEVEXVersion = False AndAlso TabControl2.TabPages.Contains(FactorySettingTabPage) = False Then
            TabControl2.TabPages.Insert(10, FactorySettingTabPage)
        End If
        ' Channel 2 is turned on and channels 3 to 5 off as this model's default. The text box
        ' colouring further down reads these same boxes.
        Ch2Yes.Checked = True
        Ch3Yes.Checked = False
        Ch4Yes.Checked = False
        Ch5Yes.Checked = False
        ' Padding X adds horizontal space to each tab header. This model uses 26 whether or not
        ' the factory page is shown, unlike 7142 and 7132.
        TabControl2.Padding = New Point(26, 3)
        ReconfigurateTwoFrequencyConfigurationTabPage()

        ModelID.Text = "2133:Multi Frequency"
        ' The second character of ModelName selects VHF for "3" or UHF for "4". Any other
        ' character leaves VHFOrUHF, Band and every channel field at its previous value.
        Select Case Mid$(ModelName.Text, 2, 1)
            Case "3"

                VHFOrUHF.Text = "3:VHF"
                ' Character 12 of ModelName is the band letter. Each band case fills the same
                ' pattern: all five channel band boxes get one band value, channel 1 starts inside
                ' the band and channels 2 to 5 step up by 0.1, and the low and high end boxes get
                ' the band limits. For band A that is 147.0000 to 147.4000 inside 143.0000 to
                ' 151.0000. An unmatched letter leaves the band fields as they were, even though
                ' VHFOrUHF has already changed.
                Select Case Mid$(ModelName.Text, 12, 1)
                    Case "A"
                        CH1Band.Text = VHFA143151
                        CH1Frequency.Text = "147.0000"
                        Ch2Band.Text = VHFA143151
                        Ch2Frequency.Text = "147.1000"
                        ' Format with "000.0000" pads to three integer digits and four decimals,
                        ' so 143 becomes "143.0000", the same shape as the fixed frequency
                        ' strings.
                        LowEndFrequencyBand.Text = Format(143, "000.0000")
                        HighEndFrequencyBand.Text = Format(151, "000.0000")
                        Ch3Band.Text = VHFA143151
                        Ch3Frequency.Text = "147.2000"
                        Ch4Band.Text = VHFA143151
                        Ch4Frequency.Text = "147.3000"
                        Ch5Band.Text = VHFA143151
                        Ch5Frequency.Text = "147.4000"
                        Band.Text = "A:143-151"
                    Case "B"
                        CH1Band.Text = VHFB151159
                        CH1Frequency.Text = "155.0000"
                        Ch2Band.Text = VHFB151159
                        Ch2Frequency.Text = "155.1000"
                        LowEndFrequencyBand.Text = Format(151, "000.0000")
                        HighEndFrequencyBand.Text = Format(159, "000.0000")
                        Ch3Band.Text = VHFB151159
                        Ch3Frequency.Text = "155.2000"
                        Ch4Band.Text = VHFB151159
                        Ch4Frequency.Text = "155.3000"
                        Ch5Band.Text = VHFB151159
                        Ch5Frequency.Text = "155.4000"
                        Band.Text = "B:151-159"
                    Case "C"
                        CH1Band.Text = VHFC159167
                        CH1Frequency.Text = "163.0000"
                        Ch2Band.Text = VHFC159167
                        Ch2Frequency.Text = "163.1000"
                        LowEndFrequencyBand.Text = Format(159, "000.0000")
                        HighEndFrequencyBand.Text = Format(167, "000.0000")
                        Ch3Band.Text = VHFC159167
                        Ch3Frequency.Text = "163.2000"
                        Ch4Band.Text = VHFC159167
                        Ch4Frequency.Text = "163.3000"
                        Ch5Band.Text = VHFC159167
                        Ch5Frequency.Text = "163.4000"
                        Band.Text = "C:159-167"
                    Case "D"
                        CH1Band.Text = VHFD167175
                        CH1Frequency.Text = "170.0000"
                        Ch2Band.Text = VHFD167175
                        Ch2Frequency.Text = "170.1000"
                        LowEndFrequencyBand.Text = Format(167, "000.0000")
                        HighEndFrequencyBand.Text = Format(175, "000.0000")
                        Ch3Band.Text = VHFD167175
                        Ch3Frequency.Text = "170.2000"
                        Ch4Band.Text = VHFD167175
                        Ch4Frequency.Text = "170.3000"
                        Ch5Band.Text = VHFD167175
                        Ch5Frequency.Text = "170.4000"
                        Band.Text = "D:167-175"
                    Case "E"
                        CH1Band.Text = VHFE138143
                        CH1Frequency.Text = "140.0000"
                        Ch2Band.Text = VHFE138143
                        Ch2Frequency.Text = "140.1000"
                        ' The low end for band E comes from the VHFE138143Min value instead of a
                        ' literal, so the box shows whatever that value holds, formatted the same
                        ' way.
                        LowEndFrequencyBand.Text = Format(VHFE138143Min, "000.0000")
                        HighEndFrequencyBand.Text = Format(143, "000.0000")
                        Ch3Band.Text = VHFE138143
                        Ch3Frequency.Text = "140.2000"
                        Ch4Band.Text = VHFE138143
                        Ch4Frequency.Text = "140.3000"
                        Ch5Band.Text = VHFE138143
                        Ch5Frequency.Text = "140.4000"
                        Band.Text = "E:135-143"
                End Select
            Case "4"
                VHFOrUHF.Text = "4:UHF"
                ' The UHF bands follow the same pattern as VHF. Per their Band strings, bands K to
                ' M sit below band A, and band N at 453-461 overlaps bands A and B.
                Select Case Mid$(ModelName.Text, 12, 1)
                    Case "A"
                        CH1Band.Text = UHFA450458
                        CH1Frequency.Text = "454.0000"
                        Ch2Band.Text = UHFA450458
                        Ch2Frequency.Text = "454.1000"
                        ' As with VHF band E, band A's low end is read from UHFA450458Min, while
                        ' its high end stays the literal 458.
                        LowEndFrequencyBand.Text = Format(UHFA450458Min, "000.0000")
                        HighEndFrequencyBand.Text = Format(458, "000.0000")
                        Ch3Band.Text = UHFA450458
                        Ch3Frequency.Text = "454.2000"
                        Ch4Band.Text = UHFA450458
                        Ch4Frequency.Text = "454.3000"
                        Ch5Band.Text = UHFA450458
                        Ch5Frequency.Text = "454.4000"
                        Band.Text = "A:450-458"
                    Case "B"
                        CH1Band.Text = UHFB458464
                        CH1Frequency.Text = "461.0000"
                        Ch2Band.Text = UHFB458464
                        Ch2Frequency.Text = "461.1000"
                        LowEndFrequencyBand.Text = Format(458, "000.0000")
                        HighEndFrequencyBand.Text = Format(464, "000.0000")
                        Ch3Band.Text = UHFB458464
                        Ch3Frequency.Text = "461.2000"
                        Ch4Band.Text = UHFB458464
                        Ch4Frequency.Text = "461.3000"
                        Ch5Band.Text = UHFB458464
                        Ch5Frequency.Text = "461.4000"
                        Band.Text = "B:458-464"
                    Case "C"
                        CH1Band.Text = UHFC464470
                        CH1Frequency.Text = "467.0000"
                        Ch2Band.Text = UHFC464470
                        Ch2Frequency.Text = "467.1000"
                        LowEndFrequencyBand.Text = Format(464, "000.0000")
                        HighEndFrequencyBand.Text = Format(470, "000.0000")
                        Ch3Band.Text = UHFC464470
                        Ch3Frequency.Text = "467.2000"
                        Ch4Band.Text = UHFC464470
                        Ch4Frequency.Text = "467.3000"
                        Ch5Band.Text = UHFC464470
                        Ch5Frequency.Text = "467.4000"
                        Band.Text = "C:464-470"
                    Case "D"
                        CH1Band.Text = UHFD470476
                        CH1Frequency.Text = "473.0000"
                        Ch2Band.Text = UHFD470476
                        Ch2Frequency.Text = "473.1000"
                        LowEndFrequencyBand.Text = Format(470, "000.0000")
                        HighEndFrequencyBand.Text = Format(476, "000.0000")
                        Ch3Band.Text = UHFD470476
                        Ch3Frequency.Text = "473.2000"
                        Ch4Band.Text = UHFD470476
                        Ch4Frequency.Text = "473.3000"
                        Ch5Band.Text = UHFD470476
                        Ch5Frequency.Text = "473.4000"
                        Band.Text = "D:470-476"
                    Case "E"
                        CH1Band.Text = UHFE476482
                        CH1Frequency.Text = "479.0000"
                        Ch2Band.Text = UHFE476482
                        Ch2Frequency.Text = "479.1000"
                        LowEndFrequencyBand.Text = Format(476, "000.0000")
                        HighEndFrequencyBand.Text = Format(482, "000.0000")
                        Ch3Band.Text = UHFE476482
                        Ch3Frequency.Text = "479.2000"
                        Ch4Band.Text = UHFE476482
                        Ch4Frequency.Text = "479.3000"
                        Ch5Band.Text = UHFE476482
                        Ch5Frequency.Text = "479.4000"
                        Band.Text = "E:476-482"
                    Case "F"
                        CH1Band.Text = UHFF482488
                        CH1Frequency.Text = "485.0000"
                        Ch2Band.Text = UHFF482488
                        Ch2Frequency.Text = "485.1000"
                        LowEndFrequencyBand.Text = Format(482, "000.0000")
                        HighEndFrequencyBand.Text = Format(488, "000.0000")
                        Ch3Band.Text = UHFF482488
                        Ch3Frequency.Text = "485.2000"
                        Ch4Band.Text = UHFF482488
                        Ch4Frequency.Text = "485.3000"
                        Ch5Band.Text = UHFF482488
                        Ch5Frequency.Text = "485.4000"
                        Band.Text = "F:482-488"
                    Case "G"
                        CH1Band.Text = UHFG488494
                        CH1Frequency.Text = "491.0000"
                        Ch2Band.Text = UHFG488494
                        Ch2Frequency.Text = "491.1000"
                        LowEndFrequencyBand.Text = Format(488, "000.0000")
                        HighEndFrequencyBand.Text = Format(494, "000.0000")
                        Ch3Band.Text = UHFG488494
                        Ch3Frequency.Text = "491.2000"
                        Ch4Band.Text = UHFG488494
                        Ch4Frequency.Text = "491.3000"
                        Ch5Band.Text = UHFG488494
                        Ch5Frequency.Text = "491.4000"
                        Band.Text = "G:488-494"
                    Case "H"
                        CH1Band.Text = UHFH494500
                        CH1Frequency.Text = "497.0000"
                        Ch2Band.Text = UHFH494500
                        Ch2Frequency.Text = "497.1000"
                        LowEndFrequencyBand.Text = Format(494, "000.0000")
                        HighEndFrequencyBand.Text = Format(500, "000.0000")
                        Ch3Band.Text = UHFH494500
                        Ch3Frequency.Text = "497.2000"
                        Ch4Band.Text = UHFH494500
                        Ch4Frequency.Text = "497.3000"
                        Ch5Band.Text = UHFH494500
                        Ch5Frequency.Text = "497.4000"
                        Band.Text = "H:494-500"
                    Case "I"
                        CH1Band.Text = UHFI500506
                        CH1Frequency.Text = "503.0000"
                        Ch2Band.Text = UHFI500506
                        Ch2Frequency.Text = "503.1000"
                        LowEndFrequencyBand.Text = Format(500, "000.0000")
                        HighEndFrequencyBand.Text = Format(506, "000.0000")
                        Ch3Band.Text = UHFI500506
                        Ch3Frequency.Text = "503.2000"
                        Ch4Band.Text = UHFI500506
                        Ch4Frequency.Text = "503.3000"
                        Ch5Band.Text = UHFI500506
                        Ch5Frequency.Text = "503.4000"
                        Band.Text = "I:500-506"
                    Case "J"
                        CH1Band.Text = UHFJ506512
                        CH1Frequency.Text = "509.0000"
                        Ch2Band.Text = UHFJ506512
                        Ch2Frequency.Text = "509.1000"
                        LowEndFrequencyBand.Text = Format(506, "000.0000")
                        HighEndFrequencyBand.Text = Format(512, "000.0000")
                        Ch3Band.Text = UHFJ506512
                        Ch3Frequency.Text = "509.2000"
                        Ch4Band.Text = UHFJ506512
                        Ch4Frequency.Text = "509.3000"
                        Ch5Band.Text = UHFJ506512
                        Ch5Frequency.Text = "509.4000"
                        Band.Text = "J:506-512"
                    Case "K"
                        CH1Band.Text = UHFK406414
                        CH1Frequency.Text = "410.0000"
                        Ch2Band.Text = UHFK406414
                        Ch2Frequency.Text = "410.1000"
                        LowEndFrequencyBand.Text = Format(UHFK406414Min, "000.0000")
                        HighEndFrequencyBand.Text = Format(414, "000.0000")
                        Ch3Band.Text = UHFK406414
                        Ch3Frequency.Text = "410.2000"
                        Ch4Band.Text = UHFK406414
                        Ch4Frequency.Text = "410.3000"
                        Ch5Band.Text = UHFK406414
                        Ch5Frequency.Text = "410.4000"
                        Band.Text = "K:406-414"
                    Case "L"
                        CH1Band.Text = UHFL414422
                        CH1Frequency.Text = "418.0000"
                        Ch2Band.Text = UHFL414422
                        Ch2Frequency.Text = "418.1000"
                        LowEndFrequencyBand.Text = Format(414, "000.0000")
                        HighEndFrequencyBand.Text = Format(422, "000.0000")
                        Ch3Band.Text = UHFL414422
                        Ch3Frequency.Text = "418.2000"
                        Ch4Band.Text = UHFL414422
                        Ch4Frequency.Text = "418.3000"
                        Ch5Band.Text = UHFL414422
                        Ch5Frequency.Text = "418.4000"
                        Band.Text = "L:414-422"
                    Case "M"
                        CH1Band.Text = UHFM422430
                        CH1Frequency.Text = "426.0000"
                        Ch2Band.Text = UHFM422430
                        Ch2Frequency.Text = "426.1000"
                        LowEndFrequencyBand.Text = Format(422, "000.0000")
                        HighEndFrequencyBand.Text = Format(430, "000.0000")
                        Ch3Band.Text = UHFM422430
                        Ch3Frequency.Text = "426.2000"
                        Ch4Band.Text = UHFM422430
                        Ch4Frequency.Text = "426.3000"
                        Ch5Band.Text = UHFM422430
                        Ch5Frequency.Text = "426.4000"
                        Band.Text = "M:422-430"
                    Case "N"
                        CH1Band.Text = UHFN453461
                        CH1Frequency.Text = "457.0000"
                        Ch2Band.Text = UHFN453461
                        Ch2Frequency.Text = "457.1000"
                        ' Both limits for band N come from UHFN453461Min and UHFN453461Max instead
                        ' of literals.
                        LowEndFrequencyBand.Text = Format(UHFN453461Min, "000.0000")
                        HighEndFrequencyBand.Text = Format(UHFN453461Max, "000.0000")
                        Ch3Band.Text = UHFN453461
                        Ch3Frequency.Text = "457.2000"
                        Ch4Band.Text = UHFN453461
                        Ch4Frequency.Text = "457.3000"
                        Ch5Band.Text = UHFN453461
                        Ch5Frequency.Text = "457.4000"
                        Band.Text = "N:453-461"
                End Select
        End Select

        ' In Special Text mode channel 1 is always white and channels 2 to 5 are white only when
        ' their Yes box is checked. In any other mode all five go light gray. With the defaults
        ' set earlier, Special Text gives white for channels 1 and 2 and gray for 3 to 5, unless
        ' code run since then changed those boxes.
        If TwoToneAddressOrSpecialTextComboBox.Text = "Special Text" Then
            Ch1TextBoxBackColorWhite()
            If Ch2Yes.Checked = True Then
                Ch2TextBoxBackColorWhite()
            Else
                Ch2TextBoxbackColorLightGray()
            End If
            If Ch3Yes.Checked = True Then
                Ch3TextBoxBackColorWhite()
            Else
                Ch3TextBoxBackColorLightGray()
            End If
            If Ch4Yes.Checked = True Then
                Ch4TextBoxBackColorWhite()
            Else
                Ch4TextBoxBackColorLightGray()
            End If
            If Ch5Yes.Checked = True Then
                Ch5TextBoxBackColorWhite()
            Else
                Ch5TextBoxBackColorLightGray()
            End If
        Else
            Ch1TextBoxBackColorLightGray()
            Ch2TextBoxbackColorLightGray()
            Ch3TextBoxBackColorLightGray()
            Ch4TextBoxBackColorLightGray()
            Ch5TextBoxBackColorLightGray()
        End If

        If Form2.UserCYDEVEXVersion = False Then
            ReconfigureTwoFrequencyTwoToneTabPage()
        End If
        ' These last two calls run for every value of UserCYDEVEXVersion, including when the
        ' factory settings page was not inserted, and they run after the band and colour setup.
        ReconfigurateTwoFrequencyWithDisplayScanOthersTabPage()
        ReconfigurateWithDisplayFactorySettingTabPage()

    End Sub 'TabPages2133

    ''' <summary>
    ''' Switches to model 7142, a two-frequency model that writes its ID to J100ModelID rather than
    ''' ModelID. It sets no frequencies itself and relies on the shared two-frequency routines for
    ''' channel values.
    ''' </summary>
    Private Sub TabPages7142()

        ' Coming from 7124 adds both General2 and the voice record page, from 7125 only the voice
        ' record page, and from 7132 only General2. Any other previous model changes no pages
        ' here.
        Select Case Mid$(OldModelName, 8, 4)
            Case "7124"
                TabControl2.TabPages.Insert(2, General2TabPage)
                TabControl2.TabPages.Insert(4, VoiceRecordTabPage)
            Case "7125"
                TabControl2.TabPages.Insert(4, VoiceRecordTabPage)
            Case "7132"
                TabControl2.TabPages.Insert(2, General2TabPage)
        End Select
        ' The two-tone page goes in at index 3 here, against 6 for 2133, and only if it is not
        ' already present.
        If TabControl2.TabPages.Contains(TwoToneTabPage) = False Then
            TabControl2.TabPages.Insert(3, TwoToneTabPage)
        End If
        ' Each model routine inserts the factory page at its own fixed index: 10, 6, 7 and 5
        ' across these routines. If the earlier pages differ from what that index assumes, the
        ' page lands in another slot.
        If Form2.UserCYDEVEXVersion = False AndAlso TabControl2.TabPages.Contains(FactorySettingTabPage) = False Then
            TabControl2.TabPages.Insert(6, FactorySettingTabPage)
        End If
        Ch2Yes.Checked = True
        Ch3Yes.Checked = False
        Ch4Yes.Checked = False
        Ch5Yes.Checked = False
        ' The tab width here depends on whether the factory page is shown. With it hidden,
        ' 22 is used.
        If Form2.UserCYDEVEXVersion = False Then
            TabControl2.Padding = New Point(34, 3)
        Else
            TabControl2.Padding = New Point(22, 3)
        End If
        ReconfigurateTwoFrequencyConfigurationTabPage()

        J100ModelID.Text = "7142:Two Frequency W/Voice Recording"
        ' Called after the ID text is written, in the same order as 2142. This routine has no
        ' channel text box colouring block of its own.
        ReconfigurateTwoFrequencyGeneral1and2TabPage()

        If Form2.UserCYDEVEXVersion = False Then
            ReconfigureTwoFrequencyTwoToneTabPage()
        End If
        ' As in 2133, these final calls run whether or not the factory page is shown.
        ReconfigurateTwoFrequencyWithDisplayScanOthersTabPage()
        ReconfigurateWithDisplayFactorySettingTabPage()

    End Sub 'TabPages7142

    ''' <summary>
    ''' Switches to model 2142, the two-frequency voice recording model that writes to ModelID. It
    ''' follows the 7142 steps with different page indices and also colours the channel 1 and 2 text
    ''' boxes.
    ''' </summary>
    Private Sub TabPages2142()

        ' Coming from 2133 or 2152, General3 to General5 are removed. From 2133 the voice record
        ' page is also inserted, while from 2152 it is left as it is. From 2124 and 2132, General2
        ' is added.
        Select Case Mid$(OldModelName, 8, 4)
            Case "2124"
                TabControl2.TabPages.Insert(2, General2TabPage)
                TabControl2.TabPages.Insert(5, VoiceRecordTabPage)
            Case "2125"
                TabControl2.TabPages.Insert(5, VoiceRecordTabPage)
            Case "2132"
                TabControl2.TabPages.Insert(2, General2TabPage)
            Case "2133"
                TabControl2.TabPages.Remove(General3TabPage)
                TabControl2.TabPages.Remove(General4TabPage)
                TabControl2.TabPages.Remove(General5TabPage)
                ' This insert comes after the three removals, so index 5 is counted against the
                ' shortened collection.
                TabControl2.TabPages.Insert(5, VoiceRecordTabPage)
            Case "2152"
                TabControl2.TabPages.Remove(General3TabPage)
                TabControl2.TabPages.Remove(General4TabPage)
                TabControl2.TabPages.Remove(General5TabPage)

        End Select
        ' The two-tone page goes in at index 3 rather than 6 as for 2133, since this layout has no
        ' General3 to General5 ahead of it.
        If TabControl2.TabPages.Contains(TwoToneTabPage) = False Then
            TabControl2.TabPages.Insert(3, TwoToneTabPage)
        End If
        If Form2.UserCYDEVEXVersion = False AndAlso TabControl2.TabPages.Contains(FactorySettingTabPage) = False Then
            TabControl2.TabPages.Insert(7, FactorySettingTabPage)
        End If
        Ch2Yes.Checked = True
        Ch3Yes.Checked = False
        Ch4Yes.Checked = False
        Ch5Yes.Checked = False
        ' This uses the same padding of 26 as 2133, whatever the factory page flag.
        TabControl2.Padding = New Point(26, 3)
        ReconfigurateTwoFrequencyConfigurationTabPage()

        ModelID.Text = "2142:Two Frequency W/Voice Recording"
        ReconfigurateTwoFrequencyGeneral1and2TabPage()

        ' Only the channel 1 and 2 text boxes are coloured here. With Ch2Yes just checked, Special
        ' Text mode makes both white, and any other mode makes both light gray.
        If TwoToneAddressOrSpecialTextComboBox.Text = "Special Text" Then
            Ch1TextBoxBackColorWhite()
            If Ch2Yes.Checked = True Then
                Ch2TextBoxBackColorWhite()
            Else
                Ch2TextBoxbackColorLightGray()
            End If
        Else
            Ch1TextBoxBackColorLightGray()
            Ch2TextBoxbackColorLightGray()
        End If

        If Form2.UserCYDEVEXVersion = False Then
            ReconfigureTwoFrequencyTwoToneTabPage()
        End If
        ReconfigurateTwoFrequencyWithDisplayScanOthersTabPage()
        ReconfigurateWithDisplayFactorySettingTabPage()

    End Sub 'TabPages2142

    ''' <summary>
    ''' Switches to model 7132, a single-frequency voice recording model. It clears every extra
    ''' channel box and uses the single-frequency configuration, General1, two-tone, others and
    ''' WithoutScan factory routines in place of the two-frequency ones.
    ''' </summary>
    Private Sub TabPages7132()
        ' From 7125 and 7142, General2 is removed. 7124 and 7125 get the voice record page at
        ' index 4, and for 7125 that insert follows the removal, so the index counts the shorter
        ' collection.
        Select Case Mid$(OldModelName, 8, 4)
            Case "7124"
                TabControl2.TabPages.Insert(4, VoiceRecordTabPage)
            Case "7125"
                TabControl2.TabPages.Remove(General2TabPage)
                TabControl2.TabPages.Insert(4, VoiceRecordTabPage)
            Case "7142"
                TabControl2.TabPages.Remove(General2TabPage)
        End Select

        ' The two-tone page sits at index 2 here, the lowest of the four routines, because no
        ' General2 insert comes before it.
        If TabControl2.TabPages.Contains(TwoToneTabPage) = False Then
            TabControl2.TabPages.Insert(2, TwoToneTabPage)
        End If
        If Form2.UserCYDEVEXVersion = False AndAlso TabControl2.TabPages.Contains(FactorySettingTabPage) = False Then
            TabControl2.TabPages.Insert(5, FactorySettingTabPage)
        End If

        ' Ch2Yes to Ch5Yes are all cleared, including channel 2, which the two-frequency routines
        ' turn on.
        Ch2Yes.Checked = False
        Ch3Yes.Checked = False
        Ch4Yes.Checked = False
        Ch5Yes.Checked = False
        ' Padding is 23 with the factory page shown and 37 without it, whereas 7142 uses 34 and 22
        ' for the same two cases.
        If Form2.UserCYDEVEXVersion = False Then
            TabControl2.Padding = New Point(23, 3)
        Else
            TabControl2.Padding = New Point(37, 3)
        End If
        ReconfigurateSingleFrequencyConfigurationTabPage()

        J100ModelID.Text = "7132:Single Frequency W/Voice Recording"
        ReconfigurateSingleFrequencyGeneral1TabPage()

        ' Only channel 1 is coloured: white in Special Text mode, light gray otherwise.
        If TwoToneAddressOrSpecialTextComboBox.Text = "Special Text" Then
            Ch1TextBoxBackColorWhite()
        Else
            Ch1TextBoxBackColorLightGray()
        End If
        ' Unlike the other models, the two-tone page is set up here whatever the value of
        ' UserCYDEVEXVersion.
        ReconfigureSingleFrequencyTwoToneTabPage()

        ' Both final routines run for every value of UserCYDEVEXVersion. The factory routine here
        ' is the WithoutScan variant, not the WithDisplay one the other three models call.
        ReconfigurateSingleFrequencyOthersTabPage()
        ReconfigurateWithoutScanFactorySettingTabPage()

    End Sub 'TabPages7132

End Class
