' Keeps the editing state of the address rows for addresses 14 and 15 of channel 4 and addresses 1
' to 8 of channel 5 in step with their address checkboxes. Each handler runs when one address
' checkbox changes. It reads that checkbox together with its channel checkbox and the mode combo
' box, then either opens or locks the row's tone boxes, text box, OffDuty and Priority toggles and
' cadence control. The handlers share no fields: all state lives in the form's controls, so the
' outcome depends only on what those controls hold at the moment the event fires. Channel 4 rows
' have one tone box each, while channel 5 rows have two, and every step is repeated for both.
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to Ch4Address14Yes, whether the user clicks it or code sets Checked,
    ''' and rebuilds the whole row from the current checkbox values rather than from the direction
    ''' of the change. The row opens only when the address and Ch4Yes are both checked. For example,
    ''' Ch4Address14Yes checked with Ch4Yes cleared gives True And False, which is False, so the row
    ''' is locked even though its own box is ticked.
    ''' </summary>
    Private Sub ch4address14Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address14Yes.CheckedChanged

        ' VB's And evaluates both sides here. Ch4Yes is read only at this moment, so a later
        ' change to Ch4Yes does not reach this row through this handler.
        If Ch4Address14Yes.Checked = True And Ch4Yes.Checked = True Then

            ' White background, IBeam cursor and ReadOnly False together mark the tone box as
            ' editable. The else branch reverses all three with LightGray, the default cursor and
            ' ReadOnly True, so any field added to the row needs a matching line in both branches.
            Ch4Address14Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch4Address14Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch4Address14Tone1MaskedTextBox.ReadOnly = False
            ' With CausesValidation on, moving focus into this box makes the control being left
            ' run its validation. The locked branch turns it off.
            Ch4Address14Tone1MaskedTextBox.CausesValidation = True

            ' The free text box opens only in Special Text mode. In any other mode this branch
            ' leaves the box untouched, so it keeps whatever colour and ReadOnly state it already
            ' had, and only the else branch below forces it back to read-only.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then

                Ch4Address14TextBox.BackColor = System.Drawing.Color.White
                Ch4Address14TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch4Address14TextBox.ReadOnly = False

            End If

            ' Yes, OffDuty and Priority use LightGray when the row is active and Gray when it is
            ' locked, while the typed inputs use White and LightGray. Keep the two colour schemes
            ' apart when adding controls.
            Ch4Address14Yes.BackColor = System.Drawing.Color.LightGray
            Ch4Address14OffDuty.BackColor = System.Drawing.Color.LightGray
            ' AutoCheck True lets a click toggle OffDuty and Priority again, so these options can
            ' only be changed while the row is active.
            Ch4Address14OffDuty.AutoCheck = True
            Ch4Address14Priority.BackColor = System.Drawing.Color.LightGray
            Ch4Address14Priority.AutoCheck = True
            ' Cadence is switched with Enabled rather than ReadOnly. When locked it takes no focus
            ' or input at all, unlike the text boxes, which can still be focused while read-only.
            Ch4Address14Cadence.BackColor = System.Drawing.Color.White
            Ch4Address14Cadence.Enabled = True

        Else

            ' Reached when either checkbox is cleared. This branch does not consult the mode combo
            ' box, so the row is locked the same way in every mode.
            Ch4Address14Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch4Address14Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch4Address14Tone1MaskedTextBox.ReadOnly = True
            ' With CausesValidation off, focusing the locked tone box does not make the previously
            ' focused control run its validation.
            Ch4Address14Tone1MaskedTextBox.CausesValidation = False
            ' The text box is locked here unconditionally. For example, unchecking the address and
            ' then checking it again while the mode is not Special Text leaves the box read-only,
            ' because the active branch skips it.
            Ch4Address14TextBox.BackColor = System.Drawing.Color.LightGray
            Ch4Address14TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch4Address14TextBox.ReadOnly = True
            Ch4Address14Yes.BackColor = System.Drawing.Color.Gray
            Ch4Address14OffDuty.BackColor = System.Drawing.Color.Gray
            ' AutoCheck False stops clicks from toggling OffDuty and Priority, but their Checked
            ' values are not cleared. An option set before the row was locked keeps that value.
            Ch4Address14OffDuty.AutoCheck = False
            Ch4Address14Priority.BackColor = System.Drawing.Color.Gray
            Ch4Address14Priority.AutoCheck = False
            ' Disabling Cadence also greys it through the framework. The LightGray background set
            ' here is applied on top of that.
            Ch4Address14Cadence.BackColor = System.Drawing.Color.LightGray
            Ch4Address14Cadence.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Applies the same rule as address 14 to address 15 of channel 4, again with a single tone box
    ''' and gated on Ch4Yes. The handlers share no helper, so a change to the layout of one row has
    ''' to be copied into each sibling by hand.
    ''' </summary>
    Private Sub ch4address15Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address15Yes.CheckedChanged
        ' The row opens only for True And True. If either checkbox is cleared, control goes to the
        ' else branch and every control of the row is locked.
        If Ch4Address15Yes.Checked = True And Ch4Yes.Checked = True Then

            Ch4Address15Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch4Address15Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch4Address15Tone1MaskedTextBox.ReadOnly = False
            Ch4Address15Tone1MaskedTextBox.CausesValidation = True

            ' The mode combo box is consulted only when opening the row, so switching the mode
            ' later does not change this text box until the address checkbox changes again.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then

                Ch4Address15TextBox.BackColor = System.Drawing.Color.White
                Ch4Address15TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch4Address15TextBox.ReadOnly = False

            End If

            ' The three toggles are restyled before Cadence. The order does not matter, because
            ' each line sets one independent property of one control.
            Ch4Address15Yes.BackColor = System.Drawing.Color.LightGray
            Ch4Address15OffDuty.BackColor = System.Drawing.Color.LightGray
            Ch4Address15OffDuty.AutoCheck = True
            Ch4Address15Priority.BackColor = System.Drawing.Color.LightGray
            Ch4Address15Priority.AutoCheck = True
            Ch4Address15Cadence.BackColor = System.Drawing.Color.White
            Ch4Address15Cadence.Enabled = True

        Else

            ' The locking steps mirror the opening steps one for one, except that the text box is
            ' always locked here, whereas opening it depends on the mode.
            Ch4Address15Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch4Address15Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch4Address15Tone1MaskedTextBox.ReadOnly = True
            Ch4Address15Tone1MaskedTextBox.CausesValidation = False
            Ch4Address15TextBox.BackColor = System.Drawing.Color.LightGray
            Ch4Address15TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch4Address15TextBox.ReadOnly = True
            ' Gray marks Yes, OffDuty and Priority as belonging to an inactive row. The Yes box
            ' itself stays clickable, because its AutoCheck is never changed, so the row can be
            ' reopened from here.
            Ch4Address15Yes.BackColor = System.Drawing.Color.Gray
            Ch4Address15OffDuty.BackColor = System.Drawing.Color.Gray
            Ch4Address15OffDuty.AutoCheck = False
            Ch4Address15Priority.BackColor = System.Drawing.Color.Gray
            Ch4Address15Priority.AutoCheck = False
            Ch4Address15Cadence.BackColor = System.Drawing.Color.LightGray
            Ch4Address15Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' The first channel 5 handler is gated on Ch5Yes rather than Ch4Yes. Each channel 5 row has
    ''' two tone boxes, Tone1 and Tone2, which are always switched together so they never differ in
    ''' editability.
    ''' </summary>
    Private Sub ch5Address1Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address1Yes.CheckedChanged

        ' For example, Ch5Address1Yes checked while Ch5Yes is checked opens both tone boxes. If
        ' Ch5Yes is then cleared, this handler does not run, because only Ch5Address1Yes raises
        ' it, so the boxes stay open until the address checkbox changes.
        If Ch5Address1Yes.Checked = True And Ch5Yes.Checked = True Then

            ' Each property is set on Tone1 and then Tone2 in pairs. Dropping one line of a pair
            ' would leave the two tone boxes of the row in different states.
            Ch5Address1Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address1Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address1Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address1Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address1Tone1MaskedTextBox.ReadOnly = False
            Ch5Address1Tone2MaskedTextBox.ReadOnly = False
            ' Both tone boxes take part in focus-change validation only while the row is open.
            Ch5Address1Tone1MaskedTextBox.CausesValidation = True
            Ch5Address1Tone2MaskedTextBox.CausesValidation = True

            ' The text box shares one free-text field per row, not one per tone, so it is handled
            ' once even though this row has two tone boxes.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then

                Ch5Address1TextBox.BackColor = System.Drawing.Color.White
                Ch5Address1TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch5Address1TextBox.ReadOnly = False

            End If

            Ch5Address1Yes.BackColor = System.Drawing.Color.LightGray
            Ch5Address1OffDuty.BackColor = System.Drawing.Color.LightGray
            Ch5Address1OffDuty.AutoCheck = True
            Ch5Address1Priority.BackColor = System.Drawing.Color.LightGray
            Ch5Address1Priority.AutoCheck = True
            Ch5Address1Cadence.BackColor = System.Drawing.Color.White
            Ch5Address1Cadence.Enabled = True

        Else

            ' Both tone boxes are locked together, so neither can be edited while Ch5Address1Yes
            ' or Ch5Yes is cleared.
            Ch5Address1Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address1Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address1Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address1Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address1Tone1MaskedTextBox.ReadOnly = True
            Ch5Address1Tone2MaskedTextBox.ReadOnly = True
            Ch5Address1Tone1MaskedTextBox.CausesValidation = False
            Ch5Address1Tone2MaskedTextBox.CausesValidation = False
            Ch5Address1TextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address1TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address1TextBox.ReadOnly = True
            Ch5Address1Yes.BackColor = System.Drawing.Color.Gray
            Ch5Address1OffDuty.BackColor = System.Drawing.Color.Gray
            ' OffDuty and Priority keep their last checked state after being locked. They only
            ' become clickable again through the opening branch.
            Ch5Address1OffDuty.AutoCheck = False
            Ch5Address1Priority.BackColor = System.Drawing.Color.Gray
            Ch5Address1Priority.AutoCheck = False
            Ch5Address1Cadence.BackColor = System.Drawing.Color.LightGray
            Ch5Address1Cadence.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Address 2 of channel 5 follows the same pattern as address 1: two tone boxes, gated on
    ''' Ch5Yes, with the text box depending on the mode.
    ''' </summary>
    Private Sub ch5address2Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address2Yes.CheckedChanged
        ' Both conditions are read afresh on each change, so checking the address while the
        ' channel is off leaves the row locked until the address checkbox fires again.
        If Ch5Address2Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address2Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address2Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address2Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address2Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address2Tone1MaskedTextBox.ReadOnly = False
            Ch5Address2Tone2MaskedTextBox.ReadOnly = False
            Ch5Address2Tone1MaskedTextBox.CausesValidation = True
            Ch5Address2Tone2MaskedTextBox.CausesValidation = True

            ' Outside Special Text mode the text box of this row is neither opened nor locked by
            ' this branch.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then

                Ch5Address2TextBox.BackColor = System.Drawing.Color.White
                Ch5Address2TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch5Address2TextBox.ReadOnly = False

            End If

            Ch5Address2Yes.BackColor = System.Drawing.Color.LightGray
            Ch5Address2OffDuty.BackColor = System.Drawing.Color.LightGray
            Ch5Address2OffDuty.AutoCheck = True
            Ch5Address2Priority.BackColor = System.Drawing.Color.LightGray
            Ch5Address2Priority.AutoCheck = True
            Ch5Address2Cadence.BackColor = System.Drawing.Color.White
            Ch5Address2Cadence.Enabled = True

        Else

            Ch5Address2Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address2Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address2Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address2Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            ' ReadOnly True keeps the current tone text in place rather than clearing it, so
            ' whatever was typed survives a lock and reappears as editable when the row is
            ' reopened.
            Ch5Address2Tone1MaskedTextBox.ReadOnly = True
            Ch5Address2Tone2MaskedTextBox.ReadOnly = True
            Ch5Address2Tone1MaskedTextBox.CausesValidation = False
            Ch5Address2Tone2MaskedTextBox.CausesValidation = False
            Ch5Address2TextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address2TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address2TextBox.ReadOnly = True
            Ch5Address2Yes.BackColor = System.Drawing.Color.Gray
            Ch5Address2OffDuty.BackColor = System.Drawing.Color.Gray
            Ch5Address2OffDuty.AutoCheck = False
            Ch5Address2Priority.BackColor = System.Drawing.Color.Gray
            Ch5Address2Priority.AutoCheck = False
            Ch5Address2Cadence.BackColor = System.Drawing.Color.LightGray
            Ch5Address2Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 3 of channel 5. It touches only Ch5Address3 controls and reads Ch5Yes and the mode
    ''' combo box, so it cannot affect any other row.
    ''' </summary>
    Private Sub ch5address3Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address3Yes.CheckedChanged
        If Ch5Address3Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address3Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address3Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address3Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address3Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address3Tone1MaskedTextBox.ReadOnly = False
            Ch5Address3Tone2MaskedTextBox.ReadOnly = False
            Ch5Address3Tone1MaskedTextBox.CausesValidation = True
            Ch5Address3Tone2MaskedTextBox.CausesValidation = True

            ' Only an item equal to "Special Text" opens the text box. Any other selection skips
            ' these three lines.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then

                Ch5Address3TextBox.BackColor = System.Drawing.Color.White
                Ch5Address3TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch5Address3TextBox.ReadOnly = False

            End If

            Ch5Address3Yes.BackColor = System.Drawing.Color.LightGray
            Ch5Address3OffDuty.BackColor = System.Drawing.Color.LightGray
            Ch5Address3OffDuty.AutoCheck = True
            Ch5Address3Priority.BackColor = System.Drawing.Color.LightGray
            Ch5Address3Priority.AutoCheck = True
            Ch5Address3Cadence.BackColor = System.Drawing.Color.White
            Ch5Address3Cadence.Enabled = True

        Else

            ' Locks Tone1 and Tone2 of address 3 along with the text box, the toggles and Cadence,
            ' whichever checkbox was cleared.
            Ch5Address3Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address3Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address3Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address3Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address3Tone1MaskedTextBox.ReadOnly = True
            Ch5Address3Tone2MaskedTextBox.ReadOnly = True
            Ch5Address3Tone1MaskedTextBox.CausesValidation = False
            Ch5Address3Tone2MaskedTextBox.CausesValidation = False
            Ch5Address3TextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address3TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address3TextBox.ReadOnly = True
            Ch5Address3Yes.BackColor = System.Drawing.Color.Gray
            Ch5Address3OffDuty.BackColor = System.Drawing.Color.Gray
            Ch5Address3OffDuty.AutoCheck = False
            Ch5Address3Priority.BackColor = System.Drawing.Color.Gray
            Ch5Address3Priority.AutoCheck = False
            Ch5Address3Cadence.BackColor = System.Drawing.Color.LightGray
            Ch5Address3Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 4 of channel 5. The opening branch needs both Ch5Address4Yes and Ch5Yes to be
    ''' checked.
    ''' </summary>
    Private Sub ch5address4Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address4Yes.CheckedChanged
        If Ch5Address4Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address4Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address4Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address4Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address4Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address4Tone1MaskedTextBox.ReadOnly = False
            Ch5Address4Tone2MaskedTextBox.ReadOnly = False
            ' CausesValidation is switched together with ReadOnly, so a locked tone box does not
            ' start validation when focus moves into it.
            Ch5Address4Tone1MaskedTextBox.CausesValidation = True
            Ch5Address4Tone2MaskedTextBox.CausesValidation = True

            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then

                Ch5Address4TextBox.BackColor = System.Drawing.Color.White
                Ch5Address4TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch5Address4TextBox.ReadOnly = False

            End If

            Ch5Address4Yes.BackColor = System.Drawing.Color.LightGray
            Ch5Address4OffDuty.BackColor = System.Drawing.Color.LightGray
            Ch5Address4OffDuty.AutoCheck = True
            Ch5Address4Priority.BackColor = System.Drawing.Color.LightGray
            Ch5Address4Priority.AutoCheck = True
            Ch5Address4Cadence.BackColor = System.Drawing.Color.White
            Ch5Address4Cadence.Enabled = True

        Else

            Ch5Address4Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address4Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address4Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address4Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address4Tone1MaskedTextBox.ReadOnly = True
            Ch5Address4Tone2MaskedTextBox.ReadOnly = True
            ' Validation is switched off for both tone boxes here, matching the True values set
            ' when the row is opened.
            Ch5Address4Tone1MaskedTextBox.CausesValidation = False
            Ch5Address4Tone2MaskedTextBox.CausesValidation = False
            Ch5Address4TextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address4TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address4TextBox.ReadOnly = True
            Ch5Address4Yes.BackColor = System.Drawing.Color.Gray
            Ch5Address4OffDuty.BackColor = System.Drawing.Color.Gray
            Ch5Address4OffDuty.AutoCheck = False
            Ch5Address4Priority.BackColor = System.Drawing.Color.Gray
            Ch5Address4Priority.AutoCheck = False
            Ch5Address4Cadence.BackColor = System.Drawing.Color.LightGray
            Ch5Address4Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 5 of channel 5. Like its siblings, it decides the whole row from the current Checked
    ''' values and does not depend on the order in which the row was previously opened or locked.
    ''' </summary>
    Private Sub ch5address5Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address5Yes.CheckedChanged
        If Ch5Address5Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address5Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address5Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address5Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address5Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address5Tone1MaskedTextBox.ReadOnly = False
            Ch5Address5Tone2MaskedTextBox.ReadOnly = False
            Ch5Address5Tone1MaskedTextBox.CausesValidation = True
            Ch5Address5Tone2MaskedTextBox.CausesValidation = True

            ' The mode check happens after both tone boxes are opened, and it affects only the
            ' text box.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then

                Ch5Address5TextBox.BackColor = System.Drawing.Color.White
                Ch5Address5TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch5Address5TextBox.ReadOnly = False

            End If

            Ch5Address5Yes.BackColor = System.Drawing.Color.LightGray
            Ch5Address5OffDuty.BackColor = System.Drawing.Color.LightGray
            Ch5Address5OffDuty.AutoCheck = True
            Ch5Address5Priority.BackColor = System.Drawing.Color.LightGray
            Ch5Address5Priority.AutoCheck = True
            Ch5Address5Cadence.BackColor = System.Drawing.Color.White
            Ch5Address5Cadence.Enabled = True

        Else

            ' Every property the opening branch may have changed is reset here, so a locked row
            ' looks the same whichever mode was active when it was opened.
            Ch5Address5Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address5Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address5Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address5Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address5Tone1MaskedTextBox.ReadOnly = True
            Ch5Address5Tone2MaskedTextBox.ReadOnly = True
            Ch5Address5Tone1MaskedTextBox.CausesValidation = False
            Ch5Address5Tone2MaskedTextBox.CausesValidation = False
            Ch5Address5TextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address5TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address5TextBox.ReadOnly = True
            Ch5Address5Yes.BackColor = System.Drawing.Color.Gray
            Ch5Address5OffDuty.BackColor = System.Drawing.Color.Gray
            Ch5Address5OffDuty.AutoCheck = False
            Ch5Address5Priority.BackColor = System.Drawing.Color.Gray
            Ch5Address5Priority.AutoCheck = False
            Ch5Address5Cadence.BackColor = System.Drawing.Color.LightGray
            Ch5Address5Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 6 of channel 5, gated on Ch5Yes, with two tone boxes switched in pairs.
    ''' </summary>
    Private Sub ch5address6Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address6Yes.CheckedChanged
        If Ch5Address6Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address6Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address6Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address6Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address6Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address6Tone1MaskedTextBox.ReadOnly = False
            Ch5Address6Tone2MaskedTextBox.ReadOnly = False
            Ch5Address6Tone1MaskedTextBox.CausesValidation = True
            Ch5Address6Tone2MaskedTextBox.CausesValidation = True

            ' If this branch skips the text box, the box keeps the state it had from an earlier
            ' lock or open.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then

                Ch5Address6TextBox.BackColor = System.Drawing.Color.White
                Ch5Address6TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch5Address6TextBox.ReadOnly = False

            End If

            Ch5Address6Yes.BackColor = System.Drawing.Color.LightGray
            Ch5Address6OffDuty.BackColor = System.Drawing.Color.LightGray
            Ch5Address6OffDuty.AutoCheck = True
            Ch5Address6Priority.BackColor = System.Drawing.Color.LightGray
            Ch5Address6Priority.AutoCheck = True
            Ch5Address6Cadence.BackColor = System.Drawing.Color.White
            Ch5Address6Cadence.Enabled = True

        Else

            Ch5Address6Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address6Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address6Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address6Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address6Tone1MaskedTextBox.ReadOnly = True
            Ch5Address6Tone2MaskedTextBox.ReadOnly = True
            Ch5Address6Tone1MaskedTextBox.CausesValidation = False
            Ch5Address6Tone2MaskedTextBox.CausesValidation = False
            Ch5Address6TextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address6TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address6TextBox.ReadOnly = True
            Ch5Address6Yes.BackColor = System.Drawing.Color.Gray
            Ch5Address6OffDuty.BackColor = System.Drawing.Color.Gray
            ' Clicks on OffDuty no longer toggle it, but its Checked value is left as it was.
            Ch5Address6OffDuty.AutoCheck = False
            Ch5Address6Priority.BackColor = System.Drawing.Color.Gray
            Ch5Address6Priority.AutoCheck = False
            Ch5Address6Cadence.BackColor = System.Drawing.Color.LightGray
            Ch5Address6Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 7 of channel 5. Apart from the control names it repeats address 6 line for line, so
    ''' edits to one should be mirrored in the other.
    ''' </summary>
    Private Sub ch5address7Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address7Yes.CheckedChanged
        If Ch5Address7Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address7Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address7Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address7Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address7Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address7Tone1MaskedTextBox.ReadOnly = False
            Ch5Address7Tone2MaskedTextBox.ReadOnly = False
            Ch5Address7Tone1MaskedTextBox.CausesValidation = True
            Ch5Address7Tone2MaskedTextBox.CausesValidation = True

            ' The text box of address 7 becomes editable only when the mode combo box currently
            ' shows Special Text.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then

                Ch5Address7TextBox.BackColor = System.Drawing.Color.White
                Ch5Address7TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch5Address7TextBox.ReadOnly = False

            End If

            Ch5Address7Yes.BackColor = System.Drawing.Color.LightGray
            Ch5Address7OffDuty.BackColor = System.Drawing.Color.LightGray
            Ch5Address7OffDuty.AutoCheck = True
            Ch5Address7Priority.BackColor = System.Drawing.Color.LightGray
            Ch5Address7Priority.AutoCheck = True
            Ch5Address7Cadence.BackColor = System.Drawing.Color.White
            Ch5Address7Cadence.Enabled = True

        Else

            Ch5Address7Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address7Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address7Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address7Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address7Tone1MaskedTextBox.ReadOnly = True
            Ch5Address7Tone2MaskedTextBox.ReadOnly = True
            Ch5Address7Tone1MaskedTextBox.CausesValidation = False
            Ch5Address7Tone2MaskedTextBox.CausesValidation = False
            Ch5Address7TextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address7TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address7TextBox.ReadOnly = True
            Ch5Address7Yes.BackColor = System.Drawing.Color.Gray
            Ch5Address7OffDuty.BackColor = System.Drawing.Color.Gray
            Ch5Address7OffDuty.AutoCheck = False
            Ch5Address7Priority.BackColor = System.Drawing.Color.Gray
            Ch5Address7Priority.AutoCheck = False
            ' Cadence is disabled as well as greyed, so it cannot be changed while the row is
            ' locked.
            Ch5Address7Cadence.BackColor = System.Drawing.Color.LightGray
            Ch5Address7Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 8 of channel 5 is the last row handled in this part of the form class. It uses the
    ''' same gate, pairs and colour rules as the other channel 5 rows.
    ''' </summary>
    Private Sub ch5address8Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address8Yes.CheckedChanged
        ' For example, with Ch5Yes checked, ticking Ch5Address8Yes opens Tone1 and Tone2, and
        ' clearing it locks them again along with every other control in the row.
        If Ch5Address8Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address8Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address8Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch5Address8Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address8Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch5Address8Tone1MaskedTextBox.ReadOnly = False
            Ch5Address8Tone2MaskedTextBox.ReadOnly = False
            Ch5Address8Tone1MaskedTextBox.CausesValidation = True
            Ch5Address8Tone2MaskedTextBox.CausesValidation = True

            ' Only in Special Text mode is the text box of address 8 opened alongside the tone
            ' boxes.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then

                Ch5Address8TextBox.BackColor = System.Drawing.Color.White
                Ch5Address8TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch5Address8TextBox.ReadOnly = False

            End If

            Ch5Address8Yes.BackColor = System.Drawing.Color.LightGray
            Ch5Address8OffDuty.BackColor = System.Drawing.Color.LightGray
            Ch5Address8OffDuty.AutoCheck = True
            Ch5Address8Priority.BackColor = System.Drawing.Color.LightGray
            Ch5Address8Priority.AutoCheck = True
            Ch5Address8Cadence.BackColor = System.Drawing.Color.White
            Ch5Address8Cadence.Enabled = True

        Else

            Ch5Address8Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address8Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address8Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address8Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address8Tone1MaskedTextBox.ReadOnly = True
            Ch5Address8Tone2MaskedTextBox.ReadOnly = True
            Ch5Address8Tone1MaskedTextBox.CausesValidation = False
            Ch5Address8Tone2MaskedTextBox.CausesValidation = False
            Ch5Address8TextBox.BackColor = System.Drawing.Color.LightGray
            Ch5Address8TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch5Address8TextBox.ReadOnly = True
            ' The Yes box turns Gray along with OffDuty and Priority, marking the whole row as
            ' inactive while leaving Yes clickable so the row can be reopened.
            Ch5Address8Yes.BackColor = System.Drawing.Color.Gray
            Ch5Address8OffDuty.BackColor = System.Drawing.Color.Gray
            Ch5Address8OffDuty.AutoCheck = False
            Ch5Address8Priority.BackColor = System.Drawing.Color.Gray
            Ch5Address8Priority.AutoCheck = False
            Ch5Address8Cadence.BackColor = System.Drawing.Color.LightGray
            Ch5Address8Cadence.Enabled = False

        End If
    End Sub

End Class
