' Event handlers for channel 2, addresses 4 through 13, lock or unlock each address's row of input
' controls whenever that address's Yes checkbox changes state. Every handler follows the same
' two-branch pattern. A row is opened only when both its own Yes box and the channel-wide Ch2Yes
' box are checked; otherwise every control in the row is greyed and made inert. The free-text box
' is opened only when TwoToneAddressOrSpecialTextComboBox currently shows "Special Text", but it
' is always closed on the locking path. Addresses 4–10 unlock two tone boxes each, while addresses
' 11–13 touch only a Tone1 box.
Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Channel 2 Event Handlers"

    ''' <summary>
    ''' Runs only when Ch2Address4Yes raises CheckedChanged, so Ch2Yes is read as it stands at that
    ''' moment. If Ch2Yes later changes, this row keeps whichever state was last applied here until
    ''' the handler runs again.
    ''' </summary>
    Private Sub Ch2address4Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Ch2Address4Yes.CheckedChanged
        ' Both operands must be True to unlock; for example, Ch2Address4Yes checked with Ch2Yes
        ' unchecked falls through to the Else branch and locks the row. The non-short-circuit And
        ' evaluates both sides, which is harmless here because both are plain property reads.
        If Ch2Address4Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.White
            ' The I-beam cursor is paired with the white background and ReadOnly = False so that
            ' the field looks, points and behaves as editable together. The locking branch
            ' reverses all three.
            Ch2Address4Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address4Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            ' ReadOnly is used instead of Enabled, so a locked tone box still shows its text and
            ' stays focusable; only typing into it is blocked.
            Ch2Address4Tone1MaskedTextBox.ReadOnly = False
            Ch2Address4Tone2MaskedTextBox.ReadOnly = False
            ' CausesValidation is switched together with ReadOnly, so the tone boxes take part in
            ' focus-change validation only while they are editable. A locked box with stale or
            ' partial mask input does not hold up validation when focus moves.
            Ch2Address4Tone1MaskedTextBox.CausesValidation = True
            Ch2Address4Tone2MaskedTextBox.CausesValidation = True
            ' SelectedItem is an Object compared with a string. With no selection or any other
            ' item, the test is False and the text box is left exactly as it was, not forced
            ' closed. Only the Else branch below closes it unconditionally.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address4TextBox.BackColor = Color.White
                Ch2Address4TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address4TextBox.ReadOnly = False
            End If
            ' The Yes checkbox itself is shaded LightGray when active and Gray when inactive,
            ' giving the row a visible on/off cue. The checkbox stays clickable in both states, so
            ' the user can always turn the row back on.
            Ch2Address4Yes.BackColor = Color.LightGray
            Ch2Address4OffDuty.BackColor = Color.LightGray
            ' AutoCheck = True lets clicks toggle Off Duty again. The locking branch sets it to
            ' False, which freezes the box at whatever Checked value it already holds rather than
            ' clearing it.
            Ch2Address4OffDuty.AutoCheck = True
            Ch2Address4Priority.BackColor = Color.LightGray
            Ch2Address4Priority.AutoCheck = True
            ' Cadence is gated with Enabled instead of AutoCheck or ReadOnly, so it is fully
            ' disabled when the row is locked. Its background is White when on, unlike the
            ' LightGray used for the two checkboxes.
            Ch2Address4Cadence.BackColor = Color.White
            Ch2Address4Cadence.Enabled = True
        Else
            Ch2Address4Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address4Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch2Address4Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address4Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            ' Locking does not clear the tone values; the masked text stays in the boxes and
            ' reappears as editable when the row is unlocked.
            Ch2Address4Tone1MaskedTextBox.ReadOnly = True
            Ch2Address4Tone2MaskedTextBox.ReadOnly = True
            Ch2Address4Tone1MaskedTextBox.CausesValidation = False
            Ch2Address4Tone2MaskedTextBox.CausesValidation = False
            ' Closed regardless of the combo selection, so switching the row off always locks the
            ' text box even if it was never opened. Its contents are kept.
            Ch2Address4TextBox.BackColor = Color.LightGray
            Ch2Address4TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address4TextBox.ReadOnly = True
            Ch2Address4Yes.BackColor = Color.Gray
            Ch2Address4OffDuty.BackColor = Color.Gray
            ' With AutoCheck False, clicks on Off Duty and Priority do nothing, but their current
            ' Checked states survive for when the row is reopened.
            Ch2Address4OffDuty.AutoCheck = False
            Ch2Address4Priority.BackColor = Color.Gray
            Ch2Address4Priority.AutoCheck = False
            Ch2Address4Cadence.BackColor = Color.LightGray
            Ch2Address4Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as address 4, applied to the address 5 controls.
    ''' </summary>
    Private Sub Ch2address5Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Ch2Address5Yes.CheckedChanged
        If Ch2Address5Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.White
            Ch2Address5Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address5Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address5Tone1MaskedTextBox.ReadOnly = False
            Ch2Address5Tone2MaskedTextBox.ReadOnly = False
            Ch2Address5Tone1MaskedTextBox.CausesValidation = True
            Ch2Address5Tone2MaskedTextBox.CausesValidation = True
            ' As with address 4, the text box opens only when "Special Text" is the selected combo
            ' item at the moment this handler runs. Changing the combo afterwards does not reach
            ' this row through this handler.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address5TextBox.BackColor = Color.White
                Ch2Address5TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address5TextBox.ReadOnly = False
            End If
            Ch2Address5Yes.BackColor = Color.LightGray
            Ch2Address5OffDuty.BackColor = Color.LightGray
            Ch2Address5OffDuty.AutoCheck = True
            Ch2Address5Priority.BackColor = Color.LightGray
            Ch2Address5Priority.AutoCheck = True
            Ch2Address5Cadence.BackColor = Color.White
            Ch2Address5Cadence.Enabled = True
        Else
            Ch2Address5Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address5Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch2Address5Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address5Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address5Tone1MaskedTextBox.ReadOnly = True
            Ch2Address5Tone2MaskedTextBox.ReadOnly = True
            Ch2Address5Tone1MaskedTextBox.CausesValidation = False
            Ch2Address5Tone2MaskedTextBox.CausesValidation = False
            Ch2Address5TextBox.BackColor = Color.LightGray
            Ch2Address5TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address5TextBox.ReadOnly = True
            Ch2Address5Yes.BackColor = Color.Gray
            Ch2Address5OffDuty.BackColor = Color.Gray
            Ch2Address5OffDuty.AutoCheck = False
            Ch2Address5Priority.BackColor = Color.Gray
            Ch2Address5Priority.AutoCheck = False
            Ch2Address5Cadence.BackColor = Color.LightGray
            Ch2Address5Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 6 handler; its row opens only when Ch2Address6Yes and Ch2Yes are both checked.
    ''' </summary>
    Private Sub Ch2address6Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Ch2Address6Yes.CheckedChanged
        If Ch2Address6Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.White
            Ch2Address6Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address6Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address6Tone1MaskedTextBox.ReadOnly = False
            Ch2Address6Tone2MaskedTextBox.ReadOnly = False
            Ch2Address6Tone1MaskedTextBox.CausesValidation = True
            Ch2Address6Tone2MaskedTextBox.CausesValidation = True
            ' Gate for the address 6 free-text box, identical to the other addresses.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address6TextBox.BackColor = Color.White
                Ch2Address6TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address6TextBox.ReadOnly = False
            End If
            Ch2Address6Yes.BackColor = Color.LightGray
            Ch2Address6OffDuty.BackColor = Color.LightGray
            Ch2Address6OffDuty.AutoCheck = True
            Ch2Address6Priority.BackColor = Color.LightGray
            Ch2Address6Priority.AutoCheck = True
            Ch2Address6Cadence.BackColor = Color.White
            Ch2Address6Cadence.Enabled = True
        Else
            Ch2Address6Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address6Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch2Address6Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address6Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address6Tone1MaskedTextBox.ReadOnly = True
            Ch2Address6Tone2MaskedTextBox.ReadOnly = True
            Ch2Address6Tone1MaskedTextBox.CausesValidation = False
            Ch2Address6Tone2MaskedTextBox.CausesValidation = False
            Ch2Address6TextBox.BackColor = Color.LightGray
            Ch2Address6TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address6TextBox.ReadOnly = True
            Ch2Address6Yes.BackColor = Color.Gray
            Ch2Address6OffDuty.BackColor = Color.Gray
            Ch2Address6OffDuty.AutoCheck = False
            Ch2Address6Priority.BackColor = Color.Gray
            Ch2Address6Priority.AutoCheck = False
            Ch2Address6Cadence.BackColor = Color.LightGray
            Ch2Address6Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 7 handler with the same two-tone layout as addresses 4–6.
    ''' </summary>
    Private Sub Ch2address7Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Ch2Address7Yes.CheckedChanged
        If Ch2Address7Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.White
            Ch2Address7Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address7Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address7Tone1MaskedTextBox.ReadOnly = False
            Ch2Address7Tone2MaskedTextBox.ReadOnly = False
            Ch2Address7Tone1MaskedTextBox.CausesValidation = True
            Ch2Address7Tone2MaskedTextBox.CausesValidation = True
            ' Opens the address 7 text box only while "Special Text" is selected.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address7TextBox.BackColor = Color.White
                Ch2Address7TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address7TextBox.ReadOnly = False
            End If
            Ch2Address7Yes.BackColor = Color.LightGray
            Ch2Address7OffDuty.BackColor = Color.LightGray
            Ch2Address7OffDuty.AutoCheck = True
            Ch2Address7Priority.BackColor = Color.LightGray
            Ch2Address7Priority.AutoCheck = True
            Ch2Address7Cadence.BackColor = Color.White
            Ch2Address7Cadence.Enabled = True
        Else
            Ch2Address7Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address7Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch2Address7Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address7Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address7Tone1MaskedTextBox.ReadOnly = True
            Ch2Address7Tone2MaskedTextBox.ReadOnly = True
            Ch2Address7Tone1MaskedTextBox.CausesValidation = False
            Ch2Address7Tone2MaskedTextBox.CausesValidation = False
            Ch2Address7TextBox.BackColor = Color.LightGray
            Ch2Address7TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address7TextBox.ReadOnly = True
            Ch2Address7Yes.BackColor = Color.Gray
            Ch2Address7OffDuty.BackColor = Color.Gray
            Ch2Address7OffDuty.AutoCheck = False
            Ch2Address7Priority.BackColor = Color.Gray
            Ch2Address7Priority.AutoCheck = False
            Ch2Address7Cadence.BackColor = Color.LightGray
            Ch2Address7Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 8 handler, again unlocking both Tone1 and Tone2.
    ''' </summary>
    Private Sub Ch2address8Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Ch2Address8Yes.CheckedChanged
        If Ch2Address8Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.White
            Ch2Address8Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address8Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address8Tone1MaskedTextBox.ReadOnly = False
            Ch2Address8Tone2MaskedTextBox.ReadOnly = False
            Ch2Address8Tone1MaskedTextBox.CausesValidation = True
            Ch2Address8Tone2MaskedTextBox.CausesValidation = True
            ' The address 8 text box follows the same combo gate.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address8TextBox.BackColor = Color.White
                Ch2Address8TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address8TextBox.ReadOnly = False
            End If
            Ch2Address8Yes.BackColor = Color.LightGray
            Ch2Address8OffDuty.BackColor = Color.LightGray
            Ch2Address8OffDuty.AutoCheck = True
            Ch2Address8Priority.BackColor = Color.LightGray
            Ch2Address8Priority.AutoCheck = True
            Ch2Address8Cadence.BackColor = Color.White
            Ch2Address8Cadence.Enabled = True
        Else
            Ch2Address8Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address8Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch2Address8Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address8Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address8Tone1MaskedTextBox.ReadOnly = True
            Ch2Address8Tone2MaskedTextBox.ReadOnly = True
            Ch2Address8Tone1MaskedTextBox.CausesValidation = False
            Ch2Address8Tone2MaskedTextBox.CausesValidation = False
            Ch2Address8TextBox.BackColor = Color.LightGray
            Ch2Address8TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address8TextBox.ReadOnly = True
            Ch2Address8Yes.BackColor = Color.Gray
            Ch2Address8OffDuty.BackColor = Color.Gray
            Ch2Address8OffDuty.AutoCheck = False
            Ch2Address8Priority.BackColor = Color.Gray
            Ch2Address8Priority.AutoCheck = False
            Ch2Address8Cadence.BackColor = Color.LightGray
            Ch2Address8Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 9 handler, following the identical two-tone pattern.
    ''' </summary>
    Private Sub Ch2address9Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Ch2Address9Yes.CheckedChanged
        If Ch2Address9Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.White
            Ch2Address9Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address9Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address9Tone1MaskedTextBox.ReadOnly = False
            Ch2Address9Tone2MaskedTextBox.ReadOnly = False
            Ch2Address9Tone1MaskedTextBox.CausesValidation = True
            Ch2Address9Tone2MaskedTextBox.CausesValidation = True
            ' Combo gate for the address 9 text box.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address9TextBox.BackColor = Color.White
                Ch2Address9TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address9TextBox.ReadOnly = False
            End If
            Ch2Address9Yes.BackColor = Color.LightGray
            Ch2Address9OffDuty.BackColor = Color.LightGray
            Ch2Address9OffDuty.AutoCheck = True
            Ch2Address9Priority.BackColor = Color.LightGray
            Ch2Address9Priority.AutoCheck = True
            Ch2Address9Cadence.BackColor = Color.White
            Ch2Address9Cadence.Enabled = True
        Else
            Ch2Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address9Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch2Address9Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address9Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address9Tone1MaskedTextBox.ReadOnly = True
            Ch2Address9Tone2MaskedTextBox.ReadOnly = True
            Ch2Address9Tone1MaskedTextBox.CausesValidation = False
            Ch2Address9Tone2MaskedTextBox.CausesValidation = False
            Ch2Address9TextBox.BackColor = Color.LightGray
            Ch2Address9TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address9TextBox.ReadOnly = True
            Ch2Address9Yes.BackColor = Color.Gray
            Ch2Address9OffDuty.BackColor = Color.Gray
            Ch2Address9OffDuty.AutoCheck = False
            Ch2Address9Priority.BackColor = Color.Gray
            Ch2Address9Priority.AutoCheck = False
            Ch2Address9Cadence.BackColor = Color.LightGray
            Ch2Address9Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 10 is the last handler that manages a Tone2 box; handlers from address 11 onward
    ''' touch only Tone1.
    ''' </summary>
    Private Sub Ch2address10Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Ch2Address10Yes.CheckedChanged
        If Ch2Address10Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.White
            Ch2Address10Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address10Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address10Tone1MaskedTextBox.ReadOnly = False
            Ch2Address10Tone2MaskedTextBox.ReadOnly = False
            Ch2Address10Tone1MaskedTextBox.CausesValidation = True
            Ch2Address10Tone2MaskedTextBox.CausesValidation = True
            ' Combo gate for the address 10 text box.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address10TextBox.BackColor = Color.White
                Ch2Address10TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address10TextBox.ReadOnly = False
            End If
            Ch2Address10Yes.BackColor = Color.LightGray
            Ch2Address10OffDuty.BackColor = Color.LightGray
            Ch2Address10OffDuty.AutoCheck = True
            Ch2Address10Priority.BackColor = Color.LightGray
            Ch2Address10Priority.AutoCheck = True
            Ch2Address10Cadence.BackColor = Color.White
            Ch2Address10Cadence.Enabled = True
        Else
            Ch2Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address10Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch2Address10Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address10Tone2MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address10Tone1MaskedTextBox.ReadOnly = True
            Ch2Address10Tone2MaskedTextBox.ReadOnly = True
            Ch2Address10Tone1MaskedTextBox.CausesValidation = False
            Ch2Address10Tone2MaskedTextBox.CausesValidation = False
            Ch2Address10TextBox.BackColor = Color.LightGray
            Ch2Address10TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address10TextBox.ReadOnly = True
            Ch2Address10Yes.BackColor = Color.Gray
            Ch2Address10OffDuty.BackColor = Color.Gray
            Ch2Address10OffDuty.AutoCheck = False
            Ch2Address10Priority.BackColor = Color.Gray
            Ch2Address10Priority.AutoCheck = False
            Ch2Address10Cadence.BackColor = Color.LightGray
            Ch2Address10Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' From address 11 on, only the Tone1 masked box is switched. No Tone2 control is touched here,
    ''' so nothing in this handler opens or closes a second tone box for these addresses.
    ''' </summary>
    Private Sub Ch2address11Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Ch2Address11Yes.CheckedChanged
        If Ch2Address11Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address11Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address11Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address11Tone1MaskedTextBox.ReadOnly = False
            ' Only one tone box gets validation turned on for address 11, which matches the
            ' single-tone handling above.
            Ch2Address11Tone1MaskedTextBox.CausesValidation = True
            ' The Special Text gate and the flag checkboxes work the same as for the two-tone
            ' addresses.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address11TextBox.BackColor = Color.White
                Ch2Address11TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address11TextBox.ReadOnly = False
            End If
            Ch2Address11Yes.BackColor = Color.LightGray
            Ch2Address11OffDuty.BackColor = Color.LightGray
            Ch2Address11OffDuty.AutoCheck = True
            Ch2Address11Priority.BackColor = Color.LightGray
            Ch2Address11Priority.AutoCheck = True
            Ch2Address11Cadence.BackColor = Color.White
            Ch2Address11Cadence.Enabled = True
        Else
            Ch2Address11Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address11Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address11Tone1MaskedTextBox.ReadOnly = True
            ' Validation is dropped for the one tone box in step with making it read-only.
            Ch2Address11Tone1MaskedTextBox.CausesValidation = False
            Ch2Address11TextBox.BackColor = Color.LightGray
            Ch2Address11TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address11TextBox.ReadOnly = True
            Ch2Address11Yes.BackColor = Color.Gray
            Ch2Address11OffDuty.BackColor = Color.Gray
            Ch2Address11OffDuty.AutoCheck = False
            Ch2Address11Priority.BackColor = Color.Gray
            Ch2Address11Priority.AutoCheck = False
            Ch2Address11Cadence.BackColor = Color.LightGray
            Ch2Address11Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 12 handler, single-tone like address 11.
    ''' </summary>
    Private Sub Ch2address12Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Ch2Address12Yes.CheckedChanged
        If Ch2Address12Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address12Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address12Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address12Tone1MaskedTextBox.ReadOnly = False
            Ch2Address12Tone1MaskedTextBox.CausesValidation = True
            ' Combo gate for the address 12 text box.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address12TextBox.BackColor = Color.White
                Ch2Address12TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address12TextBox.ReadOnly = False
            End If
            Ch2Address12Yes.BackColor = Color.LightGray
            Ch2Address12OffDuty.BackColor = Color.LightGray
            Ch2Address12OffDuty.AutoCheck = True
            Ch2Address12Priority.BackColor = Color.LightGray
            Ch2Address12Priority.AutoCheck = True
            Ch2Address12Cadence.BackColor = Color.White
            Ch2Address12Cadence.Enabled = True
        Else
            Ch2Address12Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address12Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address12Tone1MaskedTextBox.ReadOnly = True
            Ch2Address12Tone1MaskedTextBox.CausesValidation = False
            Ch2Address12TextBox.BackColor = Color.LightGray
            Ch2Address12TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address12TextBox.ReadOnly = True
            Ch2Address12Yes.BackColor = Color.Gray
            Ch2Address12OffDuty.BackColor = Color.Gray
            Ch2Address12OffDuty.AutoCheck = False
            Ch2Address12Priority.BackColor = Color.Gray
            Ch2Address12Priority.AutoCheck = False
            Ch2Address12Cadence.BackColor = Color.LightGray
            Ch2Address12Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Address 13 handler, the final single-tone row for channel 2 in this group.
    ''' </summary>
    Private Sub Ch2address13Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles Ch2Address13Yes.CheckedChanged
        If Ch2Address13Yes.Checked = True And Ch2Yes.Checked = True Then
            Ch2Address13Tone1MaskedTextBox.BackColor = Color.White
            Ch2Address13Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
            Ch2Address13Tone1MaskedTextBox.ReadOnly = False
            Ch2Address13Tone1MaskedTextBox.CausesValidation = True
            ' Combo gate for the address 13 text box; no selection leaves it untouched.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch2Address13TextBox.BackColor = Color.White
                Ch2Address13TextBox.Cursor = System.Windows.Forms.Cursors.IBeam
                Ch2Address13TextBox.ReadOnly = False
            End If
            Ch2Address13Yes.BackColor = Color.LightGray
            Ch2Address13OffDuty.BackColor = Color.LightGray
            Ch2Address13OffDuty.AutoCheck = True
            Ch2Address13Priority.BackColor = Color.LightGray
            Ch2Address13Priority.AutoCheck = True
            Ch2Address13Cadence.BackColor = Color.White
            Ch2Address13Cadence.Enabled = True
        Else
            Ch2Address13Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch2Address13Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address13Tone1MaskedTextBox.ReadOnly = True
            Ch2Address13Tone1MaskedTextBox.CausesValidation = False
            Ch2Address13TextBox.BackColor = Color.LightGray
            Ch2Address13TextBox.Cursor = System.Windows.Forms.Cursors.Default
            Ch2Address13TextBox.ReadOnly = True
            Ch2Address13Yes.BackColor = Color.Gray
            Ch2Address13OffDuty.BackColor = Color.Gray
            ' Off Duty and Priority keep their checked state while frozen, the same as on every
            ' other address.
            Ch2Address13OffDuty.AutoCheck = False
            Ch2Address13Priority.BackColor = Color.Gray
            Ch2Address13Priority.AutoCheck = False
            ' Cadence ends disabled with a LightGray background, matching the locked state of the
            ' other rows.
            Ch2Address13Cadence.BackColor = Color.LightGray
            Ch2Address13Cadence.Enabled = False
        End If
    End Sub
#End Region

End Class
