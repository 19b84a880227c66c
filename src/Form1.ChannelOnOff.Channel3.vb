' Keeps the channel 3 part of the form in step with its on/off checkbox, using one CheckedChanged
' handler that either unlocks or locks every channel 3 control. Turning the channel on brightens
' the selection and scan boxes, puts the channel in both scans, makes frequency and name editable,
' and reopens only those two-tone address rows whose own Yes box is still checked. Turning it off
' first moves any F1, F2, priority-scan or channel-scan selection away from channel 3, then locks
' all fifteen address rows at once. The Checked value of each address Yes box is never changed
' here, so each address's on or off choice carries across an off-then-on cycle of the channel.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every flip of Ch3Yes, whether a user clicks it or code sets its Checked or
    ''' CheckState. Any code that switches channel 3 on or off therefore gets the same locking and
    ''' unlocking. The two branches undo each other property by property, so a new channel 3 control
    ''' needs a matching change in both.
    ''' </summary>
    Private Sub Ch3Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Yes.CheckedChanged
        If Ch3Yes.Checked = True Then

            ' LightGray here marks the channel-selection and scan boxes as live again, against the
            ' darker Gray the off branch gives them.
            F1ChannelCh3.BackColor = Color.LightGray
            F2ChannelCh3.BackColor = Color.LightGray
            PriorityScanCh3.BackColor = Color.LightGray
            ChannelScanCh3.BackColor = Color.LightGray

            ' Switching the channel on puts it in both the priority scan and the channel scan at
            ' once. Setting CheckState raises each box's CheckedChanged event only when its
            ' Checked value actually changes. Any handler on those boxes runs synchronously before
            ' this method continues. If a box was already checked, no event fires.
            PriorityScanCh3.CheckState = CheckState.Checked
            ChannelScanCh3.CheckState = CheckState.Checked

            ' Frequency and name become editable through a White background, the text cursor and
            ' ReadOnly off. Ch3Band only gets its colour back, with no ReadOnly or cursor change;
            ' the off branch likewise only greys it.
            Ch3Frequency.BackColor = Color.White
            Ch3Frequency.Cursor = Cursors.IBeam
            Ch3Frequency.ReadOnly = False
            Ch3Band.BackColor = Color.White
            Channel3Name.BackColor = Color.White
            Channel3Name.Cursor = Cursors.IBeam
            Channel3Name.ReadOnly = False

            ' Each address row is reopened only if its Yes box is already checked, so an address
            ' that was off stays greyed and read-only. Example: with addresses 1 and 4 checked,
            ' only rows 1 and 4 get White tone boxes, clickable OffDuty and Priority boxes and a
            ' live cadence control. Rows 2, 3 and 5 to 15 keep their locked look.
            If Ch3Address1Yes.Checked = True Then
                Ch3Address1Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address1Tone2MaskedTextBox.BackColor = Color.White
                Ch3Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address1Tone1MaskedTextBox.ReadOnly = False
                Ch3Address1Tone2MaskedTextBox.ReadOnly = False
                ' CausesValidation is set back on, so focus moving into these tone boxes once more
                ' raises Validating on the control being left. The off branch switched this off
                ' for every tone box.
                Ch3Address1Tone1MaskedTextBox.CausesValidation = True
                Ch3Address1Tone2MaskedTextBox.CausesValidation = True
                Ch3Address1Yes.BackColor = Color.LightGray
                Ch3Address1OffDuty.BackColor = Color.LightGray
                ' AutoCheck True lets a click toggle OffDuty and Priority again. The off branch
                ' set it False, which froze their check state against clicks while still letting
                ' code change it.
                Ch3Address1OffDuty.AutoCheck = True
                Ch3Address1Priority.BackColor = Color.LightGray
                Ch3Address1Priority.AutoCheck = True
                ' Cadence is locked and unlocked through Enabled rather than ReadOnly or
                ' AutoCheck, so here it is re-enabled and turned White.
                Ch3Address1Cadence.BackColor = Color.White
                Ch3Address1Cadence.Enabled = True
            End If

            ' Addresses 2 to 10 repeat the address 1 steps unchanged, each with a Tone1 and a
            ' Tone2 box.
            If Ch3Address2Yes.Checked = True Then
                Ch3Address2Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address2Tone2MaskedTextBox.BackColor = Color.White
                Ch3Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address2Tone1MaskedTextBox.ReadOnly = False
                Ch3Address2Tone2MaskedTextBox.ReadOnly = False
                Ch3Address2Tone1MaskedTextBox.CausesValidation = True
                Ch3Address2Tone2MaskedTextBox.CausesValidation = True
                Ch3Address2Yes.BackColor = Color.LightGray
                Ch3Address2OffDuty.BackColor = Color.LightGray
                Ch3Address2OffDuty.AutoCheck = True
                Ch3Address2Priority.BackColor = Color.LightGray
                Ch3Address2Priority.AutoCheck = True
                Ch3Address2Cadence.BackColor = Color.White
                Ch3Address2Cadence.Enabled = True
            End If

            If Ch3Address3Yes.Checked = True Then
                Ch3Address3Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address3Tone2MaskedTextBox.BackColor = Color.White
                Ch3Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address3Tone1MaskedTextBox.ReadOnly = False
                Ch3Address3Tone2MaskedTextBox.ReadOnly = False
                Ch3Address3Tone1MaskedTextBox.CausesValidation = True
                Ch3Address3Tone2MaskedTextBox.CausesValidation = True
                Ch3Address3Yes.BackColor = Color.LightGray
                Ch3Address3OffDuty.BackColor = Color.LightGray
                Ch3Address3OffDuty.AutoCheck = True
                Ch3Address3Priority.BackColor = Color.LightGray
                Ch3Address3Priority.AutoCheck = True
                Ch3Address3Cadence.BackColor = Color.White
                Ch3Address3Cadence.Enabled = True
            End If

            If Ch3Address4Yes.Checked = True Then
                Ch3Address4Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address4Tone2MaskedTextBox.BackColor = Color.White
                Ch3Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address4Tone1MaskedTextBox.ReadOnly = False
                Ch3Address4Tone2MaskedTextBox.ReadOnly = False
                Ch3Address4Tone1MaskedTextBox.CausesValidation = True
                Ch3Address4Tone2MaskedTextBox.CausesValidation = True
                Ch3Address4Yes.BackColor = Color.LightGray
                Ch3Address4OffDuty.BackColor = Color.LightGray
                Ch3Address4OffDuty.AutoCheck = True
                Ch3Address4Priority.BackColor = Color.LightGray
                Ch3Address4Priority.AutoCheck = True
                Ch3Address4Cadence.BackColor = Color.White
                Ch3Address4Cadence.Enabled = True
            End If

            If Ch3Address5Yes.Checked = True Then
                Ch3Address5Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address5Tone2MaskedTextBox.BackColor = Color.White
                Ch3Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address5Tone1MaskedTextBox.ReadOnly = False
                Ch3Address5Tone2MaskedTextBox.ReadOnly = False
                Ch3Address5Tone1MaskedTextBox.CausesValidation = True
                Ch3Address5Tone2MaskedTextBox.CausesValidation = True
                Ch3Address5Yes.BackColor = Color.LightGray
                Ch3Address5OffDuty.BackColor = Color.LightGray
                Ch3Address5OffDuty.AutoCheck = True
                Ch3Address5Priority.BackColor = Color.LightGray
                Ch3Address5Priority.AutoCheck = True
                Ch3Address5Cadence.BackColor = Color.White
                Ch3Address5Cadence.Enabled = True
            End If

            If Ch3Address6Yes.Checked = True Then
                Ch3Address6Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address6Tone2MaskedTextBox.BackColor = Color.White
                Ch3Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address6Tone1MaskedTextBox.ReadOnly = False
                Ch3Address6Tone2MaskedTextBox.ReadOnly = False
                Ch3Address6Tone1MaskedTextBox.CausesValidation = True
                Ch3Address6Tone2MaskedTextBox.CausesValidation = True
                Ch3Address6Yes.BackColor = Color.LightGray
                Ch3Address6OffDuty.BackColor = Color.LightGray
                Ch3Address6OffDuty.AutoCheck = True
                Ch3Address6Priority.BackColor = Color.LightGray
                Ch3Address6Priority.AutoCheck = True
                Ch3Address6Cadence.BackColor = Color.White
                Ch3Address6Cadence.Enabled = True
            End If

            If Ch3Address7Yes.Checked = True Then
                Ch3Address7Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address7Tone2MaskedTextBox.BackColor = Color.White
                Ch3Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address7Tone1MaskedTextBox.ReadOnly = False
                Ch3Address7Tone2MaskedTextBox.ReadOnly = False
                Ch3Address7Tone1MaskedTextBox.CausesValidation = True
                Ch3Address7Tone2MaskedTextBox.CausesValidation = True
                Ch3Address7Yes.BackColor = Color.LightGray
                Ch3Address7OffDuty.BackColor = Color.LightGray
                Ch3Address7OffDuty.AutoCheck = True
                Ch3Address7Priority.BackColor = Color.LightGray
                Ch3Address7Priority.AutoCheck = True
                Ch3Address7Cadence.BackColor = Color.White
                Ch3Address7Cadence.Enabled = True
            End If

            If Ch3Address8Yes.Checked = True Then
                Ch3Address8Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address8Tone2MaskedTextBox.BackColor = Color.White
                Ch3Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address8Tone1MaskedTextBox.ReadOnly = False
                Ch3Address8Tone2MaskedTextBox.ReadOnly = False
                Ch3Address8Tone1MaskedTextBox.CausesValidation = True
                Ch3Address8Tone2MaskedTextBox.CausesValidation = True
                Ch3Address8Yes.BackColor = Color.LightGray
                Ch3Address8OffDuty.BackColor = Color.LightGray
                Ch3Address8OffDuty.AutoCheck = True
                Ch3Address8Priority.BackColor = Color.LightGray
                Ch3Address8Priority.AutoCheck = True
                Ch3Address8Cadence.BackColor = Color.White
                Ch3Address8Cadence.Enabled = True
            End If

            If Ch3Address9Yes.Checked = True Then
                Ch3Address9Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address9Tone2MaskedTextBox.BackColor = Color.White
                Ch3Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address9Tone1MaskedTextBox.ReadOnly = False
                Ch3Address9Tone2MaskedTextBox.ReadOnly = False
                Ch3Address9Tone1MaskedTextBox.CausesValidation = True
                Ch3Address9Tone2MaskedTextBox.CausesValidation = True
                Ch3Address9Yes.BackColor = Color.LightGray
                Ch3Address9OffDuty.BackColor = Color.LightGray
                Ch3Address9OffDuty.AutoCheck = True
                Ch3Address9Priority.BackColor = Color.LightGray
                Ch3Address9Priority.AutoCheck = True
                Ch3Address9Cadence.BackColor = Color.White
                Ch3Address9Cadence.Enabled = True
            End If

            If Ch3Address10Yes.Checked = True Then
                Ch3Address10Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address10Tone2MaskedTextBox.BackColor = Color.White
                Ch3Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address10Tone1MaskedTextBox.ReadOnly = False
                Ch3Address10Tone2MaskedTextBox.ReadOnly = False
                Ch3Address10Tone1MaskedTextBox.CausesValidation = True
                Ch3Address10Tone2MaskedTextBox.CausesValidation = True
                Ch3Address10Yes.BackColor = Color.LightGray
                Ch3Address10OffDuty.BackColor = Color.LightGray
                Ch3Address10OffDuty.AutoCheck = True
                Ch3Address10Priority.BackColor = Color.LightGray
                Ch3Address10Priority.AutoCheck = True
                Ch3Address10Cadence.BackColor = Color.White
                Ch3Address10Cadence.Enabled = True
            End If

            ' From address 11 on, each row has only a Tone1 box, so only that box is reopened.
            ' Addresses 11 to 15 all follow this shorter pattern. The off branch also lists only
            ' Tone1 for these rows.
            If Ch3Address11Yes.Checked = True Then
                Ch3Address11Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address11Tone1MaskedTextBox.ReadOnly = False
                Ch3Address11Tone1MaskedTextBox.CausesValidation = True
                Ch3Address11Yes.BackColor = Color.LightGray
                Ch3Address11OffDuty.BackColor = Color.LightGray
                Ch3Address11OffDuty.AutoCheck = True
                Ch3Address11Priority.BackColor = Color.LightGray
                Ch3Address11Priority.AutoCheck = True
                Ch3Address11Cadence.BackColor = Color.White
                Ch3Address11Cadence.Enabled = True
            End If

            If Ch3Address12Yes.Checked = True Then
                Ch3Address12Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address12Tone1MaskedTextBox.ReadOnly = False
                Ch3Address12Tone1MaskedTextBox.CausesValidation = True
                Ch3Address12Yes.BackColor = Color.LightGray
                Ch3Address12OffDuty.BackColor = Color.LightGray
                Ch3Address12OffDuty.AutoCheck = True
                Ch3Address12Priority.BackColor = Color.LightGray
                Ch3Address12Priority.AutoCheck = True
                Ch3Address12Cadence.BackColor = Color.White
                Ch3Address12Cadence.Enabled = True
            End If

            If Ch3Address13Yes.Checked = True Then
                Ch3Address13Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address13Tone1MaskedTextBox.ReadOnly = False
                Ch3Address13Tone1MaskedTextBox.CausesValidation = True
                Ch3Address13Yes.BackColor = Color.LightGray
                Ch3Address13OffDuty.BackColor = Color.LightGray
                Ch3Address13OffDuty.AutoCheck = True
                Ch3Address13Priority.BackColor = Color.LightGray
                Ch3Address13Priority.AutoCheck = True
                Ch3Address13Cadence.BackColor = Color.White
                Ch3Address13Cadence.Enabled = True
            End If

            If Ch3Address14Yes.Checked = True Then
                Ch3Address14Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address14Tone1MaskedTextBox.ReadOnly = False
                Ch3Address14Tone1MaskedTextBox.CausesValidation = True
                Ch3Address14Yes.BackColor = Color.LightGray
                Ch3Address14OffDuty.BackColor = Color.LightGray
                Ch3Address14OffDuty.AutoCheck = True
                Ch3Address14Priority.BackColor = Color.LightGray
                Ch3Address14Priority.AutoCheck = True
                Ch3Address14Cadence.BackColor = Color.White
                Ch3Address14Cadence.Enabled = True
            End If

            If Ch3Address15Yes.Checked = True Then
                Ch3Address15Tone1MaskedTextBox.BackColor = Color.White
                Ch3Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch3Address15Tone1MaskedTextBox.ReadOnly = False
                Ch3Address15Tone1MaskedTextBox.CausesValidation = True
                Ch3Address15Yes.BackColor = Color.LightGray
                Ch3Address15OffDuty.BackColor = Color.LightGray
                Ch3Address15OffDuty.AutoCheck = True
                Ch3Address15Priority.BackColor = Color.LightGray
                Ch3Address15Priority.AutoCheck = True
                Ch3Address15Cadence.BackColor = Color.White
                Ch3Address15Cadence.Enabled = True
            End If

            ' Ch3TextBoxBackColorWhite is called only when the combo's selected item equals
            ' Special Text. The off branch calls Ch3TextBoxBackColorLightGray with no such test.
            ' With any other selection, nothing in this branch undoes that greying.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch3TextBoxBackColorWhite()
            End If


            ' Every Yes box gets AutoCheck back, whether or not its row was reopened above, so any
            ' address can be switched on or off while the channel is on. An unchecked row stays
            ' greyed here even though its Yes box is clickable again. This handler does nothing
            ' when that box is later checked.
            Ch3Address1Yes.AutoCheck = True
            Ch3Address2Yes.AutoCheck = True
            Ch3Address3Yes.AutoCheck = True
            Ch3Address4Yes.AutoCheck = True
            Ch3Address5Yes.AutoCheck = True
            Ch3Address6Yes.AutoCheck = True
            Ch3Address7Yes.AutoCheck = True
            Ch3Address8Yes.AutoCheck = True
            Ch3Address9Yes.AutoCheck = True
            Ch3Address10Yes.AutoCheck = True
            Ch3Address11Yes.AutoCheck = True
            Ch3Address12Yes.AutoCheck = True
            Ch3Address13Yes.AutoCheck = True
            Ch3Address14Yes.AutoCheck = True
            Ch3Address15Yes.AutoCheck = True


        Else

            ' With the channel off, the four selection and scan boxes turn Gray and lose
            ' AutoCheck, so clicks no longer toggle them. AutoCheck does not block code, which is
            ' why the CheckState assignments just below still take effect.
            F1ChannelCh3.BackColor = Color.Gray
            F1ChannelCh3.AutoCheck = False
            F2ChannelCh3.BackColor = Color.Gray
            F2ChannelCh3.AutoCheck = False
            PriorityScanCh3.BackColor = Color.Gray
            PriorityScanCh3.AutoCheck = False
            ChannelScanCh3.BackColor = Color.Gray
            ChannelScanCh3.AutoCheck = False

            ' If channel 3 was the F1 channel, F1 falls back to channel 1, and channel 1 is also
            ' put into the priority scan. Channel 3's box is cleared first and channel 1's is set
            ' after. Each assignment raises CheckedChanged on its own box when the Checked value
            ' changes.
            If F1ChannelCh3.Checked = True Then
                F1ChannelCh3.CheckState = CheckState.Unchecked
                F1ChannelCh1.CheckState = CheckState.Checked
                PriorityScanCh1.CheckState = CheckState.Checked
            End If

            ' F2 falls back to channel 1 the same way, but the priority scan is left alone here.
            If F2ChannelCh3.Checked = True Then
                F2ChannelCh3.CheckState = CheckState.Unchecked
                F2ChannelCh1.CheckState = CheckState.Checked
            End If


            ' The box is cleared before RegulatePriorityScanChannel runs, so that call sees
            ' channel 3 already out of the priority scan. The call happens only when channel 3 had
            ' been in that scan. Otherwise neither the box nor the call is touched.
            If PriorityScanCh3.Checked = True Then
                PriorityScanCh3.CheckState = CheckState.Unchecked
                RegulatePriorityScanChannel()
            End If

            ' Same order for the channel scan: clear channel 3's box first, then call
            ' RegulateChannelScanChannel, and only when channel 3 had been checked.
            If ChannelScanCh3.Checked = True Then
                ChannelScanCh3.CheckState = CheckState.Unchecked
                RegulateChannelScanChannel()
            End If



            ' From here on, every channel 3 entry control is locked no matter which addresses were
            ' on. This is the reverse of the on branch, which reopens rows selectively. Greying
            ' and ReadOnly leave the frequency and name text in place.
            Ch3Frequency.BackColor = Color.LightGray
            Ch3Frequency.Cursor = Cursors.Default
            Ch3Frequency.ReadOnly = True
            Ch3Band.BackColor = Color.LightGray
            Channel3Name.BackColor = Color.LightGray
            Channel3Name.Cursor = Cursors.Default
            Channel3Name.ReadOnly = True
            ' All 25 tone boxes are greyed: two each for addresses 1 to 10 and Tone1 only for 11
            ' to 15. The same 25 boxes are listed in each of the next three blocks, so a new tone
            ' box must be added to all four lists.
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address11Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address12Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address13Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address14Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address15Tone1MaskedTextBox.BackColor = Color.LightGray

            ' The default arrow cursor replaces the text cursor, so a locked box no longer looks
            ' typeable.
            Ch3Address1Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address1Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address2Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address2Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address3Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address3Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address4Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address4Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address5Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address5Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address6Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address6Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address7Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address7Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address8Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address8Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address9Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address9Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address10Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address10Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address11Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address12Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address13Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address14Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address15Tone1MaskedTextBox.Cursor = Cursors.Default


            ' ReadOnly blocks typing but keeps the masked text. Tone values entered earlier
            ' therefore survive until the channel is switched back on and the row is reopened.
            Ch3Address1Tone1MaskedTextBox.ReadOnly = True
            Ch3Address1Tone2MaskedTextBox.ReadOnly = True
            Ch3Address2Tone1MaskedTextBox.ReadOnly = True
            Ch3Address2Tone2MaskedTextBox.ReadOnly = True
            Ch3Address3Tone1MaskedTextBox.ReadOnly = True
            Ch3Address3Tone2MaskedTextBox.ReadOnly = True
            Ch3Address4Tone1MaskedTextBox.ReadOnly = True
            Ch3Address4Tone2MaskedTextBox.ReadOnly = True
            Ch3Address5Tone1MaskedTextBox.ReadOnly = True
            Ch3Address5Tone2MaskedTextBox.ReadOnly = True
            Ch3Address6Tone1MaskedTextBox.ReadOnly = True
            Ch3Address6Tone2MaskedTextBox.ReadOnly = True
            Ch3Address7Tone1MaskedTextBox.ReadOnly = True
            Ch3Address7Tone2MaskedTextBox.ReadOnly = True
            Ch3Address8Tone1MaskedTextBox.ReadOnly = True
            Ch3Address8Tone2MaskedTextBox.ReadOnly = True
            Ch3Address9Tone1MaskedTextBox.ReadOnly = True
            Ch3Address9Tone2MaskedTextBox.ReadOnly = True
            Ch3Address10Tone1MaskedTextBox.ReadOnly = True
            Ch3Address10Tone2MaskedTextBox.ReadOnly = True
            Ch3Address11Tone1MaskedTextBox.ReadOnly = True
            Ch3Address12Tone1MaskedTextBox.ReadOnly = True
            Ch3Address13Tone1MaskedTextBox.ReadOnly = True
            Ch3Address14Tone1MaskedTextBox.ReadOnly = True
            Ch3Address15Tone1MaskedTextBox.ReadOnly = True

            ' With CausesValidation False, focus moving into a locked tone box no longer raises
            ' Validating on the control being left. The on branch turns it back on only for the
            ' rows it reopens.
            Ch3Address1Tone1MaskedTextBox.CausesValidation = False
            Ch3Address1Tone2MaskedTextBox.CausesValidation = False
            Ch3Address2Tone1MaskedTextBox.CausesValidation = False
            Ch3Address2Tone2MaskedTextBox.CausesValidation = False
            Ch3Address3Tone1MaskedTextBox.CausesValidation = False
            Ch3Address3Tone2MaskedTextBox.CausesValidation = False
            Ch3Address4Tone1MaskedTextBox.CausesValidation = False
            Ch3Address4Tone2MaskedTextBox.CausesValidation = False
            Ch3Address5Tone1MaskedTextBox.CausesValidation = False
            Ch3Address5Tone2MaskedTextBox.CausesValidation = False
            Ch3Address6Tone1MaskedTextBox.CausesValidation = False
            Ch3Address6Tone2MaskedTextBox.CausesValidation = False
            Ch3Address7Tone1MaskedTextBox.CausesValidation = False
            Ch3Address7Tone2MaskedTextBox.CausesValidation = False
            Ch3Address8Tone1MaskedTextBox.CausesValidation = False
            Ch3Address8Tone2MaskedTextBox.CausesValidation = False
            Ch3Address9Tone1MaskedTextBox.CausesValidation = False
            Ch3Address9Tone2MaskedTextBox.CausesValidation = False
            Ch3Address10Tone1MaskedTextBox.CausesValidation = False
            Ch3Address10Tone2MaskedTextBox.CausesValidation = False
            Ch3Address11Tone1MaskedTextBox.CausesValidation = False
            Ch3Address12Tone1MaskedTextBox.CausesValidation = False
            Ch3Address13Tone1MaskedTextBox.CausesValidation = False
            Ch3Address14Tone1MaskedTextBox.CausesValidation = False
            Ch3Address15Tone1MaskedTextBox.CausesValidation = False

            ' Called without checking the combo selection, so whatever it colours is greyed in
            ' every mode. The on branch whitens it again only in Special Text mode.
            Ch3TextBoxBackColorLightGray()

            ' The address Yes, OffDuty and Priority checkboxes get the darker Gray used for locked
            ' checkboxes. The tone boxes and cadence controls use LightGray instead.
            Ch3Address1Yes.BackColor = Color.Gray
            Ch3Address2Yes.BackColor = Color.Gray
            Ch3Address3Yes.BackColor = Color.Gray
            Ch3Address4Yes.BackColor = Color.Gray
            Ch3Address5Yes.BackColor = Color.Gray
            Ch3Address6Yes.BackColor = Color.Gray
            Ch3Address7Yes.BackColor = Color.Gray
            Ch3Address8Yes.BackColor = Color.Gray
            Ch3Address9Yes.BackColor = Color.Gray
            Ch3Address10Yes.BackColor = Color.Gray
            Ch3Address11Yes.BackColor = Color.Gray
            Ch3Address12Yes.BackColor = Color.Gray
            Ch3Address13Yes.BackColor = Color.Gray
            Ch3Address14Yes.BackColor = Color.Gray
            Ch3Address15Yes.BackColor = Color.Gray

            ' AutoCheck False freezes each Yes box against clicks without clearing it. The on
            ' branch reads each box's Checked value to decide which rows to reopen. Unchecking the
            ' boxes here would lose the user's address selection when the channel is switched back
            ' on.
            Ch3Address1Yes.AutoCheck = False
            Ch3Address2Yes.AutoCheck = False
            Ch3Address3Yes.AutoCheck = False
            Ch3Address4Yes.AutoCheck = False
            Ch3Address5Yes.AutoCheck = False
            Ch3Address6Yes.AutoCheck = False
            Ch3Address7Yes.AutoCheck = False
            Ch3Address8Yes.AutoCheck = False
            Ch3Address9Yes.AutoCheck = False
            Ch3Address10Yes.AutoCheck = False
            Ch3Address11Yes.AutoCheck = False
            Ch3Address12Yes.AutoCheck = False
            Ch3Address13Yes.AutoCheck = False
            Ch3Address14Yes.AutoCheck = False
            Ch3Address15Yes.AutoCheck = False

            ' OffDuty boxes are greyed for all fifteen addresses, including rows that were never
            ' switched on.
            Ch3Address1OffDuty.BackColor = Color.Gray
            Ch3Address2OffDuty.BackColor = Color.Gray
            Ch3Address3OffDuty.BackColor = Color.Gray
            Ch3Address4OffDuty.BackColor = Color.Gray
            Ch3Address5OffDuty.BackColor = Color.Gray
            Ch3Address6OffDuty.BackColor = Color.Gray
            Ch3Address7OffDuty.BackColor = Color.Gray
            Ch3Address8OffDuty.BackColor = Color.Gray
            Ch3Address9OffDuty.BackColor = Color.Gray
            Ch3Address10OffDuty.BackColor = Color.Gray
            Ch3Address11OffDuty.BackColor = Color.Gray
            Ch3Address12OffDuty.BackColor = Color.Gray
            Ch3Address13OffDuty.BackColor = Color.Gray
            Ch3Address14OffDuty.BackColor = Color.Gray
            Ch3Address15OffDuty.BackColor = Color.Gray

            ' OffDuty, like Priority below, keeps its check state; only clicks are blocked until
            ' the on branch sets AutoCheck back for reopened rows.
            Ch3Address1OffDuty.AutoCheck = False
            Ch3Address2OffDuty.AutoCheck = False
            Ch3Address3OffDuty.AutoCheck = False
            Ch3Address4OffDuty.AutoCheck = False
            Ch3Address5OffDuty.AutoCheck = False
            Ch3Address6OffDuty.AutoCheck = False
            Ch3Address7OffDuty.AutoCheck = False
            Ch3Address8OffDuty.AutoCheck = False
            Ch3Address9OffDuty.AutoCheck = False
            Ch3Address10OffDuty.AutoCheck = False
            Ch3Address11OffDuty.AutoCheck = False
            Ch3Address12OffDuty.AutoCheck = False
            Ch3Address13OffDuty.AutoCheck = False
            Ch3Address14OffDuty.AutoCheck = False
            Ch3Address15OffDuty.AutoCheck = False


            ' Priority boxes get the same Gray and frozen AutoCheck as the OffDuty boxes, for all
            ' fifteen addresses.
            Ch3Address1Priority.BackColor = Color.Gray
            Ch3Address2Priority.BackColor = Color.Gray
            Ch3Address3Priority.BackColor = Color.Gray
            Ch3Address4Priority.BackColor = Color.Gray
            Ch3Address5Priority.BackColor = Color.Gray
            Ch3Address6Priority.BackColor = Color.Gray
            Ch3Address7Priority.BackColor = Color.Gray
            Ch3Address8Priority.BackColor = Color.Gray
            Ch3Address9Priority.BackColor = Color.Gray
            Ch3Address10Priority.BackColor = Color.Gray
            Ch3Address11Priority.BackColor = Color.Gray
            Ch3Address12Priority.BackColor = Color.Gray
            Ch3Address13Priority.BackColor = Color.Gray
            Ch3Address14Priority.BackColor = Color.Gray
            Ch3Address15Priority.BackColor = Color.Gray

            Ch3Address1Priority.AutoCheck = False
            Ch3Address2Priority.AutoCheck = False
            Ch3Address3Priority.AutoCheck = False
            Ch3Address4Priority.AutoCheck = False
            Ch3Address5Priority.AutoCheck = False
            Ch3Address6Priority.AutoCheck = False
            Ch3Address7Priority.AutoCheck = False
            Ch3Address8Priority.AutoCheck = False
            Ch3Address9Priority.AutoCheck = False
            Ch3Address10Priority.AutoCheck = False
            Ch3Address11Priority.AutoCheck = False
            Ch3Address12Priority.AutoCheck = False
            Ch3Address13Priority.AutoCheck = False
            Ch3Address14Priority.AutoCheck = False
            Ch3Address15Priority.AutoCheck = False

            ' Cadence is the only per-address control locked through Enabled. It gets LightGray
            ' rather than Gray, matching the tone boxes.
            Ch3Address1Cadence.BackColor = Color.LightGray
            Ch3Address2Cadence.BackColor = Color.LightGray
            Ch3Address3Cadence.BackColor = Color.LightGray
            Ch3Address4Cadence.BackColor = Color.LightGray
            Ch3Address5Cadence.BackColor = Color.LightGray
            Ch3Address6Cadence.BackColor = Color.LightGray
            Ch3Address7Cadence.BackColor = Color.LightGray
            Ch3Address8Cadence.BackColor = Color.LightGray
            Ch3Address9Cadence.BackColor = Color.LightGray
            Ch3Address10Cadence.BackColor = Color.LightGray
            Ch3Address11Cadence.BackColor = Color.LightGray
            Ch3Address12Cadence.BackColor = Color.LightGray
            Ch3Address13Cadence.BackColor = Color.LightGray
            Ch3Address14Cadence.BackColor = Color.LightGray
            Ch3Address15Cadence.BackColor = Color.LightGray

            ' Disabling cadence on every row mirrors the on branch, which re-enables it only for
            ' rows whose Yes box is checked.
            Ch3Address1Cadence.Enabled = False
            Ch3Address2Cadence.Enabled = False
            Ch3Address3Cadence.Enabled = False
            Ch3Address4Cadence.Enabled = False
            Ch3Address5Cadence.Enabled = False
            Ch3Address6Cadence.Enabled = False
            Ch3Address7Cadence.Enabled = False
            Ch3Address8Cadence.Enabled = False
            Ch3Address9Cadence.Enabled = False
            Ch3Address10Cadence.Enabled = False
            Ch3Address11Cadence.Enabled = False
            Ch3Address12Cadence.Enabled = False
            Ch3Address13Cadence.Enabled = False
            Ch3Address14Cadence.Enabled = False
            Ch3Address15Cadence.Enabled = False


            ' RegulateSwitchPositionSetting runs only when channels 2, 4 and 5 are all off as
            ' channel 3 goes off; channel 1 is not part of the test. Example: Ch2 off, Ch4 off and
            ' Ch5 on gives False, and the call is skipped. And evaluates all three operands rather
            ' than short-circuiting, which here costs only three property reads. The check comes
            ' last, after the F1, F2 and scan selections have moved and every channel 3 control is
            ' locked.
            If Ch2Yes.Checked = False And Ch4Yes.Checked = False And _
                Ch5Yes.Checked = False Then
                RegulateSwitchPositionSetting()
            End If

        End If
    End Sub
End Class
