' Ten CheckedChanged handlers switch the edit state of the controls for addresses 4 to 13 on
' channel 4. Each handler reads its own address checkbox and the channel-wide Ch4Yes checkbox, and
' only when both are checked does it unlock that address's tone boxes, its OffDuty and Priority
' checkboxes and its Cadence control. The free-text box is unlocked only when the shared
' TwoToneAddressOrSpecialTextComboBox currently shows "Special Text", but it is locked whenever
' the address is switched off. Addresses 11 to 13 have a single tone box, while 4 to 10 have two.
' Each handler runs only when its own address checkbox changes, so a change to Ch4Yes alone does
' not re-run any of them through these Handles clauses.
Imports System.IO.Ports
Imports System.ComponentModel
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Applies one of two fixed looks to address 4: an editable look (white fields, IBeam cursor,
    ''' read-only off, validation on, dependent checkboxes clickable) or a locked look (light grey
    ''' fields, default cursor, read-only on, validation off, dependent checkboxes ignoring clicks).
    ''' The same two looks, with only the control names changed, are repeated for every address
    ''' below, so a change to one look has to be copied into all ten handlers.
    ''' </summary>
    Private Sub ch4address4Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address4Yes.CheckedChanged
        ' Both boxes must be checked to reach the editable branch. For example, with
        ' Ch4Address4Yes checked but Ch4Yes unchecked, the condition is False and the Else branch
        ' locks the address. The non-short-circuit And evaluates both sides, which is harmless
        ' here because both are plain property reads.
        If (Ch4Address4Yes.Checked = True And Ch4Yes.Checked = True) Then

            Ch4Address4Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.White
            Ch4Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address4Tone1MaskedTextBox.ReadOnly = False
            Ch4Address4Tone2MaskedTextBox.ReadOnly = False
            ' With CausesValidation True, moving focus into a tone box raises validation on the
            ' control that is losing focus. The Else branch sets it to False, so locked boxes do
            ' not trigger that validation when focus enters them.
            Ch4Address4Tone1MaskedTextBox.CausesValidation = True
            Ch4Address4Tone2MaskedTextBox.CausesValidation = True
            ' This check has no Else, so when another item is selected the text box keeps whatever
            ' state it had before. After a lock it stays read-only and grey even though the tone
            ' boxes are now editable.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address4TextBox.BackColor = Color.White
                Ch4Address4TextBox.Cursor = Cursors.IBeam
                Ch4Address4TextBox.ReadOnly = False

            End If

            ' The Yes checkbox background is LightGray in the enabled look and Gray in the locked
            ' look, so its colour alone shows the address state.
            Ch4Address4Yes.BackColor = Color.LightGray
            Ch4Address4OffDuty.BackColor = Color.LightGray
            ' AutoCheck True lets a click toggle OffDuty. The locked branch sets it to False, so
            ' clicks are then ignored without the checkbox being disabled or its Checked value
            ' being cleared.
            Ch4Address4OffDuty.AutoCheck = True
            Ch4Address4Priority.BackColor = Color.LightGray
            Ch4Address4Priority.AutoCheck = True
            ' Color.white is the same member as Color.White, because Visual Basic is
            ' case-insensitive. Cadence is switched through Enabled rather than AutoCheck, unlike
            ' the two checkboxes above.
            Ch4Address4Cadence.BackColor = Color.white
            Ch4Address4Cadence.Enabled = True

        Else

            ' The Else branch is reached when either checkbox is unchecked. It changes only
            ' appearance and editability, so any tone text already typed remains in the boxes.
            Ch4Address4Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address4Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address4Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address4Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address4Tone1MaskedTextBox.ReadOnly = True
            Ch4Address4Tone2MaskedTextBox.ReadOnly = True
            Ch4Address4Tone1MaskedTextBox.CausesValidation = False
            Ch4Address4Tone2MaskedTextBox.CausesValidation = False


            ' The text box is locked here regardless of the combo box selection, which keeps it
            ' from staying editable after its address is switched off.
            Ch4Address4TextBox.BackColor = Color.LightGray
            Ch4Address4TextBox.Cursor = Cursors.Default
            Ch4Address4TextBox.ReadOnly = True


            Ch4Address4Yes.BackColor = Color.Gray
            Ch4Address4OffDuty.BackColor = Color.Gray
            ' Unchecking the address leaves OffDuty and Priority with their current Checked
            ' values, so a value set earlier survives while the address is locked.
            Ch4Address4OffDuty.AutoCheck = False
            Ch4Address4Priority.BackColor = Color.gray
            Ch4Address4Priority.AutoCheck = False
            Ch4Address4Cadence.BackColor = Color.LightGray
            Ch4Address4Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 5 uses the same pattern as address 4, with its own controls and the same Ch4Yes
    ''' gate.
    ''' </summary>
    Private Sub ch4address5Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address5Yes.CheckedChanged
        If (Ch4Address5Yes.Checked = True And Ch4Yes.Checked = True) Then

            Ch4Address5Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.White
            Ch4Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address5Tone1MaskedTextBox.ReadOnly = False
            Ch4Address5Tone2MaskedTextBox.ReadOnly = False
            Ch4Address5Tone1MaskedTextBox.CausesValidation = True
            Ch4Address5Tone2MaskedTextBox.CausesValidation = True
            ' The combo box is read only at the moment this checkbox changes. Picking "Special
            ' Text" later does not unlock Ch4Address5TextBox through this handler.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address5TextBox.BackColor = Color.White
                Ch4Address5TextBox.Cursor = Cursors.IBeam
                Ch4Address5TextBox.ReadOnly = False

            End If


            ' The LightGray backgrounds in this branch contrast with the Gray ones used in the
            ' locked branch for the same three checkboxes.
            Ch4Address5Yes.BackColor = Color.LightGray
            Ch4Address5OffDuty.BackColor = Color.LightGray
            Ch4Address5OffDuty.AutoCheck = True
            Ch4Address5Priority.BackColor = Color.LightGray
            Ch4Address5Priority.AutoCheck = True
            Ch4Address5Cadence.BackColor = Color.white
            Ch4Address5Cadence.Enabled = True

        Else

            Ch4Address5Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address5Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address5Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address5Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address5Tone1MaskedTextBox.ReadOnly = True
            Ch4Address5Tone2MaskedTextBox.ReadOnly = True
            ' Tone 2 loses CausesValidation together with tone 1, so neither locked box raises
            ' validation on the previous control when it gains focus.
            Ch4Address5Tone1MaskedTextBox.CausesValidation = False
            Ch4Address5Tone2MaskedTextBox.CausesValidation = False


            Ch4Address5TextBox.BackColor = Color.LightGray
            Ch4Address5TextBox.Cursor = Cursors.Default
            Ch4Address5TextBox.ReadOnly = True


            Ch4Address5Yes.BackColor = Color.Gray
            Ch4Address5OffDuty.BackColor = Color.Gray
            Ch4Address5OffDuty.AutoCheck = False
            Ch4Address5Priority.BackColor = Color.gray
            Ch4Address5Priority.AutoCheck = False
            Ch4Address5Cadence.BackColor = Color.LightGray
            Ch4Address5Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 6 trace: if Ch4Yes is checked and the user ticks Ch4Address6Yes while the combo
    ''' shows "Special Text", both tone boxes and the text box become white and editable. Unticking
    ''' it greys out all three again.
    ''' </summary>
    Private Sub ch4address6Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address6Yes.CheckedChanged
        If (Ch4Address6Yes.Checked = True And Ch4Yes.Checked = True) Then

            Ch4Address6Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.White
            Ch4Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address6Tone1MaskedTextBox.ReadOnly = False
            Ch4Address6Tone2MaskedTextBox.ReadOnly = False
            Ch4Address6Tone1MaskedTextBox.CausesValidation = True
            Ch4Address6Tone2MaskedTextBox.CausesValidation = True
            ' If the combo shows any item other than "Special Text" on that tick, only the tone
            ' boxes open and Ch4Address6TextBox stays read-only.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address6TextBox.BackColor = Color.White
                Ch4Address6TextBox.Cursor = Cursors.IBeam
                Ch4Address6TextBox.ReadOnly = False

            End If


            Ch4Address6Yes.BackColor = Color.LightGray
            Ch4Address6OffDuty.BackColor = Color.LightGray
            Ch4Address6OffDuty.AutoCheck = True
            Ch4Address6Priority.BackColor = Color.LightGray
            Ch4Address6Priority.AutoCheck = True
            Ch4Address6Cadence.BackColor = Color.white
            Ch4Address6Cadence.Enabled = True

        Else

            Ch4Address6Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address6Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address6Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address6Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address6Tone1MaskedTextBox.ReadOnly = True
            Ch4Address6Tone2MaskedTextBox.ReadOnly = True
            Ch4Address6Tone1MaskedTextBox.CausesValidation = False
            Ch4Address6Tone2MaskedTextBox.CausesValidation = False


            Ch4Address6TextBox.BackColor = Color.LightGray
            Ch4Address6TextBox.Cursor = Cursors.Default
            Ch4Address6TextBox.ReadOnly = True


            Ch4Address6Yes.BackColor = Color.Gray
            Ch4Address6OffDuty.BackColor = Color.Gray
            ' OffDuty for address 6 keeps its Checked value but no longer responds to clicks.
            Ch4Address6OffDuty.AutoCheck = False
            Ch4Address6Priority.BackColor = Color.gray
            Ch4Address6Priority.AutoCheck = False
            Ch4Address6Cadence.BackColor = Color.LightGray
            Ch4Address6Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 7 repeats the same gate and the same two looks for its two tone boxes, text box and
    ''' three dependent controls.
    ''' </summary>
    Private Sub ch4address7Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address7Yes.CheckedChanged
        If (Ch4Address7Yes.Checked = True And Ch4Yes.Checked = True) Then

            Ch4Address7Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.White
            Ch4Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address7Tone1MaskedTextBox.ReadOnly = False
            Ch4Address7Tone2MaskedTextBox.ReadOnly = False
            Ch4Address7Tone1MaskedTextBox.CausesValidation = True
            Ch4Address7Tone2MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address7TextBox.BackColor = Color.White
                Ch4Address7TextBox.Cursor = Cursors.IBeam
                Ch4Address7TextBox.ReadOnly = False

            End If


            Ch4Address7Yes.BackColor = Color.LightGray
            Ch4Address7OffDuty.BackColor = Color.LightGray
            Ch4Address7OffDuty.AutoCheck = True
            Ch4Address7Priority.BackColor = Color.LightGray
            Ch4Address7Priority.AutoCheck = True
            Ch4Address7Cadence.BackColor = Color.white
            Ch4Address7Cadence.Enabled = True

        Else

            ' Both tone boxes are greyed and made read-only here even if Ch4Address7Yes is still
            ' checked, which happens when Ch4Yes is the box that is off.
            Ch4Address7Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address7Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address7Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address7Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address7Tone1MaskedTextBox.ReadOnly = True
            Ch4Address7Tone2MaskedTextBox.ReadOnly = True
            Ch4Address7Tone1MaskedTextBox.CausesValidation = False
            Ch4Address7Tone2MaskedTextBox.CausesValidation = False


            Ch4Address7TextBox.BackColor = Color.LightGray
            Ch4Address7TextBox.Cursor = Cursors.Default
            Ch4Address7TextBox.ReadOnly = True


            Ch4Address7Yes.BackColor = Color.Gray
            Ch4Address7OffDuty.BackColor = Color.Gray
            Ch4Address7OffDuty.AutoCheck = False
            Ch4Address7Priority.BackColor = Color.gray
            Ch4Address7Priority.AutoCheck = False
            Ch4Address7Cadence.BackColor = Color.LightGray
            Ch4Address7Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 8 follows the same pattern. Only its own CheckedChanged event invokes it.
    ''' </summary>
    Private Sub ch4address8Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address8Yes.CheckedChanged
        If (Ch4Address8Yes.Checked = True And Ch4Yes.Checked = True) Then

            Ch4Address8Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.White
            Ch4Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address8Tone1MaskedTextBox.ReadOnly = False
            Ch4Address8Tone2MaskedTextBox.ReadOnly = False
            Ch4Address8Tone1MaskedTextBox.CausesValidation = True
            Ch4Address8Tone2MaskedTextBox.CausesValidation = True
            ' The text box unlocks only for the exact item "Special Text". Any other selection
            ' leaves it as it was.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address8TextBox.BackColor = Color.White
                Ch4Address8TextBox.Cursor = Cursors.IBeam
                Ch4Address8TextBox.ReadOnly = False

            End If


            Ch4Address8Yes.BackColor = Color.LightGray
            Ch4Address8OffDuty.BackColor = Color.LightGray
            Ch4Address8OffDuty.AutoCheck = True
            Ch4Address8Priority.BackColor = Color.LightGray
            Ch4Address8Priority.AutoCheck = True
            Ch4Address8Cadence.BackColor = Color.white
            Ch4Address8Cadence.Enabled = True


        Else

            Ch4Address8Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address8Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address8Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address8Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address8Tone1MaskedTextBox.ReadOnly = True
            Ch4Address8Tone2MaskedTextBox.ReadOnly = True
            Ch4Address8Tone1MaskedTextBox.CausesValidation = False
            Ch4Address8Tone2MaskedTextBox.CausesValidation = False


            Ch4Address8TextBox.BackColor = Color.LightGray
            Ch4Address8TextBox.Cursor = Cursors.Default
            Ch4Address8TextBox.ReadOnly = True


            ' The Gray backgrounds on the Yes, OffDuty and Priority checkboxes mark address 8 as
            ' locked.
            Ch4Address8Yes.BackColor = Color.Gray
            Ch4Address8OffDuty.BackColor = Color.Gray
            Ch4Address8OffDuty.AutoCheck = False
            Ch4Address8Priority.BackColor = Color.gray
            Ch4Address8Priority.AutoCheck = False
            Ch4Address8Cadence.BackColor = Color.LightGray
            Ch4Address8Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 9 uses the same two-way switch gated on Ch4Yes.
    ''' </summary>
    Private Sub ch4address9Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address9Yes.CheckedChanged
        If (Ch4Address9Yes.Checked = True And Ch4Yes.Checked = True) Then

            Ch4Address9Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.White
            Ch4Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address9Tone1MaskedTextBox.ReadOnly = False
            Ch4Address9Tone2MaskedTextBox.ReadOnly = False
            Ch4Address9Tone1MaskedTextBox.CausesValidation = True
            Ch4Address9Tone2MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address9TextBox.BackColor = Color.White
                Ch4Address9TextBox.Cursor = Cursors.IBeam
                Ch4Address9TextBox.ReadOnly = False

            End If


            Ch4Address9Yes.BackColor = Color.LightGray
            Ch4Address9OffDuty.BackColor = Color.LightGray
            Ch4Address9OffDuty.AutoCheck = True
            Ch4Address9Priority.BackColor = Color.LightGray
            Ch4Address9Priority.AutoCheck = True
            Ch4Address9Cadence.BackColor = Color.white
            Ch4Address9Cadence.Enabled = True

        Else

            ' Locking leaves the contents of address 9's tone boxes unchanged, so they reappear as
            ' editable when the address is turned back on.
            Ch4Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address9Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address9Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address9Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address9Tone1MaskedTextBox.ReadOnly = True
            Ch4Address9Tone2MaskedTextBox.ReadOnly = True
            Ch4Address9Tone1MaskedTextBox.CausesValidation = False
            Ch4Address9Tone2MaskedTextBox.CausesValidation = False


            Ch4Address9TextBox.BackColor = Color.LightGray
            Ch4Address9TextBox.Cursor = Cursors.Default
            Ch4Address9TextBox.ReadOnly = True


            Ch4Address9Yes.BackColor = Color.Gray
            Ch4Address9OffDuty.BackColor = Color.Gray
            Ch4Address9OffDuty.AutoCheck = False
            Ch4Address9Priority.BackColor = Color.gray
            Ch4Address9Priority.AutoCheck = False
            Ch4Address9Cadence.BackColor = Color.LightGray
            Ch4Address9Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 10 is the last address handled here that has both a Tone1 and a Tone2 box.
    ''' </summary>
    Private Sub ch4address10Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address10Yes.CheckedChanged
        If (Ch4Address10Yes.Checked = True And Ch4Yes.Checked = True) Then

            Ch4Address10Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.White
            Ch4Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address10Tone1MaskedTextBox.ReadOnly = False
            Ch4Address10Tone2MaskedTextBox.ReadOnly = False
            Ch4Address10Tone1MaskedTextBox.CausesValidation = True
            Ch4Address10Tone2MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address10TextBox.BackColor = Color.White
                Ch4Address10TextBox.Cursor = Cursors.IBeam
                Ch4Address10TextBox.ReadOnly = False

            End If


            ' The dependent controls are unlocked after the text fields, but no step reads
            ' another, so the order of these assignments does not affect the result.
            Ch4Address10Yes.BackColor = Color.LightGray
            Ch4Address10OffDuty.BackColor = Color.LightGray
            Ch4Address10OffDuty.AutoCheck = True
            Ch4Address10Priority.BackColor = Color.LightGray
            Ch4Address10Priority.AutoCheck = True
            Ch4Address10Cadence.BackColor = Color.white
            Ch4Address10Cadence.Enabled = True

        Else

            Ch4Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address10Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address10Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address10Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address10Tone1MaskedTextBox.ReadOnly = True
            Ch4Address10Tone2MaskedTextBox.ReadOnly = True
            Ch4Address10Tone1MaskedTextBox.CausesValidation = False
            Ch4Address10Tone2MaskedTextBox.CausesValidation = False


            Ch4Address10TextBox.BackColor = Color.LightGray
            Ch4Address10TextBox.Cursor = Cursors.Default
            Ch4Address10TextBox.ReadOnly = True


            Ch4Address10Yes.BackColor = Color.Gray
            Ch4Address10OffDuty.BackColor = Color.Gray
            Ch4Address10OffDuty.AutoCheck = False
            Ch4Address10Priority.BackColor = Color.gray
            Ch4Address10Priority.AutoCheck = False
            Ch4Address10Cadence.BackColor = Color.LightGray
            Ch4Address10Cadence.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' From address 11 on, only a Tone1 box is switched. There is no Tone2 box to unlock or lock,
    ''' while the text box and dependent controls follow the same rules as before.
    ''' </summary>
    Private Sub ch4address11Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address11Yes.CheckedChanged
        If (Ch4Address11Yes.Checked = True And Ch4Yes.Checked = True) Then

            Ch4Address11Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address11Tone1MaskedTextBox.ReadOnly = False
            Ch4Address11Tone1MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address11TextBox.BackColor = Color.White
                Ch4Address11TextBox.Cursor = Cursors.IBeam
                Ch4Address11TextBox.ReadOnly = False

            End If


            Ch4Address11Yes.BackColor = Color.LightGray
            Ch4Address11OffDuty.BackColor = Color.LightGray
            Ch4Address11OffDuty.AutoCheck = True
            Ch4Address11Priority.BackColor = Color.LightGray
            Ch4Address11Priority.AutoCheck = True
            Ch4Address11Cadence.BackColor = Color.white
            Ch4Address11Cadence.Enabled = True

        Else

            ' Only Tone1 is locked here, which matches the single box unlocked in the branch
            ' above.
            Ch4Address11Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address11Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address11Tone1MaskedTextBox.ReadOnly = True
            Ch4Address11Tone1MaskedTextBox.CausesValidation = False


            Ch4Address11TextBox.BackColor = Color.LightGray
            Ch4Address11TextBox.Cursor = Cursors.Default
            Ch4Address11TextBox.ReadOnly = True


            Ch4Address11Yes.BackColor = Color.Gray
            Ch4Address11OffDuty.BackColor = Color.Gray
            Ch4Address11OffDuty.AutoCheck = False
            Ch4Address11Priority.BackColor = Color.gray
            Ch4Address11Priority.AutoCheck = False
            Ch4Address11Cadence.BackColor = Color.LightGray
            Ch4Address11Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 12 uses the single-tone form of the pattern, gated on both Ch4Address12Yes and
    ''' Ch4Yes.
    ''' </summary>
    Private Sub ch4address12Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address12Yes.CheckedChanged
        If (Ch4Address12Yes.Checked = True And Ch4Yes.Checked = True) Then

            Ch4Address12Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address12Tone1MaskedTextBox.ReadOnly = False
            Ch4Address12Tone1MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address12TextBox.BackColor = Color.White
                Ch4Address12TextBox.Cursor = Cursors.IBeam
                Ch4Address12TextBox.ReadOnly = False

            End If


            Ch4Address12Yes.BackColor = Color.LightGray
            Ch4Address12OffDuty.BackColor = Color.LightGray
            Ch4Address12OffDuty.AutoCheck = True
            Ch4Address12Priority.BackColor = Color.LightGray
            Ch4Address12Priority.AutoCheck = True
            Ch4Address12Cadence.BackColor = Color.white
            Ch4Address12Cadence.Enabled = True

        Else

            ' The locked look for address 12 covers its one tone box, its text box, OffDuty,
            ' Priority and Cadence.
            Ch4Address12Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address12Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address12Tone1MaskedTextBox.ReadOnly = True
            Ch4Address12Tone1MaskedTextBox.CausesValidation = False


            Ch4Address12TextBox.BackColor = Color.LightGray
            Ch4Address12TextBox.Cursor = Cursors.Default
            Ch4Address12TextBox.ReadOnly = True


            Ch4Address12Yes.BackColor = Color.Gray
            Ch4Address12OffDuty.BackColor = Color.Gray
            Ch4Address12OffDuty.AutoCheck = False
            Ch4Address12Priority.BackColor = Color.gray
            Ch4Address12Priority.AutoCheck = False
            Ch4Address12Cadence.BackColor = Color.LightGray
            Ch4Address12Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 13 is the last handler in this set and uses the same single-tone form as addresses
    ''' 11 and 12.
    ''' </summary>
    Private Sub ch4address13Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address13Yes.CheckedChanged
        If (Ch4Address13Yes.Checked = True And Ch4Yes.Checked = True) Then

            Ch4Address13Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address13Tone1MaskedTextBox.ReadOnly = False
            Ch4Address13Tone1MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address13TextBox.BackColor = Color.White
                Ch4Address13TextBox.Cursor = Cursors.IBeam
                Ch4Address13TextBox.ReadOnly = False

            End If


            Ch4Address13Yes.BackColor = Color.LightGray
            Ch4Address13OffDuty.BackColor = Color.LightGray
            Ch4Address13OffDuty.AutoCheck = True
            Ch4Address13Priority.BackColor = Color.LightGray
            Ch4Address13Priority.AutoCheck = True
            Ch4Address13Cadence.BackColor = Color.white
            Ch4Address13Cadence.Enabled = True

        Else

            ' Example: with Ch4Yes unchecked, ticking Ch4Address13Yes still lands here, so the
            ' tone box stays grey and read-only until both boxes are checked and this checkbox
            ' changes again.
            Ch4Address13Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address13Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address13Tone1MaskedTextBox.ReadOnly = True
            Ch4Address13Tone1MaskedTextBox.CausesValidation = False


            Ch4Address13TextBox.BackColor = Color.LightGray
            Ch4Address13TextBox.Cursor = Cursors.Default
            Ch4Address13TextBox.ReadOnly = True


            ' As in every handler here, Cadence is disabled outright, while OffDuty and Priority
            ' stay enabled but ignore clicks.
            Ch4Address13Yes.BackColor = Color.Gray
            Ch4Address13OffDuty.BackColor = Color.Gray
            Ch4Address13OffDuty.AutoCheck = False
            Ch4Address13Priority.BackColor = Color.gray
            Ch4Address13Priority.AutoCheck = False
            Ch4Address13Cadence.BackColor = Color.LightGray
            Ch4Address13Cadence.Enabled = False
        End If
    End Sub
End Class
