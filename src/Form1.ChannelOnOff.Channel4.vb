' Switches channel 4 of the form between an active and an inactive state each time the Ch4Yes box
' changes, by handling its CheckedChanged event. When the box is checked, it colors and unlocks
' the channel's frequency and name. It does the same for the tone boxes and option boxes of each
' of the 15 addresses whose Yes box is checked, and it puts the channel into both scan lists. When
' the box is unchecked, it grays and locks every channel 4 control and moves any F1 or F2
' selection to channel 1. It then hands scan reassignment to the form's regulating routines and
' calls RegulateSwitchPositionSetting when channels 2, 3 and 5 are also off. The off path never
' changes the Checked state of the address boxes, so the on path can restore exactly the addresses
' that were on before.
Imports System.IO.Ports
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of Ch4Yes, whether from a click or from code that sets its Checked
    ''' state. It has two branches. The first is the on path, which restores the channel. The Else
    ''' branch is the off path, which locks the channel and cleans up its selections. Each property
    ''' the off branch sets has a matching setting in the on branch, so the two branches must be
    ''' kept in step when a control is added or removed.
    ''' </summary>
    Private Sub Ch4Yes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Yes.CheckedChanged
        ' The on path, taken when the user or code has just checked Ch4Yes.
        If Ch4Yes.Checked = True Then
            ' Only the back color of these four channel-assignment boxes is restored here. Their
            ' AutoCheck value is not changed in this branch, while the Else branch sets it to
            ' False.
            F1ChannelCh4.BackColor = Color.LightGray
            F2ChannelCh4.BackColor = Color.LightGray
            PriorityScanCh4.BackColor = Color.LightGray
            ChannelScanCh4.BackColor = Color.LightGray

            ' A newly enabled channel 4 joins both the priority scan and the channel scan by
            ' default. Setting CheckState raises the boxes' CheckStateChanged and CheckedChanged
            ' events when the state really changes, so any handlers bound to these boxes run at
            ' this point, before the rest of this method.
            PriorityScanCh4.CheckState = CheckState.Checked
            ChannelScanCh4.CheckState = CheckState.Checked

            ' Frequency and name become editable through three properties: a white background, an
            ' I-beam cursor and ReadOnly turned off. The Else branch reverses exactly these three,
            ' and their text is kept in both directions.
            Ch4Frequency.BackColor = Color.White
            Ch4Frequency.Cursor = Cursors.IBeam
            Ch4Frequency.ReadOnly = False

            ' Ch4Band only changes color. Neither branch toggles ReadOnly or Enabled on it.
            Ch4Band.BackColor = Color.White

            Channel4Name.BackColor = Color.White
            Channel4Name.Cursor = Cursors.IBeam
            Channel4Name.ReadOnly = False

            ' Each address block is reactivated only when its Yes box is checked. An unchecked
            ' address keeps the grayed, read-only tone boxes, the Gray option boxes and the
            ' disabled cadence that the Else branch left behind. For example, if only Address 1
            ' and Address 3 are checked, only those two rows become editable, and Address 2 stays
            ' locked.
            If Ch4Address1Yes.Checked = True Then
                Ch4Address1Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address1Tone2MaskedTextBox.BackColor = Color.White
                Ch4Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address1Tone1MaskedTextBox.ReadOnly = False
                Ch4Address1Tone2MaskedTextBox.ReadOnly = False
                ' Turns the WinForms validation sequence back on for these two boxes. The Else
                ' branch switches it off while the boxes are grayed and read-only.
                Ch4Address1Tone1MaskedTextBox.CausesValidation = True
                Ch4Address1Tone2MaskedTextBox.CausesValidation = True
                ' A LightGray Yes box marks an active address row, while a Gray one marks an
                ' inactive row. The OffDuty and Priority boxes regain AutoCheck, so a user click
                ' toggles them again.
                Ch4Address1Yes.BackColor = Color.LightGray
                Ch4Address1OffDuty.BackColor = Color.LightGray
                Ch4Address1OffDuty.AutoCheck = True
                Ch4Address1Priority.BackColor = Color.LightGray
                Ch4Address1Priority.AutoCheck = True
                ' The cadence control is switched with Enabled rather than ReadOnly. Unlike the
                ' tone boxes, it is fully disabled, not just locked, while its address or the
                ' channel is off.
                Ch4Address1Cadence.BackColor = Color.White
                Ch4Address1Cadence.Enabled = True

            End If

            ' Addresses 2 through 10 repeat the Address 1 block with their own controls. A change
            ' to one of these blocks normally has to be copied to the other nine and to the
            ' matching lines in the Else branch.
            If Ch4Address2Yes.Checked = True Then
                Ch4Address2Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address2Tone2MaskedTextBox.BackColor = Color.White
                Ch4Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address2Tone1MaskedTextBox.ReadOnly = False
                Ch4Address2Tone2MaskedTextBox.ReadOnly = False
                Ch4Address2Tone1MaskedTextBox.CausesValidation = True
                Ch4Address2Tone2MaskedTextBox.CausesValidation = True
                Ch4Address2Yes.BackColor = Color.LightGray
                Ch4Address2OffDuty.BackColor = Color.LightGray
                Ch4Address2OffDuty.AutoCheck = True
                Ch4Address2Priority.BackColor = Color.LightGray
                Ch4Address2Priority.AutoCheck = True
                Ch4Address2Cadence.BackColor = Color.White
                Ch4Address2Cadence.Enabled = True

            End If

            If Ch4Address3Yes.Checked = True Then
                Ch4Address3Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address3Tone2MaskedTextBox.BackColor = Color.White
                Ch4Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address3Tone1MaskedTextBox.ReadOnly = False
                Ch4Address3Tone2MaskedTextBox.ReadOnly = False
                Ch4Address3Tone1MaskedTextBox.CausesValidation = True
                Ch4Address3Tone2MaskedTextBox.CausesValidation = True
                Ch4Address3Yes.BackColor = Color.LightGray
                Ch4Address3OffDuty.BackColor = Color.LightGray
                Ch4Address3OffDuty.AutoCheck = True
                Ch4Address3Priority.BackColor = Color.LightGray
                Ch4Address3Priority.AutoCheck = True
                Ch4Address3Cadence.BackColor = Color.White
                Ch4Address3Cadence.Enabled = True

            End If

            If Ch4Address4Yes.Checked = True Then
                Ch4Address4Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address4Tone2MaskedTextBox.BackColor = Color.White
                Ch4Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address4Tone1MaskedTextBox.ReadOnly = False
                Ch4Address4Tone2MaskedTextBox.ReadOnly = False
                Ch4Address4Tone1MaskedTextBox.CausesValidation = True
                Ch4Address4Tone2MaskedTextBox.CausesValidation = True
                Ch4Address4Yes.BackColor = Color.LightGray
                Ch4Address4OffDuty.BackColor = Color.LightGray
                Ch4Address4OffDuty.AutoCheck = True
                Ch4Address4Priority.BackColor = Color.LightGray
                Ch4Address4Priority.AutoCheck = True
                Ch4Address4Cadence.BackColor = Color.White
                Ch4Address4Cadence.Enabled = True

            End If

            If Ch4Address5Yes.Checked = True Then
                Ch4Address5Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address5Tone2MaskedTextBox.BackColor = Color.White
                Ch4Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address5Tone1MaskedTextBox.ReadOnly = False
                Ch4Address5Tone2MaskedTextBox.ReadOnly = False
                Ch4Address5Tone1MaskedTextBox.CausesValidation = True
                Ch4Address5Tone2MaskedTextBox.CausesValidation = True
                Ch4Address5Yes.BackColor = Color.LightGray
                Ch4Address5OffDuty.BackColor = Color.LightGray
                Ch4Address5OffDuty.AutoCheck = True
                Ch4Address5Priority.BackColor = Color.LightGray
                Ch4Address5Priority.AutoCheck = True
                Ch4Address5Cadence.BackColor = Color.White
                Ch4Address5Cadence.Enabled = True

            End If

            If Ch4Address6Yes.Checked = True Then
                Ch4Address6Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address6Tone2MaskedTextBox.BackColor = Color.White
                Ch4Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address6Tone1MaskedTextBox.ReadOnly = False
                Ch4Address6Tone2MaskedTextBox.ReadOnly = False
                Ch4Address6Tone1MaskedTextBox.CausesValidation = True
                Ch4Address6Tone2MaskedTextBox.CausesValidation = True
                Ch4Address6Yes.BackColor = Color.LightGray
                Ch4Address6OffDuty.BackColor = Color.LightGray
                Ch4Address6OffDuty.AutoCheck = True
                Ch4Address6Priority.BackColor = Color.LightGray
                Ch4Address6Priority.AutoCheck = True
                Ch4Address6Cadence.BackColor = Color.White
                Ch4Address6Cadence.Enabled = True

            End If

            If Ch4Address7Yes.Checked = True Then
                Ch4Address7Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address7Tone2MaskedTextBox.BackColor = Color.White
                Ch4Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address7Tone1MaskedTextBox.ReadOnly = False
                Ch4Address7Tone2MaskedTextBox.ReadOnly = False
                Ch4Address7Tone1MaskedTextBox.CausesValidation = True
                Ch4Address7Tone2MaskedTextBox.CausesValidation = True
                Ch4Address7Yes.BackColor = Color.LightGray
                Ch4Address7OffDuty.BackColor = Color.LightGray
                Ch4Address7OffDuty.AutoCheck = True
                Ch4Address7Priority.BackColor = Color.LightGray
                Ch4Address7Priority.AutoCheck = True
                Ch4Address7Cadence.BackColor = Color.White
                Ch4Address7Cadence.Enabled = True

            End If

            If Ch4Address8Yes.Checked = True Then
                Ch4Address8Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address8Tone2MaskedTextBox.BackColor = Color.White
                Ch4Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address8Tone1MaskedTextBox.ReadOnly = False
                Ch4Address8Tone2MaskedTextBox.ReadOnly = False
                Ch4Address8Tone1MaskedTextBox.CausesValidation = True
                Ch4Address8Tone2MaskedTextBox.CausesValidation = True
                Ch4Address8Yes.BackColor = Color.LightGray
                Ch4Address8OffDuty.BackColor = Color.LightGray
                Ch4Address8OffDuty.AutoCheck = True
                Ch4Address8Priority.BackColor = Color.LightGray
                Ch4Address8Priority.AutoCheck = True
                Ch4Address8Cadence.BackColor = Color.White
                Ch4Address8Cadence.Enabled = True

            End If

            If Ch4Address9Yes.Checked = True Then
                Ch4Address9Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address9Tone2MaskedTextBox.BackColor = Color.White
                Ch4Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address9Tone1MaskedTextBox.ReadOnly = False
                Ch4Address9Tone2MaskedTextBox.ReadOnly = False
                Ch4Address9Tone1MaskedTextBox.CausesValidation = True
                Ch4Address9Tone2MaskedTextBox.CausesValidation = True
                Ch4Address9Yes.BackColor = Color.LightGray
                Ch4Address9OffDuty.BackColor = Color.LightGray
                Ch4Address9OffDuty.AutoCheck = True
                Ch4Address9Priority.BackColor = Color.LightGray
                Ch4Address9Priority.AutoCheck = True
                Ch4Address9Cadence.BackColor = Color.White
                Ch4Address9Cadence.Enabled = True

            End If

            If Ch4Address10Yes.Checked = True Then
                Ch4Address10Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address10Tone2MaskedTextBox.BackColor = Color.White
                Ch4Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address10Tone1MaskedTextBox.ReadOnly = False
                Ch4Address10Tone2MaskedTextBox.ReadOnly = False
                Ch4Address10Tone1MaskedTextBox.CausesValidation = True
                Ch4Address10Tone2MaskedTextBox.CausesValidation = True
                Ch4Address10Yes.BackColor = Color.LightGray
                Ch4Address10OffDuty.BackColor = Color.LightGray
                Ch4Address10OffDuty.AutoCheck = True
                Ch4Address10Priority.BackColor = Color.LightGray
                Ch4Address10Priority.AutoCheck = True
                Ch4Address10Cadence.BackColor = Color.White
                Ch4Address10Cadence.Enabled = True

            End If

            ' Addresses 11 through 15 have only a Tone1 box, both here and in the Else branch.
            ' Adding a second tone to these addresses means adding it in both branches and in
            ' every list of tone boxes below.
            If Ch4Address11Yes.Checked = True Then
                Ch4Address11Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address11Tone1MaskedTextBox.ReadOnly = False
                Ch4Address11Tone1MaskedTextBox.CausesValidation = True
                Ch4Address11Yes.BackColor = Color.LightGray
                Ch4Address11OffDuty.BackColor = Color.LightGray
                Ch4Address11OffDuty.AutoCheck = True
                Ch4Address11Priority.BackColor = Color.LightGray
                Ch4Address11Priority.AutoCheck = True
                Ch4Address11Cadence.BackColor = Color.White
                Ch4Address11Cadence.Enabled = True

            End If
            ' Same single-tone pattern as Address 11, reactivated only when Address 12 is checked.
            If Ch4Address12Yes.Checked = True Then
                Ch4Address12Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address12Tone1MaskedTextBox.ReadOnly = False
                Ch4Address12Tone1MaskedTextBox.CausesValidation = True
                Ch4Address12Yes.BackColor = Color.LightGray
                Ch4Address12OffDuty.BackColor = Color.LightGray
                Ch4Address12OffDuty.AutoCheck = True
                Ch4Address12Priority.BackColor = Color.LightGray
                Ch4Address12Priority.AutoCheck = True
                Ch4Address12Cadence.BackColor = Color.White
                Ch4Address12Cadence.Enabled = True

            End If
            ' Same single-tone pattern, for Address 13.
            If Ch4Address13Yes.Checked = True Then
                Ch4Address13Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address13Tone1MaskedTextBox.ReadOnly = False
                Ch4Address13Tone1MaskedTextBox.CausesValidation = True
                Ch4Address13Yes.BackColor = Color.LightGray
                Ch4Address13OffDuty.BackColor = Color.LightGray
                Ch4Address13OffDuty.AutoCheck = True
                Ch4Address13Priority.BackColor = Color.LightGray
                Ch4Address13Priority.AutoCheck = True
                Ch4Address13Cadence.BackColor = Color.White
                Ch4Address13Cadence.Enabled = True

            End If
            ' Same single-tone pattern, for Address 14.
            If Ch4Address14Yes.Checked = True Then
                Ch4Address14Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address14Tone1MaskedTextBox.ReadOnly = False
                Ch4Address14Tone1MaskedTextBox.CausesValidation = True
                Ch4Address14Yes.BackColor = Color.LightGray
                Ch4Address14OffDuty.BackColor = Color.LightGray
                Ch4Address14OffDuty.AutoCheck = True
                Ch4Address14Priority.BackColor = Color.LightGray
                Ch4Address14Priority.AutoCheck = True
                Ch4Address14Cadence.BackColor = Color.White
                Ch4Address14Cadence.Enabled = True

            End If
            ' Same single-tone pattern, for Address 15, the last address this handler knows about.
            If Ch4Address15Yes.Checked = True Then
                Ch4Address15Tone1MaskedTextBox.BackColor = Color.White
                Ch4Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch4Address15Tone1MaskedTextBox.ReadOnly = False
                Ch4Address15Tone1MaskedTextBox.CausesValidation = True
                Ch4Address15Yes.BackColor = Color.LightGray
                Ch4Address15OffDuty.BackColor = Color.LightGray
                Ch4Address15OffDuty.AutoCheck = True
                Ch4Address15Priority.BackColor = Color.LightGray
                Ch4Address15Priority.AutoCheck = True
                Ch4Address15Cadence.BackColor = Color.White
                Ch4Address15Cadence.Enabled = True

            End If

            ' The Special Text helper runs only when the combo box currently shows "Special Text".
            ' Any other selection leaves those text boxes as they were. The Else branch, by
            ' contrast, calls the LightGray counterpart every time, whatever the combo box shows.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4TextBoxBackColorWhite()
            End If

            ' All 15 Yes boxes become clickable, including unchecked ones whose back color is
            ' still Gray from the Else branch. The user can therefore switch on a new address
            ' while the channel is active. Checking one later does not reactivate its tone boxes
            ' through this method.
            Ch4Address1Yes.AutoCheck = True
            Ch4Address2Yes.AutoCheck = True
            Ch4Address3Yes.AutoCheck = True
            Ch4Address4Yes.AutoCheck = True
            Ch4Address5Yes.AutoCheck = True
            Ch4Address6Yes.AutoCheck = True
            Ch4Address7Yes.AutoCheck = True
            Ch4Address8Yes.AutoCheck = True
            Ch4Address9Yes.AutoCheck = True
            Ch4Address10Yes.AutoCheck = True
            Ch4Address11Yes.AutoCheck = True
            Ch4Address12Yes.AutoCheck = True
            Ch4Address13Yes.AutoCheck = True
            Ch4Address14Yes.AutoCheck = True
            Ch4Address15Yes.AutoCheck = True


        Else

            ' The off path. Clearing AutoCheck stops user clicks from toggling these four boxes.
            ' The CheckState assignments below still take effect, because AutoCheck governs only
            ' clicks and not changes made from code.
            F1ChannelCh4.BackColor = Color.Gray
            F1ChannelCh4.AutoCheck = False
            F2ChannelCh4.BackColor = Color.Gray
            F2ChannelCh4.AutoCheck = False
            PriorityScanCh4.BackColor = Color.Gray
            PriorityScanCh4.AutoCheck = False
            ChannelScanCh4.BackColor = Color.Gray
            ChannelScanCh4.AutoCheck = False

            ' Channel 4 cannot stay as the F1 channel once it is off, so F1 falls back to channel
            ' 1, which is also put into the priority scan. Example: if F1 was on channel 4, then
            ' afterwards F1ChannelCh4 is unchecked and both F1ChannelCh1 and PriorityScanCh1 are
            ' checked.
            If F1ChannelCh4.Checked = True Then
                F1ChannelCh4.CheckState = CheckState.Unchecked
                F1ChannelCh1.CheckState = CheckState.Checked
                PriorityScanCh1.CheckState = CheckState.Checked
            End If

            ' F2 also falls back to channel 1. Unlike the F1 case, this step does not set a scan
            ' box for channel 1.
            If F2ChannelCh4.Checked = True Then
                F2ChannelCh4.CheckState = CheckState.Unchecked
                F2ChannelCh1.CheckState = CheckState.Checked
            End If

            ' The box is unchecked before RegulatePriorityScanChannel is called, so any reading of
            ' PriorityScanCh4 inside that routine already sees Unchecked. If channel 4 was not in
            ' the priority scan, the routine is not called at all.
            If PriorityScanCh4.Checked = True Then
                PriorityScanCh4.CheckState = CheckState.Unchecked
                RegulatePriorityScanChannel()
            End If

            ' Same order for the channel scan: uncheck first, then call
            ' RegulateChannelScanChannel, and only when channel 4 had been in that scan.
            If ChannelScanCh4.Checked = True Then
                ChannelScanCh4.CheckState = CheckState.Unchecked
                RegulateChannelScanChannel()
            End If

            ' Frequency and name are locked, but their text is kept. Turning the channel back on
            ' shows the same values again.
            Ch4Frequency.BackColor = Color.LightGray
            Ch4Frequency.Cursor = Cursors.Default
            Ch4Frequency.ReadOnly = True

            ' Ch4Band changes color only, matching the on branch.
            Ch4Band.BackColor = Color.LightGray

            ' Name box locked with the same three properties as the frequency box.
            Channel4Name.BackColor = Color.LightGray
            Channel4Name.Cursor = Cursors.Default
            Channel4Name.ReadOnly = True

            ' Unlike the on branch, which restores only checked addresses, the off path grays the
            ' tone boxes of every address, whatever its Yes state. That covers 25 boxes: two each
            ' for Addresses 1 to 10 and one each for Addresses 11 to 15.
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address5Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address6Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address8Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address11Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address12Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address13Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address14Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address15Tone1MaskedTextBox.BackColor = Color.LightGray
            ' The default cursor replaces the I-beam, so a locked box no longer looks like an
            ' editable field.
            Ch4Address1Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address1Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address2Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address2Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address3Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address3Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address4Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address4Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address5Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address5Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address6Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address6Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address7Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address7Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address8Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address8Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address9Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address9Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address10Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address10Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address11Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address12Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address13Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address14Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address15Tone1MaskedTextBox.Cursor = Cursors.Default

            ' ReadOnly blocks typing but leaves the tone text in place, so a later switch back on
            ' restores the entered tones untouched.
            Ch4Address1Tone1MaskedTextBox.ReadOnly = True
            Ch4Address1Tone2MaskedTextBox.ReadOnly = True
            Ch4Address2Tone1MaskedTextBox.ReadOnly = True
            Ch4Address2Tone2MaskedTextBox.ReadOnly = True
            Ch4Address3Tone1MaskedTextBox.ReadOnly = True
            Ch4Address3Tone2MaskedTextBox.ReadOnly = True
            Ch4Address4Tone1MaskedTextBox.ReadOnly = True
            Ch4Address4Tone2MaskedTextBox.ReadOnly = True
            Ch4Address5Tone1MaskedTextBox.ReadOnly = True
            Ch4Address5Tone2MaskedTextBox.ReadOnly = True
            Ch4Address6Tone1MaskedTextBox.ReadOnly = True
            Ch4Address6Tone2MaskedTextBox.ReadOnly = True
            Ch4Address7Tone1MaskedTextBox.ReadOnly = True
            Ch4Address7Tone2MaskedTextBox.ReadOnly = True
            Ch4Address8Tone1MaskedTextBox.ReadOnly = True
            Ch4Address8Tone2MaskedTextBox.ReadOnly = True
            Ch4Address9Tone1MaskedTextBox.ReadOnly = True
            Ch4Address9Tone2MaskedTextBox.ReadOnly = True
            Ch4Address10Tone1MaskedTextBox.ReadOnly = True
            Ch4Address10Tone2MaskedTextBox.ReadOnly = True
            Ch4Address11Tone1MaskedTextBox.ReadOnly = True
            Ch4Address12Tone1MaskedTextBox.ReadOnly = True
            Ch4Address13Tone1MaskedTextBox.ReadOnly = True
            Ch4Address14Tone1MaskedTextBox.ReadOnly = True
            Ch4Address15Tone1MaskedTextBox.ReadOnly = True

            ' Validation is switched off for all 25 tone boxes. The on branch turns it back on
            ' only for the boxes of checked addresses.
            Ch4Address1Tone1MaskedTextBox.CausesValidation = False
            Ch4Address1Tone2MaskedTextBox.CausesValidation = False
            Ch4Address2Tone1MaskedTextBox.CausesValidation = False
            Ch4Address2Tone2MaskedTextBox.CausesValidation = False
            Ch4Address3Tone1MaskedTextBox.CausesValidation = False
            Ch4Address3Tone2MaskedTextBox.CausesValidation = False
            Ch4Address4Tone1MaskedTextBox.CausesValidation = False
            Ch4Address4Tone2MaskedTextBox.CausesValidation = False
            Ch4Address5Tone1MaskedTextBox.CausesValidation = False
            Ch4Address5Tone2MaskedTextBox.CausesValidation = False
            Ch4Address6Tone1MaskedTextBox.CausesValidation = False
            Ch4Address6Tone2MaskedTextBox.CausesValidation = False
            Ch4Address7Tone1MaskedTextBox.CausesValidation = False
            Ch4Address7Tone2MaskedTextBox.CausesValidation = False
            Ch4Address8Tone1MaskedTextBox.CausesValidation = False
            Ch4Address8Tone2MaskedTextBox.CausesValidation = False
            Ch4Address9Tone1MaskedTextBox.CausesValidation = False
            Ch4Address9Tone2MaskedTextBox.CausesValidation = False
            Ch4Address10Tone1MaskedTextBox.CausesValidation = False
            Ch4Address10Tone2MaskedTextBox.CausesValidation = False
            Ch4Address11Tone1MaskedTextBox.CausesValidation = False
            Ch4Address12Tone1MaskedTextBox.CausesValidation = False
            Ch4Address13Tone1MaskedTextBox.CausesValidation = False
            Ch4Address14Tone1MaskedTextBox.CausesValidation = False
            Ch4Address15Tone1MaskedTextBox.CausesValidation = False

            ' Called every time on the off path, whatever the Special Text selection, whereas the
            ' white counterpart in the on branch depends on that selection.
            Ch4TextBoxBackColorLightGray()

            ' Gray rather than LightGray, the inactive-row color that the on branch replaces with
            ' LightGray only for checked addresses.
            Ch4Address1Yes.BackColor = Color.Gray
            Ch4Address2Yes.BackColor = Color.Gray
            Ch4Address3Yes.BackColor = Color.Gray
            Ch4Address4Yes.BackColor = Color.Gray
            Ch4Address5Yes.BackColor = Color.Gray
            Ch4Address6Yes.BackColor = Color.Gray
            Ch4Address7Yes.BackColor = Color.Gray
            Ch4Address8Yes.BackColor = Color.Gray
            Ch4Address9Yes.BackColor = Color.Gray
            Ch4Address10Yes.BackColor = Color.Gray
            Ch4Address11Yes.BackColor = Color.Gray
            Ch4Address12Yes.BackColor = Color.Gray
            Ch4Address13Yes.BackColor = Color.Gray
            Ch4Address14Yes.BackColor = Color.Gray
            Ch4Address15Yes.BackColor = Color.Gray

            ' AutoCheck is cleared instead of unchecking the Yes boxes, so each address keeps its
            ' Checked state while it is locked. When channel 4 is turned back on, the on branch
            ' reads these states to decide which of the 15 rows to restore.
            Ch4Address1Yes.AutoCheck = False
            Ch4Address2Yes.AutoCheck = False
            Ch4Address3Yes.AutoCheck = False
            Ch4Address4Yes.AutoCheck = False
            Ch4Address5Yes.AutoCheck = False
            Ch4Address6Yes.AutoCheck = False
            Ch4Address7Yes.AutoCheck = False
            Ch4Address8Yes.AutoCheck = False
            Ch4Address9Yes.AutoCheck = False
            Ch4Address10Yes.AutoCheck = False
            Ch4Address11Yes.AutoCheck = False
            Ch4Address12Yes.AutoCheck = False
            Ch4Address13Yes.AutoCheck = False
            Ch4Address14Yes.AutoCheck = False
            Ch4Address15Yes.AutoCheck = False

            ' OffDuty boxes take the inactive color as well. Their Checked values are left as they
            ' are.
            Ch4Address1OffDuty.BackColor = Color.Gray
            Ch4Address2OffDuty.BackColor = Color.Gray
            Ch4Address3OffDuty.BackColor = Color.Gray
            Ch4Address4OffDuty.BackColor = Color.Gray
            Ch4Address5OffDuty.BackColor = Color.Gray
            Ch4Address6OffDuty.BackColor = Color.Gray
            Ch4Address7OffDuty.BackColor = Color.Gray
            Ch4Address8OffDuty.BackColor = Color.Gray
            Ch4Address9OffDuty.BackColor = Color.Gray
            Ch4Address10OffDuty.BackColor = Color.Gray
            Ch4Address11OffDuty.BackColor = Color.Gray
            Ch4Address12OffDuty.BackColor = Color.Gray
            Ch4Address13OffDuty.BackColor = Color.Gray
            Ch4Address14OffDuty.BackColor = Color.Gray
            Ch4Address15OffDuty.BackColor = Color.Gray

            ' With AutoCheck off, clicks no longer toggle OffDuty, and its current value is kept.
            ' The on branch turns AutoCheck back on only for checked addresses.
            Ch4Address1OffDuty.AutoCheck = False
            Ch4Address2OffDuty.AutoCheck = False
            Ch4Address3OffDuty.AutoCheck = False
            Ch4Address4OffDuty.AutoCheck = False
            Ch4Address5OffDuty.AutoCheck = False
            Ch4Address6OffDuty.AutoCheck = False
            Ch4Address7OffDuty.AutoCheck = False
            Ch4Address8OffDuty.AutoCheck = False
            Ch4Address9OffDuty.AutoCheck = False
            Ch4Address10OffDuty.AutoCheck = False
            Ch4Address11OffDuty.AutoCheck = False
            Ch4Address12OffDuty.AutoCheck = False
            Ch4Address13OffDuty.AutoCheck = False
            Ch4Address14OffDuty.AutoCheck = False
            Ch4Address15OffDuty.AutoCheck = False

            ' Priority boxes take the same inactive color.
            Ch4Address1Priority.BackColor = Color.Gray
            Ch4Address2Priority.BackColor = Color.Gray
            Ch4Address3Priority.BackColor = Color.Gray
            Ch4Address4Priority.BackColor = Color.Gray
            Ch4Address5Priority.BackColor = Color.Gray
            Ch4Address6Priority.BackColor = Color.Gray
            Ch4Address7Priority.BackColor = Color.Gray
            Ch4Address8Priority.BackColor = Color.Gray
            Ch4Address9Priority.BackColor = Color.Gray
            Ch4Address10Priority.BackColor = Color.Gray
            Ch4Address11Priority.BackColor = Color.Gray
            Ch4Address12Priority.BackColor = Color.Gray
            Ch4Address13Priority.BackColor = Color.Gray
            Ch4Address14Priority.BackColor = Color.Gray
            Ch4Address15Priority.BackColor = Color.Gray

            ' Priority boxes are locked against clicks with their values kept, as with OffDuty.
            Ch4Address1Priority.AutoCheck = False
            Ch4Address2Priority.AutoCheck = False
            Ch4Address3Priority.AutoCheck = False
            Ch4Address4Priority.AutoCheck = False
            Ch4Address5Priority.AutoCheck = False
            Ch4Address6Priority.AutoCheck = False
            Ch4Address7Priority.AutoCheck = False
            Ch4Address8Priority.AutoCheck = False
            Ch4Address9Priority.AutoCheck = False
            Ch4Address10Priority.AutoCheck = False
            Ch4Address11Priority.AutoCheck = False
            Ch4Address12Priority.AutoCheck = False
            Ch4Address13Priority.AutoCheck = False
            Ch4Address14Priority.AutoCheck = False
            Ch4Address15Priority.AutoCheck = False

            ' Cadence controls use LightGray rather than Gray, matching the tone boxes instead of
            ' the check boxes.
            Ch4Address1Cadence.BackColor = Color.LightGray
            Ch4Address2Cadence.BackColor = Color.LightGray
            Ch4Address3Cadence.BackColor = Color.LightGray
            Ch4Address4Cadence.BackColor = Color.LightGray
            Ch4Address5Cadence.BackColor = Color.LightGray
            Ch4Address6Cadence.BackColor = Color.LightGray
            Ch4Address7Cadence.BackColor = Color.LightGray
            Ch4Address8Cadence.BackColor = Color.LightGray
            Ch4Address9Cadence.BackColor = Color.LightGray
            Ch4Address10Cadence.BackColor = Color.LightGray
            Ch4Address11Cadence.BackColor = Color.LightGray
            Ch4Address12Cadence.BackColor = Color.LightGray
            Ch4Address13Cadence.BackColor = Color.LightGray
            Ch4Address14Cadence.BackColor = Color.LightGray
            Ch4Address15Cadence.BackColor = Color.LightGray

            ' Disabling the cadence controls blocks all interaction with them. The on branch
            ' enables them again per checked address, never all at once.
            Ch4Address1Cadence.Enabled = False
            Ch4Address2Cadence.Enabled = False
            Ch4Address3Cadence.Enabled = False
            Ch4Address4Cadence.Enabled = False
            Ch4Address5Cadence.Enabled = False
            Ch4Address6Cadence.Enabled = False
            Ch4Address7Cadence.Enabled = False
            Ch4Address8Cadence.Enabled = False
            Ch4Address9Cadence.Enabled = False
            Ch4Address10Cadence.Enabled = False
            Ch4Address11Cadence.Enabled = False
            Ch4Address12Cadence.Enabled = False
            Ch4Address13Cadence.Enabled = False
            Ch4Address14Cadence.Enabled = False
            Ch4Address15Cadence.Enabled = False

            ' VB converts True to -1 and False to 0, so each negated term is 1 for a checked box
            ' and 0 for an unchecked one. The test passes only when channels 2, 3 and 5 are all
            ' unchecked. Example: if Ch3Yes alone is checked, -(Ch3Yes.Checked) is 1, the test
            ' fails, and RegulateSwitchPositionSetting is not called. And evaluates all three
            ' terms, since it does not short-circuit.
            If -(Ch2Yes.Checked) = 0 And -(Ch3Yes.Checked) = 0 And -(Ch5Yes.Checked) = 0 Then
                RegulateSwitchPositionSetting()
            End If

        End If

    End Sub

End Class
