' Partial piece of Form1 that handles three kinds of form events. Three switch-position combo
' boxes reject a choice whose second character is "2" (and, for position 2, the "Scan" item) when
' the channel enable boxes that choice depends on are not checked. A timer reflects the serial
' port's carrier-detect line in the Read/Write button colours and the Notice label. Eight
' CheckedChanged handlers unlock or lock the row of controls for channel 1 addresses 1 to 8. The
' handlers share no fields and work only through the form's controls; the address handlers read
' the two-tone/special-text combo box only when their own box changes, so nothing here reacts to a
' later change of that combo box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Vetoes a position-2 choice that needs channels the user has not enabled; rejection puts the
    ''' box back on item 0 and beeps.
    ''' </summary>
    Private Sub SwitchPosition2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchPosition2.TextChanged
        ' Mid is 1-based and returns "" for text shorter than two characters, so empty text passes
        ' without error; "Scan" needs its own test because its second character is "c".
        If (Mid(Me.SwitchPosition2.Text, 2, 1) = "2" _
        Or (Me.SwitchPosition2.Text = "Scan")) _
        Then

            ' Characters 8 to 11 of the model name choose the rule; a name shorter than 8
            ' characters yields "" and falls to the ElseIf rule. Example: a name with "2125" at
            ' position 8 only needs channel 2 enabled.
            If (Mid(Me.ModelName.Text, 8, 4) = "2125" _
                Or Mid(Me.ModelName.Text, 8, 4) = "2142" _
                ) Then
                ' Checked is Boolean; compared with 0 it is widened to a number (False = 0, True =
                ' -1), so this is true only when the box is unchecked.
                If (Ch2Yes.Checked = 0) _
                Then
                    ' Setting SelectedIndex raises TextChanged again and re-enters this handler
                    ' with item 0's text, so item 0 must not itself pass the test above, or the
                    ' revert would repeat.
                    Me.SwitchPosition2.SelectedIndex = 0
                    Beep()
                End If
            ElseIf (Ch2Yes.Checked = 0) And (Ch3Yes.Checked = 0) And (Ch4Yes.Checked = 0) And (Ch5Yes.Checked = 0) _
                Then
                Me.SwitchPosition2.SelectedIndex = 0
                Beep()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same veto as position 2, applied to position 1, but with no "Scan" exception: only a "2" in
    ''' the second character is tested.
    ''' </summary>
    Private Sub SwitchPosition1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchPosition1.TextChanged
        ' Text shorter than two characters gives "" and is never rejected.
        If (Mid(Me.SwitchPosition1.Text, 2, 1) = "2") Then

            ' The same two model codes need only channel 2; every other model (including a name
            ' too short to hold characters 8 to 11) needs any of channels 2 to 5.
            If (Mid(Me.ModelName.Text, 8, 4) = "2125" _
            Or Mid(Me.ModelName.Text, 8, 4) = "2142" _
            ) Then
                If (Ch2Yes.Checked = 0) _
                Then
                    ' Reverting re-raises TextChanged with item 0's text, which then passes
                    ' through this test again.
                    Me.SwitchPosition1.SelectedIndex = 0
                    Beep()
                End If
            ElseIf (Ch2Yes.Checked = 0) And (Ch3Yes.Checked = 0) And (Ch4Yes.Checked = 0) And (Ch5Yes.Checked = 0) _
                Then
                Me.SwitchPosition1.SelectedIndex = 0
                Beep()
            End If


        End If
    End Sub


    ''' <summary>
    ''' Position-3 copy of the position-1 rule; a change to the model codes or channel sets has to
    ''' be made in all three switch handlers to keep them consistent.
    ''' </summary>
    Private Sub SwitchPosition3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwitchPosition3.TextChanged


        ' Only the second character matters, so any item with "2" there is subject to the channel
        ' check.
        If (Mid(Me.SwitchPosition3.Text, 2, 1) = "2") Then

            If (Mid(Me.ModelName.Text, 8, 4) = "2125" _
            Or Mid(Me.ModelName.Text, 8, 4) = "2142" _
            ) Then
                ' For the two listed models, channel 2 alone decides; Checked = 0 means unchecked.
                If (Ch2Yes.Checked = 0) _
                Then
                    ' Falling back to item 0 discards the user's choice instead of leaving an
                    ' invalid one selected.
                    Me.SwitchPosition3.SelectedIndex = 0
                    Beep()
                End If
            ElseIf (Ch2Yes.Checked = 0) And (Ch3Yes.Checked = 0) And (Ch4Yes.Checked = 0) And (Ch5Yes.Checked = 0) _
                Then
                ' Any one of channels 2 to 5 being checked is enough to keep the choice.
                Me.SwitchPosition3.SelectedIndex = 0
                Beep()
            End If


        End If

    End Sub
    ''' <summary>
    ''' Polled status display: when the port is closed nothing is changed, so the buttons and Notice
    ''' keep whatever the last open-port tick set.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (SerialPort1.IsOpen = True) Then
            ' CDHolding reports the carrier-detect line, used here as the sign that the device on
            ' the other end is present.
            If (SerialPort1.CDHolding = True) Then
                ' Only ForeColor changes; this handler never touches Enabled, so the buttons stay
                ' clickable in both states.
                WriteButton.ForeColor = Color.Black
                ReadButton.ForeColor = Color.Black
                ' Notice is overwritten only from a blank or the disconnected message, so any
                ' other status text stays in place while the carrier holds. Example: after a drop,
                ' the next tick with the carrier back changes "Serial Port Disconnected" to
                ' "Serial Port Connecting".
                If (Notice.Text = " ") Or (Notice.Text = "Serial Port Disconnected") Then Notice.Text = "Serial Port Connecting"
            Else
                ' Forced on every tick without the carrier, replacing whatever Notice held before.
                Notice.Text = "Serial Port Disconnected"
                WriteButton.ForeColor = Color.Gray
                ReadButton.ForeColor = Color.Gray
            End If
        End If

    End Sub




    ''' <summary>
    ''' Unlocks or locks the row for channel 1, address 1; the checked and unchecked branches set
    ''' the same controls to opposite states, so toggling the box always leaves the row consistent.
    ''' </summary>
    Private Sub ch1Address1Yes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Ch1Address1Yes.CheckedChanged
        If (Ch1Address1Yes.Checked = True) Then
            ' White background and I-beam cursor show the tone fields as editable; the else branch
            ' greys them back.
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.White
            Ch1Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address1Tone1MaskedTextBox.ReadOnly = False
            Ch1Address1Tone2MaskedTextBox.ReadOnly = False
            ' With CausesValidation on, these fields' validation runs when focus leaves them; the
            ' else branch turns it off so that leaving a locked row does not validate values the
            ' user cannot edit.
            Ch1Address1Tone1MaskedTextBox.CausesValidation = True
            Ch1Address1Tone2MaskedTextBox.CausesValidation = True
            ' The free-text box is unlocked only when the combo box is in "Special Text" mode at
            ' the moment this box is checked; in any other mode it keeps its previous state.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then
                Ch1Address1TextBox.BackColor = Color.White
                Ch1Address1TextBox.Cursor = Cursors.IBeam
                Ch1Address1TextBox.ReadOnly = False

            End If
            ' The Yes box is drawn light grey when on and dark grey when off, matching its Off
            ' Duty and Priority neighbours.
            Ch1Address1Yes.BackColor = Color.LightGray
            Ch1Address1OffDuty.BackColor = Color.LightGray
            ' AutoCheck decides whether a click toggles the box; it is re-enabled here and turned
            ' off again in the else branch.
            Ch1Address1OffDuty.AutoCheck = True
            Ch1Address1Priority.BackColor = Color.LightGray
            Ch1Address1Priority.AutoCheck = True

            Ch1Address1Cadence.BackColor = Color.White
            ' Cadence is fully Enabled/disabled, unlike the tone fields, which stay enabled and
            ' are only made read-only.
            Ch1Address1Cadence.Enabled = True

        Else
            ' Locking the row only changes look and editability; the tone text, the Off Duty and
            ' Priority checked states and the cadence value are all kept.
            Ch1Address1Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address1Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch1Address1Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address1Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch1Address1Tone1MaskedTextBox.ReadOnly = True
            Ch1Address1Tone2MaskedTextBox.ReadOnly = True
            Ch1Address1Tone1MaskedTextBox.CausesValidation = False
            Ch1Address1Tone2MaskedTextBox.CausesValidation = False
            ' The free-text box is locked whatever the combo box mode, so an unchecked address
            ' never leaves it editable.
            Ch1Address1TextBox.BackColor = Color.LightGray
            Ch1Address1TextBox.Cursor = Cursors.Default
            Ch1Address1TextBox.ReadOnly = True

            Ch1Address1Yes.BackColor = Color.Gray
            Ch1Address1OffDuty.BackColor = Color.Gray
            ' With AutoCheck off, clicking Off Duty no longer toggles it, but its current Checked
            ' value is not cleared.
            Ch1Address1OffDuty.AutoCheck = False
            Ch1Address1Priority.BackColor = Color.Gray
            Ch1Address1Priority.AutoCheck = False
            ' Cadence gets light grey while its row is off, the same colour as the locked tone
            ' fields.
            Ch1Address1Cadence.BackColor = Color.LightGray
            Ch1Address1Cadence.Enabled = False


        End If
    End Sub

    ''' <summary>
    ''' Address 2 copy of the address 1 handler; each address has its own handler, so a change in
    ''' behaviour has to be repeated in all eight.
    ''' </summary>
    Private Sub ch1address2Yes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Ch1Address2Yes.CheckedChanged
        If (Ch1Address2Yes.Checked = True) Then
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.White
            Ch1Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address2Tone1MaskedTextBox.ReadOnly = False
            Ch1Address2Tone2MaskedTextBox.ReadOnly = False
            ' Validation turned on only while the row is active.
            Ch1Address2Tone1MaskedTextBox.CausesValidation = True
            Ch1Address2Tone2MaskedTextBox.CausesValidation = True
            ' Special-text editing again depends on the combo box value read at check time.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then
                Ch1Address2TextBox.BackColor = Color.White
                Ch1Address2TextBox.Cursor = Cursors.IBeam
                Ch1Address2TextBox.ReadOnly = False

            End If
            Ch1Address2Yes.BackColor = Color.LightGray
            Ch1Address2OffDuty.BackColor = Color.LightGray
            ' Off Duty and Priority become clickable only while address 2 is enabled.
            Ch1Address2OffDuty.AutoCheck = True
            Ch1Address2Priority.BackColor = Color.LightGray
            Ch1Address2Priority.AutoCheck = True

            Ch1Address2Cadence.BackColor = Color.White
            Ch1Address2Cadence.Enabled = True

        Else
            ' Unchecking greys and locks the row; entered values remain in the controls.
            Ch1Address2Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address2Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch1Address2Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address2Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch1Address2Tone1MaskedTextBox.ReadOnly = True
            Ch1Address2Tone2MaskedTextBox.ReadOnly = True
            Ch1Address2Tone1MaskedTextBox.CausesValidation = False
            Ch1Address2Tone2MaskedTextBox.CausesValidation = False
            ' The text box is relocked even when the mode is not "Special Text".
            Ch1Address2TextBox.BackColor = Color.LightGray
            Ch1Address2TextBox.Cursor = Cursors.Default
            Ch1Address2TextBox.ReadOnly = True

            Ch1Address2Yes.BackColor = Color.Gray
            Ch1Address2OffDuty.BackColor = Color.Gray
            Ch1Address2OffDuty.AutoCheck = False
            Ch1Address2Priority.BackColor = Color.Gray
            Ch1Address2Priority.AutoCheck = False
            Ch1Address2Cadence.BackColor = Color.LightGray
            Ch1Address2Cadence.Enabled = False


        End If
    End Sub

    ''' <summary>
    ''' Address 3 version of the same enable/lock toggle.
    ''' </summary>
    Private Sub ch1address3Yes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Ch1Address3Yes.CheckedChanged
        If (Ch1Address3Yes.Checked = True) Then
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.White
            Ch1Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address3Tone1MaskedTextBox.ReadOnly = False
            Ch1Address3Tone2MaskedTextBox.ReadOnly = False
            ' Turns validation on for both tone fields as they become editable.
            Ch1Address3Tone1MaskedTextBox.CausesValidation = True
            Ch1Address3Tone2MaskedTextBox.CausesValidation = True
            ' "Special Text" must be the selected item for the text box to become writable.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then
                Ch1Address3TextBox.BackColor = Color.White
                Ch1Address3TextBox.Cursor = Cursors.IBeam
                Ch1Address3TextBox.ReadOnly = False

            End If
            Ch1Address3Yes.BackColor = Color.LightGray
            Ch1Address3OffDuty.BackColor = Color.LightGray
            Ch1Address3OffDuty.AutoCheck = True
            Ch1Address3Priority.BackColor = Color.LightGray
            Ch1Address3Priority.AutoCheck = True

            ' Cadence becomes usable only while address 3 is on.
            Ch1Address3Cadence.BackColor = Color.White
            Ch1Address3Cadence.Enabled = True

        Else
            Ch1Address3Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address3Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch1Address3Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address3Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch1Address3Tone1MaskedTextBox.ReadOnly = True
            Ch1Address3Tone2MaskedTextBox.ReadOnly = True
            ' Validation off while locked, so focus can leave these fields without it running.
            Ch1Address3Tone1MaskedTextBox.CausesValidation = False
            Ch1Address3Tone2MaskedTextBox.CausesValidation = False
            Ch1Address3TextBox.BackColor = Color.LightGray
            Ch1Address3TextBox.Cursor = Cursors.Default
            Ch1Address3TextBox.ReadOnly = True

            Ch1Address3Yes.BackColor = Color.Gray
            Ch1Address3OffDuty.BackColor = Color.Gray
            ' Off Duty stops responding to clicks but keeps its checked state.
            Ch1Address3OffDuty.AutoCheck = False
            Ch1Address3Priority.BackColor = Color.Gray
            Ch1Address3Priority.AutoCheck = False
            Ch1Address3Cadence.BackColor = Color.LightGray
            Ch1Address3Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 4 version of the toggle; its else branch sets the same controls as the checked
    ''' branch, in the same order.
    ''' </summary>
    Private Sub ch1address4Yes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Ch1Address4Yes.CheckedChanged
        If (Ch1Address4Yes.Checked = True) Then
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.White
            Ch1Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam
            ' Tone fields become writable only while address 4 is checked.
            Ch1Address4Tone1MaskedTextBox.ReadOnly = False
            Ch1Address4Tone2MaskedTextBox.ReadOnly = False
            Ch1Address4Tone1MaskedTextBox.CausesValidation = True
            Ch1Address4Tone2MaskedTextBox.CausesValidation = True
            ' Text box unlock is conditional; its relock in the else branch is not.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then
                Ch1Address4TextBox.BackColor = Color.White
                Ch1Address4TextBox.Cursor = Cursors.IBeam
                Ch1Address4TextBox.ReadOnly = False

            End If
            Ch1Address4Yes.BackColor = Color.LightGray
            Ch1Address4OffDuty.BackColor = Color.LightGray
            Ch1Address4OffDuty.AutoCheck = True
            Ch1Address4Priority.BackColor = Color.LightGray
            Ch1Address4Priority.AutoCheck = True

            ' Cadence is switched on last, after the check boxes.
            Ch1Address4Cadence.BackColor = Color.White
            Ch1Address4Cadence.Enabled = True

        Else
            Ch1Address4Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address4Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch1Address4Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address4Tone2MaskedTextBox.Cursor = Cursors.Default
            ' ReadOnly keeps the entered tones visible but stops edits.
            Ch1Address4Tone1MaskedTextBox.ReadOnly = True
            Ch1Address4Tone2MaskedTextBox.ReadOnly = True
            Ch1Address4Tone1MaskedTextBox.CausesValidation = False
            Ch1Address4Tone2MaskedTextBox.CausesValidation = False
            ' Text box greyed unconditionally when the address is off.
            Ch1Address4TextBox.BackColor = Color.LightGray
            Ch1Address4TextBox.Cursor = Cursors.Default
            Ch1Address4TextBox.ReadOnly = True

            Ch1Address4Yes.BackColor = Color.Gray
            Ch1Address4OffDuty.BackColor = Color.Gray
            Ch1Address4OffDuty.AutoCheck = False
            Ch1Address4Priority.BackColor = Color.Gray
            Ch1Address4Priority.AutoCheck = False

            ' Cadence disabled after the check boxes lose AutoCheck.
            Ch1Address4Cadence.BackColor = Color.LightGray
            Ch1Address4Cadence.Enabled = False


        End If
    End Sub

    ''' <summary>
    ''' Address 5 version of the enable/lock toggle.
    ''' </summary>
    Private Sub ch1address5Yes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Ch1Address5Yes.CheckedChanged
        If (Ch1Address5Yes.Checked = True) Then
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.White
            Ch1Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address5Tone1MaskedTextBox.ReadOnly = False
            Ch1Address5Tone2MaskedTextBox.ReadOnly = False
            ' Both tone fields take part in validation only while the address is on.
            Ch1Address5Tone1MaskedTextBox.CausesValidation = True
            Ch1Address5Tone2MaskedTextBox.CausesValidation = True
            ' Only the "Special Text" mode opens the free-text box.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then
                Ch1Address5TextBox.BackColor = Color.White
                Ch1Address5TextBox.Cursor = Cursors.IBeam
                Ch1Address5TextBox.ReadOnly = False

            End If
            Ch1Address5Yes.BackColor = Color.LightGray
            Ch1Address5OffDuty.BackColor = Color.LightGray
            ' Clicking Off Duty toggles it only in this state.
            Ch1Address5OffDuty.AutoCheck = True
            Ch1Address5Priority.BackColor = Color.LightGray
            Ch1Address5Priority.AutoCheck = True

            Ch1Address5Cadence.BackColor = Color.White
            Ch1Address5Cadence.Enabled = True

        Else
            Ch1Address5Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address5Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch1Address5Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address5Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch1Address5Tone1MaskedTextBox.ReadOnly = True
            Ch1Address5Tone2MaskedTextBox.ReadOnly = True
            ' Validation suppressed for both tone fields of a disabled address.
            Ch1Address5Tone1MaskedTextBox.CausesValidation = False
            Ch1Address5Tone2MaskedTextBox.CausesValidation = False
            Ch1Address5TextBox.BackColor = Color.LightGray
            Ch1Address5TextBox.Cursor = Cursors.Default
            Ch1Address5TextBox.ReadOnly = True

            Ch1Address5Yes.BackColor = Color.Gray
            Ch1Address5OffDuty.BackColor = Color.Gray
            ' Off Duty and Priority keep their values but ignore clicks.
            Ch1Address5OffDuty.AutoCheck = False
            Ch1Address5Priority.BackColor = Color.Gray
            Ch1Address5Priority.AutoCheck = False

            ' Cadence greyed and disabled to match the rest of the locked row.
            Ch1Address5Cadence.BackColor = Color.LightGray
            Ch1Address5Cadence.Enabled = False


        End If
    End Sub

    ''' <summary>
    ''' Address 6 version of the toggle.
    ''' </summary>
    Private Sub ch1address6Yes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Ch1Address6Yes.CheckedChanged
        If (Ch1Address6Yes.Checked = True) Then
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.White
            Ch1Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam
            ' Tone fields unlocked together; there is no way here to enable just one of them.
            Ch1Address6Tone1MaskedTextBox.ReadOnly = False
            Ch1Address6Tone2MaskedTextBox.ReadOnly = False
            Ch1Address6Tone1MaskedTextBox.CausesValidation = True
            Ch1Address6Tone2MaskedTextBox.CausesValidation = True
            ' Text box editability follows the combo box mode at check time.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then
                Ch1Address6TextBox.BackColor = Color.White
                Ch1Address6TextBox.Cursor = Cursors.IBeam
                Ch1Address6TextBox.ReadOnly = False

            End If
            Ch1Address6Yes.BackColor = Color.LightGray
            Ch1Address6OffDuty.BackColor = Color.LightGray
            Ch1Address6OffDuty.AutoCheck = True
            Ch1Address6Priority.BackColor = Color.LightGray
            ' Priority toggles on click only while address 6 is on.
            Ch1Address6Priority.AutoCheck = True

            Ch1Address6Cadence.BackColor = Color.White
            Ch1Address6Cadence.Enabled = True

        Else
            Ch1Address6Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address6Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch1Address6Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address6Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch1Address6Tone1MaskedTextBox.ReadOnly = True
            Ch1Address6Tone2MaskedTextBox.ReadOnly = True
            ' No validation for the locked tone fields.
            Ch1Address6Tone1MaskedTextBox.CausesValidation = False
            Ch1Address6Tone2MaskedTextBox.CausesValidation = False
            Ch1Address6TextBox.BackColor = Color.LightGray
            Ch1Address6TextBox.Cursor = Cursors.Default
            ' Read-only regardless of the combo box mode.
            Ch1Address6TextBox.ReadOnly = True

            Ch1Address6Yes.BackColor = Color.Gray
            Ch1Address6OffDuty.BackColor = Color.Gray
            Ch1Address6OffDuty.AutoCheck = False
            Ch1Address6Priority.BackColor = Color.Gray
            Ch1Address6Priority.AutoCheck = False
            Ch1Address6Cadence.BackColor = Color.LightGray
            ' Cadence disabled while the address is off.
            Ch1Address6Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 7 version of the toggle.
    ''' </summary>
    Private Sub ch1address7Yes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Ch1Address7Yes.CheckedChanged
        If (Ch1Address7Yes.Checked = True) Then
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.White
            Ch1Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam
            ' Tone fields editable only with the address enabled.
            Ch1Address7Tone1MaskedTextBox.ReadOnly = False
            Ch1Address7Tone2MaskedTextBox.ReadOnly = False
            Ch1Address7Tone1MaskedTextBox.CausesValidation = True
            Ch1Address7Tone2MaskedTextBox.CausesValidation = True
            ' The text box opens only in "Special Text" mode.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then
                Ch1Address7TextBox.BackColor = Color.White
                Ch1Address7TextBox.Cursor = Cursors.IBeam
                Ch1Address7TextBox.ReadOnly = False

            End If
            Ch1Address7Yes.BackColor = Color.LightGray
            Ch1Address7OffDuty.BackColor = Color.LightGray
            Ch1Address7OffDuty.AutoCheck = True
            Ch1Address7Priority.BackColor = Color.LightGray
            Ch1Address7Priority.AutoCheck = True

            Ch1Address7Cadence.BackColor = Color.White
            ' Cadence usable for an enabled address.
            Ch1Address7Cadence.Enabled = True

        Else
            Ch1Address7Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address7Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch1Address7Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address7Tone2MaskedTextBox.Cursor = Cursors.Default
            ' Tones kept but frozen while the address is off.
            Ch1Address7Tone1MaskedTextBox.ReadOnly = True
            Ch1Address7Tone2MaskedTextBox.ReadOnly = True
            Ch1Address7Tone1MaskedTextBox.CausesValidation = False
            Ch1Address7Tone2MaskedTextBox.CausesValidation = False
            Ch1Address7TextBox.BackColor = Color.LightGray
            Ch1Address7TextBox.Cursor = Cursors.Default
            ' Text box locked in every mode.
            Ch1Address7TextBox.ReadOnly = True

            Ch1Address7Yes.BackColor = Color.Gray
            Ch1Address7OffDuty.BackColor = Color.Gray
            Ch1Address7OffDuty.AutoCheck = False
            Ch1Address7Priority.BackColor = Color.Gray
            ' Priority ignores clicks while the address is off but keeps its value.
            Ch1Address7Priority.AutoCheck = False
            Ch1Address7Cadence.BackColor = Color.LightGray
            Ch1Address7Cadence.Enabled = False


        End If
    End Sub

    ''' <summary>
    ''' Address 8 version of the toggle, the last row handled here.
    ''' </summary>
    Private Sub ch1address8Yes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Ch1Address8Yes.CheckedChanged
        If (Ch1Address8Yes.Checked = True) Then
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.White
            Ch1Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam
            ' Both tone fields become editable as a pair.
            Ch1Address8Tone1MaskedTextBox.ReadOnly = False
            Ch1Address8Tone2MaskedTextBox.ReadOnly = False
            Ch1Address8Tone1MaskedTextBox.CausesValidation = True
            Ch1Address8Tone2MaskedTextBox.CausesValidation = True
            ' Special-text editing depends on the combo box mode read now, not later.
            If (TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text") Then
                Ch1Address8TextBox.BackColor = Color.White
                Ch1Address8TextBox.Cursor = Cursors.IBeam
                Ch1Address8TextBox.ReadOnly = False

            End If
            Ch1Address8Yes.BackColor = Color.LightGray
            Ch1Address8OffDuty.BackColor = Color.LightGray
            Ch1Address8OffDuty.AutoCheck = True
            Ch1Address8Priority.BackColor = Color.LightGray
            ' Priority becomes clickable again.
            Ch1Address8Priority.AutoCheck = True
            Ch1Address8Cadence.BackColor = Color.White
            ' Cadence enabled for an active address.
            Ch1Address8Cadence.Enabled = True

        Else
            Ch1Address8Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address8Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch1Address8Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address8Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch1Address8Tone1MaskedTextBox.ReadOnly = True
            Ch1Address8Tone2MaskedTextBox.ReadOnly = True
            ' Leaving these locked fields does not run their validation.
            Ch1Address8Tone1MaskedTextBox.CausesValidation = False
            Ch1Address8Tone2MaskedTextBox.CausesValidation = False
            Ch1Address8TextBox.BackColor = Color.LightGray
            Ch1Address8TextBox.Cursor = Cursors.Default
            ' Text box made read-only in every mode.
            Ch1Address8TextBox.ReadOnly = True

            Ch1Address8Yes.BackColor = Color.Gray
            Ch1Address8OffDuty.BackColor = Color.Gray
            Ch1Address8OffDuty.AutoCheck = False
            Ch1Address8Priority.BackColor = Color.Gray
            ' Off Duty and Priority keep their checked values while unclickable.
            Ch1Address8Priority.AutoCheck = False
            Ch1Address8Cadence.BackColor = Color.LightGray
            ' Cadence is disabled, completing the locked state of the row.
            Ch1Address8Cadence.Enabled = False


        End If
    End Sub



End Class
