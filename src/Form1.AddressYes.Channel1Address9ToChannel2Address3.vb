' Lock or unlock the per-address input controls for channel 1 addresses 9 to 15 and channel 2
' addresses 1 to 3 whenever that address's "Yes" checkbox changes. Every handler applies one
' pattern: the checked branch makes the tone boxes editable, the Special Text box editable only in
' "Special Text" mode, and the Off Duty, Priority and Cadence controls usable, while the other
' branch grays and locks all of them. Two pieces of state are read rather than owned:
' TwoToneAddressOrSpecialTextComboBox in every handler, and Ch2Yes in the channel 2 handlers. Ch1
' addresses 9 and 10 and all three channel 2 addresses have two tone boxes; Ch1 addresses 11 to 15
' have one.
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged fires for user clicks and for changes made in code, so setting
    ''' Ch1Address9Yes.Checked programmatically also brings its row's controls into the matching
    ''' state. Channel 1 handlers test only the address checkbox, not any channel-level flag.
    ''' </summary>
    Private Sub ch1address9Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address9Yes.CheckedChanged
        If Ch1Address9Yes.Checked Then
            ' Both tone boxes are unlocked together. White background and the I-beam cursor are
            ' the visual cue that goes with ReadOnly = False.
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.White
            Ch1Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address9Tone1MaskedTextBox.ReadOnly = False
            Ch1Address9Tone2MaskedTextBox.ReadOnly = False
            ' With CausesValidation True, moving focus onto an unlocked tone box lets the control
            ' being left run its Validating event again; the disabled branch turns this off for
            ' locked boxes.
            Ch1Address9Tone1MaskedTextBox.CausesValidation = True
            Ch1Address9Tone2MaskedTextBox.CausesValidation = True
            ' The text box is only unlocked here, never locked. When the combo is not on "Special
            ' Text", it keeps its current state, which is locked after any earlier pass through
            ' the Else branch. SelectedItem is an Object, so the comparison is late-bound; with
            ' nothing selected it is False and the box stays as it was.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch1Address9TextBox.BackColor = Color.White
                Ch1Address9TextBox.Cursor = Cursors.IBeam
                Ch1Address9TextBox.ReadOnly = False
            End If
            ' LightGray on the Yes checkbox marks an active address; the Else branch uses the
            ' darker Gray for an inactive one. The Yes box's own AutoCheck is never changed, so it
            ' always stays clickable and can re-enable the row.
            Ch1Address9Yes.BackColor = Color.LightGray
            Ch1Address9OffDuty.BackColor = Color.LightGray
            ' Restoring AutoCheck lets clicks toggle Off Duty and Priority again. They are not
            ' disabled, only made unclickable, which is why the Else branch turns off AutoCheck
            ' instead of Enabled.
            Ch1Address9OffDuty.AutoCheck = True
            Ch1Address9Priority.BackColor = Color.LightGray
            Ch1Address9Priority.AutoCheck = True
            ' Cadence is switched with Enabled rather than AutoCheck, so it is fully greyed out
            ' and skipped by focus when the address is off.
            Ch1Address9Cadence.BackColor = Color.White
            Ch1Address9Cadence.Enabled = True
        Else
            ' Disabled branch: every editable control of address 9 is locked, but no Text, Checked
            ' or selection value is cleared, so re-checking Yes restores the earlier entries
            ' unchanged.
            Ch1Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address9Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch1Address9Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address9Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch1Address9Tone1MaskedTextBox.ReadOnly = True
            Ch1Address9Tone2MaskedTextBox.ReadOnly = True
            ' Turning CausesValidation off keeps a locked tone box from triggering validation of
            ' other controls when it receives focus.
            Ch1Address9Tone1MaskedTextBox.CausesValidation = False
            Ch1Address9Tone2MaskedTextBox.CausesValidation = False
            ' Unlike the checked branch, the Special Text box is locked here regardless of the
            ' combo's mode, so any address whose Yes is unchecked has no editable text field.
            Ch1Address9TextBox.BackColor = Color.LightGray
            Ch1Address9TextBox.Cursor = Cursors.Default
            Ch1Address9TextBox.ReadOnly = True
            Ch1Address9Yes.BackColor = Color.Gray
            Ch1Address9OffDuty.BackColor = Color.Gray
            ' With AutoCheck False a click no longer toggles the box, but its current Checked
            ' value is kept. An Off Duty box that was checked stays checked while the address is
            ' off.
            Ch1Address9OffDuty.AutoCheck = False
            Ch1Address9Priority.BackColor = Color.Gray
            Ch1Address9Priority.AutoCheck = False
            Ch1Address9Cadence.BackColor = Color.LightGray
            ' Disabling Cadence leaves its current value in place, so a later re-enable shows the
            ' same setting.
            Ch1Address9Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 10 mirrors address 9 exactly, including two tone boxes; a change to one of these
    ''' handlers needs the same change in the others to keep the rows consistent.
    ''' </summary>
    Private Sub ch1address10Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address10Yes.CheckedChanged
        If Ch1Address10Yes.Checked Then
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.White
            Ch1Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address10Tone1MaskedTextBox.ReadOnly = False
            Ch1Address10Tone2MaskedTextBox.ReadOnly = False
            Ch1Address10Tone1MaskedTextBox.CausesValidation = True
            Ch1Address10Tone2MaskedTextBox.CausesValidation = True
            ' Same Special Text rule as address 9: unlock only in "Special Text" mode, otherwise
            ' leave the box as it is.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch1Address10TextBox.BackColor = Color.White
                Ch1Address10TextBox.Cursor = Cursors.IBeam
                Ch1Address10TextBox.ReadOnly = False
            End If
            Ch1Address10Yes.BackColor = Color.LightGray
            Ch1Address10OffDuty.BackColor = Color.LightGray
            Ch1Address10OffDuty.AutoCheck = True
            Ch1Address10Priority.BackColor = Color.LightGray
            Ch1Address10Priority.AutoCheck = True
            Ch1Address10Cadence.BackColor = Color.White
            Ch1Address10Cadence.Enabled = True
        Else
            ' Reverse of the checked branch for address 10; values are kept, only editability and
            ' colors change.
            Ch1Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address10Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch1Address10Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address10Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch1Address10Tone1MaskedTextBox.ReadOnly = True
            Ch1Address10Tone2MaskedTextBox.ReadOnly = True
            Ch1Address10Tone1MaskedTextBox.CausesValidation = False
            Ch1Address10Tone2MaskedTextBox.CausesValidation = False
            Ch1Address10TextBox.BackColor = Color.LightGray
            Ch1Address10TextBox.Cursor = Cursors.Default
            Ch1Address10TextBox.ReadOnly = True
            Ch1Address10Yes.BackColor = Color.Gray
            Ch1Address10OffDuty.BackColor = Color.Gray
            Ch1Address10OffDuty.AutoCheck = False
            Ch1Address10Priority.BackColor = Color.Gray
            Ch1Address10Priority.AutoCheck = False
            Ch1Address10Cadence.BackColor = Color.LightGray
            Ch1Address10Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' From address 11 on, each channel 1 row has a single tone box (Tone1 only), so these handlers
    ''' touch one masked text box where addresses 9 and 10 touch two.
    ''' </summary>
    Private Sub ch1address11Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address11Yes.CheckedChanged
        If Ch1Address11Yes.Checked Then
            Ch1Address11Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address11Tone1MaskedTextBox.ReadOnly = False
            Ch1Address11Tone1MaskedTextBox.CausesValidation = True
            ' The text box depends on the combo only at the moment this checkbox changes; changing
            ' the combo later does not run this handler.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch1Address11TextBox.BackColor = Color.White
                Ch1Address11TextBox.Cursor = Cursors.IBeam
                Ch1Address11TextBox.ReadOnly = False
            End If
            Ch1Address11Yes.BackColor = Color.LightGray
            Ch1Address11OffDuty.BackColor = Color.LightGray
            Ch1Address11OffDuty.AutoCheck = True
            Ch1Address11Priority.BackColor = Color.LightGray
            Ch1Address11Priority.AutoCheck = True
            Ch1Address11Cadence.BackColor = Color.White
            Ch1Address11Cadence.Enabled = True
        Else
            ' Only Tone1 is locked here, matching the single tone box this row has in the checked
            ' branch.
            Ch1Address11Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address11Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address11Tone1MaskedTextBox.ReadOnly = True
            Ch1Address11Tone1MaskedTextBox.CausesValidation = False
            Ch1Address11TextBox.BackColor = Color.LightGray
            Ch1Address11TextBox.Cursor = Cursors.Default
            Ch1Address11TextBox.ReadOnly = True
            ' Gray on Yes, Off Duty and Priority marks the row inactive; the Yes box stays
            ' clickable.
            Ch1Address11Yes.BackColor = Color.Gray
            Ch1Address11OffDuty.BackColor = Color.Gray
            Ch1Address11OffDuty.AutoCheck = False
            Ch1Address11Priority.BackColor = Color.Gray
            Ch1Address11Priority.AutoCheck = False
            Ch1Address11Cadence.BackColor = Color.LightGray
            Ch1Address11Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 12 follows the single-tone pattern of address 11.
    ''' </summary>
    Private Sub ch1address12Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address12Yes.CheckedChanged
        If Ch1Address12Yes.Checked Then
            Ch1Address12Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address12Tone1MaskedTextBox.ReadOnly = False
            Ch1Address12Tone1MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch1Address12TextBox.BackColor = Color.White
                Ch1Address12TextBox.Cursor = Cursors.IBeam
                Ch1Address12TextBox.ReadOnly = False
            End If
            Ch1Address12Yes.BackColor = Color.LightGray
            Ch1Address12OffDuty.BackColor = Color.LightGray
            Ch1Address12OffDuty.AutoCheck = True
            Ch1Address12Priority.BackColor = Color.LightGray
            Ch1Address12Priority.AutoCheck = True
            Ch1Address12Cadence.BackColor = Color.White
            Ch1Address12Cadence.Enabled = True
        Else
            ' Disabled branch for address 12: lock the one tone box, the text box, Off Duty,
            ' Priority and Cadence, keeping their values.
            Ch1Address12Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address12Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address12Tone1MaskedTextBox.ReadOnly = True
            Ch1Address12Tone1MaskedTextBox.CausesValidation = False
            Ch1Address12TextBox.BackColor = Color.LightGray
            Ch1Address12TextBox.Cursor = Cursors.Default
            Ch1Address12TextBox.ReadOnly = True
            Ch1Address12Yes.BackColor = Color.Gray
            Ch1Address12OffDuty.BackColor = Color.Gray
            Ch1Address12OffDuty.AutoCheck = False
            Ch1Address12Priority.BackColor = Color.Gray
            Ch1Address12Priority.AutoCheck = False
            Ch1Address12Cadence.BackColor = Color.LightGray
            Ch1Address12Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 13 follows the single-tone pattern of address 11.
    ''' </summary>
    Private Sub ch1address13Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address13Yes.CheckedChanged
        If Ch1Address13Yes.Checked Then
            Ch1Address13Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address13Tone1MaskedTextBox.ReadOnly = False
            Ch1Address13Tone1MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch1Address13TextBox.BackColor = Color.White
                Ch1Address13TextBox.Cursor = Cursors.IBeam
                Ch1Address13TextBox.ReadOnly = False
            End If
            Ch1Address13Yes.BackColor = Color.LightGray
            Ch1Address13OffDuty.BackColor = Color.LightGray
            Ch1Address13OffDuty.AutoCheck = True
            Ch1Address13Priority.BackColor = Color.LightGray
            Ch1Address13Priority.AutoCheck = True
            Ch1Address13Cadence.BackColor = Color.White
            Ch1Address13Cadence.Enabled = True
        Else
            ' Disabled branch for address 13, same rules as address 11.
            Ch1Address13Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address13Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address13Tone1MaskedTextBox.ReadOnly = True
            Ch1Address13Tone1MaskedTextBox.CausesValidation = False
            Ch1Address13TextBox.BackColor = Color.LightGray
            Ch1Address13TextBox.Cursor = Cursors.Default
            Ch1Address13TextBox.ReadOnly = True
            Ch1Address13Yes.BackColor = Color.Gray
            Ch1Address13OffDuty.BackColor = Color.Gray
            Ch1Address13OffDuty.AutoCheck = False
            Ch1Address13Priority.BackColor = Color.Gray
            Ch1Address13Priority.AutoCheck = False
            Ch1Address13Cadence.BackColor = Color.LightGray
            Ch1Address13Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 14 follows the single-tone pattern of address 11.
    ''' </summary>
    Private Sub ch1address14Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address14Yes.CheckedChanged
        If Ch1Address14Yes.Checked Then
            Ch1Address14Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address14Tone1MaskedTextBox.ReadOnly = False
            Ch1Address14Tone1MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch1Address14TextBox.BackColor = Color.White
                Ch1Address14TextBox.Cursor = Cursors.IBeam
                Ch1Address14TextBox.ReadOnly = False
            End If
            Ch1Address14Yes.BackColor = Color.LightGray
            Ch1Address14OffDuty.BackColor = Color.LightGray
            Ch1Address14OffDuty.AutoCheck = True
            Ch1Address14Priority.BackColor = Color.LightGray
            Ch1Address14Priority.AutoCheck = True
            Ch1Address14Cadence.BackColor = Color.White
            Ch1Address14Cadence.Enabled = True
        Else
            ' Disabled branch for address 14, same rules as address 11.
            Ch1Address14Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address14Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address14Tone1MaskedTextBox.ReadOnly = True
            Ch1Address14Tone1MaskedTextBox.CausesValidation = False
            Ch1Address14TextBox.BackColor = Color.LightGray
            Ch1Address14TextBox.Cursor = Cursors.Default
            Ch1Address14TextBox.ReadOnly = True
            Ch1Address14Yes.BackColor = Color.Gray
            Ch1Address14OffDuty.BackColor = Color.Gray
            Ch1Address14OffDuty.AutoCheck = False
            Ch1Address14Priority.BackColor = Color.Gray
            Ch1Address14Priority.AutoCheck = False
            Ch1Address14Cadence.BackColor = Color.LightGray
            Ch1Address14Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 15 follows the single-tone pattern of address 11.
    ''' </summary>
    Private Sub ch1address15Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address15Yes.CheckedChanged
        If Ch1Address15Yes.Checked Then
            Ch1Address15Tone1MaskedTextBox.BackColor = Color.White
            Ch1Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch1Address15Tone1MaskedTextBox.ReadOnly = False
            Ch1Address15Tone1MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch1Address15TextBox.BackColor = Color.White
                Ch1Address15TextBox.Cursor = Cursors.IBeam
                Ch1Address15TextBox.ReadOnly = False
            End If
            Ch1Address15Yes.BackColor = Color.LightGray
            Ch1Address15OffDuty.BackColor = Color.LightGray
            Ch1Address15OffDuty.AutoCheck = True
            Ch1Address15Priority.BackColor = Color.LightGray
            Ch1Address15Priority.AutoCheck = True
            Ch1Address15Cadence.BackColor = Color.White
            Ch1Address15Cadence.Enabled = True
        Else
            ' Disabled branch for address 15, same rules as address 11.
            Ch1Address15Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch1Address15Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch1Address15Tone1MaskedTextBox.ReadOnly = True
            Ch1Address15Tone1MaskedTextBox.CausesValidation = False
            Ch1Address15TextBox.BackColor = Color.LightGray
            Ch1Address15TextBox.Cursor = Cursors.Default
            Ch1Address15TextBox.ReadOnly = True
            Ch1Address15Yes.BackColor = Color.Gray
            Ch1Address15OffDuty.BackColor = Color.Gray
            Ch1Address15OffDuty.AutoCheck = False
            Ch1Address15Priority.BackColor = Color.Gray
            Ch1Address15Priority.AutoCheck = False
            Ch1Address15Cadence.BackColor = Color.LightGray
            Ch1Address15Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Channel 2 addresses need both their own Yes and the channel-level Ch2Yes. Example:
    ''' Ch2Address1Yes checked while Ch2Yes is unchecked goes to the Else branch, so the row is
    ''' locked and Ch2Address1Yes turns Gray even though it shows as checked.
    ''' </summary>
    Private Sub Ch2Address1Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch2Address1Yes.CheckedChanged
        ' VB's And evaluates both operands; that is harmless here since reading Checked has no
        ' side effect. Ch2Yes is read only when this address checkbox changes, so the row is
        ' re-evaluated only then.
        If Ch2Address1Yes.Checked And Ch2Yes.Checked Then
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.White
            Ch2Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch2Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch2Address1Tone1MaskedTextBox.ReadOnly = False
            Ch2Address1Tone2MaskedTextBox.ReadOnly = False
            Ch2Address1Tone1MaskedTextBox.CausesValidation = True
            Ch2Address1Tone2MaskedTextBox.CausesValidation = True
            ' As for channel 1, the text box is unlocked only in "Special Text" mode and is
            ' otherwise left as it was.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address1TextBox.BackColor = Color.White
                Ch2Address1TextBox.Cursor = Cursors.IBeam
                Ch2Address1TextBox.ReadOnly = False
            End If
            Ch2Address1Yes.BackColor = Color.LightGray
            Ch2Address1OffDuty.BackColor = Color.LightGray
            Ch2Address1OffDuty.AutoCheck = True
            Ch2Address1Priority.BackColor = Color.LightGray
            Ch2Address1Priority.AutoCheck = True
            Ch2Address1Cadence.BackColor = Color.White
            Ch2Address1Cadence.Enabled = True
        Else
            ' Runs when either checkbox is unchecked; both tone boxes are locked and their
            ' contents kept.
            Ch2Address1Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address1Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch2Address1Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch2Address1Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch2Address1Tone1MaskedTextBox.ReadOnly = True
            Ch2Address1Tone2MaskedTextBox.ReadOnly = True
            Ch2Address1Tone1MaskedTextBox.CausesValidation = False
            Ch2Address1Tone2MaskedTextBox.CausesValidation = False
            ' The text box is locked whatever the combo mode, as in the channel 1 handlers.
            Ch2Address1TextBox.BackColor = Color.LightGray
            Ch2Address1TextBox.Cursor = Cursors.Default
            Ch2Address1TextBox.ReadOnly = True
            ' Gray here can also mean the address is checked but channel 2 is off, per the
            ' condition above.
            Ch2Address1Yes.BackColor = Color.Gray
            Ch2Address1OffDuty.BackColor = Color.Gray
            Ch2Address1OffDuty.AutoCheck = False
            Ch2Address1Priority.BackColor = Color.Gray
            Ch2Address1Priority.AutoCheck = False
            Ch2Address1Cadence.BackColor = Color.LightGray
            Ch2Address1Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 2 of channel 2 repeats the address 1 logic, with both the address and Ch2Yes
    ''' required and two tone boxes.
    ''' </summary>
    Private Sub Ch2address2Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch2Address2Yes.CheckedChanged
        ' Example: Ch2Yes checked and Ch2Address2Yes checked gives True; if either is unchecked,
        ' the row is locked.
        If Ch2Address2Yes.Checked And Ch2Yes.Checked Then
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.White
            Ch2Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch2Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch2Address2Tone1MaskedTextBox.ReadOnly = False
            Ch2Address2Tone2MaskedTextBox.ReadOnly = False
            Ch2Address2Tone1MaskedTextBox.CausesValidation = True
            Ch2Address2Tone2MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address2TextBox.BackColor = Color.White
                Ch2Address2TextBox.Cursor = Cursors.IBeam
                Ch2Address2TextBox.ReadOnly = False
            End If
            Ch2Address2Yes.BackColor = Color.LightGray
            Ch2Address2OffDuty.BackColor = Color.LightGray
            Ch2Address2OffDuty.AutoCheck = True
            Ch2Address2Priority.BackColor = Color.LightGray
            Ch2Address2Priority.AutoCheck = True
            Ch2Address2Cadence.BackColor = Color.White
            Ch2Address2Cadence.Enabled = True
        Else
            ' Disabled branch for channel 2 address 2: both tone boxes, the text box, Off Duty,
            ' Priority and Cadence are locked without clearing values.
            Ch2Address2Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address2Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch2Address2Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch2Address2Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch2Address2Tone1MaskedTextBox.ReadOnly = True
            Ch2Address2Tone2MaskedTextBox.ReadOnly = True
            Ch2Address2Tone1MaskedTextBox.CausesValidation = False
            Ch2Address2Tone2MaskedTextBox.CausesValidation = False
            Ch2Address2TextBox.BackColor = Color.LightGray
            Ch2Address2TextBox.Cursor = Cursors.Default
            Ch2Address2TextBox.ReadOnly = True
            Ch2Address2Yes.BackColor = Color.Gray
            Ch2Address2OffDuty.BackColor = Color.Gray
            Ch2Address2OffDuty.AutoCheck = False
            Ch2Address2Priority.BackColor = Color.Gray
            Ch2Address2Priority.AutoCheck = False
            Ch2Address2Cadence.BackColor = Color.LightGray
            Ch2Address2Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 3 of channel 2 repeats the address 1 logic, requiring both the address checkbox and
    ''' Ch2Yes.
    ''' </summary>
    Private Sub Ch2address3Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch2Address3Yes.CheckedChanged
        ' Both flags must be True; unchecking Ch2Yes alone does not run this handler, so the row
        ' keeps its last state until this address checkbox changes.
        If Ch2Address3Yes.Checked And Ch2Yes.Checked Then
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.White
            Ch2Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch2Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch2Address3Tone1MaskedTextBox.ReadOnly = False
            Ch2Address3Tone2MaskedTextBox.ReadOnly = False
            Ch2Address3Tone1MaskedTextBox.CausesValidation = True
            Ch2Address3Tone2MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address3TextBox.BackColor = Color.White
                Ch2Address3TextBox.Cursor = Cursors.IBeam
                Ch2Address3TextBox.ReadOnly = False
            End If
            Ch2Address3Yes.BackColor = Color.LightGray
            Ch2Address3OffDuty.BackColor = Color.LightGray
            Ch2Address3OffDuty.AutoCheck = True
            Ch2Address3Priority.BackColor = Color.LightGray
            Ch2Address3Priority.AutoCheck = True
            Ch2Address3Cadence.BackColor = Color.White
            Ch2Address3Cadence.Enabled = True
        Else
            ' Disabled branch for channel 2 address 3, same rules as address 1.
            Ch2Address3Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address3Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch2Address3Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch2Address3Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch2Address3Tone1MaskedTextBox.ReadOnly = True
            Ch2Address3Tone2MaskedTextBox.ReadOnly = True
            Ch2Address3Tone1MaskedTextBox.CausesValidation = False
            Ch2Address3Tone2MaskedTextBox.CausesValidation = False
            Ch2Address3TextBox.BackColor = Color.LightGray
            Ch2Address3TextBox.Cursor = Cursors.Default
            Ch2Address3TextBox.ReadOnly = True
            ' Gray marks the row inactive; the Yes box still accepts clicks.
            Ch2Address3Yes.BackColor = Color.Gray
            Ch2Address3OffDuty.BackColor = Color.Gray
            Ch2Address3OffDuty.AutoCheck = False
            Ch2Address3Priority.BackColor = Color.Gray
            Ch2Address3Priority.AutoCheck = False
            Ch2Address3Cadence.BackColor = Color.LightGray
            Ch2Address3Cadence.Enabled = False
        End If
    End Sub

End Class
