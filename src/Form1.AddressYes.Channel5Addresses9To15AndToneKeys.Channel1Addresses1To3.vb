' Enables or locks the input controls of channel 5 addresses 9 to 15. Each address counts as
' active only when both its own Yes box and the channel-wide Ch5Yes box are checked. The file also
' cancels every attempt to leave the current tab of TabControl2. For the tone boxes of channel 1
' addresses 1 to 3, KeyPress and MaskInputRejected handlers share the form-level field KeyInChar.
' KeyPress records the key for the box, and the rejection handler then uses it, so that a '.' the
' mask refuses can still be placed. Each tone box has its own pair of these handlers, and all
' pairs share that one field.
Imports System.IO.File

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever address 9's Yes box changes, in either direction. Checking address 9 while
    ''' Ch5Yes is unchecked still takes the locking branch, so the address stays greyed until the
    ''' channel itself is on. Address 9 has two tone boxes, and both are always switched together.
    ''' </summary>
    Private Sub ch5address9Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address9Yes.CheckedChanged
        If Ch5Address9Yes.Checked = True And Ch5Yes.Checked = True Then

            ' Each box gets four settings together: a white background, an I-beam cursor, editing
            ' allowed, and CausesValidation on. CausesValidation is switched with ReadOnly so that
            ' a greyed box takes no part in focus-change validation.
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.White
            Ch5Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch5Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch5Address9Tone1MaskedTextBox.ReadOnly = False
            Ch5Address9Tone2MaskedTextBox.ReadOnly = False
            Ch5Address9Tone1MaskedTextBox.CausesValidation = True
            Ch5Address9Tone2MaskedTextBox.CausesValidation = True

            'Special text
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                ' The description box opens only when the combo box shows "Special Text".
                ' Otherwise it is left in whatever state it already had, while the locking branch
                ' below greys it whatever the combo box shows.
                Ch5Address9TextBox.BackColor = Color.White
                Ch5Address9TextBox.Cursor = Cursors.IBeam
                Ch5Address9TextBox.ReadOnly = False
            End If

            'Siren Controls
            Ch5Address9Yes.BackColor = Color.LightGray
            ' Only the colour of the Yes box changes, and it stays clickable so the address can be
            ' turned back on. AutoCheck decides whether a click toggles OffDuty and Priority.
            ' Turning it off freezes their checked state rather than clearing it, so a saved
            ' choice survives while the address is off.
            Ch5Address9OffDuty.BackColor = Color.LightGray
            Ch5Address9OffDuty.AutoCheck = True
            Ch5Address9Priority.BackColor = Color.LightGray
            Ch5Address9Priority.AutoCheck = True

            ' Cadence is truly enabled or disabled, unlike the two check boxes above, which only
            ' stop reacting to clicks.
            Ch5Address9Cadence.BackColor = Color.White
            Ch5Address9Cadence.Enabled = True

        Else
            ' Reached when either this address or the whole channel is unchecked. Every setting
            ' mirrors the enabled branch, so switching off and on again restores the same look.
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address9Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address9Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address9Tone1MaskedTextBox.ReadOnly = True
            Ch5Address9Tone2MaskedTextBox.ReadOnly = True
            Ch5Address9Tone1MaskedTextBox.CausesValidation = False
            Ch5Address9Tone2MaskedTextBox.CausesValidation = False

            'Special text
            Ch5Address9TextBox.BackColor = Color.LightGray
            ' Unlike the enabled branch, this always locks the description box, whichever item the
            ' combo box shows.
            Ch5Address9TextBox.Cursor = Cursors.Default
            Ch5Address9TextBox.ReadOnly = True

            'Siren Controls
            Ch5Address9Yes.BackColor = Color.Gray
            Ch5Address9OffDuty.BackColor = Color.Gray
            ' The check marks of OffDuty and Priority are kept as they are; only clicking them is
            ' blocked.
            Ch5Address9OffDuty.AutoCheck = False
            Ch5Address9Priority.BackColor = Color.Gray
            Ch5Address9Priority.AutoCheck = False

            Ch5Address9Cadence.BackColor = Color.LightGray
            Ch5Address9Cadence.Enabled = False


        End If
    End Sub

    ''' <summary>
    ''' Same steps as address 9, with both tone boxes, for address 10. A change to one of these
    ''' handlers normally needs the same change in the others.
    ''' </summary>
    Private Sub ch5address10Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address10Yes.CheckedChanged
        If Ch5Address10Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address10Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.White
            Ch5Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch5Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch5Address10Tone1MaskedTextBox.ReadOnly = False
            Ch5Address10Tone2MaskedTextBox.ReadOnly = False
            Ch5Address10Tone1MaskedTextBox.CausesValidation = True
            Ch5Address10Tone2MaskedTextBox.CausesValidation = True

            'Special text
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch5Address10TextBox.BackColor = Color.White
                Ch5Address10TextBox.Cursor = Cursors.IBeam
                Ch5Address10TextBox.ReadOnly = False
            End If

            'Siren Controls
            Ch5Address10Yes.BackColor = Color.LightGray
            Ch5Address10OffDuty.BackColor = Color.LightGray
            Ch5Address10OffDuty.AutoCheck = True
            Ch5Address10Priority.BackColor = Color.LightGray
            Ch5Address10Priority.AutoCheck = True

            Ch5Address10Cadence.BackColor = Color.White
            Ch5Address10Cadence.Enabled = True

        Else
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch5Address10Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address10Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch5Address10Tone1MaskedTextBox.ReadOnly = True
            Ch5Address10Tone2MaskedTextBox.ReadOnly = True
            Ch5Address10Tone1MaskedTextBox.CausesValidation = False
            Ch5Address10Tone2MaskedTextBox.CausesValidation = False

            'Special text
            Ch5Address10TextBox.BackColor = Color.LightGray
            Ch5Address10TextBox.Cursor = Cursors.Default
            Ch5Address10TextBox.ReadOnly = True

            'Siren Controls
            Ch5Address10Yes.BackColor = Color.Gray
            Ch5Address10OffDuty.BackColor = Color.Gray
            Ch5Address10OffDuty.AutoCheck = False
            Ch5Address10Priority.BackColor = Color.Gray
            Ch5Address10Priority.AutoCheck = False


            Ch5Address10Cadence.BackColor = Color.LightGray
            Ch5Address10Cadence.Enabled = False


        End If
    End Sub

    ''' <summary>
    ''' From address 11 on, only a Tone1 box is switched. The special-text, siren and cadence steps
    ''' match addresses 9 and 10.
    ''' </summary>
    Private Sub ch5address11Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address11Yes.CheckedChanged

        If Ch5Address11Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address11Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch5Address11Tone1MaskedTextBox.ReadOnly = False
            Ch5Address11Tone1MaskedTextBox.CausesValidation = True

            'Special text
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch5Address11TextBox.BackColor = Color.White
                Ch5Address11TextBox.Cursor = Cursors.IBeam
                Ch5Address11TextBox.ReadOnly = False
            End If

            'Siren Controls
            Ch5Address11Yes.BackColor = Color.LightGray
            Ch5Address11OffDuty.BackColor = Color.LightGray
            Ch5Address11OffDuty.AutoCheck = True
            Ch5Address11Priority.BackColor = Color.LightGray
            Ch5Address11Priority.AutoCheck = True

            Ch5Address11Cadence.BackColor = Color.White
            Ch5Address11Cadence.Enabled = True

        Else

            ' Locking again touches only Tone1, matching the single box opened above.
            Ch5Address11Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address11Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address11Tone1MaskedTextBox.ReadOnly = True
            Ch5Address11Tone1MaskedTextBox.CausesValidation = False

            'Special text
            Ch5Address11TextBox.BackColor = Color.LightGray
            Ch5Address11TextBox.Cursor = Cursors.Default
            Ch5Address11TextBox.ReadOnly = True

            'Siren Controls
            Ch5Address11Yes.BackColor = Color.Gray
            Ch5Address11OffDuty.BackColor = Color.Gray
            Ch5Address11OffDuty.AutoCheck = False
            Ch5Address11Priority.BackColor = Color.Gray
            Ch5Address11Priority.AutoCheck = False

            Ch5Address11Cadence.BackColor = Color.LightGray
            Ch5Address11Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 12 follows the single-tone pattern of address 11, gated by its own Yes box and
    ''' Ch5Yes.
    ''' </summary>
    Private Sub ch5address12Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address12Yes.CheckedChanged

        If Ch5Address12Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address12Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch5Address12Tone1MaskedTextBox.ReadOnly = False
            Ch5Address12Tone1MaskedTextBox.CausesValidation = True

            'Special text
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch5Address12TextBox.BackColor = Color.White
                Ch5Address12TextBox.Cursor = Cursors.IBeam
                Ch5Address12TextBox.ReadOnly = False
            End If

            'Siren Controls
            Ch5Address12Yes.BackColor = Color.LightGray
            Ch5Address12OffDuty.BackColor = Color.LightGray
            Ch5Address12OffDuty.AutoCheck = True
            Ch5Address12Priority.BackColor = Color.LightGray
            Ch5Address12Priority.AutoCheck = True

            Ch5Address12Cadence.BackColor = Color.White
            Ch5Address12Cadence.Enabled = True

        Else

            Ch5Address12Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address12Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address12Tone1MaskedTextBox.ReadOnly = True
            Ch5Address12Tone1MaskedTextBox.CausesValidation = False

            'Special text
            Ch5Address12TextBox.BackColor = Color.LightGray
            Ch5Address12TextBox.Cursor = Cursors.Default
            Ch5Address12TextBox.ReadOnly = True

            'Siren Controls
            Ch5Address12Yes.BackColor = Color.Gray
            Ch5Address12OffDuty.BackColor = Color.Gray
            Ch5Address12OffDuty.AutoCheck = False
            Ch5Address12Priority.BackColor = Color.Gray
            Ch5Address12Priority.AutoCheck = False

            Ch5Address12Cadence.BackColor = Color.LightGray
            Ch5Address12Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 13 follows the same single-tone pattern, gated by its own Yes box and Ch5Yes.
    ''' </summary>
    Private Sub ch5address13Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address13Yes.CheckedChanged

        If Ch5Address13Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address13Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch5Address13Tone1MaskedTextBox.ReadOnly = False
            Ch5Address13Tone1MaskedTextBox.CausesValidation = True

            'Special text
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch5Address13TextBox.BackColor = Color.White
                Ch5Address13TextBox.Cursor = Cursors.IBeam
                Ch5Address13TextBox.ReadOnly = False
            End If

            'Siren Controls
            Ch5Address13Yes.BackColor = Color.LightGray
            Ch5Address13OffDuty.BackColor = Color.LightGray
            Ch5Address13OffDuty.AutoCheck = True
            Ch5Address13Priority.BackColor = Color.LightGray
            Ch5Address13Priority.AutoCheck = True

            Ch5Address13Cadence.BackColor = Color.White
            Ch5Address13Cadence.Enabled = True

        Else
            Ch5Address13Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address13Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address13Tone1MaskedTextBox.ReadOnly = True
            Ch5Address13Tone1MaskedTextBox.CausesValidation = False

            'Special text
            Ch5Address13TextBox.BackColor = Color.LightGray
            Ch5Address13TextBox.Cursor = Cursors.Default
            Ch5Address13TextBox.ReadOnly = True

            'Siren Controls
            Ch5Address13Yes.BackColor = Color.Gray
            Ch5Address13OffDuty.BackColor = Color.Gray
            Ch5Address13OffDuty.AutoCheck = False
            Ch5Address13Priority.BackColor = Color.Gray
            Ch5Address13Priority.AutoCheck = False

            Ch5Address13Cadence.BackColor = Color.LightGray
            Ch5Address13Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 14 follows the same single-tone pattern, gated by its own Yes box and Ch5Yes.
    ''' </summary>
    Private Sub ch5address14Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address14Yes.CheckedChanged
        If Ch5Address14Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address14Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch5Address14Tone1MaskedTextBox.ReadOnly = False
            Ch5Address14Tone1MaskedTextBox.CausesValidation = True

            'Special text
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch5Address14TextBox.BackColor = Color.White
                Ch5Address14TextBox.Cursor = Cursors.IBeam
                Ch5Address14TextBox.ReadOnly = False
            End If

            'Siren Controls
            Ch5Address14Yes.BackColor = Color.LightGray
            Ch5Address14OffDuty.BackColor = Color.LightGray
            Ch5Address14OffDuty.AutoCheck = True
            Ch5Address14Priority.BackColor = Color.LightGray
            Ch5Address14Priority.AutoCheck = True

            Ch5Address14Cadence.BackColor = Color.White
            Ch5Address14Cadence.Enabled = True

        Else
            Ch5Address14Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address14Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address14Tone1MaskedTextBox.ReadOnly = True
            Ch5Address14Tone1MaskedTextBox.CausesValidation = False

            'Special text
            Ch5Address14TextBox.BackColor = Color.LightGray
            Ch5Address14TextBox.Cursor = Cursors.Default
            Ch5Address14TextBox.ReadOnly = True

            'Siren Controls
            Ch5Address14Yes.BackColor = Color.Gray
            Ch5Address14OffDuty.BackColor = Color.Gray
            Ch5Address14OffDuty.AutoCheck = False
            Ch5Address14Priority.BackColor = Color.Gray
            Ch5Address14Priority.AutoCheck = False

            Ch5Address14Cadence.BackColor = Color.LightGray
            Ch5Address14Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Address 15 follows the same single-tone pattern, gated by its own Yes box and Ch5Yes.
    ''' </summary>
    Private Sub ch5address15Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch5Address15Yes.CheckedChanged
        If Ch5Address15Yes.Checked = True And Ch5Yes.Checked = True Then

            Ch5Address15Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch5Address15Tone1MaskedTextBox.ReadOnly = False
            Ch5Address15Tone1MaskedTextBox.CausesValidation = True

            'Special text
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch5Address15TextBox.BackColor = Color.White
                Ch5Address15TextBox.Cursor = Cursors.IBeam
                Ch5Address15TextBox.ReadOnly = False
            End If
            'Siren Controls
            Ch5Address15Yes.BackColor = Color.LightGray
            Ch5Address15OffDuty.BackColor = Color.LightGray
            Ch5Address15OffDuty.AutoCheck = True
            Ch5Address15Priority.BackColor = Color.LightGray
            Ch5Address15Priority.AutoCheck = True

            Ch5Address15Cadence.BackColor = Color.White
            Ch5Address15Cadence.Enabled = True

        Else
            Ch5Address15Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address15Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch5Address15Tone1MaskedTextBox.ReadOnly = True
            Ch5Address15Tone1MaskedTextBox.CausesValidation = False

            'Special text
            Ch5Address15TextBox.BackColor = Color.LightGray
            Ch5Address15TextBox.Cursor = Cursors.Default
            Ch5Address15TextBox.ReadOnly = True

            'Siren Controls
            Ch5Address15Yes.BackColor = Color.Gray
            Ch5Address15OffDuty.BackColor = Color.Gray
            Ch5Address15OffDuty.AutoCheck = False
            Ch5Address15Priority.BackColor = Color.Gray
            Ch5Address15Priority.AutoCheck = False

            Ch5Address15Cadence.BackColor = Color.LightGray
            Ch5Address15Cadence.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Every Deselecting event is cancelled, so clicking another tab never moves away from the tab
    ''' currently shown.
    ''' </summary>
    Private Sub TabControl2_Deselecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl2.Deselecting
        ' Cancel applies to each event unconditionally; no tab or condition is checked.
        e.Cancel = True

    End Sub

