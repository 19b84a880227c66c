' Keeps the input controls for channel 3 addresses 9 to 15 and channel 4 addresses 1 to 3 in step
' with whether each address is switched on. Each handler runs when its address's Yes control
' changes state. It reads that control, its channel's Yes control and the shared
' TwoToneAddressOrSpecialTextComboBox, then either opens or locks that address's tone boxes, text
' box, OffDuty and Priority controls and Cadence control. Opened fields get a white background, an
' I-beam cursor and ReadOnly False; locked ones turn light gray or gray with the default cursor.
' The handlers share no state other than these form controls, and each writes only to its own
' address's controls, so they can run in any order.
Option Explicit On
Imports System.Net.Mail
Imports System.Net.NetworkInformation
Imports System.Drawing.Printing
Imports WindowsApplication1.Form1

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "GUI Events - Validation, Changed Events and Others"

#Region "Channel 3 Address Checked Events"

    ''' <summary>
    ''' Fires on every change of Ch3Address9Yes, whether it is being ticked or cleared. Both
    ''' branches therefore write the same set of properties, so the row ends up fully open or fully
    ''' locked. The one exception is that the open branch changes Ch3Address9TextBox only when
    ''' Special Text is selected.
    ''' </summary>
    Private Sub ch3address9Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address9Yes.CheckedChanged
        ' The address and its channel must both be on. And evaluates both operands, but neither
        ' has side effects, so it behaves like AndAlso here. Example: Ch3Address9Yes ticked while
        ' Ch3Yes is clear gives True And False = False, so the else branch locks the whole row
        ' even though the address itself is ticked. The handler only reads Ch3Yes; a change to
        ' Ch3Yes does not raise this event.
        If Ch3Address9Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.White
            Ch3Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch3Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch3Address9Tone1MaskedTextBox.ReadOnly = False
            Ch3Address9Tone2MaskedTextBox.ReadOnly = False
            ' CausesValidation controls whether moving focus into this box validates the control
            ' that had focus. It is turned on only while the box accepts input.
            Ch3Address9Tone1MaskedTextBox.CausesValidation = True
            Ch3Address9Tone2MaskedTextBox.CausesValidation = True

            ' SelectedItem is an Object, so VB compares it to the string late-bound. If nothing is
            ' selected, SelectedItem is Nothing, which VB compares as an empty string, so the test
            ' is False and the text box stays as it was.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch3Address9TextBox.BackColor = Color.White
                Ch3Address9TextBox.Cursor = Cursors.IBeam
                Ch3Address9TextBox.ReadOnly = False
            End If
            ' If Special Text is not selected, the text box keeps its earlier state. For example,
            ' after an earlier switch-off it stays light gray and read-only. The Yes control is
            ' recoloured too: LightGray while active and Gray while off, so the whole row's shade
            ' shows its state.
            Ch3Address9Yes.BackColor = Color.LightGray
            Ch3Address9OffDuty.BackColor = Color.LightGray
            ' With AutoCheck True, a click toggles OffDuty; Priority below follows the same rule.
            ' Locking sets AutoCheck False, which stops clicks from changing Checked but does not
            ' clear it. A value chosen earlier therefore survives while the row is locked.
            Ch3Address9OffDuty.AutoCheck = True
            Ch3Address9Priority.BackColor = Color.LightGray
            Ch3Address9Priority.AutoCheck = True
            ' Cadence is opened through Enabled rather than ReadOnly. When locked, it cannot take
            ' focus or input at all, unlike the masked boxes, which can still be focused while
            ' read-only.
            Ch3Address9Cadence.BackColor = Color.White
            Ch3Address9Cadence.Enabled = True
        Else
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address9Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address9Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address9Tone1MaskedTextBox.ReadOnly = True
            Ch3Address9Tone2MaskedTextBox.ReadOnly = True
            ' With validation turned off, moving focus into a locked tone box no longer validates
            ' the control being left.
            Ch3Address9Tone1MaskedTextBox.CausesValidation = False
            Ch3Address9Tone2MaskedTextBox.CausesValidation = False

            ' The text box is locked whatever the combo box shows, so switching the address off
            ' always leaves it read-only, even in two-tone mode.
            Ch3Address9TextBox.BackColor = Color.LightGray
            Ch3Address9TextBox.Cursor = Cursors.Default
            Ch3Address9TextBox.ReadOnly = True

            ' Gray is one shade darker than the LightGray used when active, which sets a locked
            ' row's Yes, OffDuty and Priority controls apart from the locked text boxes.
            Ch3Address9Yes.BackColor = Color.Gray
            Ch3Address9OffDuty.BackColor = Color.Gray
            ' The OffDuty and Priority states are kept but frozen, as explained in the open branch
            ' above.
            Ch3Address9OffDuty.AutoCheck = False
            Ch3Address9Priority.BackColor = Color.Gray
            Ch3Address9Priority.AutoCheck = False
            ' Disabling Cadence also stops its events driven by user input while the address is
            ' off.
            Ch3Address9Cadence.BackColor = Color.LightGray
            Ch3Address9Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the address 9 handler, for channel 3 address 10, including both a Tone1 and a
    ''' Tone2 box. A change to one handler's property list should be mirrored in the others to keep
    ''' the rows consistent.
    ''' </summary>
    Private Sub ch3address10Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address10Yes.CheckedChanged
        ' Gated on Ch3Yes, as for address 9. Example: Ch3Address10Yes ticked and Ch3Yes ticked
        ' gives True And True = True, so the tone boxes open.
        If Ch3Address10Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.White
            Ch3Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch3Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch3Address10Tone1MaskedTextBox.ReadOnly = False
            Ch3Address10Tone2MaskedTextBox.ReadOnly = False
            Ch3Address10Tone1MaskedTextBox.CausesValidation = True
            Ch3Address10Tone2MaskedTextBox.CausesValidation = True
            ' The text box is opened only in Special Text mode; otherwise it keeps whatever state
            ' it last had.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch3Address10TextBox.BackColor = Color.White
                Ch3Address10TextBox.Cursor = Cursors.IBeam
                Ch3Address10TextBox.ReadOnly = False
            End If
            Ch3Address10Yes.BackColor = Color.LightGray
            Ch3Address10OffDuty.BackColor = Color.LightGray
            Ch3Address10OffDuty.AutoCheck = True
            Ch3Address10Priority.BackColor = Color.LightGray
            Ch3Address10Priority.AutoCheck = True
            Ch3Address10Cadence.BackColor = Color.White
            Ch3Address10Cadence.Enabled = True
        Else
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch3Address10Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address10Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch3Address10Tone1MaskedTextBox.ReadOnly = True
            Ch3Address10Tone2MaskedTextBox.ReadOnly = True
            Ch3Address10Tone1MaskedTextBox.CausesValidation = False
            Ch3Address10Tone2MaskedTextBox.CausesValidation = False

            Ch3Address10TextBox.BackColor = Color.LightGray
            Ch3Address10TextBox.Cursor = Cursors.Default
            Ch3Address10TextBox.ReadOnly = True

            Ch3Address10Yes.BackColor = Color.Gray
            Ch3Address10OffDuty.BackColor = Color.Gray
            Ch3Address10OffDuty.AutoCheck = False
            Ch3Address10Priority.BackColor = Color.Gray
            Ch3Address10Priority.AutoCheck = False
            Ch3Address10Cadence.BackColor = Color.LightGray
            Ch3Address10Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' From address 11 onward, only a Tone1 box is handled; no Tone2 box is touched. The remaining
    ''' steps (text box, Yes colour, OffDuty, Priority, Cadence) match the addresses 9 and 10
    ''' handlers exactly.
    ''' </summary>
    Private Sub ch3address11Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address11Yes.CheckedChanged
        ' Needs both Ch3Address11Yes and the channel-level Ch3Yes to be checked; any other
        ' combination falls through to the locking branch.
        If Ch3Address11Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address11Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch3Address11Tone1MaskedTextBox.ReadOnly = False
            Ch3Address11Tone1MaskedTextBox.CausesValidation = True
            ' If SelectedItem is anything other than exactly "Special Text", Ch3Address11TextBox
            ' is left as it was.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch3Address11TextBox.BackColor = Color.White
                Ch3Address11TextBox.Cursor = Cursors.IBeam
                Ch3Address11TextBox.ReadOnly = False
            End If
            Ch3Address11Yes.BackColor = Color.LightGray
            Ch3Address11OffDuty.BackColor = Color.LightGray
            Ch3Address11OffDuty.AutoCheck = True
            Ch3Address11Priority.BackColor = Color.LightGray
            Ch3Address11Priority.AutoCheck = True
            Ch3Address11Cadence.BackColor = Color.White
            Ch3Address11Cadence.Enabled = True
        Else
            ' Locks the single tone box in the same four steps used for the two-tone addresses:
            ' colour, cursor, ReadOnly and validation.
            Ch3Address11Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address11Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address11Tone1MaskedTextBox.ReadOnly = True
            Ch3Address11Tone1MaskedTextBox.CausesValidation = False

            ' Locked unconditionally, as for every address in this set.
            Ch3Address11TextBox.BackColor = Color.LightGray
            Ch3Address11TextBox.Cursor = Cursors.Default
            Ch3Address11TextBox.ReadOnly = True

            Ch3Address11Yes.BackColor = Color.Gray
            Ch3Address11OffDuty.BackColor = Color.Gray
            Ch3Address11OffDuty.AutoCheck = False
            Ch3Address11Priority.BackColor = Color.Gray
            Ch3Address11Priority.AutoCheck = False
            Ch3Address11Cadence.BackColor = Color.LightGray
            Ch3Address11Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Channel 3 address 12 follows the single-tone pattern of address 11: one Tone1 box, the
    ''' conditional text box and the shared styling of OffDuty, Priority and Cadence.
    ''' </summary>
    Private Sub ch3address12Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address12Yes.CheckedChanged
        If Ch3Address12Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address12Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch3Address12Tone1MaskedTextBox.ReadOnly = False
            Ch3Address12Tone1MaskedTextBox.CausesValidation = True
            ' Reads the same shared combo box as every other handler here, so the mode applies to
            ' all addresses at once. Changing the combo box does not raise this event, though.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch3Address12TextBox.BackColor = Color.White
                Ch3Address12TextBox.Cursor = Cursors.IBeam
                Ch3Address12TextBox.ReadOnly = False
            End If
            Ch3Address12Yes.BackColor = Color.LightGray
            Ch3Address12OffDuty.BackColor = Color.LightGray
            Ch3Address12OffDuty.AutoCheck = True
            Ch3Address12Priority.BackColor = Color.LightGray
            Ch3Address12Priority.AutoCheck = True
            Ch3Address12Cadence.BackColor = Color.White
            Ch3Address12Cadence.Enabled = True
        Else
            Ch3Address12Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address12Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address12Tone1MaskedTextBox.ReadOnly = True
            Ch3Address12Tone1MaskedTextBox.CausesValidation = False

            Ch3Address12TextBox.BackColor = Color.LightGray
            Ch3Address12TextBox.Cursor = Cursors.Default
            Ch3Address12TextBox.ReadOnly = True

            ' The locked shade, Gray, matches the other addresses, so a locked row looks the same
            ' whichever address it is.
            Ch3Address12Yes.BackColor = Color.Gray
            Ch3Address12OffDuty.BackColor = Color.Gray
            Ch3Address12OffDuty.AutoCheck = False
            Ch3Address12Priority.BackColor = Color.Gray
            Ch3Address12Priority.AutoCheck = False
            Ch3Address12Cadence.BackColor = Color.LightGray
            Ch3Address12Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Channel 3 address 13, in the same single-tone form as addresses 11 and 12.
    ''' </summary>
    Private Sub ch3address13Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address13Yes.CheckedChanged
        If Ch3Address13Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address13Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch3Address13Tone1MaskedTextBox.ReadOnly = False
            Ch3Address13Tone1MaskedTextBox.CausesValidation = True

            ' Special Text mode opens the free-text box alongside the tone box; in two-tone mode
            ' only the tone box opens.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch3Address13TextBox.BackColor = Color.White
                Ch3Address13TextBox.Cursor = Cursors.IBeam
                Ch3Address13TextBox.ReadOnly = False
            End If
            Ch3Address13Yes.BackColor = Color.LightGray
            Ch3Address13OffDuty.BackColor = Color.LightGray
            Ch3Address13OffDuty.AutoCheck = True
            Ch3Address13Priority.BackColor = Color.LightGray
            Ch3Address13Priority.AutoCheck = True
            Ch3Address13Cadence.BackColor = Color.White
            Ch3Address13Cadence.Enabled = True
        Else
            Ch3Address13Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address13Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address13Tone1MaskedTextBox.ReadOnly = True
            Ch3Address13Tone1MaskedTextBox.CausesValidation = False

            Ch3Address13TextBox.BackColor = Color.LightGray
            Ch3Address13TextBox.Cursor = Cursors.Default
            Ch3Address13TextBox.ReadOnly = True

            ' OffDuty and Priority keep their Checked values while AutoCheck is False, so
            ' switching the address back on restores them as they were.
            Ch3Address13Yes.BackColor = Color.Gray
            Ch3Address13OffDuty.BackColor = Color.Gray
            Ch3Address13OffDuty.AutoCheck = False
            Ch3Address13Priority.BackColor = Color.Gray
            Ch3Address13Priority.AutoCheck = False
            Ch3Address13Cadence.BackColor = Color.LightGray
            Ch3Address13Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Channel 3 address 14, in the same single-tone form.
    ''' </summary>
    Private Sub ch3address14Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address14Yes.CheckedChanged
        If Ch3Address14Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address14Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch3Address14Tone1MaskedTextBox.ReadOnly = False
            Ch3Address14Tone1MaskedTextBox.CausesValidation = True
            ' Applied after the tone box is opened, but the two steps are independent and their
            ' order has no effect.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch3Address14TextBox.BackColor = Color.White
                Ch3Address14TextBox.Cursor = Cursors.IBeam
                Ch3Address14TextBox.ReadOnly = False
            End If
            Ch3Address14Yes.BackColor = Color.LightGray
            Ch3Address14OffDuty.BackColor = Color.LightGray
            Ch3Address14OffDuty.AutoCheck = True
            Ch3Address14Priority.BackColor = Color.LightGray
            Ch3Address14Priority.AutoCheck = True
            Ch3Address14Cadence.BackColor = Color.White
            Ch3Address14Cadence.Enabled = True
        Else
            Ch3Address14Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address14Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address14Tone1MaskedTextBox.ReadOnly = True
            Ch3Address14Tone1MaskedTextBox.CausesValidation = False

            Ch3Address14TextBox.BackColor = Color.LightGray
            Ch3Address14TextBox.Cursor = Cursors.Default
            Ch3Address14TextBox.ReadOnly = True

            Ch3Address14Yes.BackColor = Color.Gray
            Ch3Address14OffDuty.BackColor = Color.Gray
            Ch3Address14OffDuty.AutoCheck = False
            Ch3Address14Priority.BackColor = Color.Gray
            Ch3Address14Priority.AutoCheck = False
            ' Cadence goes light gray and disabled, matching the other locked rows.
            Ch3Address14Cadence.BackColor = Color.LightGray
            Ch3Address14Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Channel 3 address 15, the last channel 3 address handled in this set, in the same
    ''' single-tone form.
    ''' </summary>
    Private Sub ch3address15Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch3Address15Yes.CheckedChanged
        ' Example: Ch3Address15Yes cleared while Ch3Yes is still ticked gives False And True =
        ' False, so the row locks.
        If Ch3Address15Yes.Checked = True And Ch3Yes.Checked = True Then
            Ch3Address15Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch3Address15Tone1MaskedTextBox.ReadOnly = False
            Ch3Address15Tone1MaskedTextBox.CausesValidation = True
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch3Address15TextBox.BackColor = Color.White
                Ch3Address15TextBox.Cursor = Cursors.IBeam
                Ch3Address15TextBox.ReadOnly = False
            End If
            Ch3Address15Yes.BackColor = Color.LightGray
            Ch3Address15OffDuty.BackColor = Color.LightGray
            Ch3Address15OffDuty.AutoCheck = True
            Ch3Address15Priority.BackColor = Color.LightGray
            Ch3Address15Priority.AutoCheck = True
            Ch3Address15Cadence.BackColor = Color.White
            Ch3Address15Cadence.Enabled = True
        Else
            Ch3Address15Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address15Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch3Address15Tone1MaskedTextBox.ReadOnly = True
            Ch3Address15Tone1MaskedTextBox.CausesValidation = False

            Ch3Address15TextBox.BackColor = Color.LightGray
            Ch3Address15TextBox.Cursor = Cursors.Default
            Ch3Address15TextBox.ReadOnly = True

            Ch3Address15Yes.BackColor = Color.Gray
            Ch3Address15OffDuty.BackColor = Color.Gray
            Ch3Address15OffDuty.AutoCheck = False
            Ch3Address15Priority.BackColor = Color.Gray
            Ch3Address15Priority.AutoCheck = False
            Ch3Address15Cadence.BackColor = Color.LightGray
            Ch3Address15Cadence.Enabled = False
        End If
    End Sub

