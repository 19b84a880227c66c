Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' This handler runs on every CheckStateChanged of Ch2Yes, including changes made from code. It
    ''' switches all channel 2 controls between editable and greyed. Text and check values in the
    ''' fields are never cleared here, so turning channel 2 back on shows the earlier entries again.
    ''' </summary>
    Private Sub Ch2Yes_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Ch2Yes.CheckedChanged

        ' Checked is also True when CheckState is Indeterminate, so that state takes the enabling
        ' branch.
        If Ch2Yes.Checked = True Then

            ' The four channel-level boxes go from the darker Gray that the disabling branch gives
            ' them back to LightGray, the shade this handler uses for active check boxes.
            F1ChannelCh2.BackColor = System.Drawing.Color.LightGray
            F2ChannelCh2.BackColor = System.Drawing.Color.LightGray
            ' PriorityScanCh2 and ChannelScanCh2 are recoloured before they are checked below, so
            ' their colour is already LightGray when any handler for their change events runs.
            PriorityScanCh2.BackColor = System.Drawing.Color.LightGray
            ChannelScanCh2.BackColor = System.Drawing.Color.LightGray
            ' Turning channel 2 on always checks both of its scan options, whatever they were
            ' before. The F1 and F2 choices for channel 2 are recoloured but not checked.
            PriorityScanCh2.CheckState = CheckState.Checked
            ' Setting CheckState from code raises that box's own CheckStateChanged and
            ' CheckedChanged events when the state actually changes. Any handler wired to
            ' PriorityScanCh2 or ChannelScanCh2 therefore runs before the next line here. A box
            ' that was already checked raises no event.
            ChannelScanCh2.CheckState = CheckState.Checked

            ' The frequency box, like the name box below, shows that it can be edited through
            ' three settings at once: a white background, the text cursor and ReadOnly False. The
            ' disabling branch resets the same three to LightGray, Default and True, so a change
            ' on one side needs the matching change on the other.
            Ch2Frequency.BackColor = System.Drawing.Color.White
            Ch2Frequency.Cursor = System.Windows.Forms.Cursors.IBeam
            ' ReadOnly blocks typing but still lets the box take focus and its text be selected,
            ' which is why the stored frequency survives switching channel 2 off and on.
            Ch2Frequency.ReadOnly = False

            ' Ch2Band is only recoloured, here and when disabling. No read-only or enabled flag is
            ' changed for it.
            Ch2Band.BackColor = System.Drawing.Color.White
            ' The name box is unlocked without condition, like the frequency above. Neither
            ' depends on any address row or on the mode combo.
            Channel2Name.BackColor = System.Drawing.Color.White
            Channel2Name.Cursor = System.Windows.Forms.Cursors.IBeam
            Channel2Name.ReadOnly = False

            ' Only address rows whose Yes box is checked are unlocked. A row that is off stays
            ' greyed until its own Yes box is ticked.
            If Ch2Address1Yes.Checked = True Then

                ' Each row block runs in the same order: the tone boxes, then the row's Yes,
                ' OffDuty and Priority check boxes, then Cadence. Rows 1 to 10 repeat this block
                ' with only the row number changed, so an edit to one row normally has to be
                ' repeated in the other nine.
                Ch2Address1Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address1Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address1Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address1Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                ' ReadOnly is what actually lets the user type again. The colour and cursor lines
                ' above only change how the two boxes look and what the mouse pointer shows over
                ' them.
                Ch2Address1Tone1MaskedTextBox.ReadOnly = False
                Ch2Address1Tone2MaskedTextBox.ReadOnly = False
                ' The box stays read-only and non-validating while channel 2 is off.
                ' CausesValidation is restored here so that focus moving onto the box triggers
                ' validation again.
                Ch2Address1Tone1MaskedTextBox.CausesValidation = True
                ' Both tone boxes of a row get validation back together. When focus moves from
                ' Tone1 to Tone2, the setting on Tone2 decides whether Tone1 is validated, so the
                ' pair is switched as one.
                Ch2Address1Tone2MaskedTextBox.CausesValidation = True
                ' Yes gets LightGray only for a row that is on. If channel 2 was turned off
                ' earlier, a row whose Yes box is unchecked keeps the Gray it got then, even
                ' though its Yes box becomes clickable further down.
                Ch2Address1Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address1OffDuty.BackColor = System.Drawing.Color.LightGray
                ' OffDuty and Priority become clickable only inside this block. For a row that is
                ' off, both stay unclickable after channel 2 comes back on, because this handler
                ' does not unlock them anywhere else.
                Ch2Address1OffDuty.AutoCheck = True
                Ch2Address1Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address1Priority.AutoCheck = True

                ' Cadence is switched with Enabled rather than ReadOnly, so when it is off it
                ' takes no input at all.
                Ch2Address1Cadence.BackColor = System.Drawing.Color.White
                ' Enabled True lets the cadence control take focus and input again.
                Ch2Address1Cadence.Enabled = True

            End If

            ' Row 2 repeats row 1. If Ch2Address2Yes is unchecked, nothing in this block runs and
            ' its tone boxes keep the settings they already have. After an earlier switch-off
            ' those settings are LightGray, read-only and non-validating.
            If Ch2Address2Yes.Checked = True Then

                Ch2Address2Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address2Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address2Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address2Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address2Tone1MaskedTextBox.ReadOnly = False
                Ch2Address2Tone2MaskedTextBox.ReadOnly = False
                Ch2Address2Tone1MaskedTextBox.CausesValidation = True
                Ch2Address2Tone2MaskedTextBox.CausesValidation = True
                Ch2Address2Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address2OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address2OffDuty.AutoCheck = True
                Ch2Address2Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address2Priority.AutoCheck = True

                Ch2Address2Cadence.BackColor = System.Drawing.Color.White
                Ch2Address2Cadence.Enabled = True

            End If

            ' Each block reads only its own Yes box, so the rows are independent. For example,
            ' with rows 1 and 3 on and row 2 off, the blocks for rows 1 and 3 run and the block
            ' for row 2 is skipped.
            If Ch2Address3Yes.Checked = True Then

                Ch2Address3Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address3Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address3Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address3Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address3Tone1MaskedTextBox.ReadOnly = False
                Ch2Address3Tone2MaskedTextBox.ReadOnly = False
                Ch2Address3Tone1MaskedTextBox.CausesValidation = True
                Ch2Address3Tone2MaskedTextBox.CausesValidation = True
                Ch2Address3Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address3OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address3OffDuty.AutoCheck = True
                Ch2Address3Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address3Priority.AutoCheck = True

                Ch2Address3Cadence.BackColor = System.Drawing.Color.White
                Ch2Address3Cadence.Enabled = True

            End If

            ' In every row from 1 to 10, Tone2 is unlocked together with Tone1. There is no case
            ' here in which only one of the two boxes becomes editable.
            If Ch2Address4Yes.Checked = True Then

                Ch2Address4Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address4Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address4Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address4Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address4Tone1MaskedTextBox.ReadOnly = False
                Ch2Address4Tone2MaskedTextBox.ReadOnly = False
                Ch2Address4Tone1MaskedTextBox.CausesValidation = True
                Ch2Address4Tone2MaskedTextBox.CausesValidation = True
                Ch2Address4Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address4OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address4OffDuty.AutoCheck = True
                Ch2Address4Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address4Priority.AutoCheck = True

                Ch2Address4Cadence.BackColor = System.Drawing.Color.White
                Ch2Address4Cadence.Enabled = True

            End If

            ' As in the other rows, the tone boxes are recoloured white. LightGray is what marks a
            ' tone box as locked in the disabling branch.
            If Ch2Address5Yes.Checked = True Then

                Ch2Address5Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address5Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address5Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address5Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address5Tone1MaskedTextBox.ReadOnly = False
                Ch2Address5Tone2MaskedTextBox.ReadOnly = False
                Ch2Address5Tone1MaskedTextBox.CausesValidation = True
                Ch2Address5Tone2MaskedTextBox.CausesValidation = True
                Ch2Address5Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address5OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address5OffDuty.AutoCheck = True
                Ch2Address5Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address5Priority.AutoCheck = True

                Ch2Address5Cadence.BackColor = System.Drawing.Color.White
                Ch2Address5Cadence.Enabled = True

            End If

            If Ch2Address6Yes.Checked = True Then

                Ch2Address6Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address6Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address6Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address6Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address6Tone1MaskedTextBox.ReadOnly = False
                Ch2Address6Tone2MaskedTextBox.ReadOnly = False
                Ch2Address6Tone1MaskedTextBox.CausesValidation = True
                Ch2Address6Tone2MaskedTextBox.CausesValidation = True
                Ch2Address6Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address6OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address6OffDuty.AutoCheck = True
                Ch2Address6Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address6Priority.AutoCheck = True

                Ch2Address6Cadence.BackColor = System.Drawing.Color.White
                Ch2Address6Cadence.Enabled = True

            End If

            If Ch2Address7Yes.Checked = True Then

                Ch2Address7Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address7Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address7Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address7Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address7Tone1MaskedTextBox.ReadOnly = False
                Ch2Address7Tone2MaskedTextBox.ReadOnly = False
                Ch2Address7Tone1MaskedTextBox.CausesValidation = True
                Ch2Address7Tone2MaskedTextBox.CausesValidation = True
                Ch2Address7Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address7OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address7OffDuty.AutoCheck = True
                Ch2Address7Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address7Priority.AutoCheck = True

                Ch2Address7Cadence.BackColor = System.Drawing.Color.White
                Ch2Address7Cadence.Enabled = True

            End If

            If Ch2Address8Yes.Checked = True Then

                Ch2Address8Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address8Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address8Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address8Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address8Tone1MaskedTextBox.ReadOnly = False
                Ch2Address8Tone2MaskedTextBox.ReadOnly = False
                Ch2Address8Tone1MaskedTextBox.CausesValidation = True
                Ch2Address8Tone2MaskedTextBox.CausesValidation = True
                Ch2Address8Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address8OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address8OffDuty.AutoCheck = True
                Ch2Address8Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address8Priority.AutoCheck = True

                Ch2Address8Cadence.BackColor = System.Drawing.Color.White
                Ch2Address8Cadence.Enabled = True

            End If

            If Ch2Address9Yes.Checked = True Then

                Ch2Address9Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address9Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address9Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address9Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address9Tone1MaskedTextBox.ReadOnly = False
                Ch2Address9Tone2MaskedTextBox.ReadOnly = False
                Ch2Address9Tone1MaskedTextBox.CausesValidation = True
                Ch2Address9Tone2MaskedTextBox.CausesValidation = True
                Ch2Address9Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address9OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address9OffDuty.AutoCheck = True
                Ch2Address9Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address9Priority.AutoCheck = True

                Ch2Address9Cadence.BackColor = System.Drawing.Color.White
                Ch2Address9Cadence.Enabled = True

            End If

            ' Row 10 is the last row with a Tone2 box, and the single-tone rows follow it.
            If Ch2Address10Yes.Checked = True Then

                Ch2Address10Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address10Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address10Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address10Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address10Tone1MaskedTextBox.ReadOnly = False
                Ch2Address10Tone2MaskedTextBox.ReadOnly = False
                Ch2Address10Tone1MaskedTextBox.CausesValidation = True
                Ch2Address10Tone2MaskedTextBox.CausesValidation = True
                Ch2Address10Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address10OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address10OffDuty.AutoCheck = True
                Ch2Address10Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address10Priority.AutoCheck = True

                Ch2Address10Cadence.BackColor = System.Drawing.Color.White
                Ch2Address10Cadence.Enabled = True

            End If


            ' Rows 11 to 15 have only a Tone1 box, so they unlock one text field where rows 1 to
            ' 10 unlock two. The disabling branch below follows the same split.
            If Ch2Address11Yes.Checked = True Then

                ' Apart from having no Tone2 box, row 11 sets the same properties as rows 1 to 10:
                ' validation is turned on, the check boxes are recoloured and made clickable, and
                ' Cadence is enabled.
                Ch2Address11Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address11Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address11Tone1MaskedTextBox.ReadOnly = False
                Ch2Address11Tone1MaskedTextBox.CausesValidation = True
                Ch2Address11Yes.BackColor = System.Drawing.Color.LightGray
                ' Row 11 is the only block that sets the AutoCheck of its own Yes box inside the
                ' row. The list after the blocks sets AutoCheck True for every Yes box, so rows 12
                ' to 15 reach the same state through that list.
                Ch2Address11Yes.AutoCheck = True
                Ch2Address11OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address11OffDuty.AutoCheck = True
                Ch2Address11Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address11Priority.AutoCheck = True

                Ch2Address11Cadence.BackColor = System.Drawing.Color.White
                Ch2Address11Cadence.Enabled = True

            End If

            ' Rows 12 to 15 repeat the row 11 block, each with a single Tone1 box but with no Yes
            ' AutoCheck line of their own.
            If Ch2Address12Yes.Checked = True Then

                Ch2Address12Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address12Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address12Tone1MaskedTextBox.ReadOnly = False
                Ch2Address12Tone1MaskedTextBox.CausesValidation = True
                Ch2Address12Yes.BackColor = System.Drawing.Color.LightGray

                Ch2Address12OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address12OffDuty.AutoCheck = True
                Ch2Address12Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address12Priority.AutoCheck = True


                Ch2Address12Cadence.BackColor = System.Drawing.Color.White
                Ch2Address12Cadence.Enabled = True

            End If

            If Ch2Address13Yes.Checked = True Then

                Ch2Address13Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address13Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address13Tone1MaskedTextBox.ReadOnly = False
                Ch2Address13Tone1MaskedTextBox.CausesValidation = True
                Ch2Address13Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address13OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address13OffDuty.AutoCheck = True
                Ch2Address13Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address13Priority.AutoCheck = True


                Ch2Address13Cadence.BackColor = System.Drawing.Color.White
                Ch2Address13Cadence.Enabled = True

            End If

            If Ch2Address14Yes.Checked = True Then

                Ch2Address14Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address14Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address14Tone1MaskedTextBox.ReadOnly = False
                Ch2Address14Tone1MaskedTextBox.CausesValidation = True
                Ch2Address14Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address14OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address14OffDuty.AutoCheck = True
                Ch2Address14Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address14Priority.AutoCheck = True


                Ch2Address14Cadence.BackColor = System.Drawing.Color.White
                Ch2Address14Cadence.Enabled = True

            End If

            ' Row 15 is the last address row, and both branches of this handler stop at 15 rows. A
            ' new row would need a block here and an entry in every list of the disabling branch.
            If Ch2Address15Yes.Checked = True Then

                Ch2Address15Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
                Ch2Address15Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address15Tone1MaskedTextBox.ReadOnly = False
                Ch2Address15Tone1MaskedTextBox.CausesValidation = True
                Ch2Address15Yes.BackColor = System.Drawing.Color.LightGray
                Ch2Address15OffDuty.BackColor = System.Drawing.Color.LightGray
                Ch2Address15OffDuty.AutoCheck = True
                Ch2Address15Priority.BackColor = System.Drawing.Color.LightGray
                Ch2Address15Priority.AutoCheck = True


                Ch2Address15Cadence.BackColor = System.Drawing.Color.White
                Ch2Address15Cadence.Enabled = True

            End If

            ' SelectedItem is an Object compared with a string, which relies on late binding. If
            ' nothing is selected, the test is false and the extra text boxes stay as they are.
            If Me.TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then

                ' The helper is called only after all fifteen row blocks have run, so whatever it
                ' sets is applied last in this branch.
                Call Ch2TextBoxBackColorWhite()

            End If

            ' Every Yes box becomes clickable again, including rows that are off. This lets the
            ' user turn on any address once channel 2 is enabled.
            Ch2Address1Yes.AutoCheck = True
            ' These run after the row blocks, whatever each box's state. A row that is off can
            ' therefore be ticked by the user as soon as channel 2 is on, while its tone boxes,
            ' OffDuty, Priority and Cadence stay locked as far as this handler is concerned.
            Ch2Address2Yes.AutoCheck = True
            Ch2Address3Yes.AutoCheck = True
            Ch2Address4Yes.AutoCheck = True
            Ch2Address5Yes.AutoCheck = True
            Ch2Address6Yes.AutoCheck = True
            Ch2Address7Yes.AutoCheck = True
            Ch2Address8Yes.AutoCheck = True
            Ch2Address9Yes.AutoCheck = True
            Ch2Address10Yes.AutoCheck = True
            Ch2Address11Yes.AutoCheck = True
            Ch2Address12Yes.AutoCheck = True
            Ch2Address13Yes.AutoCheck = True
            Ch2Address14Yes.AutoCheck = True
            Ch2Address15Yes.AutoCheck = True


        Else

            ' AutoCheck is cleared before any CheckState is set below. AutoCheck only blocks
            ' clicks by the user, so the code can still uncheck these boxes afterwards.
            F1ChannelCh2.BackColor = System.Drawing.Color.Gray
            ' Only colour and AutoCheck change in this group, so the Checked tests that follow
            ' still read the values the user left on F1ChannelCh2, F2ChannelCh2, PriorityScanCh2
            ' and ChannelScanCh2.
            F1ChannelCh2.AutoCheck = False
            F2ChannelCh2.BackColor = System.Drawing.Color.Gray
            F2ChannelCh2.AutoCheck = False
            PriorityScanCh2.BackColor = System.Drawing.Color.Gray
            PriorityScanCh2.AutoCheck = False
            ChannelScanCh2.BackColor = System.Drawing.Color.Gray
            ChannelScanCh2.AutoCheck = False

            ' If channel 2 owned F1, F1 moves to channel 1 and priority scan on channel 1 is
            ' forced on with it. The F2 case below moves only F2 and leaves the scan choices
            ' alone.
            If F1ChannelCh2.Checked = True Then

                ' Worked case: F1ChannelCh2 is checked and F1ChannelCh1 is unchecked. After these
                ' three lines F1ChannelCh2 is unchecked and both F1ChannelCh1 and PriorityScanCh1
                ' are checked. Channel 2 is cleared first, so any handler that reacts to
                ' F1ChannelCh1 already sees channel 2 off. If F1ChannelCh2 was unchecked, the F1
                ' and priority scan settings of channel 1 are left untouched.
                F1ChannelCh2.CheckState = CheckState.Unchecked
                F1ChannelCh1.CheckState = CheckState.Checked
                ' PriorityScanCh1 is set even if channel 1 already had priority scan. In that case
                ' its state does not change and no change event fires for it.
                PriorityScanCh1.CheckState = CheckState.Checked

            End If


            If F2ChannelCh2.Checked = True Then

                ' The F1 and F2 tests are independent. When channel 2 held both, channel 1
                ' receives both, and when it held neither, both blocks are skipped.
                F2ChannelCh2.CheckState = CheckState.Unchecked
                F2ChannelCh1.CheckState = CheckState.Checked

            End If

            ' Turning channel 2 on always checks priority scan on channel 2, so this branch
            ' normally runs when it is turned off. RegulatePriorityScanChannel runs only after the
            ' uncheck, so channel 2 is already clear when it is called.
            If PriorityScanCh2.Checked = True Then

                PriorityScanCh2.CheckState = CheckState.Unchecked
                ' The regulate call depends only on channel 2 having had priority scan. If it was
                ' already off, no regulation runs here, even when channel 1 has just been given F1
                ' and priority scan above.
                Call RegulatePriorityScanChannel()
            End If

            ' RegulateChannelScanChannel is called only after channel scan on channel 2 has been
            ' cleared, in the same order as the priority scan case above.
            If ChannelScanCh2.Checked = True Then

                ' Worked case: both scan boxes are checked, as the enabling branch leaves them.
                ' Both are unchecked and both regulate routines run, the priority one first and
                ' the channel one second. With only channel scan checked, only
                ' RegulateChannelScanChannel runs.
                ChannelScanCh2.CheckState = CheckState.Unchecked
                Call RegulateChannelScanChannel()

            End If

            ' The frequency and the name keep their text while they are read-only.
            Ch2Frequency.BackColor = System.Drawing.Color.LightGray
            ' The default arrow replaces the text cursor, so the greyed field no longer looks like
            ' a place to type.
            Ch2Frequency.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Frequency.ReadOnly = True

            Ch2Band.BackColor = System.Drawing.Color.LightGray
            Channel2Name.BackColor = System.Drawing.Color.LightGray
            Channel2Name.Cursor = System.Windows.Forms.Cursors.Default
            Channel2Name.ReadOnly = True


            ' This covers the same two-tone and one-tone split as the enabling branch: 25 boxes,
            ' two for each of rows 1 to 10 and one for each of rows 11 to 15.
            Ch2Address1Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            ' Unlike the enabling branch, which touches only rows whose Yes box is checked, these
            ' lines lock every row regardless of its Yes box. After a switch-off all 25 tone boxes
            ' therefore share one state.
            Ch2Address1Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address2Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address2Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address3Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address3Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address4Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address4Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address5Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address5Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address6Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address6Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address7Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address7Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address8Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address8Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address9Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address9Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address10Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address10Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address11Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address12Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address13Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address14Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address15Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray

            ' The pointer goes back to the default arrow on all 25 boxes. This undoes the IBeam
            ' that the enabling branch sets only for rows that are on.
            Ch2Address1Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address1Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address2Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address2Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address3Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address3Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address4Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address4Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address5Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address5Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address6Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address6Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address7Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address7Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address8Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address8Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address9Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address9Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address10Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address10Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address11Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address12Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address13Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address14Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address15Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default

            ' Setting ReadOnly keeps the masked text of each box, so the tones of a row show again
            ' unchanged once channel 2 and that row are on again.
            Ch2Address1Tone1MaskedTextBox.ReadOnly = True
            Ch2Address1Tone2MaskedTextBox.ReadOnly = True
            Ch2Address2Tone1MaskedTextBox.ReadOnly = True
            Ch2Address2Tone2MaskedTextBox.ReadOnly = True
            Ch2Address3Tone1MaskedTextBox.ReadOnly = True
            Ch2Address3Tone2MaskedTextBox.ReadOnly = True
            Ch2Address4Tone1MaskedTextBox.ReadOnly = True
            Ch2Address4Tone2MaskedTextBox.ReadOnly = True
            Ch2Address5Tone1MaskedTextBox.ReadOnly = True
            Ch2Address5Tone2MaskedTextBox.ReadOnly = True
            Ch2Address6Tone1MaskedTextBox.ReadOnly = True
            Ch2Address6Tone2MaskedTextBox.ReadOnly = True
            Ch2Address7Tone1MaskedTextBox.ReadOnly = True
            Ch2Address7Tone2MaskedTextBox.ReadOnly = True
            Ch2Address8Tone1MaskedTextBox.ReadOnly = True
            Ch2Address8Tone2MaskedTextBox.ReadOnly = True
            Ch2Address9Tone1MaskedTextBox.ReadOnly = True
            Ch2Address9Tone2MaskedTextBox.ReadOnly = True
            Ch2Address10Tone1MaskedTextBox.ReadOnly = True
            Ch2Address10Tone2MaskedTextBox.ReadOnly = True
            Ch2Address11Tone1MaskedTextBox.ReadOnly = True
            Ch2Address12Tone1MaskedTextBox.ReadOnly = True
            Ch2Address13Tone1MaskedTextBox.ReadOnly = True
            Ch2Address14Tone1MaskedTextBox.ReadOnly = True
            Ch2Address15Tone1MaskedTextBox.ReadOnly = True

            ' With CausesValidation off, moving focus onto a greyed tone box does not run
            ' validation of the control being left.
            Ch2Address1Tone1MaskedTextBox.CausesValidation = False
            ' Validation is switched off on all 25 boxes, including those of rows that were
            ' already off. The enabling branch turns it back on only for rows whose Yes box is
            ' checked, so the boxes of an off row stay non-validating after channel 2 returns.
            Ch2Address1Tone2MaskedTextBox.CausesValidation = False
            Ch2Address2Tone1MaskedTextBox.CausesValidation = False
            Ch2Address2Tone2MaskedTextBox.CausesValidation = False
            Ch2Address3Tone1MaskedTextBox.CausesValidation = False
            Ch2Address3Tone2MaskedTextBox.CausesValidation = False
            Ch2Address4Tone1MaskedTextBox.CausesValidation = False
            Ch2Address4Tone2MaskedTextBox.CausesValidation = False
            Ch2Address5Tone1MaskedTextBox.CausesValidation = False
            Ch2Address5Tone2MaskedTextBox.CausesValidation = False
            Ch2Address6Tone1MaskedTextBox.CausesValidation = False
            Ch2Address6Tone2MaskedTextBox.CausesValidation = False
            Ch2Address7Tone1MaskedTextBox.CausesValidation = False
            Ch2Address7Tone2MaskedTextBox.CausesValidation = False
            Ch2Address8Tone1MaskedTextBox.CausesValidation = False
            Ch2Address8Tone2MaskedTextBox.CausesValidation = False
            Ch2Address9Tone1MaskedTextBox.CausesValidation = False
            Ch2Address9Tone2MaskedTextBox.CausesValidation = False
            Ch2Address10Tone1MaskedTextBox.CausesValidation = False
            Ch2Address10Tone2MaskedTextBox.CausesValidation = False
            Ch2Address11Tone1MaskedTextBox.CausesValidation = False
            Ch2Address12Tone1MaskedTextBox.CausesValidation = False
            Ch2Address13Tone1MaskedTextBox.CausesValidation = False
            Ch2Address14Tone1MaskedTextBox.CausesValidation = False
            Ch2Address15Tone1MaskedTextBox.CausesValidation = False

            ' This is called whatever the mode combo shows, although the white colouring is
            ' applied only in "Special Text" mode.
            Call Ch2TextBoxbackColorLightGray()

            ' Yes, OffDuty and Priority go to Gray, a darker shade than the LightGray used while
            ' channel 2 is on. Their checked values are left unchanged.
            Ch2Address1Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address2Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address3Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address4Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address5Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address6Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address7Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address8Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address9Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address10Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address11Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address12Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address13Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address14Yes.BackColor = System.Drawing.Color.Gray
            Ch2Address15Yes.BackColor = System.Drawing.Color.Gray

            ' Clearing AutoCheck on every Yes box stops the user from changing any address row
            ' while channel 2 is off.
            Ch2Address1Yes.AutoCheck = False
            Ch2Address2Yes.AutoCheck = False
            Ch2Address3Yes.AutoCheck = False
            Ch2Address4Yes.AutoCheck = False
            Ch2Address5Yes.AutoCheck = False
            Ch2Address6Yes.AutoCheck = False
            Ch2Address7Yes.AutoCheck = False
            Ch2Address8Yes.AutoCheck = False
            Ch2Address9Yes.AutoCheck = False
            Ch2Address10Yes.AutoCheck = False
            Ch2Address11Yes.AutoCheck = False
            Ch2Address12Yes.AutoCheck = False
            Ch2Address13Yes.AutoCheck = False
            Ch2Address14Yes.AutoCheck = False
            Ch2Address15Yes.AutoCheck = False

            ' OffDuty is handled in two passes, first colour for all 15 rows and then AutoCheck
            ' for all 15. The enabling branch instead sets both together for each row, and only
            ' for rows that are on.
            Ch2Address1OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address2OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address3OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address4OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address5OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address6OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address7OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address8OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address9OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address10OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address11OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address12OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address13OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address14OffDuty.BackColor = System.Drawing.Color.Gray
            Ch2Address15OffDuty.BackColor = System.Drawing.Color.Gray

            Ch2Address1OffDuty.AutoCheck = False
            Ch2Address2OffDuty.AutoCheck = False
            Ch2Address3OffDuty.AutoCheck = False
            Ch2Address4OffDuty.AutoCheck = False
            Ch2Address5OffDuty.AutoCheck = False
            Ch2Address6OffDuty.AutoCheck = False
            Ch2Address7OffDuty.AutoCheck = False
            Ch2Address8OffDuty.AutoCheck = False
            Ch2Address9OffDuty.AutoCheck = False
            Ch2Address10OffDuty.AutoCheck = False
            Ch2Address11OffDuty.AutoCheck = False
            Ch2Address12OffDuty.AutoCheck = False
            Ch2Address13OffDuty.AutoCheck = False
            Ch2Address14OffDuty.AutoCheck = False
            Ch2Address15OffDuty.AutoCheck = False

            ' Priority follows the same two-pass order. A checked Priority box stays checked while
            ' greyed, so code that reads it while channel 2 is off still sees the earlier choice.
            Ch2Address1Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address2Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address3Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address4Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address5Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address6Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address7Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address8Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address9Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address10Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address11Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address12Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address13Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address14Priority.BackColor = System.Drawing.Color.Gray
            Ch2Address15Priority.BackColor = System.Drawing.Color.Gray

            Ch2Address1Priority.AutoCheck = False
            Ch2Address2Priority.AutoCheck = False
            Ch2Address3Priority.AutoCheck = False
            Ch2Address4Priority.AutoCheck = False
            Ch2Address5Priority.AutoCheck = False
            Ch2Address6Priority.AutoCheck = False
            Ch2Address7Priority.AutoCheck = False
            Ch2Address8Priority.AutoCheck = False
            Ch2Address9Priority.AutoCheck = False
            Ch2Address10Priority.AutoCheck = False
            Ch2Address11Priority.AutoCheck = False
            Ch2Address12Priority.AutoCheck = False
            Ch2Address13Priority.AutoCheck = False
            Ch2Address14Priority.AutoCheck = False
            Ch2Address15Priority.AutoCheck = False


            ' Cadence is disabled for all 15 rows, whatever the state of each row's Yes box.
            Ch2Address1Cadence.BackColor = System.Drawing.Color.LightGray
            ' Cadence gets LightGray rather than the Gray used for the check boxes, which is the
            ' same shade as the greyed text fields.
            Ch2Address2Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address3Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address4Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address5Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address6Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address7Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address8Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address9Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address10Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address11Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address12Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address13Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address14Cadence.BackColor = System.Drawing.Color.LightGray
            Ch2Address15Cadence.BackColor = System.Drawing.Color.LightGray

            ' Enabled False is what stops input, because a disabled control cannot take focus. A
            ' cadence chosen before the switch-off stays as it was until channel 2 and its row are
            ' on again.
            Ch2Address1Cadence.Enabled = False
            Ch2Address2Cadence.Enabled = False
            Ch2Address3Cadence.Enabled = False
            Ch2Address4Cadence.Enabled = False
            Ch2Address5Cadence.Enabled = False
            Ch2Address6Cadence.Enabled = False
            Ch2Address7Cadence.Enabled = False
            Ch2Address8Cadence.Enabled = False
            Ch2Address9Cadence.Enabled = False
            Ch2Address10Cadence.Enabled = False
            Ch2Address11Cadence.Enabled = False
            Ch2Address12Cadence.Enabled = False
            Ch2Address13Cadence.Enabled = False
            Ch2Address14Cadence.Enabled = False
            Ch2Address15Cadence.Enabled = False

            ' The model codes that need switch regulation depend on J10Version. In that mode, 2125
            ' and 2142 always get it, while 2133 and 2152 get it only when channels 3 to 5 are all
            ' off. Outside that mode, only 7125 and 7142 get it. Any other model skips regulation
            ' when channel 2 is turned off.
            If J10Version Then

                ' Mid is 1-based, so this reads the four characters at positions 8 to 11. For
                ' example, "ABCDEFG2125X" gives "2125". If the text is shorter than 8 characters,
                ' Mid returns an empty string. If fewer than four characters remain from position
                ' 8, it returns only those. Either way no model code matches and no switch
                ' regulation runs.
                If Mid(Me.ModelName.Text, 8, 4) = "2125" Or Mid(Me.ModelName.Text, 8, 4) = "2142" Then

                    ' By this point channel 2 has been fully switched off: F1 and F2 have moved to
                    ' channel 1, both scan boxes are cleared and every control is locked, so
                    ' RegulateSwitchPositionSetting runs on that final state. For example, in
                    ' J10Version mode a ModelName of "ABCDEFG2142" reads "2142" and reaches this
                    ' call whatever channels 3 to 5 show.
                    Call RegulateSwitchPositionSetting()


                ElseIf Mid(Me.ModelName.Text, 8, 4) = "2133" Or Mid(Me.ModelName.Text, 8, 4) = "2152" Then

                    ' Each operand is negated before it is compared. A checked box is True, which
                    ' is -1 as a number, so its negation is 1. An unchecked box negates to 0, and
                    ' 0 equals False while 1 does not. The whole test is therefore true only when
                    ' Ch3Yes, Ch4Yes and Ch5Yes are all unchecked. And is not short-circuited
                    ' here, so all three boxes are always read.
                    If -Ch3Yes.Checked = False And -Ch4Yes.Checked = False And -Ch5Yes.Checked = False Then

                        ' Worked case: model code 2133 with Ch3Yes unchecked, Ch4Yes checked and
                        ' Ch5Yes unchecked gives True, False and True for the three comparisons,
                        ' so the whole test is False and regulation is skipped. With all three
                        ' unchecked, every comparison is True and this call runs.
                        Call RegulateSwitchPositionSetting()

                    End If
                End If
            Else

                ' This is the only model check outside J10Version mode, and it has no condition on
                ' other channels.
                If Mid(Me.ModelName.Text, 8, 4) = "7125" Or Mid(Me.ModelName.Text, 8, 4) = "7142" Then

                    ' Outside J10Version mode, a ModelName such as "ABCDEFG7125" reaches this
                    ' call. One that reads "2125" or "2133" at position 8 does not, because those
                    ' codes are tested only in J10Version mode.
                    Call RegulateSwitchPositionSetting()

                End If
            End If


        End If


    End Sub


End Class