#Region "Grandfathering rejected key entries."

    ''' <summary>
    ''' Handles a character the mask refused. This handler relies on this box's KeyPress handler
    ''' having already set KeyInChar for the same key. Any rejection other than a '.' at position 3
    ''' is ignored, so the refused key simply has no effect.
    ''' </summary>
    Private Sub Ch1Address1Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address1Tone1MaskedTextBox.MaskInputRejected

        'grandfathering for rejected key entries
        If KeyInChar = "." Then
            Dim OldVal As String
            ' The text is saved before it is replaced, because the Mid statements below read the
            ' old characters from this copy.
            OldVal = Ch1Address1Tone1MaskedTextBox.Text
            ' Position 3 is the fourth slot of the mask, counting from zero. A '.' is rejected
            ' there when three characters were typed before the dot.
            If e.Position = 3 Then
                ' The six-character template has its dot fifth and spaces elsewhere. The first
                ' three old characters are then copied into slots 2 to 4. For example, an old text
                ' starting "123" becomes " 123. ", with the digits shifted right so they sit just
                ' before the dot.
                Ch1Address1Tone1MaskedTextBox.Text = "    . "
                ' The Mid statement replaces at most as many characters as its source has. If the
                ' old text is shorter than three characters, the remaining slots keep their
                ' template space; for example, "12" gives " 12 . ".
                Mid(Ch1Address1Tone1MaskedTextBox.Text, 2, 1) = Mid(OldVal, 1, 1)
                Mid(Ch1Address1Tone1MaskedTextBox.Text, 3, 1) = Mid(OldVal, 2, 1)
                Mid(Ch1Address1Tone1MaskedTextBox.Text, 4, 1) = Mid(OldVal, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the last key for the rejection handler: "." for a dot, and a space for anything
    ''' else. Every other key resets the field, so a later rejection from another key is not taken
    ''' for a dot.
    ''' </summary>
    Private Sub Ch1Address1Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address1Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            ' For Enter, the whole current text is replaced with the result of EnterToneHandler,
            ' and KeyInChar is reset as for any other key.
            If e.KeyChar = vbCr Then
                KeyInChar = " "
                Ch1Address1Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address1Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same dot repair as the Tone1 box of address 1, applied to its Tone2 box.
    ''' </summary>
    Private Sub Ch1Address1Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address1Tone2MaskedTextBox.MaskInputRejected

        'grandfathering for rejected key entries
        If KeyInChar = "." Then
            ' The old text is kept here because the Mid statements below read from it after the
            ' box text has been replaced.
            Dim OldVal As String
            OldVal = Ch1Address1Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch1Address1Tone2MaskedTextBox.Text = "    . "
                Mid(Ch1Address1Tone2MaskedTextBox.Text, 2, 1) = Mid(OldVal, 1, 1)
                Mid(Ch1Address1Tone2MaskedTextBox.Text, 3, 1) = Mid(OldVal, 2, 1)
                Mid(Ch1Address1Tone2MaskedTextBox.Text, 4, 1) = Mid(OldVal, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same key recording and Enter handling as Tone1. The two boxes write the same KeyInChar
    ''' field.
    ''' </summary>
    Private Sub Ch1Address1Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address1Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = vbCr Then
                KeyInChar = " "
                Ch1Address1Tone2MaskedTextBox.Text = EnterToneHandler(Ch1Address1Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub


    ''' <summary>
    ''' Dot repair for address 2 Tone1, with the same position-3 test and template.
    ''' </summary>
    Private Sub Ch1Address2Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address2Tone1MaskedTextBox.MaskInputRejected
        'grandfathering for rejected key entries
        If KeyInChar = "." Then
            Dim OldVal As String
            OldVal = Ch1Address2Tone1MaskedTextBox.Text
            ' Only a rejection at the fourth slot triggers the rebuild; at any other position the
            ' key is simply refused.
            If e.Position = 3 Then
                Ch1Address2Tone1MaskedTextBox.Text = "    . "
                Mid(Ch1Address2Tone1MaskedTextBox.Text, 2, 1) = Mid(OldVal, 1, 1)
                Mid(Ch1Address2Tone1MaskedTextBox.Text, 3, 1) = Mid(OldVal, 2, 1)
                Mid(Ch1Address2Tone1MaskedTextBox.Text, 4, 1) = Mid(OldVal, 3, 1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Key recording and Enter handling for address 2 Tone1.
    ''' </summary>
    Private Sub Ch1Address2Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address2Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = vbCr Then
                KeyInChar = " "
                Ch1Address2Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address2Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub


    ''' <summary>
    ''' Dot repair for address 2 Tone2.
    ''' </summary>
    Private Sub Ch1Address2Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address2Tone2MaskedTextBox.MaskInputRejected
        'grandfathering for rejected key entries
        If KeyInChar = "." Then
            Dim OldVal As String
            OldVal = Ch1Address2Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                ' The template keeps its dot in slot 5, and the old first three characters move
                ' into slots 2 to 4.
                Ch1Address2Tone2MaskedTextBox.Text = "    . "
                Mid(Ch1Address2Tone2MaskedTextBox.Text, 2, 1) = Mid(OldVal, 1, 1)
                Mid(Ch1Address2Tone2MaskedTextBox.Text, 3, 1) = Mid(OldVal, 2, 1)
                Mid(Ch1Address2Tone2MaskedTextBox.Text, 4, 1) = Mid(OldVal, 3, 1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Key recording and Enter handling for address 2 Tone2.
    ''' </summary>
    Private Sub Ch1Address2Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address2Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = vbCr Then
                KeyInChar = " "
                Ch1Address2Tone2MaskedTextBox.Text = EnterToneHandler(Ch1Address2Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub


    ''' <summary>
    ''' Dot repair for address 3 Tone1.
    ''' </summary>
    Private Sub Ch1Address3Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address3Tone1MaskedTextBox.MaskInputRejected

        'grandfathering for rejected key entries
        If KeyInChar = "." Then
            Dim OldVal As String
            OldVal = Ch1Address3Tone1MaskedTextBox.Text
            ' As with the other boxes, only the fourth slot counts. A dot rejected elsewhere is
            ' dropped without any change.
            If e.Position = 3 Then
                Ch1Address3Tone1MaskedTextBox.Text = "    . "
                Mid(Ch1Address3Tone1MaskedTextBox.Text, 2, 1) = Mid(OldVal, 1, 1)
                Mid(Ch1Address3Tone1MaskedTextBox.Text, 3, 1) = Mid(OldVal, 2, 1)
                Mid(Ch1Address3Tone1MaskedTextBox.Text, 4, 1) = Mid(OldVal, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Key recording and Enter handling for address 3 Tone1.
    ''' </summary>
    Private Sub Ch1Address3Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address3Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = vbCr Then
                KeyInChar = " "
                Ch1Address3Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address3Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Dot repair for address 3 Tone2, the last of the six tone boxes covered here.
    ''' </summary>
    Private Sub Ch1Address3Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address3Tone2MaskedTextBox.MaskInputRejected

        'grandfathering for rejected key entries
        If KeyInChar = "." Then
            Dim OldVal As String
            OldVal = Ch1Address3Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                ' The same six-character template is used, with the old characters moved one slot
                ' to the right.
                Ch1Address3Tone2MaskedTextBox.Text = "    . "
                Mid(Ch1Address3Tone2MaskedTextBox.Text, 2, 1) = Mid(OldVal, 1, 1)
                Mid(Ch1Address3Tone2MaskedTextBox.Text, 3, 1) = Mid(OldVal, 2, 1)
                Mid(Ch1Address3Tone2MaskedTextBox.Text, 4, 1) = Mid(OldVal, 3, 1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Key recording and Enter handling for address 3 Tone2. It sets the field that this box's
    ''' rejection handler reads.
    ''' </summary>
    Private Sub Ch1Address3Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address3Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = vbCr Then
                KeyInChar = " "
                Ch1Address3Tone2MaskedTextBox.Text = EnterToneHandler(Ch1Address3Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If

    End Sub

#End Region

End Class
