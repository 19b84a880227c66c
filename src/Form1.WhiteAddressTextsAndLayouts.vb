' Unlocks address text boxes for the five channels and rearranges the controls on the scan and
' two-tone tab pages to suit the chosen layout. Each channel's address routine reads fifteen "Yes"
' options and makes the matching text box editable, leaving unchecked rows untouched. The layout
' routines show, hide and reposition fixed sets of controls, and choose between rows based on the
' J10Version and J10OldVersion fields and on Form2.UserCYDEVEXVersion. None of these routines
' restores a control it skips, so the final screen depends on the state the controls were in
' before the call.
Option Explicit On

Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only ever unlocks boxes and never locks them. A box whose Yes option is unchecked keeps
    ''' whatever BackColor, Cursor and ReadOnly it already had, so calling this after a Yes is
    ''' cleared will not grey that box out.
    ''' </summary>
    Private Sub Ch1TextBoxBackColorWhite()

        ' Each of the fifteen blocks tests its own option on its own, so any mix of checked
        ' addresses works, including none (then nothing changes) or all fifteen.
        If Ch1Address1Yes.Checked = True Then
            ' A read-only WinForms TextBox is drawn with the system control colour unless
            ' BackColor is set, so white is assigned explicitly to give the box the normal
            ' editable look.
            Ch1Address1TextBox.BackColor = Color.White
            ' The I-beam cursor tells the user the box accepts typing.
            Ch1Address1TextBox.Cursor = Cursors.IBeam
            ' This is the assignment that actually allows typing; the colour and cursor changes
            ' above are only visual.
            Ch1Address1TextBox.ReadOnly = False
        End If
        If Ch1Address2Yes.Checked = True Then
            Ch1Address2TextBox.BackColor = Color.White
            Ch1Address2TextBox.Cursor = Cursors.IBeam
            Ch1Address2TextBox.ReadOnly = False
        End If
        If Ch1Address3Yes.Checked = True Then
            Ch1Address3TextBox.BackColor = Color.White
            Ch1Address3TextBox.Cursor = Cursors.IBeam
            Ch1Address3TextBox.ReadOnly = False
        End If
        If Ch1Address4Yes.Checked = True Then
            Ch1Address4TextBox.BackColor = Color.White
            Ch1Address4TextBox.Cursor = Cursors.IBeam
            Ch1Address4TextBox.ReadOnly = False
        End If
        If Ch1Address5Yes.Checked = True Then
            Ch1Address5TextBox.BackColor = Color.White
            Ch1Address5TextBox.Cursor = Cursors.IBeam
            Ch1Address5TextBox.ReadOnly = False
        End If
        If Ch1Address6Yes.Checked = True Then
            Ch1Address6TextBox.BackColor = Color.White
            Ch1Address6TextBox.Cursor = Cursors.IBeam
            Ch1Address6TextBox.ReadOnly = False
        End If
        If Ch1Address7Yes.Checked = True Then
            Ch1Address7TextBox.BackColor = Color.White
            Ch1Address7TextBox.Cursor = Cursors.IBeam
            Ch1Address7TextBox.ReadOnly = False
        End If
        If Ch1Address8Yes.Checked = True Then
            Ch1Address8TextBox.BackColor = Color.White
            Ch1Address8TextBox.Cursor = Cursors.IBeam
            Ch1Address8TextBox.ReadOnly = False
        End If
        If Ch1Address9Yes.Checked = True Then
            Ch1Address9TextBox.BackColor = Color.White
            Ch1Address9TextBox.Cursor = Cursors.IBeam
            Ch1Address9TextBox.ReadOnly = False
        End If

        ' Addresses 10 to 15 follow the same three-step pattern as 1 to 9.
        If Ch1Address10Yes.Checked = True Then
            Ch1Address10TextBox.BackColor = Color.White
            Ch1Address10TextBox.Cursor = Cursors.IBeam
            Ch1Address10TextBox.ReadOnly = False
        End If
        If Ch1Address11Yes.Checked = True Then
            Ch1Address11TextBox.BackColor = Color.White
            Ch1Address11TextBox.Cursor = Cursors.IBeam
            Ch1Address11TextBox.ReadOnly = False
        End If
        If Ch1Address12Yes.Checked = True Then
            Ch1Address12TextBox.BackColor = Color.White
            Ch1Address12TextBox.Cursor = Cursors.IBeam
            Ch1Address12TextBox.ReadOnly = False
        End If
        If Ch1Address13Yes.Checked = True Then
            Ch1Address13TextBox.BackColor = Color.White
            Ch1Address13TextBox.Cursor = Cursors.IBeam
            Ch1Address13TextBox.ReadOnly = False
        End If
        If Ch1Address14Yes.Checked = True Then
            Ch1Address14TextBox.BackColor = Color.White
            Ch1Address14TextBox.Cursor = Cursors.IBeam
            Ch1Address14TextBox.ReadOnly = False
        End If
        If Ch1Address15Yes.Checked = True Then
            Ch1Address15TextBox.BackColor = Color.White
            Ch1Address15TextBox.Cursor = Cursors.IBeam
            Ch1Address15TextBox.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the channel 1 routine, applied to the fifteen channel 2 option and text box
    ''' pairs. Unchecked rows are left as they are.
    ''' </summary>
    Private Sub Ch2TextBoxBackColorWhite()
        ' The test is on the option's Checked value alone, so the state of channel 1 has no effect
        ' here.
        If Ch2Address1Yes.Checked = True Then
            Ch2Address1TextBox.BackColor = Color.White
            Ch2Address1TextBox.Cursor = Cursors.IBeam
            Ch2Address1TextBox.ReadOnly = False

        End If
        If Ch2Address2Yes.Checked = True Then
            Ch2Address2TextBox.BackColor = Color.White
            Ch2Address2TextBox.Cursor = Cursors.IBeam
            Ch2Address2TextBox.ReadOnly = False
        End If
        If Ch2Address3Yes.Checked = True Then
            Ch2Address3TextBox.BackColor = Color.White
            Ch2Address3TextBox.Cursor = Cursors.IBeam
            Ch2Address3TextBox.ReadOnly = False
        End If
        If Ch2Address4Yes.Checked = True Then
            Ch2Address4TextBox.BackColor = Color.White
            Ch2Address4TextBox.Cursor = Cursors.IBeam
            Ch2Address4TextBox.ReadOnly = False
        End If
        If Ch2Address5Yes.Checked = True Then
            Ch2Address5TextBox.BackColor = Color.White
            Ch2Address5TextBox.Cursor = Cursors.IBeam
            Ch2Address5TextBox.ReadOnly = False
        End If
        If Ch2Address6Yes.Checked = True Then
            Ch2Address6TextBox.BackColor = Color.White
            Ch2Address6TextBox.Cursor = Cursors.IBeam
            Ch2Address6TextBox.ReadOnly = False
        End If
        If Ch2Address7Yes.Checked = True Then
            Ch2Address7TextBox.BackColor = Color.White
            Ch2Address7TextBox.Cursor = Cursors.IBeam
            Ch2Address7TextBox.ReadOnly = False
        End If
        If Ch2Address8Yes.Checked = True Then
            Ch2Address8TextBox.BackColor = Color.White
            Ch2Address8TextBox.Cursor = Cursors.IBeam
            Ch2Address8TextBox.ReadOnly = False
        End If
        If Ch2Address9Yes.Checked = True Then
            Ch2Address9TextBox.BackColor = Color.White
            Ch2Address9TextBox.Cursor = Cursors.IBeam
            Ch2Address9TextBox.ReadOnly = False
        End If

        ' The second group, addresses 10 to 15, repeats the same three assignments.
        If Ch2Address10Yes.Checked = True Then
            Ch2Address10TextBox.BackColor = Color.White
            Ch2Address10TextBox.Cursor = Cursors.IBeam
            Ch2Address10TextBox.ReadOnly = False
        End If
        If Ch2Address11Yes.Checked = True Then
            Ch2Address11TextBox.BackColor = Color.White
            Ch2Address11TextBox.Cursor = Cursors.IBeam
            Ch2Address11TextBox.ReadOnly = False
        End If
        If Ch2Address12Yes.Checked = True Then
            Ch2Address12TextBox.BackColor = Color.White
            Ch2Address12TextBox.Cursor = Cursors.IBeam
            Ch2Address12TextBox.ReadOnly = False
        End If
        If Ch2Address13Yes.Checked = True Then
            Ch2Address13TextBox.BackColor = Color.White
            Ch2Address13TextBox.Cursor = Cursors.IBeam
            Ch2Address13TextBox.ReadOnly = False
        End If
        If Ch2Address14Yes.Checked = True Then
            Ch2Address14TextBox.BackColor = Color.White
            Ch2Address14TextBox.Cursor = Cursors.IBeam
            Ch2Address14TextBox.ReadOnly = False
        End If
        If Ch2Address15Yes.Checked = True Then
            Ch2Address15TextBox.BackColor = Color.White
            Ch2Address15TextBox.Cursor = Cursors.IBeam
            Ch2Address15TextBox.ReadOnly = False
        End If
    End Sub
    ''' <summary>
    ''' Channel 3 counterpart of the routine above. It only unlocks, so a box for an unchecked
    ''' address keeps its previous look and read-only state.
    ''' </summary>
    Private Sub Ch3TextBoxBackColorWhite()
        If Ch3Address1Yes.Checked = True Then
            Ch3Address1TextBox.BackColor = Color.White
            Ch3Address1TextBox.Cursor = Cursors.IBeam
            Ch3Address1TextBox.ReadOnly = False

        End If
        If Ch3Address2Yes.Checked = True Then
            Ch3Address2TextBox.BackColor = Color.White
            Ch3Address2TextBox.Cursor = Cursors.IBeam
            Ch3Address2TextBox.ReadOnly = False
        End If
        If Ch3Address3Yes.Checked = True Then
            Ch3Address3TextBox.BackColor = Color.White
            Ch3Address3TextBox.Cursor = Cursors.IBeam
            Ch3Address3TextBox.ReadOnly = False
        End If
        If Ch3Address4Yes.Checked = True Then
            Ch3Address4TextBox.BackColor = Color.White
            Ch3Address4TextBox.Cursor = Cursors.IBeam
            Ch3Address4TextBox.ReadOnly = False
        End If
        If Ch3Address5Yes.Checked = True Then
            Ch3Address5TextBox.BackColor = Color.White
            Ch3Address5TextBox.Cursor = Cursors.IBeam
            Ch3Address5TextBox.ReadOnly = False
        End If
        If Ch3Address6Yes.Checked = True Then
            Ch3Address6TextBox.BackColor = Color.White
            Ch3Address6TextBox.Cursor = Cursors.IBeam
            Ch3Address6TextBox.ReadOnly = False
        End If
        If Ch3Address7Yes.Checked = True Then
            Ch3Address7TextBox.BackColor = Color.White
            Ch3Address7TextBox.Cursor = Cursors.IBeam
            Ch3Address7TextBox.ReadOnly = False
        End If
        If Ch3Address8Yes.Checked = True Then
            Ch3Address8TextBox.BackColor = Color.White
            Ch3Address8TextBox.Cursor = Cursors.IBeam
            Ch3Address8TextBox.ReadOnly = False
        End If
        If Ch3Address9Yes.Checked = True Then
            Ch3Address9TextBox.BackColor = Color.White
            Ch3Address9TextBox.Cursor = Cursors.IBeam
            Ch3Address9TextBox.ReadOnly = False
        End If

        ' Addresses 10 to 15 for channel 3, handled the same way as the first nine.
        If Ch3Address10Yes.Checked = True Then
            Ch3Address10TextBox.BackColor = Color.White
            Ch3Address10TextBox.Cursor = Cursors.IBeam
            Ch3Address10TextBox.ReadOnly = False
        End If
        If Ch3Address11Yes.Checked = True Then
            Ch3Address11TextBox.BackColor = Color.White
            Ch3Address11TextBox.Cursor = Cursors.IBeam
            Ch3Address11TextBox.ReadOnly = False
        End If
        If Ch3Address12Yes.Checked = True Then
            Ch3Address12TextBox.BackColor = Color.White
            Ch3Address12TextBox.Cursor = Cursors.IBeam
            Ch3Address12TextBox.ReadOnly = False
        End If
        If Ch3Address13Yes.Checked = True Then
            Ch3Address13TextBox.BackColor = Color.White
            Ch3Address13TextBox.Cursor = Cursors.IBeam
            Ch3Address13TextBox.ReadOnly = False
        End If
        If Ch3Address14Yes.Checked = True Then
            Ch3Address14TextBox.BackColor = Color.White
            Ch3Address14TextBox.Cursor = Cursors.IBeam
            Ch3Address14TextBox.ReadOnly = False
        End If
        If Ch3Address15Yes.Checked = True Then
            Ch3Address15TextBox.BackColor = Color.White
            Ch3Address15TextBox.Cursor = Cursors.IBeam
            Ch3Address15TextBox.ReadOnly = False
        End If
    End Sub
    ''' <summary>
    ''' Channel 4 counterpart. For every address n from 1 to 15, Ch4AddressnYes decides whether
    ''' Ch4AddressnTextBox becomes editable.
    ''' </summary>
    Private Sub Ch4TextBoxBackColorWhite()
        If Ch4Address1Yes.Checked = True Then
            Ch4Address1TextBox.BackColor = Color.White
            Ch4Address1TextBox.Cursor = Cursors.IBeam
            Ch4Address1TextBox.ReadOnly = False

        End If
        If Ch4Address2Yes.Checked = True Then
            Ch4Address2TextBox.BackColor = Color.White
            Ch4Address2TextBox.Cursor = Cursors.IBeam
            Ch4Address2TextBox.ReadOnly = False
        End If
        If Ch4Address3Yes.Checked = True Then
            Ch4Address3TextBox.BackColor = Color.White
            Ch4Address3TextBox.Cursor = Cursors.IBeam
            Ch4Address3TextBox.ReadOnly = False
        End If
        If Ch4Address4Yes.Checked = True Then
            Ch4Address4TextBox.BackColor = Color.White
            Ch4Address4TextBox.Cursor = Cursors.IBeam
            Ch4Address4TextBox.ReadOnly = False
        End If
        If Ch4Address5Yes.Checked = True Then
            Ch4Address5TextBox.BackColor = Color.White
            Ch4Address5TextBox.Cursor = Cursors.IBeam
            Ch4Address5TextBox.ReadOnly = False
        End If
        If Ch4Address6Yes.Checked = True Then
            Ch4Address6TextBox.BackColor = Color.White
            Ch4Address6TextBox.Cursor = Cursors.IBeam
            Ch4Address6TextBox.ReadOnly = False
        End If
        If Ch4Address7Yes.Checked = True Then
            Ch4Address7TextBox.BackColor = Color.White
            Ch4Address7TextBox.Cursor = Cursors.IBeam
            Ch4Address7TextBox.ReadOnly = False
        End If
        If Ch4Address8Yes.Checked = True Then
            Ch4Address8TextBox.BackColor = Color.White
            Ch4Address8TextBox.Cursor = Cursors.IBeam
            Ch4Address8TextBox.ReadOnly = False
        End If
        If Ch4Address9Yes.Checked = True Then
            Ch4Address9TextBox.BackColor = Color.White
            Ch4Address9TextBox.Cursor = Cursors.IBeam
            Ch4Address9TextBox.ReadOnly = False
        End If

        ' Addresses 10 to 15 for channel 4.
        If Ch4Address10Yes.Checked = True Then
            Ch4Address10TextBox.BackColor = Color.White
            Ch4Address10TextBox.Cursor = Cursors.IBeam
            Ch4Address10TextBox.ReadOnly = False
        End If
        If Ch4Address11Yes.Checked = True Then
            Ch4Address11TextBox.BackColor = Color.White
            Ch4Address11TextBox.Cursor = Cursors.IBeam
            Ch4Address11TextBox.ReadOnly = False
        End If
        If Ch4Address12Yes.Checked = True Then
            Ch4Address12TextBox.BackColor = Color.White
            Ch4Address12TextBox.Cursor = Cursors.IBeam
            Ch4Address12TextBox.ReadOnly = False
        End If
        If Ch4Address13Yes.Checked = True Then
            Ch4Address13TextBox.BackColor = Color.White
            Ch4Address13TextBox.Cursor = Cursors.IBeam
            Ch4Address13TextBox.ReadOnly = False
        End If
        If Ch4Address14Yes.Checked = True Then
            Ch4Address14TextBox.BackColor = Color.White
            Ch4Address14TextBox.Cursor = Cursors.IBeam
            Ch4Address14TextBox.ReadOnly = False
        End If
        If Ch4Address15Yes.Checked = True Then
            Ch4Address15TextBox.BackColor = Color.White
            Ch4Address15TextBox.Cursor = Cursors.IBeam
            Ch4Address15TextBox.ReadOnly = False
        End If
    End Sub
    ''' <summary>
    ''' Channel 5 counterpart, the last of the five channel routines. The same one-way unlocking
    ''' applies.
    ''' </summary>
    Private Sub Ch5TextBoxBackColorWhite()
        If Ch5Address1Yes.Checked = True Then
            Ch5Address1TextBox.BackColor = Color.White
            Ch5Address1TextBox.Cursor = Cursors.IBeam
            Ch5Address1TextBox.ReadOnly = False

        End If
        If Ch5Address2Yes.Checked = True Then
            Ch5Address2TextBox.BackColor = Color.White
            Ch5Address2TextBox.Cursor = Cursors.IBeam
            Ch5Address2TextBox.ReadOnly = False
        End If
        If Ch5Address3Yes.Checked = True Then
            Ch5Address3TextBox.BackColor = Color.White
            Ch5Address3TextBox.Cursor = Cursors.IBeam
            Ch5Address3TextBox.ReadOnly = False
        End If
        If Ch5Address4Yes.Checked = True Then
            Ch5Address4TextBox.BackColor = Color.White
            Ch5Address4TextBox.Cursor = Cursors.IBeam
            Ch5Address4TextBox.ReadOnly = False
        End If
        If Ch5Address5Yes.Checked = True Then
            Ch5Address5TextBox.BackColor = Color.White
            Ch5Address5TextBox.Cursor = Cursors.IBeam
            Ch5Address5TextBox.ReadOnly = False
        End If
        If Ch5Address6Yes.Checked = True Then
            Ch5Address6TextBox.BackColor = Color.White
            Ch5Address6TextBox.Cursor = Cursors.IBeam
            Ch5Address6TextBox.ReadOnly = False
        End If
        If Ch5Address7Yes.Checked = True Then
            Ch5Address7TextBox.BackColor = Color.White
            Ch5Address7TextBox.Cursor = Cursors.IBeam
            Ch5Address7TextBox.ReadOnly = False
        End If
        If Ch5Address8Yes.Checked = True Then
            Ch5Address8TextBox.BackColor = Color.White
            Ch5Address8TextBox.Cursor = Cursors.IBeam
            Ch5Address8TextBox.ReadOnly = False
        End If
        If Ch5Address9Yes.Checked = True Then
            Ch5Address9TextBox.BackColor = Color.White
            Ch5Address9TextBox.Cursor = Cursors.IBeam
            Ch5Address9TextBox.ReadOnly = False
        End If

        ' Addresses 10 to 15 for channel 5.
        If Ch5Address10Yes.Checked = True Then
            Ch5Address10TextBox.BackColor = Color.White
            Ch5Address10TextBox.Cursor = Cursors.IBeam
            Ch5Address10TextBox.ReadOnly = False
        End If
        If Ch5Address11Yes.Checked = True Then
            Ch5Address11TextBox.BackColor = Color.White
            Ch5Address11TextBox.Cursor = Cursors.IBeam
            Ch5Address11TextBox.ReadOnly = False
        End If
        If Ch5Address12Yes.Checked = True Then
            Ch5Address12TextBox.BackColor = Color.White
            Ch5Address12TextBox.Cursor = Cursors.IBeam
            Ch5Address12TextBox.ReadOnly = False
        End If
        If Ch5Address13Yes.Checked = True Then
            Ch5Address13TextBox.BackColor = Color.White
            Ch5Address13TextBox.Cursor = Cursors.IBeam
            Ch5Address13TextBox.ReadOnly = False
        End If
        If Ch5Address14Yes.Checked = True Then
            Ch5Address14TextBox.BackColor = Color.White
            Ch5Address14TextBox.Cursor = Cursors.IBeam
            Ch5Address14TextBox.ReadOnly = False
        End If
        If Ch5Address15Yes.Checked = True Then
            Ch5Address15TextBox.BackColor = Color.White
            Ch5Address15TextBox.Cursor = Cursors.IBeam
            Ch5Address15TextBox.ReadOnly = False
        End If
    End Sub
    ''' <summary>
    ''' The single-frequency layout hides the scan-waiting-time label, box and seconds label with no
    ''' flag checks, unlike the two-frequency routine below, which can show them.
    ''' </summary>
    Private Sub ReconfigureSingleFrequencyTwoToneTabPage()
        ScanWaitingTimeLabel.Visible = False
        ScanWaitingTime.Visible = False
        ScanWaitingTimesecLabel.Visible = False
    End Sub

    ''' <summary>
    ''' Chooses the scan-waiting-time row from the version flags. J10Version True with J10OldVersion
    ''' True shows the row. J10Version True with J10OldVersion False hides it. J10Version False
    ''' hands layout to positionFunctionSelectiveCallScan and leaves the row's visibility as it was.
    ''' </summary>
    Private Sub ReconfigureTwoFrequencyTwoToneTabPage()
        If J10Version = True Then
            ' J10OldVersion is only consulted when J10Version is True. When J10Version is False
            ' its value has no effect here.
            If J10OldVersion = True Then
                ScanWaitingTimeLabel.Visible = True
                ScanWaitingTime.Visible = True
                ScanWaitingTimesecLabel.Visible = True
            Else
                ScanWaitingTimeLabel.Visible = False
                ScanWaitingTime.Visible = False
                ScanWaitingTimesecLabel.Visible = False
            End If
        Else
            ' In this path none of the three scan-waiting-time controls is touched by this
            ' routine.
            positionFunctionSelectiveCallScan()
        End If
    End Sub
    ''' <summary>
    ''' Single-frequency Scan &amp; Others tab: retitles the tab "Others", hides every scan control,
    ''' slides the alert and private-option frames up into the space they freed, and hides the
    ''' channel scan table grid.
    ''' </summary>
    Private Sub ReconfigurateSingleFrequencyOthersTabPage()
        ' The two-frequency routine sets "Scan & Others", so switching layouts flips the tab title
        ' between the two strings.
        ScanOthersTabPage.Text = "Others"
        ScanRichTextBox.Visible = False
        ScanTimeForScanLabel.Visible = False
        ScanTimeForScanmsecLabel.Visible = False
        ScanBackTimeLabel.Visible = False
        StayingTimeLabel.Visible = False
        ScanTimeForScan.Visible = False
        ScanBackTimeForPriorityScan.Visible = False
        StayingTimeOnF2ForPriorityScan.Visible = False
        ' DefaultScanMode is hidden here as well, so no layout in this document ever shows it.
        DefaultScanModeLabel.Visible = False
        DefaultScanMode.Visible = False
        StayingTimesecLabel.Visible = False
        ScanLabel.Visible = False
        ScanWaitingTimeInScan.Visible = False
        ScanWaitingTimeInScanLabel.Visible = False
        ScanWaitingTimesecInScanLabel.Visible = False

        'move other items to the top
        AlertRichTextBox.Location = New Point(48, 36)
        ' Labels share X 79 and step down by about 33 to 34 pixels (Y 68, 101, 135). Each input
        ' box sits 3 pixels above its label (65, 98, 132) so label text and box text line up.
        AlertVolumeOptionLabel.Location = New Point(79, 68)
        NumberOfPowerUpBeepLabel.Location = New Point(79, 101)
        NumberOfPowerUpVibrateLabel.Location = New Point(79, 135)
        ' The volume box is placed further right at X 378 than the beep and vibrate boxes.
        AlertVolumeOption.Location = New Point(378, 65)
        ' The beep and vibrate boxes sit at X 256; the volume box at 378.
        NumberOfPowerUpBeep.Location = New Point(256, 98)
        NumberOfPowerUpVibrate.Location = New Point(256, 132)
        ' Y 29 is 7 pixels above the frame's top at Y 36, so the title label straddles the frame's
        ' upper edge.
        AlertLabel.Location = New Point(59, 27 + 2)
        ' Worked size: width 523 - 10 - 10 = 503, height 100 + 8 + 16 + 8 = 132. The frame
        ' therefore runs from Y 36 to 168 and encloses the three rows at Y 68, 101 and 135.
        AlertRichTextBox.Size = New Size(523 - 10 - 10, 100 + 8 + 16 + 8)
        ' Y 197 leaves a 29-pixel gap below the alert frame, which ends at 168.
        PrivateOptionRichTextBox.Location = New Point(48, 197)
        ' The check box is 1 pixel higher than its label, the same offset idea as the boxes above.
        EnablePrivateOptionLabel.Location = New Point(79, 226)
        EnablePrivateOption.Location = New Point(282, 225)
        ' Y 190 puts this title 7 pixels above the private frame top at 197, matching the alert
        ' title's offset.
        PrivateOptionLabel.Location = New Point(59, 190)
        ' Height 42 + 11 + 5 = 58, so the private-option frame spans Y 197 to 255.
        PrivateOptionRichTextBox.Size = New Size(284, 42 + 11 + 5)
        ' Hides the scan table frame, its column and row labels, and the five-by-four grid of
        ' per-channel controls (F1, F2, priority scan, channel scan for Ch1 to Ch5). The
        ' single-frequency layout shows no scan table at all.
        ScanTableRichTextBox.Visible = False
        ScanTableLabel.Visible = False
        F1ChannelLabel.Visible = False
        F2ChannelLabel.Visible = False
        PriorityScanLabel.Visible = False
        ChannelScanLabel.Visible = False
        Ch1Label.Visible = False
        Ch2Label.Visible = False
        Ch3Label.Visible = False
        Ch4Label.Visible = False
        Ch5Label.Visible = False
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
    End Sub

    ''' <summary>
    ''' Two-frequency layout with the scan section shown; both editions title the tab "Scan &amp;
    ''' Others", and Form2.UserCYDEVEXVersion picks which scan rows appear.
    ''' </summary>
    Private Sub ReconfigurateTwoFrequencyWithDisplayScanOthersTabPage()
        ' The False branch lays out the scan-back and staying-time rows with their boxes enabled.
        ' The True branch shows only the staying-time row plus an optional scan-waiting row.
        If Form2.UserCYDEVEXVersion = False Then  'user version
            ScanOthersTabPage.Text = "Scan & Others"

            ' The frame, scan-time row, scan-back row and staying-time row are all made visible,
            ' undoing the hiding done by the single-frequency routine.
            ScanRichTextBox.Visible = True
            ScanTimeForScanLabel.Visible = True
            ScanTimeForScanmsecLabel.Visible = True
            ScanBackTimeLabel.Visible = True
            StayingTimeLabel.Visible = True
            ScanTimeForScan.Visible = True
            ScanBackTimeForPriorityScan.Visible = True
            StayingTimeOnF2ForPriorityScan.Visible = True

            ' DefaultScanMode is moved to the same spot (79,103)/(303,100) that the scan-back row
            ' takes just below. It is kept hidden, so the two never show in the same place
            ' together.
            DefaultScanModeLabel.Location = New Point(79, 103)
            DefaultScanMode.Location = New Point(303, 100)
            DefaultScanModeLabel.Visible = False
            DefaultScanMode.Visible = False
            StayingTimesecLabel.Visible = True
            ScanLabel.Visible = True
            ' White background and Enabled are set only in this branch. In the other edition these
            ' two boxes keep whatever colour and enabled state they had before.
            ScanBackTimeForPriorityScan.BackColor = Color.White
            StayingTimeOnF2ForPriorityScan.BackColor = Color.White

            ScanBackTimeForPriorityScan.Enabled = True
            StayingTimeOnF2ForPriorityScan.Enabled = True

            ' The scan-back row takes Y 103 and the staying-time row Y 138, 35 pixels apart. Boxes
            ' sit 3 pixels above their labels, and the unit labels sit at X 398.
            ScanBackTimeLabel.Location = New Point(79, 103)
            ScanBackTimeForPriorityScan.Location = New Point(303, 100)
            ScanBackTimemsecLabel.Location = New Point(398, 103)
            ' The label and its sec label sit at Y 138 and the box at 135.
            StayingTimeLabel.Location = New Point(79, 138)
            StayingTimeOnF2ForPriorityScan.Location = New Point(303, 135)
            StayingTimesecLabel.Location = New Point(398, 138)

            ' The height of 150 is 5 less than the other edition's frame.
            ScanRichTextBox.Size = New Size(401, 150)
        Else
            ' Same tab title as the other branch. ScanTimeForScan and the scan-back row are not
            ' touched here, so they keep their earlier visibility.
            ScanOthersTabPage.Text = "Scan & Others"
            DefaultScanModeLabel.Visible = False
            DefaultScanMode.Visible = False
            ' The frame, the staying-time row and the section label are shown. The default-mode
            ' pair stays hidden as in the other edition.
            ScanRichTextBox.Visible = True
            StayingTimeLabel.Visible = True
            StayingTimeOnF2ForPriorityScan.Visible = True
            StayingTimesecLabel.Visible = True
            ScanLabel.Visible = True
            ' Example: J10Version True and J10OldVersion True shows the scan-waiting row.
            ' J10Version True with J10OldVersion False hides it. J10Version False hides it
            ' whatever J10OldVersion is.
            If J10Version = True Then
                If J10OldVersion = True Then
                    ScanWaitingTimeInScan.Visible = True
                    ScanWaitingTimeInScanLabel.Visible = True
                    ScanWaitingTimesecInScanLabel.Visible = True
                Else
                    ScanWaitingTimeInScan.Visible = False
                    ScanWaitingTimeInScanLabel.Visible = False
                    ScanWaitingTimesecInScanLabel.Visible = False
                End If
            Else
                ScanWaitingTimeInScan.Visible = False
                ScanWaitingTimeInScanLabel.Visible = False
                ScanWaitingTimesecInScanLabel.Visible = False
            End If

            ' Only the height changes, to 155. The width stays at whatever the frame already had,
            ' unlike the other branch, which sets width 401 with the height.
            ScanRichTextBox.Height = 155
            ' In this edition the staying-time row moves up to the Y 68 slot, and the scan-waiting
            ' row takes Y 103. The seconds labels sit at X 397, one pixel left of the other
            ' branch's 398.
            StayingTimeLabel.Location = New Point(79, 68)
            StayingTimeOnF2ForPriorityScan.Location = New Point(303, 65)
            StayingTimesecLabel.Location = New Point(397, 68)
            ScanWaitingTimeInScanLabel.Location = New Point(79, 103)
            ScanWaitingTimeInScan.Location = New Point(303, 100)
            ScanWaitingTimesecInScanLabel.Location = New Point(397, 103)
        End If

        ' The scan table follows the opposite rule to the scan-waiting row. It is added only when
        ' J10Version is True and J10OldVersion is False. An old J10 edition gets the waiting row
        ' but no table, a new J10 edition gets the table but no waiting row, and a non-J10 edition
        ' gets neither.
        If J10Version = True Then
            If J10OldVersion = False Then
                ' This runs for both editions after the branch above, so the table decision
                ' depends only on the J10 flags and not on Form2.UserCYDEVEXVersion.
                AddScanTable()
            Else
                RemoveScanTable()
            End If
        Else
            ' With J10Version False the table is removed even if J10OldVersion is True.
            RemoveScanTable()
        End If
    End Sub
End Class
