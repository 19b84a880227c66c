' Handles keyboard entry for a block of masked tone boxes. Each box gets one MaskInputRejected
' handler and one KeyPress handler, and the bodies are the same from box to box. For each
' keystroke the KeyPress handler runs first and records in the form-wide KeyInChar field whether
' the key was a period. The MaskInputRejected handler then reads that field to tell a rejected
' period apart from any other rejected character. A period rejected at zero-based index 3 makes
' the box rebuild its text so the three characters already typed sit one place further right,
' ahead of the literal point. Pressing Enter instead passes the box's text through
' EnterToneHandler and writes the result back.
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reformats the box when the mask refuses a period typed after three characters, so a value
    ''' with three characters before the point can be entered by typing them and a period instead of
    ''' filling all four slots.
    ''' </summary>
    Private Sub Ch4Address12Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address12Tone1MaskedTextBox.MaskInputRejected

        ' KeyInChar is set by this box's KeyPress handler before the mask processes the key, so it
        ' holds "." only when the rejected keystroke was a period; any other rejected character
        ' leaves the text alone.
        If KeyInChar = "." Then
            ' The old text is copied first because the next assignment overwrites it, and the
            ' three characters are read back from this copy.
            Dim MyCharacters As String = Ch4Address12Tone1MaskedTextBox.Text
            ' Position is zero-based, so 3 means the period was rejected at the fourth slot; a
            ' period rejected at any other slot changes nothing.
            If e.Position = 3 Then
                ' The template has four blank slots, the literal point at index 4 and one blank
                ' slot after it; the copied characters go into one-based slots 2 to 4, leaving
                ' slot 1 blank.
                Ch4Address12Tone1MaskedTextBox.Text = "    . "

                ' Worked example: old text starting "123" becomes " 123. ", shifted one place
                ' right. This is the Mid statement, which overwrites characters in place rather
                ' than inserting them.
                Mid(Ch4Address12Tone1MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch4Address12Tone1MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                ' If the copy is shorter than three characters, Mid returns an empty string for
                ' the missing position, and assigning an empty string through the Mid statement
                ' replaces nothing, so that slot keeps its space.
                Mid(Ch4Address12Tone1MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Arms or clears the shared KeyInChar flag for the matching MaskInputRejected handler and
    ''' handles Enter. Every box in this file writes the same field, so it only describes the latest
    ''' keystroke in whichever box has focus.
    ''' </summary>
    Private Sub Ch4Address12Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address12Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            ' Set before the MaskedTextBox applies the key, which is what lets MaskInputRejected
            ' recognise the period.
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            ' Cleared on Enter so a period from an earlier keystroke cannot trigger the
            ' reformatting later.
            KeyInChar = " "

            ' The whole text, including any padding left by the rebuild, is replaced by whatever
            ' EnterToneHandler returns.
            Ch4Address12Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address12Tone1MaskedTextBox.Text)

        Else
            ' Every other key also clears the flag, so it reads "." for one keystroke at most.
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds Ch4Address13Tone1MaskedTextBox the same way: a period rejected at index 3 turns
    ''' typed "456" into " 456. ".
    ''' </summary>
    Private Sub Ch4Address13Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address13Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch4Address13Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                ' The text is only overwritten inside this branch, so a period rejected elsewhere
                ' keeps what the user typed.
                Ch4Address13Tone1MaskedTextBox.Text = "    . "

                Mid(Ch4Address13Tone1MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch4Address13Tone1MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch4Address13Tone1MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' KeyPress partner for the box above; it must keep setting KeyInChar before the mask runs, or
    ''' the period rebuild never fires.
    ''' </summary>
    Private Sub Ch4Address13Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address13Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "

            Ch4Address13Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address13Tone1MaskedTextBox.Text)


        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' For Ch4Address14Tone1MaskedTextBox; the KeyInChar check below depends on this box's KeyPress
    ''' handler having run for the same keystroke.
    ''' </summary>
    Private Sub Ch4Address14Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address14Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            ' Snapshot taken before the Text assignment, since the rebuild reads from it one
            ' character at a time.
            Dim MyCharacters As String = Ch4Address14Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch4Address14Tone1MaskedTextBox.Text = "    . "

                Mid(Ch4Address14Tone1MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch4Address14Tone1MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch4Address14Tone1MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Any key other than a period or Enter resets KeyInChar to a space, so a later non-period
    ''' rejection in this box leaves the text untouched.
    ''' </summary>
    Private Sub Ch4Address14Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address14Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "

            ' Only the Enter key sends this box's text to EnterToneHandler; ordinary typing never
            ' does.
            Ch4Address14Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address14Tone1MaskedTextBox.Text)


        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Rejected-input handler for Ch4Address15Tone1MaskedTextBox; only a period refused at the
    ''' fourth slot qualifies.
    ''' </summary>
    Private Sub Ch4Address15Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address15Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch4Address15Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch4Address15Tone1MaskedTextBox.Text = "    . "

                ' Slot 2 takes the first copied character, slot 3 the second, and slot 4 the
                ' third, so "789" shows as " 789. ".
                Mid(Ch4Address15Tone1MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch4Address15Tone1MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch4Address15Tone1MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' This Enter branch, like the others in the file, resets KeyInChar before calling
    ''' EnterToneHandler.
    ''' </summary>
    Private Sub Ch4Address15Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address15Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch4Address15Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address15Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' First of the Ch5 boxes; it keeps the same template and shift as the Ch4 boxes, so both
    ''' groups end up with the same layout.
    ''' </summary>
    Private Sub Ch5Address1Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address1Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address1Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                ' Six characters: four slots, the point, and one trailing slot that stays blank
                ' after the rebuild.
                Ch5Address1Tone1MaskedTextBox.Text = "    . "

                Mid(Ch5Address1Tone1MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address1Tone1MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch5Address1Tone1MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Drives the flag read by the Ch5Address1Tone1 rejection handler; ChrW(13) is the carriage
    ''' return that the Enter key produces.
    ''' </summary>
    Private Sub Ch5Address1Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address1Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address1Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address1Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' The Tone2 box for the same address uses the identical rule and produces the same
    ''' right-shifted layout.
    ''' </summary>
    Private Sub Ch5Address1Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address1Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address1Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch5Address1Tone2MaskedTextBox.Text = "    . "

                Mid(Ch5Address1Tone2MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address1Tone2MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                ' If the copy has only two characters, this slot keeps its space: "12" becomes "
                ' 12 . ".
                Mid(Ch5Address1Tone2MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Reads e.KeyChar but never sets e.Handled, so the MaskedTextBox still processes every key,
    ''' including a period it may then reject.
    ''' </summary>
    Private Sub Ch5Address1Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address1Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address1Tone2MaskedTextBox.Text = EnterToneHandler(Ch5Address1Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Ch5Address2Tone1 rejection handler; nothing happens unless KeyInChar is "." when the mask
    ''' refuses a character.
    ''' </summary>
    Private Sub Ch5Address2Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address2Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address2Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch5Address2Tone1MaskedTextBox.Text = "    . "

                Mid(Ch5Address2Tone1MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address2Tone1MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch5Address2Tone1MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Each key press overwrites KeyInChar, so the rejection handler sees the value from the latest
    ''' keystroke.
    ''' </summary>
    Private Sub Ch5Address2Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address2Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address2Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address2Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Ch5Address2Tone2 counterpart; MyCharacters holds the pre-rebuild text, so the three Mid
    ''' assignments copy typed characters, not template spaces.
    ''' </summary>
    Private Sub Ch5Address2Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address2Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address2Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch5Address2Tone2MaskedTextBox.Text = "    . "

                Mid(Ch5Address2Tone2MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address2Tone2MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch5Address2Tone2MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets the period flag for the box above and, on Enter, swaps in EnterToneHandler's result.
    ''' </summary>
    Private Sub Ch5Address2Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address2Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address2Tone2MaskedTextBox.Text = EnterToneHandler(Ch5Address2Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Same three-character shift for Ch5Address3Tone1MaskedTextBox: "250" before a rejected period
    ''' becomes " 250. ".
    ''' </summary>
    Private Sub Ch5Address3Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address3Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address3Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch5Address3Tone1MaskedTextBox.Text = "    . "

                Mid(Ch5Address3Tone1MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address3Tone1MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch5Address3Tone1MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' The key is compared as a one-character string, so only the period key arms the rebuild; a
    ''' comma or other separator does not.
    ''' </summary>
    Private Sub Ch5Address3Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address3Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address3Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address3Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Ch5Address3Tone2 handler; a period rejected at any index other than 3 leaves the text
    ''' exactly as typed.
    ''' </summary>
    Private Sub Ch5Address3Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address3Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address3Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch5Address3Tone2MaskedTextBox.Text = "    . "

                Mid(Ch5Address3Tone2MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address3Tone2MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch5Address3Tone2MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' The Enter branch resets KeyInChar, then hands the Ch5Address3Tone2 text to EnterToneHandler.
    ''' </summary>
    Private Sub Ch5Address3Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address3Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address3Tone2MaskedTextBox.Text = EnterToneHandler(Ch5Address3Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Handler for Ch5Address4Tone1MaskedTextBox, following the first box's pattern step for step.
    ''' </summary>
    Private Sub Ch5Address4Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address4Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address4Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch5Address4Tone1MaskedTextBox.Text = "    . "

                Mid(Ch5Address4Tone1MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address4Tone1MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch5Address4Tone1MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Flag setter and Enter handling for Ch5Address4Tone1; any other key clears the flag.
    ''' </summary>
    Private Sub Ch5Address4Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address4Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address4Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address4Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Ch5Address4Tone2 version; the template's point at index 4 is why the shifted characters end
    ''' at slot 4.
    ''' </summary>
    Private Sub Ch5Address4Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address4Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address4Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch5Address4Tone2MaskedTextBox.Text = "    . "

                Mid(Ch5Address4Tone2MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address4Tone2MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch5Address4Tone2MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Keeps KeyInChar in step with the Ch5Address4Tone2 rejection handler above.
    ''' </summary>
    Private Sub Ch5Address4Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address4Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address4Tone2MaskedTextBox.Text = EnterToneHandler(Ch5Address4Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Rebuild for Ch5Address5Tone1MaskedTextBox when a period is refused at index 3.
    ''' </summary>
    Private Sub Ch5Address5Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address5Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address5Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch5Address5Tone1MaskedTextBox.Text = "    . "

                Mid(Ch5Address5Tone1MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address5Tone1MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch5Address5Tone1MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' On Enter, whatever EnterToneHandler returns becomes the whole Ch5Address5Tone1 text.
    ''' </summary>
    Private Sub Ch5Address5Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address5Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address5Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address5Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Ch5Address5Tone2 handler; the first slot is the one left blank after the shift.
    ''' </summary>
    Private Sub Ch5Address5Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address5Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address5Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch5Address5Tone2MaskedTextBox.Text = "    . "

                Mid(Ch5Address5Tone2MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address5Tone2MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch5Address5Tone2MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Partner of the Ch5Address5Tone2 rejection handler; a period sets the flag, and every other
    ''' key clears it.
    ''' </summary>
    Private Sub Ch5Address5Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address5Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address5Tone2MaskedTextBox.Text = EnterToneHandler(Ch5Address5Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

    ''' <summary>
    ''' Last box in this file, Ch5Address6Tone1, with the same period rebuild and template.
    ''' </summary>
    Private Sub Ch5Address6Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address6Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then
            Dim MyCharacters As String = Ch5Address6Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch5Address6Tone1MaskedTextBox.Text = "    . "

                Mid(Ch5Address6Tone1MaskedTextBox.Text, 2, 1) = Mid(MyCharacters, 1, 1)
                Mid(Ch5Address6Tone1MaskedTextBox.Text, 3, 1) = Mid(MyCharacters, 2, 1)
                Mid(Ch5Address6Tone1MaskedTextBox.Text, 4, 1) = Mid(MyCharacters, 3, 1)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets the flag for the Ch5Address6Tone1 rejection handler and sends the text through
    ''' EnterToneHandler on Enter.
    ''' </summary>
    Private Sub Ch5Address6Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address6Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = ChrW(13) Then
            KeyInChar = " "
            Ch5Address6Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address6Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If

    End Sub

End Class