#End Region

#Region "Channel 4 Address Checked Events"

    ''' <summary>
    ''' Channel 4 address 1 reverts to the two-tone form, handling both Tone1 and Tone2 boxes. It is
    ''' gated on Ch4Yes instead of Ch3Yes, but it shares the same mode combo box with channel 3.
    ''' </summary>
    Private Sub ch4Address1Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address1Yes.CheckedChanged
        ' Both Ch4Address1Yes and Ch4Yes must be checked. Example: Ch4Yes clear gives False
        ' regardless of the address, so everything locks.
        If Ch4Address1Yes.Checked = True And Ch4Yes.Checked = True Then
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.White
            Ch4Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address1Tone1MaskedTextBox.ReadOnly = False
            Ch4Address1Tone2MaskedTextBox.ReadOnly = False
            Ch4Address1Tone1MaskedTextBox.CausesValidation = True
            Ch4Address1Tone2MaskedTextBox.CausesValidation = True
            ' The same Special Text test as the channel 3 handlers; channel 4 has no combo box of
            ' its own here.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address1TextBox.BackColor = Color.White
                Ch4Address1TextBox.Cursor = Cursors.IBeam
                Ch4Address1TextBox.ReadOnly = False
            End If
            Ch4Address1Yes.BackColor = Color.LightGray
            Ch4Address1OffDuty.BackColor = Color.LightGray
            Ch4Address1OffDuty.AutoCheck = True
            Ch4Address1Priority.BackColor = Color.LightGray
            Ch4Address1Priority.AutoCheck = True
            Ch4Address1Cadence.BackColor = Color.White
            Ch4Address1Cadence.Enabled = True
        Else
            ' Locks both tone boxes with the same four property changes each, so neither can be
            ' edited or trigger validation while the address is off.
            Ch4Address1Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address1Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address1Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address1Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address1Tone1MaskedTextBox.ReadOnly = True
            Ch4Address1Tone2MaskedTextBox.ReadOnly = True
            Ch4Address1Tone1MaskedTextBox.CausesValidation = False
            Ch4Address1Tone2MaskedTextBox.CausesValidation = False

            Ch4Address1TextBox.BackColor = Color.LightGray
            Ch4Address1TextBox.Cursor = Cursors.Default
            Ch4Address1TextBox.ReadOnly = True

            Ch4Address1Yes.BackColor = Color.Gray
            Ch4Address1OffDuty.BackColor = Color.Gray
            Ch4Address1OffDuty.AutoCheck = False
            Ch4Address1Priority.BackColor = Color.Gray
            Ch4Address1Priority.AutoCheck = False
            Ch4Address1Cadence.BackColor = Color.LightGray
            Ch4Address1Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Channel 4 address 2, in the same two-tone form as address 1.
    ''' </summary>
    Private Sub ch4address2Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address2Yes.CheckedChanged
        If Ch4Address2Yes.Checked = True And Ch4Yes.Checked = True Then
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.White
            Ch4Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address2Tone1MaskedTextBox.ReadOnly = False
            Ch4Address2Tone2MaskedTextBox.ReadOnly = False
            Ch4Address2Tone1MaskedTextBox.CausesValidation = True
            Ch4Address2Tone2MaskedTextBox.CausesValidation = True
            ' When not in Special Text mode, Ch4Address2TextBox keeps its previous state.
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address2TextBox.BackColor = Color.White
                Ch4Address2TextBox.Cursor = Cursors.IBeam
                Ch4Address2TextBox.ReadOnly = False
            End If
            Ch4Address2Yes.BackColor = Color.LightGray
            Ch4Address2OffDuty.BackColor = Color.LightGray
            Ch4Address2OffDuty.AutoCheck = True
            Ch4Address2Priority.BackColor = Color.LightGray
            Ch4Address2Priority.AutoCheck = True
            Ch4Address2Cadence.BackColor = Color.White
            Ch4Address2Cadence.Enabled = True
        Else
            Ch4Address2Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address2Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address2Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address2Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address2Tone1MaskedTextBox.ReadOnly = True
            Ch4Address2Tone2MaskedTextBox.ReadOnly = True
            Ch4Address2Tone1MaskedTextBox.CausesValidation = False
            Ch4Address2Tone2MaskedTextBox.CausesValidation = False

            Ch4Address2TextBox.BackColor = Color.LightGray
            Ch4Address2TextBox.Cursor = Cursors.Default
            Ch4Address2TextBox.ReadOnly = True

            ' Locking greys the Yes control, OffDuty and Priority, and freezes the checked state
            ' of OffDuty and Priority without clearing it.
            Ch4Address2Yes.BackColor = Color.Gray
            Ch4Address2OffDuty.BackColor = Color.Gray
            Ch4Address2OffDuty.AutoCheck = False
            Ch4Address2Priority.BackColor = Color.Gray
            Ch4Address2Priority.AutoCheck = False
            Ch4Address2Cadence.BackColor = Color.LightGray
            Ch4Address2Cadence.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Channel 4 address 3, in the same two-tone form as addresses 1 and 2, and the last handler in
    ''' this set.
    ''' </summary>
    Private Sub ch4address3Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch4Address3Yes.CheckedChanged
        ' Same gate as the other channel 4 handlers: both Ch4Address3Yes and Ch4Yes must be
        ' checked for the row to open.
        If Ch4Address3Yes.Checked = True And Ch4Yes.Checked = True Then
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.White
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.White
            Ch4Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
            Ch4Address3Tone1MaskedTextBox.ReadOnly = False
            Ch4Address3Tone2MaskedTextBox.ReadOnly = False
            Ch4Address3Tone1MaskedTextBox.CausesValidation = True
            Ch4Address3Tone2MaskedTextBox.CausesValidation = True
            ' The text box opens only when the shared combo box reads exactly "Special Text".
            If TwoToneAddressOrSpecialTextComboBox.SelectedItem = "Special Text" Then
                Ch4Address3TextBox.BackColor = Color.White
                Ch4Address3TextBox.Cursor = Cursors.IBeam
                Ch4Address3TextBox.ReadOnly = False
            End If
            Ch4Address3Yes.BackColor = Color.LightGray
            Ch4Address3OffDuty.BackColor = Color.LightGray
            Ch4Address3OffDuty.AutoCheck = True
            Ch4Address3Priority.BackColor = Color.LightGray
            Ch4Address3Priority.AutoCheck = True
            Ch4Address3Cadence.BackColor = Color.White
            Ch4Address3Cadence.Enabled = True
        Else
            Ch4Address3Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch4Address3Tone2MaskedTextBox.BackColor = Color.LightGray
            Ch4Address3Tone1MaskedTextBox.Cursor = Cursors.Default
            Ch4Address3Tone2MaskedTextBox.Cursor = Cursors.Default
            Ch4Address3Tone1MaskedTextBox.ReadOnly = True
            Ch4Address3Tone2MaskedTextBox.ReadOnly = True
            Ch4Address3Tone1MaskedTextBox.CausesValidation = False
            Ch4Address3Tone2MaskedTextBox.CausesValidation = False

            Ch4Address3TextBox.BackColor = Color.LightGray
            Ch4Address3TextBox.Cursor = Cursors.Default
            Ch4Address3TextBox.ReadOnly = True

            Ch4Address3Yes.BackColor = Color.Gray
            Ch4Address3OffDuty.BackColor = Color.Gray
            Ch4Address3OffDuty.AutoCheck = False
            Ch4Address3Priority.BackColor = Color.Gray
            Ch4Address3Priority.AutoCheck = False
            ' Cadence is locked last; the order of these assignments does not matter, since each
            ' sets an independent property.
            Ch4Address3Cadence.BackColor = Color.LightGray
            Ch4Address3Cadence.Enabled = False
        End If
    End Sub

#End Region

#End Region

End Class
