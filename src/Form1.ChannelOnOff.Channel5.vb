' Switches every channel 5 control on the form between an editable look and a locked look whenever
' the channel 5 on/off checkbox changes. Turning the channel on unlocks its frequency and name
' fields, puts it in both scan lists, and reopens only those of its fifteen address rows whose Yes
' box is already checked, plus the special-text boxes when that mode is selected. Turning it off
' greys and locks every row whatever its state, moves the F1 and F2 selections back to channel 1
' if channel 5 held them, and calls the shared routines that keep the scan lists and switch
' position consistent. The Checked values of the address Yes boxes are never cleared here, so they
' decide which rows reopen the next time the channel is switched on.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs both when the user clicks Ch5Yes and when other code sets its Checked or CheckState,
    ''' because CheckedChanged is raised either way, so a programmatic toggle reshapes the whole
    ''' channel 5 area just as a click does.
    ''' </summary>
    Private Sub Ch5Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Yes.CheckedChanged

        ' The checked branch restores editing and the Else branch locks everything; throughout,
        ' checkboxes use LightGray when active and Gray when locked, while text inputs use White
        ' when editable and LightGray when read-only.
        If Ch5Yes.Checked = True Then
            ' Only the colour of the four channel-level checkboxes is reset here; their AutoCheck
            ' values are not touched in this branch.
            F1ChannelCh5.BackColor = Color.LightGray
            F2ChannelCh5.BackColor = Color.LightGray
            PriorityScanCh5.BackColor = Color.LightGray
            ChannelScanCh5.BackColor = Color.LightGray
            ' Switching the channel on adds it to both the priority scan list and the channel scan
            ' list by default. Setting CheckState raises those checkboxes' own change events, so
            ' any handlers wired to them run during this call.
            PriorityScanCh5.CheckState = CheckState.Checked
            ChannelScanCh5.CheckState = CheckState.Checked


            ' Frequency and name become typeable again; the IBeam cursor is the visual cue that
            ' pairs with ReadOnly = False, and the Else branch sets these three properties back
            ' together.
            Ch5Frequency.BackColor = Color.White
            Ch5Frequency.Cursor = Cursors.IBeam
            Ch5Frequency.ReadOnly = False

            ' Only the background of the band control is changed, in both branches; its other
            ' settings are left as they are.
            Ch5Band.BackColor = Color.White

            Channel5Name.BackColor = Color.White
            Channel5Name.Cursor = Cursors.IBeam
            Channel5Name.ReadOnly = False

            ' Each address row is reopened only when its own Yes box is checked. Rows whose Yes
            ' box is unchecked keep the locked state left by the Else branch, so the user must
            ' tick Yes to edit them.
            If Ch5Address1Yes.Checked = True Then

                Ch5Address1Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address1Tone2MaskedTextBox.BackColor = Color.White

                Ch5Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam

                Ch5Address1Tone1MaskedTextBox.ReadOnly = False
                Ch5Address1Tone2MaskedTextBox.ReadOnly = False


                ' CausesValidation goes back on for the tone boxes, so moving focus into one of
                ' them again raises Validating on the control being left, mirroring the False set
                ' on every tone box when the channel is switched off.
                Ch5Address1Tone1MaskedTextBox.CausesValidation = True
                Ch5Address1Tone2MaskedTextBox.CausesValidation = True


                ' The Off Duty and Priority checkboxes of an active row get AutoCheck back, so
                ' user clicks toggle them again; while it is False, clicks do nothing but code can
                ' still change their state.
                Ch5Address1Yes.BackColor = Color.LightGray
                Ch5Address1OffDuty.BackColor = Color.LightGray
                Ch5Address1OffDuty.AutoCheck = True
                Ch5Address1Priority.BackColor = Color.LightGray
                Ch5Address1Priority.AutoCheck = True

                ' Cadence is disabled outright rather than made read-only when locked, so it is
                ' turned back on with Enabled.
                Ch5Address1Cadence.BackColor = Color.White
                Ch5Address1Cadence.Enabled = True

            End If


            ' Address rows 2 to 10 follow the same pattern as row 1, with two tone boxes each;
            ' only the row index changes.
            If Ch5Address2Yes.Checked = True Then

                Ch5Address2Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address2Tone2MaskedTextBox.BackColor = Color.White

                Ch5Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam

                Ch5Address2Tone1MaskedTextBox.ReadOnly = False
                Ch5Address2Tone2MaskedTextBox.ReadOnly = False


                Ch5Address2Tone1MaskedTextBox.CausesValidation = True
                Ch5Address2Tone2MaskedTextBox.CausesValidation = True


                Ch5Address2Yes.BackColor = Color.LightGray
                Ch5Address2OffDuty.BackColor = Color.LightGray
                Ch5Address2OffDuty.AutoCheck = True
                Ch5Address2Priority.BackColor = Color.LightGray
                Ch5Address2Priority.AutoCheck = True

                Ch5Address2Cadence.BackColor = Color.White
                Ch5Address2Cadence.Enabled = True


            End If

            ' Rows are checked one after another with no Else, so any mix of checked Yes boxes
            ' among the fifteen rows is handled independently. For example, if only rows 3 and 12
            ' are ticked, just those two rows become editable.
            If Ch5Address3Yes.Checked = True Then

                Ch5Address3Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address3Tone2MaskedTextBox.BackColor = Color.White

                Ch5Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam

                Ch5Address3Tone1MaskedTextBox.ReadOnly = False
                Ch5Address3Tone2MaskedTextBox.ReadOnly = False


                Ch5Address3Tone1MaskedTextBox.CausesValidation = True
                Ch5Address3Tone2MaskedTextBox.CausesValidation = True


                Ch5Address3Yes.BackColor = Color.LightGray
                Ch5Address3OffDuty.BackColor = Color.LightGray
                Ch5Address3OffDuty.AutoCheck = True
                Ch5Address3Priority.BackColor = Color.LightGray
                Ch5Address3Priority.AutoCheck = True

                Ch5Address3Cadence.BackColor = Color.White
                Ch5Address3Cadence.Enabled = True


            End If


            If Ch5Address4Yes.Checked = True Then

                Ch5Address4Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address4Tone2MaskedTextBox.BackColor = Color.White

                Ch5Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam

                Ch5Address4Tone1MaskedTextBox.ReadOnly = False
                Ch5Address4Tone2MaskedTextBox.ReadOnly = False


                Ch5Address4Tone1MaskedTextBox.CausesValidation = True
                Ch5Address4Tone2MaskedTextBox.CausesValidation = True


                Ch5Address4Yes.BackColor = Color.LightGray
                Ch5Address4OffDuty.BackColor = Color.LightGray
                Ch5Address4OffDuty.AutoCheck = True
                Ch5Address4Priority.BackColor = Color.LightGray
                Ch5Address4Priority.AutoCheck = True

                Ch5Address4Cadence.BackColor = Color.White
                Ch5Address4Cadence.Enabled = True

            End If

            If Ch5Address5Yes.Checked = True Then

                Ch5Address5Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address5Tone2MaskedTextBox.BackColor = Color.White

                Ch5Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam

                Ch5Address5Tone1MaskedTextBox.ReadOnly = False
                Ch5Address5Tone2MaskedTextBox.ReadOnly = False


                Ch5Address5Tone1MaskedTextBox.CausesValidation = True
                Ch5Address5Tone2MaskedTextBox.CausesValidation = True


                Ch5Address5Yes.BackColor = Color.LightGray
                Ch5Address5OffDuty.BackColor = Color.LightGray
                Ch5Address5OffDuty.AutoCheck = True
                Ch5Address5Priority.BackColor = Color.LightGray
                Ch5Address5Priority.AutoCheck = True

                Ch5Address5Cadence.BackColor = Color.White
                Ch5Address5Cadence.Enabled = True

            End If

            If Ch5Address6Yes.Checked = True Then

                Ch5Address6Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address6Tone2MaskedTextBox.BackColor = Color.White

                Ch5Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam

                Ch5Address6Tone1MaskedTextBox.ReadOnly = False
                Ch5Address6Tone2MaskedTextBox.ReadOnly = False


                Ch5Address6Tone1MaskedTextBox.CausesValidation = True
                Ch5Address6Tone2MaskedTextBox.CausesValidation = True


                Ch5Address6Yes.BackColor = Color.LightGray
                Ch5Address6OffDuty.BackColor = Color.LightGray
                Ch5Address6OffDuty.AutoCheck = True
                Ch5Address6Priority.BackColor = Color.LightGray
                Ch5Address6Priority.AutoCheck = True

                Ch5Address6Cadence.BackColor = Color.White
                Ch5Address6Cadence.Enabled = True


            End If


            If Ch5Address7Yes.Checked = True Then

                Ch5Address7Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address7Tone2MaskedTextBox.BackColor = Color.White

                Ch5Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam

                Ch5Address7Tone1MaskedTextBox.ReadOnly = False
                Ch5Address7Tone2MaskedTextBox.ReadOnly = False


                Ch5Address7Tone1MaskedTextBox.CausesValidation = True
                Ch5Address7Tone2MaskedTextBox.CausesValidation = True


                Ch5Address7Yes.BackColor = Color.LightGray
                Ch5Address7OffDuty.BackColor = Color.LightGray
                Ch5Address7OffDuty.AutoCheck = True
                Ch5Address7Priority.BackColor = Color.LightGray
                Ch5Address7Priority.AutoCheck = True

                Ch5Address7Cadence.BackColor = Color.White
                Ch5Address7Cadence.Enabled = True


            End If


            If Ch5Address8Yes.Checked = True Then

                Ch5Address8Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address8Tone2MaskedTextBox.BackColor = Color.White

                Ch5Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam

                Ch5Address8Tone1MaskedTextBox.ReadOnly = False
                Ch5Address8Tone2MaskedTextBox.ReadOnly = False


                Ch5Address8Tone1MaskedTextBox.CausesValidation = True
                Ch5Address8Tone2MaskedTextBox.CausesValidation = True


                Ch5Address8Yes.BackColor = Color.LightGray
                Ch5Address8OffDuty.BackColor = Color.LightGray
                Ch5Address8OffDuty.AutoCheck = True
                Ch5Address8Priority.BackColor = Color.LightGray
                Ch5Address8Priority.AutoCheck = True

                Ch5Address8Cadence.BackColor = Color.White
                Ch5Address8Cadence.Enabled = True

            End If


            If Ch5Address9Yes.Checked = True Then

                Ch5Address9Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address9Tone2MaskedTextBox.BackColor = Color.White

                Ch5Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam

                Ch5Address9Tone1MaskedTextBox.ReadOnly = False
                Ch5Address9Tone2MaskedTextBox.ReadOnly = False


                Ch5Address9Tone1MaskedTextBox.CausesValidation = True
                Ch5Address9Tone2MaskedTextBox.CausesValidation = True


                Ch5Address9Yes.BackColor = Color.LightGray
                Ch5Address9OffDuty.BackColor = Color.LightGray
                Ch5Address9OffDuty.AutoCheck = True
                Ch5Address9Priority.BackColor = Color.LightGray
                Ch5Address9Priority.AutoCheck = True

                Ch5Address9Cadence.BackColor = Color.White
                Ch5Address9Cadence.Enabled = True


            End If

            If Ch5Address10Yes.Checked = True Then

                Ch5Address10Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address10Tone2MaskedTextBox.BackColor = Color.White

                Ch5Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam

                Ch5Address10Tone1MaskedTextBox.ReadOnly = False
                Ch5Address10Tone2MaskedTextBox.ReadOnly = False


                Ch5Address10Tone1MaskedTextBox.CausesValidation = True
                Ch5Address10Tone2MaskedTextBox.CausesValidation = True


                Ch5Address10Yes.BackColor = Color.LightGray
                Ch5Address10OffDuty.BackColor = Color.LightGray
                Ch5Address10OffDuty.AutoCheck = True
                Ch5Address10Priority.BackColor = Color.LightGray
                Ch5Address10Priority.AutoCheck = True

                Ch5Address10Cadence.BackColor = Color.White
                Ch5Address10Cadence.Enabled = True


            End If


            ' Rows 11 to 15 have a single tone box, so only Tone1 is unlocked. Row 11 also
            ' restores AutoCheck on its Yes box inside the block, which the loop-free list after
            ' the last row does for every row anyway.
            If Ch5Address11Yes.Checked = True Then

                Ch5Address11Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address11Tone1MaskedTextBox.ReadOnly = False
                Ch5Address11Tone1MaskedTextBox.CausesValidation = True

                Ch5Address11Yes.BackColor = Color.LightGray
                Ch5Address11Yes.AutoCheck = True

                Ch5Address11OffDuty.BackColor = Color.LightGray
                Ch5Address11OffDuty.AutoCheck = True
                Ch5Address11Priority.BackColor = Color.LightGray
                Ch5Address11Priority.AutoCheck = True
                Ch5Address11Cadence.BackColor = Color.White
                Ch5Address11Cadence.Enabled = True

            End If


            ' Same single-tone pattern as row 11, repeated for rows 12 to 15.
            If Ch5Address12Yes.Checked = True Then

                Ch5Address12Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address12Tone1MaskedTextBox.ReadOnly = False
                Ch5Address12Tone1MaskedTextBox.CausesValidation = True

                Ch5Address12Yes.BackColor = Color.LightGray
                Ch5Address12OffDuty.BackColor = Color.LightGray
                Ch5Address12OffDuty.AutoCheck = True
                Ch5Address12Priority.BackColor = Color.LightGray
                Ch5Address12Priority.AutoCheck = True

                Ch5Address12Cadence.BackColor = Color.White
                Ch5Address12Cadence.Enabled = True

            End If

            If Ch5Address13Yes.Checked = True Then

                Ch5Address13Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address13Tone1MaskedTextBox.ReadOnly = False
                Ch5Address13Tone1MaskedTextBox.CausesValidation = True

                Ch5Address13Yes.BackColor = Color.LightGray
                Ch5Address13OffDuty.BackColor = Color.LightGray
                Ch5Address13OffDuty.AutoCheck = True
                Ch5Address13Priority.BackColor = Color.LightGray
                Ch5Address13Priority.AutoCheck = True

                Ch5Address13Cadence.BackColor = Color.White
                Ch5Address13Cadence.Enabled = True

            End If

            If Ch5Address14Yes.Checked = True Then

                Ch5Address14Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address14Tone1MaskedTextBox.ReadOnly = False
                Ch5Address14Tone1MaskedTextBox.CausesValidation = True

                Ch5Address14Yes.BackColor = Color.LightGray
                Ch5Address14OffDuty.BackColor = Color.LightGray
                Ch5Address14OffDuty.AutoCheck = True
                Ch5Address14Priority.BackColor = Color.LightGray
                Ch5Address14Priority.AutoCheck = True

                Ch5Address14Cadence.BackColor = Color.White
                Ch5Address14Cadence.Enabled = True

            End If

            If Ch5Address15Yes.Checked = True Then

                Ch5Address15Tone1MaskedTextBox.BackColor = Color.White
                Ch5Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
                Ch5Address15Tone1MaskedTextBox.ReadOnly = False
                Ch5Address15Tone1MaskedTextBox.CausesValidation = True


                Ch5Address15Yes.BackColor = Color.LightGray
                Ch5Address15OffDuty.BackColor = Color.LightGray
                Ch5Address15OffDuty.AutoCheck = True
                Ch5Address15Priority.BackColor = Color.LightGray
                Ch5Address15Priority.AutoCheck = True

                Ch5Address15Cadence.BackColor = Color.White
                Ch5Address15Cadence.Enabled = True

            End If

            ' SelectedItem is compared against the literal "Special Text"; any other selection
            ' leaves the special-text boxes as they were.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then

                ' The special-text boxes are recoloured by a shared helper, mirroring
                ' Ch5TextBoxBackColorLightGray in the Else branch.
                Ch5TextBoxBackColorWhite()

            End If

            ' Every Yes box becomes clickable again, including those of rows that stayed locked,
            ' so the user can tick a row to open it. The row blocks above read only Checked, not
            ' AutoCheck, so placing this after them does not change which rows were reopened.
            Ch5Address1Yes.AutoCheck = True
            Ch5Address2Yes.AutoCheck = True
            Ch5Address3Yes.AutoCheck = True
            Ch5Address4Yes.AutoCheck = True
            Ch5Address5Yes.AutoCheck = True
            Ch5Address6Yes.AutoCheck = True
            Ch5Address7Yes.AutoCheck = True
            Ch5Address8Yes.AutoCheck = True
            Ch5Address9Yes.AutoCheck = True
            Ch5Address10Yes.AutoCheck = True
            Ch5Address11Yes.AutoCheck = True
            Ch5Address12Yes.AutoCheck = True
            Ch5Address13Yes.AutoCheck = True
            Ch5Address14Yes.AutoCheck = True
            Ch5Address15Yes.AutoCheck = True

        Else

            ' AutoCheck = False stops user clicks from toggling these four boxes while the channel
            ' is off, but code can still set their CheckState. That is what lets the steps below
            ' clear them programmatically after they are locked.
            F1ChannelCh5.BackColor = Color.Gray
            F1ChannelCh5.AutoCheck = False
            F2ChannelCh5.BackColor = Color.Gray
            F2ChannelCh5.AutoCheck = False
            PriorityScanCh5.BackColor = Color.Gray
            PriorityScanCh5.AutoCheck = False
            ChannelScanCh5.BackColor = Color.Gray
            ChannelScanCh5.AutoCheck = False

            ' If channel 5 was the F1 channel, F1 falls back to channel 1 and channel 1 is also
            ' put in the priority scan list. For example, with F1ChannelCh5 ticked before
            ' switching off, the result is F1ChannelCh5 cleared, F1ChannelCh1 ticked and
            ' PriorityScanCh1 ticked.
            If F1ChannelCh5.Checked = True Then
                F1ChannelCh5.CheckState = CheckState.Unchecked
                ' Setting these CheckState values raises the change events of the channel 1
                ' checkboxes, so their handlers run before this method continues.
                F1ChannelCh1.CheckState = CheckState.Checked
                PriorityScanCh1.CheckState = CheckState.Checked

            End If

            ' F2 falls back to channel 1 in the same way as F1, but here no scan checkbox is
            ' changed.
            If F2ChannelCh5.Checked = True Then
                F2ChannelCh5.CheckState = CheckState.Unchecked
                F2ChannelCh1.CheckState = CheckState.Checked

            End If

            ' Channel 5 is removed from the priority scan list before RegulatePriorityScanChannel
            ' is called, so that routine runs with the channel already unticked. The call is
            ' skipped when channel 5 was not in that list.
            If PriorityScanCh5.Checked = True Then
                PriorityScanCh5.CheckState = CheckState.Unchecked
                RegulatePriorityScanChannel()
            End If

            ' Same order as the priority scan step: untick channel 5 first, then call
            ' RegulateChannelScanChannel, and only when it had been ticked.
            If ChannelScanCh5.Checked = True Then
                ChannelScanCh5.CheckState = CheckState.Unchecked
                RegulateChannelScanChannel()
            End If

            ' The frequency and name fields are locked with the three matching properties reversed
            ' from the checked branch; their text is kept, so the values reappear unchanged when
            ' the channel is switched back on.
            Ch5Frequency.BackColor = Color.LightGray
            Ch5Frequency.Cursor = Cursors.Default
            Ch5Frequency.ReadOnly = True

            Ch5Band.BackColor = Color.LightGray
            Channel5Name.BackColor = Color.LightGray
            Channel5Name.Cursor = Cursors.Default
            Channel5Name.ReadOnly = True

            ' Unlike the checked branch, locking is applied to every tone box regardless of its
            ' row's Yes state, so no row stays editable once the channel is off.
            Ch5Address1Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address2Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address3Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address4Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address5Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address6Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address7Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.LightGray
            ' From row 11 onward only Tone1 exists, so each of the four locking lists names 25
            ' tone boxes: two for each of rows 1 to 10 and one for each of rows 11 to 15.
            Ch5Address11Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address12Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address13Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address14Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address15Tone1MaskedTextBox.BackColor = Color.LightGray

            ' The cursor goes back to the default arrow so a read-only box no longer looks
            ' typeable.
            Ch5Address1Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address1Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address2Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address2Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address3Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address3Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address4Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address4Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address5Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address5Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address6Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address6Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address7Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address7Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address8Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address8Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address9Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address9Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address10Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address10Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address11Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address12Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address13Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address14Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address15Tone1MaskedTextBox.Cursor = Cursors.Default

            ' ReadOnly keeps the text visible and selectable but blocks typing; the boxes stay
            ' enabled, which is why the colour is changed by hand above.
            Ch5Address1Tone1MaskedTextBox.ReadOnly = True
            Ch5Address1Tone2MaskedTextBox.ReadOnly = True
            Ch5Address2Tone1MaskedTextBox.ReadOnly = True
            Ch5Address2Tone2MaskedTextBox.ReadOnly = True
            Ch5Address3Tone1MaskedTextBox.ReadOnly = True
            Ch5Address3Tone2MaskedTextBox.ReadOnly = True
            Ch5Address4Tone1MaskedTextBox.ReadOnly = True
            Ch5Address4Tone2MaskedTextBox.ReadOnly = True
            Ch5Address5Tone1MaskedTextBox.ReadOnly = True
            Ch5Address5Tone2MaskedTextBox.ReadOnly = True
            Ch5Address6Tone1MaskedTextBox.ReadOnly = True
            Ch5Address6Tone2MaskedTextBox.ReadOnly = True
            Ch5Address7Tone1MaskedTextBox.ReadOnly = True
            Ch5Address7Tone2MaskedTextBox.ReadOnly = True
            Ch5Address8Tone1MaskedTextBox.ReadOnly = True
            Ch5Address8Tone2MaskedTextBox.ReadOnly = True
            Ch5Address9Tone1MaskedTextBox.ReadOnly = True
            Ch5Address9Tone2MaskedTextBox.ReadOnly = True
            Ch5Address10Tone1MaskedTextBox.ReadOnly = True
            Ch5Address10Tone2MaskedTextBox.ReadOnly = True
            Ch5Address11Tone1MaskedTextBox.ReadOnly = True
            Ch5Address12Tone1MaskedTextBox.ReadOnly = True
            Ch5Address13Tone1MaskedTextBox.ReadOnly = True
            Ch5Address14Tone1MaskedTextBox.ReadOnly = True
            Ch5Address15Tone1MaskedTextBox.ReadOnly = True

            ' With CausesValidation off, moving focus into a locked tone box does not raise
            ' Validating on the control being left, so locked fields do not take part in focus
            ' validation.
            Ch5Address1Tone1MaskedTextBox.CausesValidation = False
            Ch5Address1Tone2MaskedTextBox.CausesValidation = False
            Ch5Address2Tone1MaskedTextBox.CausesValidation = False
            Ch5Address2Tone2MaskedTextBox.CausesValidation = False
            Ch5Address3Tone1MaskedTextBox.CausesValidation = False
            Ch5Address3Tone2MaskedTextBox.CausesValidation = False
            Ch5Address4Tone1MaskedTextBox.CausesValidation = False
            Ch5Address4Tone2MaskedTextBox.CausesValidation = False
            Ch5Address5Tone1MaskedTextBox.CausesValidation = False
            Ch5Address5Tone2MaskedTextBox.CausesValidation = False
            Ch5Address6Tone1MaskedTextBox.CausesValidation = False
            Ch5Address6Tone2MaskedTextBox.CausesValidation = False
            Ch5Address7Tone1MaskedTextBox.CausesValidation = False
            Ch5Address7Tone2MaskedTextBox.CausesValidation = False
            Ch5Address8Tone1MaskedTextBox.CausesValidation = False
            Ch5Address8Tone2MaskedTextBox.CausesValidation = False
            Ch5Address9Tone1MaskedTextBox.CausesValidation = False
            Ch5Address9Tone2MaskedTextBox.CausesValidation = False
            Ch5Address10Tone1MaskedTextBox.CausesValidation = False
            Ch5Address10Tone2MaskedTextBox.CausesValidation = False
            Ch5Address11Tone1MaskedTextBox.CausesValidation = False
            Ch5Address12Tone1MaskedTextBox.CausesValidation = False
            Ch5Address13Tone1MaskedTextBox.CausesValidation = False
            Ch5Address14Tone1MaskedTextBox.CausesValidation = False
            Ch5Address15Tone1MaskedTextBox.CausesValidation = False

            'Special Text Box Colors
            Ch5TextBoxBackColorLightGray()

            'checkboxes that are grayed out when you click the channel turn off button.
            Ch5Address1Yes.BackColor = Color.Gray
            Ch5Address2Yes.BackColor = Color.Gray
            Ch5Address3Yes.BackColor = Color.Gray
            Ch5Address4Yes.BackColor = Color.Gray
            Ch5Address5Yes.BackColor = Color.Gray
            Ch5Address6Yes.BackColor = Color.Gray
            Ch5Address7Yes.BackColor = Color.Gray
            Ch5Address8Yes.BackColor = Color.Gray
            Ch5Address9Yes.BackColor = Color.Gray
            Ch5Address10Yes.BackColor = Color.Gray
            Ch5Address11Yes.BackColor = Color.Gray
            Ch5Address12Yes.BackColor = Color.Gray
            Ch5Address13Yes.BackColor = Color.Gray
            Ch5Address14Yes.BackColor = Color.Gray
            Ch5Address15Yes.BackColor = Color.Gray

            ' The Yes boxes are locked against clicks but their Checked values are left as they
            ' are. This preserved state is what the checked branch reads to decide which rows to
            ' reopen.
            Ch5Address1Yes.AutoCheck = False
            Ch5Address2Yes.AutoCheck = False
            Ch5Address3Yes.AutoCheck = False
            Ch5Address4Yes.AutoCheck = False
            Ch5Address5Yes.AutoCheck = False
            Ch5Address6Yes.AutoCheck = False
            Ch5Address7Yes.AutoCheck = False
            Ch5Address8Yes.AutoCheck = False
            Ch5Address9Yes.AutoCheck = False
            Ch5Address10Yes.AutoCheck = False
            Ch5Address11Yes.AutoCheck = False
            Ch5Address12Yes.AutoCheck = False
            Ch5Address13Yes.AutoCheck = False
            Ch5Address14Yes.AutoCheck = False
            Ch5Address15Yes.AutoCheck = False

            ' Off Duty boxes are greyed and locked for all fifteen rows; their Checked values are
            ' also left unchanged.
            Ch5Address1OffDuty.BackColor = Color.Gray
            Ch5Address2OffDuty.BackColor = Color.Gray
            Ch5Address3OffDuty.BackColor = Color.Gray
            Ch5Address4OffDuty.BackColor = Color.Gray
            Ch5Address5OffDuty.BackColor = Color.Gray
            Ch5Address6OffDuty.BackColor = Color.Gray
            Ch5Address7OffDuty.BackColor = Color.Gray
            Ch5Address8OffDuty.BackColor = Color.Gray
            Ch5Address9OffDuty.BackColor = Color.Gray
            Ch5Address10OffDuty.BackColor = Color.Gray
            Ch5Address11OffDuty.BackColor = Color.Gray
            Ch5Address12OffDuty.BackColor = Color.Gray
            Ch5Address13OffDuty.BackColor = Color.Gray
            Ch5Address14OffDuty.BackColor = Color.Gray
            Ch5Address15OffDuty.BackColor = Color.Gray

            ' With AutoCheck False, clicking an Off Duty box no longer toggles it, though code can
            ' still change it.
            Ch5Address1OffDuty.AutoCheck = False
            Ch5Address2OffDuty.AutoCheck = False
            Ch5Address3OffDuty.AutoCheck = False
            Ch5Address4OffDuty.AutoCheck = False
            Ch5Address5OffDuty.AutoCheck = False
            Ch5Address6OffDuty.AutoCheck = False
            Ch5Address7OffDuty.AutoCheck = False
            Ch5Address8OffDuty.AutoCheck = False
            Ch5Address9OffDuty.AutoCheck = False
            Ch5Address10OffDuty.AutoCheck = False
            Ch5Address11OffDuty.AutoCheck = False
            Ch5Address12OffDuty.AutoCheck = False
            Ch5Address13OffDuty.AutoCheck = False
            Ch5Address14OffDuty.AutoCheck = False
            Ch5Address15OffDuty.AutoCheck = False


            ' Priority boxes get the same grey-and-lock treatment as Off Duty, again without
            ' changing their Checked values.
            Ch5Address1Priority.BackColor = Color.Gray
            Ch5Address2Priority.BackColor = Color.Gray
            Ch5Address3Priority.BackColor = Color.Gray
            Ch5Address4Priority.BackColor = Color.Gray
            Ch5Address5Priority.BackColor = Color.Gray
            Ch5Address6Priority.BackColor = Color.Gray
            Ch5Address7Priority.BackColor = Color.Gray
            Ch5Address8Priority.BackColor = Color.Gray
            Ch5Address9Priority.BackColor = Color.Gray
            Ch5Address10Priority.BackColor = Color.Gray
            Ch5Address11Priority.BackColor = Color.Gray
            Ch5Address12Priority.BackColor = Color.Gray
            Ch5Address13Priority.BackColor = Color.Gray
            Ch5Address14Priority.BackColor = Color.Gray
            Ch5Address15Priority.BackColor = Color.Gray

            ' Locks the Priority boxes against user clicks for all fifteen rows.
            Ch5Address1Priority.AutoCheck = False
            Ch5Address2Priority.AutoCheck = False
            Ch5Address3Priority.AutoCheck = False
            Ch5Address4Priority.AutoCheck = False
            Ch5Address5Priority.AutoCheck = False
            Ch5Address6Priority.AutoCheck = False
            Ch5Address7Priority.AutoCheck = False
            Ch5Address8Priority.AutoCheck = False
            Ch5Address9Priority.AutoCheck = False
            Ch5Address10Priority.AutoCheck = False
            Ch5Address11Priority.AutoCheck = False
            Ch5Address12Priority.AutoCheck = False
            Ch5Address13Priority.AutoCheck = False
            Ch5Address14Priority.AutoCheck = False
            Ch5Address15Priority.AutoCheck = False

            ' Cadence controls use LightGray rather than Gray because they are styled like the
            ' text inputs.
            Ch5Address1Cadence.BackColor = Color.LightGray
            Ch5Address2Cadence.BackColor = Color.LightGray
            Ch5Address3Cadence.BackColor = Color.LightGray
            Ch5Address4Cadence.BackColor = Color.LightGray
            Ch5Address5Cadence.BackColor = Color.LightGray
            Ch5Address6Cadence.BackColor = Color.LightGray
            Ch5Address7Cadence.BackColor = Color.LightGray
            Ch5Address8Cadence.BackColor = Color.LightGray
            Ch5Address9Cadence.BackColor = Color.LightGray
            Ch5Address10Cadence.BackColor = Color.LightGray
            Ch5Address11Cadence.BackColor = Color.LightGray
            Ch5Address12Cadence.BackColor = Color.LightGray
            Ch5Address13Cadence.BackColor = Color.LightGray
            Ch5Address14Cadence.BackColor = Color.LightGray
            Ch5Address15Cadence.BackColor = Color.LightGray

            ' Disabling the cadence controls blocks all user interaction with them, which the
            ' checked branch undoes per row with Enabled = True.
            Ch5Address1Cadence.Enabled = False
            Ch5Address2Cadence.Enabled = False
            Ch5Address3Cadence.Enabled = False
            Ch5Address4Cadence.Enabled = False
            Ch5Address5Cadence.Enabled = False
            Ch5Address6Cadence.Enabled = False
            Ch5Address7Cadence.Enabled = False
            Ch5Address8Cadence.Enabled = False
            Ch5Address9Cadence.Enabled = False
            Ch5Address10Cadence.Enabled = False
            Ch5Address11Cadence.Enabled = False
            Ch5Address12Cadence.Enabled = False
            Ch5Address13Cadence.Enabled = False
            Ch5Address14Cadence.Enabled = False
            Ch5Address15Cadence.Enabled = False

            ' The switch position routine runs only when channels 2, 3 and 4 are all off; Ch1Yes
            ' is not part of this test. For example, if Ch3Yes is still ticked, the call is
            ' skipped. VB's And evaluates all three operands rather than stopping at the first
            ' False.
            If Ch2Yes.Checked = False And Ch3Yes.Checked = False And Ch4Yes.Checked = False Then

                ' Called last, after all channel 5 controls and the F1/F2 fallback have been
                ' updated, so it runs against the final state of this branch.
                RegulateSwitchPositionSetting()

            End If

        End If


    End Sub

End Class
