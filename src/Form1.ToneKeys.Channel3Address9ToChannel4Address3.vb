' Handles typing in a block of masked text boxes that hold tone values, with one KeyPress handler
' and one MaskInputRejected handler per box. Each KeyPress handler stores in the shared form field
' KeyInChar whether the key was a period. On Enter, it also replaces the box's text with whatever
' EnterToneHandler returns for it. The matching MaskInputRejected handler reads that field and
' acts only when the refused character was that period. If the refusal happened at mask position
' 3, the three characters already typed move one place right into a fixed six-character template
' that holds a period, lining the digits up ahead of it. Every pair repeats this logic and differs
' only in the box it touches.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the mask refuses a typed character. Only a period refused at zero-based position 3
    ''' changes anything; every other refusal is left to the control's default behaviour.
    ''' </summary>
    Private Sub Ch3Address9Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address9Tone1MaskedTextBox.MaskInputRejected
        ' KeyInChar was set by this box's KeyPress handler for the same keystroke, so a refused
        ' digit or letter arrives here with a space in the field and is ignored.
        If KeyInChar = "." Then
            Dim B As String
            ' The old text is saved before anything else because the next step overwrites Text,
            ' and this copy is the only source for the characters to restore.
            B = Ch3Address9Tone1MaskedTextBox.Text

            ' Position 3 is the fourth slot, so exactly three characters were typed before the
            ' period; a period refused at any other position falls through unchanged.
            If e.Position = 3 Then
                ' The template is four spaces, a period and a space, six characters in all, so
                ' every slot is reset before the saved characters go back in.
                Ch3Address9Tone1MaskedTextBox.Text = "    . "
                ' Each Mid$ statement copies one saved character one slot to the right: saved text
                ' 123 becomes " 123. ", with a space in slot 1 and the period in slot 5. Because
                ' Text is a property, each statement reads the whole text, replaces one character
                ' and writes it back.
                Mid$(Ch3Address9Tone1MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch3Address9Tone1MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                ' If the saved text has fewer than three characters, Mid returns an empty string
                ' for the missing ones, the Mid$ statement then replaces nothing, and those slots
                ' keep the template's spaces.
                Mid$(Ch3Address9Tone1MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets KeyInChar for every character key in this box, which the rejection handler above
    ''' depends on to tell a refused period from any other refused key.
    ''' </summary>
    Private Sub Ch3Address9Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address9Tone1MaskedTextBox.KeyPress
        ' Only a period sets the flag; every other key, Enter included, resets it to a space, so
        ' an earlier period cannot trigger the shift on a later refusal.
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            ' Enter commits the entry: the current text goes through EnterToneHandler and its
            ' result replaces the box's contents. e.Handled is not set, so the control still
            ' processes the key afterwards.
            Ch3Address9Tone1MaskedTextBox.Text = EnterToneHandler(Ch3Address9Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Same period shift for the second tone box of this address; KeyInChar is one field for the
    ''' whole form, so it reflects the last key pressed in whichever box has focus.
    ''' </summary>
    Private Sub Ch3Address9Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address9Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch3Address9Tone2MaskedTextBox.Text

            ' Refusals at other positions, or with the flag holding a space, leave this box's text
            ' untouched.
            If e.Position = 3 Then
                Ch3Address9Tone2MaskedTextBox.Text = "    . "
                Mid$(Ch3Address9Tone2MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch3Address9Tone2MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch3Address9Tone2MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Keeps the shared flag current for the handler above and, on character 13, routes the text
    ''' through EnterToneHandler.
    ''' </summary>
    Private Sub Ch3Address9Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address9Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address9Tone2MaskedTextBox.Text = EnterToneHandler(Ch3Address9Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' A period refused after three characters rewrites this box: typed 987 followed by a period
    ''' gives " 987. ".
    ''' </summary>
    Private Sub Ch3Address10Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address10Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch3Address10Tone1MaskedTextBox.Text

            ' Only this position triggers the rewrite; a period refused at position 2, after two
            ' characters, leaves the text as it was.
            If e.Position = 3 Then
                Ch3Address10Tone1MaskedTextBox.Text = "    . "
                Mid$(Ch3Address10Tone1MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch3Address10Tone1MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch3Address10Tone1MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' KeyInChar ends each keystroke in this box as either a period or a space, never any other
    ''' value.
    ''' </summary>
    Private Sub Ch3Address10Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address10Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address10Tone1MaskedTextBox.Text = EnterToneHandler(Ch3Address10Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds this box's text into the six-character template when a period is refused after
    ''' three typed characters.
    ''' </summary>
    Private Sub Ch3Address10Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address10Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch3Address10Tone2MaskedTextBox.Text

            If e.Position = 3 Then
                ' Assigning Text replaces the whole contents, so any saved characters after the
                ' third are dropped rather than carried into the template.
                Ch3Address10Tone2MaskedTextBox.Text = "    . "
                Mid$(Ch3Address10Tone2MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch3Address10Tone2MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch3Address10Tone2MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Enter sends this box's text to EnterToneHandler and writes the result straight back into the
    ''' same box.
    ''' </summary>
    Private Sub Ch3Address10Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address10Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address10Tone2MaskedTextBox.Text = EnterToneHandler(Ch3Address10Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Same shift for this box; the rejection handlers never write KeyInChar, so the flag keeps its
    ''' period until the next key press.
    ''' </summary>
    Private Sub Ch3Address11Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address11Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch3Address11Tone1MaskedTextBox.Text

            ' The rewrite runs only for the fourth slot, after exactly three characters.
            If e.Position = 3 Then
                Ch3Address11Tone1MaskedTextBox.Text = "    . "
                Mid$(Ch3Address11Tone1MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch3Address11Tone1MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch3Address11Tone1MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Period sets the flag, Enter commits through EnterToneHandler, and any other key clears the
    ''' flag.
    ''' </summary>
    Private Sub Ch3Address11Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address11Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address11Tone1MaskedTextBox.Text = EnterToneHandler(Ch3Address11Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Applies the period shift to this box using its own saved text; no other box is read or
    ''' changed.
    ''' </summary>
    Private Sub Ch3Address12Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address12Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch3Address12Tone1MaskedTextBox.Text

            If e.Position = 3 Then
                ' Resetting to the template first guarantees the period sits in slot 5 whatever
                ' the box held before.
                Ch3Address12Tone1MaskedTextBox.Text = "    . "
                Mid$(Ch3Address12Tone1MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch3Address12Tone1MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch3Address12Tone1MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Flag update and Enter commit for this box, in the same order as every other KeyPress handler
    ''' here: the flag is cleared before EnterToneHandler runs.
    ''' </summary>
    Private Sub Ch3Address12Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address12Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address12Tone1MaskedTextBox.Text = EnterToneHandler(Ch3Address12Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Same period shift for this box, driven by the flag its KeyPress handler leaves behind.
    ''' </summary>
    Private Sub Ch3Address13Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address13Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch3Address13Tone1MaskedTextBox.Text

            If e.Position = 3 Then
                Ch3Address13Tone1MaskedTextBox.Text = "    . "
                ' Slots 2 to 4 receive saved characters 1 to 3, so slot 1 stays a space after the
                ' shift.
                Mid$(Ch3Address13Tone1MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch3Address13Tone1MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch3Address13Tone1MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Enter replaces this box's text with EnterToneHandler's result; all other keys only update
    ''' the flag.
    ''' </summary>
    Private Sub Ch3Address13Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address13Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address13Tone1MaskedTextBox.Text = EnterToneHandler(Ch3Address13Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Shifts this box's first three characters right by one when a period is refused at position
    ''' 3.
    ''' </summary>
    Private Sub Ch3Address14Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address14Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch3Address14Tone1MaskedTextBox.Text

            ' Position is zero-based, so 3 means three characters precede the refused period.
            If e.Position = 3 Then
                Ch3Address14Tone1MaskedTextBox.Text = "    . "
                Mid$(Ch3Address14Tone1MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch3Address14Tone1MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch3Address14Tone1MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets the flag the rejection handler above reads, and commits the entry on Enter.
    ''' </summary>
    Private Sub Ch3Address14Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address14Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address14Tone1MaskedTextBox.Text = EnterToneHandler(Ch3Address14Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Same shift for this box; a refused digit does nothing here because its KeyPress set the flag
    ''' to a space.
    ''' </summary>
    Private Sub Ch3Address15Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address15Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch3Address15Tone1MaskedTextBox.Text

            If e.Position = 3 Then
                ' Writing the template discards whatever the box held; only the saved copy keeps
                ' the typed characters.
                Ch3Address15Tone1MaskedTextBox.Text = "    . "
                Mid$(Ch3Address15Tone1MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch3Address15Tone1MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch3Address15Tone1MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Enter routes this box's text through EnterToneHandler; the flag is cleared first so a
    ''' following refusal is not treated as a period.
    ''' </summary>
    Private Sub Ch3Address15Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address15Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address15Tone1MaskedTextBox.Text = EnterToneHandler(Ch3Address15Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Period shift for this box in the next channel; the logic does not depend on the channel.
    ''' </summary>
    Private Sub Ch4Address1Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address1Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch4Address1Tone1MaskedTextBox.Text

            If e.Position = 3 Then
                Ch4Address1Tone1MaskedTextBox.Text = "    . "
                ' With saved text 45 only two characters exist, so slot 4 stays a space and the
                ' result is " 45 . ".
                Mid$(Ch4Address1Tone1MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch4Address1Tone1MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch4Address1Tone1MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Flag and Enter handling for this box, identical to the earlier channel's handlers.
    ''' </summary>
    Private Sub Ch4Address1Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address1Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch4Address1Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address1Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Applies the shift to this address's second tone box with its own saved text.
    ''' </summary>
    Private Sub Ch4Address1Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address1Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch4Address1Tone2MaskedTextBox.Text

            ' Only a period refused at the fourth slot rewrites the text.
            If e.Position = 3 Then
                Ch4Address1Tone2MaskedTextBox.Text = "    . "
                Mid$(Ch4Address1Tone2MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch4Address1Tone2MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch4Address1Tone2MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Commits this box's entry through EnterToneHandler on Enter and keeps the shared flag
    ''' current.
    ''' </summary>
    Private Sub Ch4Address1Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address1Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch4Address1Tone2MaskedTextBox.Text = EnterToneHandler(Ch4Address1Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Same period shift for this box, reading the flag its KeyPress handler set.
    ''' </summary>
    Private Sub Ch4Address2Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address2Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch4Address2Tone1MaskedTextBox.Text

            If e.Position = 3 Then
                ' Template first, then three single-character copies, so the period always ends in
                ' slot 5.
                Ch4Address2Tone1MaskedTextBox.Text = "    . "
                Mid$(Ch4Address2Tone1MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch4Address2Tone1MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch4Address2Tone1MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Period sets the flag; Enter and every other key clear it, and Enter also commits the text.
    ''' </summary>
    Private Sub Ch4Address2Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address2Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch4Address2Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address2Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Rewrites this box into the template when a period is refused after three characters.
    ''' </summary>
    Private Sub Ch4Address2Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address2Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch4Address2Tone2MaskedTextBox.Text

            If e.Position = 3 Then
                Ch4Address2Tone2MaskedTextBox.Text = "    . "
                ' Each saved character moves one slot right; any saved character beyond the third
                ' is not copied.
                Mid$(Ch4Address2Tone2MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch4Address2Tone2MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch4Address2Tone2MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Enter replaces this box's text with EnterToneHandler's result.
    ''' </summary>
    Private Sub Ch4Address2Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address2Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch4Address2Tone2MaskedTextBox.Text = EnterToneHandler(Ch4Address2Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Period shift for this box; other refusals keep the control's default behaviour.
    ''' </summary>
    Private Sub Ch4Address3Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address3Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch4Address3Tone1MaskedTextBox.Text

            ' Position 3 alone triggers the rewrite.
            If e.Position = 3 Then
                Ch4Address3Tone1MaskedTextBox.Text = "    . "
                Mid$(Ch4Address3Tone1MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch4Address3Tone1MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch4Address3Tone1MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Keeps the flag current for the handler above and commits on character 13.
    ''' </summary>
    Private Sub Ch4Address3Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address3Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch4Address3Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address3Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
    ''' <summary>
    ''' Same shift for the last box handled here, using its saved text.
    ''' </summary>
    Private Sub Ch4Address3Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address3Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim B As String
            B = Ch4Address3Tone2MaskedTextBox.Text

            If e.Position = 3 Then
                ' The six-character template replaces the box's contents before slots 2 to 4 are
                ' filled from the saved copy.
                Ch4Address3Tone2MaskedTextBox.Text = "    . "
                Mid$(Ch4Address3Tone2MaskedTextBox.Text, 2, 1) = Mid(B, 1, 1)
                Mid$(Ch4Address3Tone2MaskedTextBox.Text, 3, 1) = Mid(B, 2, 1)
                Mid$(Ch4Address3Tone2MaskedTextBox.Text, 4, 1) = Mid(B, 3, 1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Flag update and Enter commit for this box; EnterToneHandler's return value becomes its text.
    ''' </summary>
    Private Sub Ch4Address3Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address3Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch4Address3Tone2MaskedTextBox.Text = EnterToneHandler(Ch4Address3Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub
End Class
