' Each masked box here gets a KeyPress handler and a MaskInputRejected handler that work together
' through the shared KeyInChar field. KeyPress records whether the latest key was a decimal point,
' and on Enter it replaces the box's text with whatever EnterToneHandler returns for it. When the
' mask then refuses a decimal point typed at zero-based position 3, the rejection handler rebuilds
' the text so the three characters already typed sit in positions 2 to 4, just ahead of a literal
' point. Any other key clears the flag, so a later rejection of some other character leaves the
' text alone. The pairs differ only in the box they read and write.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the mask refuses a character, and acts only when KeyPress has just flagged a
    ''' decimal point for this same keystroke.
    ''' </summary>
    Private Sub Ch2Address6Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address6Tone2MaskedTextBox.MaskInputRejected
        ' Concatenating with an empty string turns the Char field into a String for the
        ' comparison; any value other than "." skips the whole rewrite.
        If KeyInChar & "" = "." Then
            Dim retstr As String
            ' The text is copied before it is overwritten, because the three Mid lines below read
            ' their characters from this copy, not from the box.
            retstr = Ch2Address6Tone2MaskedTextBox.Text

            ' Position is zero-based, so 3 means three characters were already filled when the
            ' point was typed; a point refused at any other position is left as the mask made it.
            If (e.Position = 3) Then
                ' The template is four spaces, a point and a space, six characters in all, with
                ' the point at 1-based index 5.
                Ch2Address6Tone2MaskedTextBox.Text = "    . "
                ' The Mid statement is 1-based and writes each change back into Text, where the
                ' mask applies to it again. With "123" typed and then ".", the template becomes "
                ' 123. " after these three lines, so each digit moves one place right and the last
                ' one ends just before the point. If retstr has fewer characters, Mid returns an
                ' empty string and that slot keeps its space.
                Mid(Ch2Address6Tone2MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address6Tone2MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address6Tone2MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets KeyInChar for the rejection handler above, which depends on the flag having been set
    ''' for the keystroke the mask refuses.
    ''' </summary>
    Private Sub Ch2Address6Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address6Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            ' The flag is cleared before Enter is processed, so the point rewrite cannot fire for
            ' this key.
            KeyInChar = " "c
            ' The box's text is replaced with the return value of EnterToneHandler for its current
            ' text.
            Ch2Address6Tone2MaskedTextBox.Text = EnterToneHandler(Ch2Address6Tone2MaskedTextBox.Text)
        Else
            ' Every other key clears the flag, so the rebuild only happens when the refused key is
            ' a decimal point.
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild as the first box, applied to this box: with "045" typed and then a point
    ''' refused at index 3, the template ends up as " 045. ".
    ''' </summary>
    Private Sub Ch2Address7Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address7Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address7Tone1MaskedTextBox.Text

            ' A point typed after only two characters is refused at index 2, so this test fails
            ' and nothing changes.
            If (e.Position = 3) Then
                Ch2Address7Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address7Tone1MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address7Tone1MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address7Tone1MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Feeds KeyInChar to the rejection handler just above; Enter writes EnterToneHandler's result
    ''' back into this same box.
    ''' </summary>
    Private Sub Ch2Address7Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address7Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address7Tone1MaskedTextBox.Text = EnterToneHandler(Ch2Address7Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' A refused non-point character finds KeyInChar already set to a space by KeyPress, so this
    ''' handler does nothing for it.
    ''' </summary>
    Private Sub Ch2Address7Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address7Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            ' Read before the template assignment replaces Text; reading the box after that would
            ' copy spaces instead of the typed digits.
            retstr = Ch2Address7Tone2MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address7Tone2MaskedTextBox.Text = "    . "
                Mid(Ch2Address7Tone2MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address7Tone2MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address7Tone2MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the decimal point sets the flag; Enter and every other key reset it to a space.
    ''' </summary>
    Private Sub Ch2Address7Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address7Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address7Tone2MaskedTextBox.Text = EnterToneHandler(Ch2Address7Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' The digits shift right by one: characters 1 to 3 of the old text become characters 2 to 4 of
    ''' the new one, and character 1 stays blank.
    ''' </summary>
    Private Sub Ch2Address8Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address8Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address8Tone1MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address8Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address8Tone1MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address8Tone1MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address8Tone1MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter passes the current text, not a trimmed or reformatted copy, to EnterToneHandler.
    ''' </summary>
    Private Sub Ch2Address8Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address8Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address8Tone1MaskedTextBox.Text = EnterToneHandler(Ch2Address8Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the boxes above. Because KeyInChar is one field shared by every box, each
    ''' keystroke overwrites whatever the previous box left in it.
    ''' </summary>
    Private Sub Ch2Address8Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address8Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address8Tone2MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address8Tone2MaskedTextBox.Text = "    . "
                Mid(Ch2Address8Tone2MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address8Tone2MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address8Tone2MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' A point followed by any other key leaves KeyInChar as a space, so a stale point cannot
    ''' trigger a rebuild in this box.
    ''' </summary>
    Private Sub Ch2Address8Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address8Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address8Tone2MaskedTextBox.Text = EnterToneHandler(Ch2Address8Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' Nothing happens when the mask accepts the point, because this event fires only on rejection.
    ''' </summary>
    Private Sub Ch2Address9Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address9Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address9Tone1MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address9Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address9Tone1MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address9Tone1MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address9Tone1MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' For this box, Enter both clears the flag and replaces the text in one keystroke.
    ''' </summary>
    Private Sub Ch2Address9Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address9Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address9Tone1MaskedTextBox.Text = EnterToneHandler(Ch2Address9Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' The three Mid lines run in order, and each one rewrites Text, so the mask is applied to a
    ''' partly filled template between them.
    ''' </summary>
    Private Sub Ch2Address9Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address9Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address9Tone2MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address9Tone2MaskedTextBox.Text = "    . "
                Mid(Ch2Address9Tone2MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address9Tone2MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address9Tone2MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flag logic as the other boxes; the comparison uses the string form of the typed
    ''' character.
    ''' </summary>
    Private Sub Ch2Address9Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address9Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address9Tone2MaskedTextBox.Text = EnterToneHandler(Ch2Address9Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' For example, "250" plus a refused point becomes " 250. " before the mask reapplies.
    ''' </summary>
    Private Sub Ch2Address10Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address10Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address10Tone1MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address10Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address10Tone1MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address10Tone1MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address10Tone1MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the flag that the rejection handler above checks for this box.
    ''' </summary>
    Private Sub Ch2Address10Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address10Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address10Tone1MaskedTextBox.Text = EnterToneHandler(Ch2Address10Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' If the rejection is not at index 3, retstr is read but never used, and the box keeps its
    ''' text.
    ''' </summary>
    Private Sub Ch2Address10Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address10Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address10Tone2MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address10Tone2MaskedTextBox.Text = "    . "
                Mid(Ch2Address10Tone2MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address10Tone2MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address10Tone2MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter hands this box's text to EnterToneHandler, and the result replaces it.
    ''' </summary>
    Private Sub Ch2Address10Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address10Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address10Tone2MaskedTextBox.Text = EnterToneHandler(Ch2Address10Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' Only Tone1 has handlers at this address and the ones after it; each follows the same rebuild
    ''' rule.
    ''' </summary>
    Private Sub Ch2Address11Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address11Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address11Tone1MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address11Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address11Tone1MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address11Tone1MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address11Tone1MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The flag is reset on Enter as well as on ordinary keys, so only "." leaves it set.
    ''' </summary>
    Private Sub Ch2Address11Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address11Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address11Tone1MaskedTextBox.Text = EnterToneHandler(Ch2Address11Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' This does the same rebuild as the earlier boxes: template, then three single-character
    ''' copies shifted one place right.
    ''' </summary>
    Private Sub Ch2Address12Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address12Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address12Tone1MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address12Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address12Tone1MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address12Tone1MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address12Tone1MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keystroke flagging for this box; Enter replaces the text with EnterToneHandler's result.
    ''' </summary>
    Private Sub Ch2Address12Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address12Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address12Tone1MaskedTextBox.Text = EnterToneHandler(Ch2Address12Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' If retstr is shorter than three characters, the missing slots stay as spaces, because an
    ''' empty replacement changes nothing.
    ''' </summary>
    Private Sub Ch2Address13Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address13Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address13Tone1MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address13Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address13Tone1MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address13Tone1MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address13Tone1MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Like the other handlers, this one never sets e.Handled, so the mask still processes the key
    ''' after this runs.
    ''' </summary>
    Private Sub Ch2Address13Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address13Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address13Tone1MaskedTextBox.Text = EnterToneHandler(Ch2Address13Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' The point always lands at 1-based index 5 of the template, whatever the digits were.
    ''' </summary>
    Private Sub Ch2Address14Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address14Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address14Tone1MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address14Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address14Tone1MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address14Tone1MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address14Tone1MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The shared KeyInChar flag is set here and read by the rejection handler above.
    ''' </summary>
    Private Sub Ch2Address14Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address14Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address14Tone1MaskedTextBox.Text = EnterToneHandler(Ch2Address14Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' The same rebuild runs for this last address of the group, from a copy taken before the
    ''' template is assigned.
    ''' </summary>
    Private Sub Ch2Address15Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address15Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch2Address15Tone1MaskedTextBox.Text

            If (e.Position = 3) Then
                Ch2Address15Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address15Tone1MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch2Address15Tone1MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch2Address15Tone1MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter replaces the text with EnterToneHandler's result; other keys only update the shared
    ''' flag.
    ''' </summary>
    Private Sub Ch2Address15Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address15Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch2Address15Tone1MaskedTextBox.Text = EnterToneHandler(Ch2Address15Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

    ''' <summary>
    ''' This box belongs to the next group but uses the same index 3 rule and the same six-character
    ''' template.
    ''' </summary>
    Private Sub Ch3Address1Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address1Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar & "" = "." Then
            Dim retstr As String
            retstr = Ch3Address1Tone1MaskedTextBox.Text

            ' Three typed characters, for example "100", become " 100. " before the mask
            ' reapplies.
            If (e.Position = 3) Then
                Ch3Address1Tone1MaskedTextBox.Text = "    . "
                Mid(Ch3Address1Tone1MaskedTextBox.Text, 2, 1) = Mid(retstr, 1, 1)
                Mid(Ch3Address1Tone1MaskedTextBox.Text, 3, 1) = Mid(retstr, 2, 1)
                Mid(Ch3Address1Tone1MaskedTextBox.Text, 4, 1) = Mid(retstr, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The last keystroke handler in this group, with the same three branches as the others: point,
    ''' Enter, anything else.
    ''' </summary>
    Private Sub Ch3Address1Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address1Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then 'decimal point entered
            KeyInChar = "."c
        ElseIf e.KeyChar = ControlChars.Cr Then
            KeyInChar = " "c
            Ch3Address1Tone1MaskedTextBox.Text = EnterToneHandler(Ch3Address1Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "c
        End If
    End Sub

End Class
