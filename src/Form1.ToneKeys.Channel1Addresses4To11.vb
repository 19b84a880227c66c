' Gives each channel-one tone masked text box two handlers that cooperate through the shared form
' field KeyInChar. The KeyPress handler runs first and records whether the key was a period. When
' the mask then rejects that period, the MaskInputRejected handler can tell it apart from any
' other refused character. For a period rejected at zero-based position 3, the rejection handler
' rebuilds the text from a fixed template, with the characters already typed moved one place right
' so they sit before the period. On Return, the box text is passed through EnterToneHandler and
' replaced with whatever it returns.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Ch1Address4Tone1MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Acts only when the character the mask just refused was a period, as recorded in KeyInChar by
    ''' the KeyPress handler below; any other rejection is left exactly as the mask made it.
    ''' </summary>
    Private Sub Ch1Address4Tone1MaskedTextBox_MaskInputRejected(
        ByVal sender As Object,
        ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address4Tone1MaskedTextBox.MaskInputRejected

        ' KeyInChar holds whatever the latest KeyPress on any of these boxes stored. A period
        ' typed earlier does not linger because every non-period key overwrites the flag with a
        ' space.
        If KeyInChar = "." Then

            ' The text is captured before the template assignment below overwrites it, because the
            ' Mid copies need the characters the user had already typed.
            Dim EnteredString As String = Ch1Address4Tone1MaskedTextBox.Text


            ' e.Position is zero-based, so 3 is the fourth slot: the period arrived right after
            ' three characters. At any other position the rejection is ignored and the text stays
            ' as it was.
            If e.Position = 3 Then
                ' Six-character template: four spaces, a period at one-based position 5 and a
                ' trailing space. The next three lines fill one-based positions 2 to 4, so
                ' position 1 stays blank.
                Ch1Address4Tone1MaskedTextBox.Text = "    . "

                ' Worked example: with '123' already typed, EnteredString is '123' and the three
                ' copies turn the template into ' 123. ', with the digits directly before the
                ' period. When a source position lies past the end of EnteredString, Mid returns
                ' an empty string and the Mid statement replaces nothing, so that slot keeps its
                ' space.
                Mid(Ch1Address4Tone1MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address4Tone1MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address4Tone1MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address4Tone1MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Runs before the masked box offers the same character to its mask, so KeyInChar is already
    ''' set when MaskInputRejected fires for this key.
    ''' </summary>
    Private Sub Ch1Address4Tone1MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address4Tone1MaskedTextBox.KeyPress

        ' A period marks the next rejection as one that the rejection handler should reformat.
        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            ' Clearing the flag keeps an earlier period from being treated as the current key by a
            ' later rejection.
            KeyInChar = " "
            ' EnterToneHandler receives the whole current text, and its return value becomes the
            ' box contents, formatted by the box's mask on assignment.
            Ch1Address4Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address4Tone1MaskedTextBox.Text)

        Else

            ' Any other key clears the flag, so only a rejection caused directly by a period is
            ' reformatted.
            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address4Tone2MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Same period reformatting as the Tone1 box of this address, applied to the Tone2 box. The two
    ''' boxes share the KeyInChar flag but not their text.
    ''' </summary>
    Private Sub Ch1Address4Tone2MaskedTextBox_MaskInputRejected(
            ByVal sender As Object,
            ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address4Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address4Tone2MaskedTextBox.Text


            ' Only a period refused at zero-based position 3, that is after three characters, is
            ' handled here.
            If e.Position = 3 Then
                Ch1Address4Tone2MaskedTextBox.Text = "    . "

                ' Copies typed characters 1 to 3 into template positions 2 to 4; for example,
                ' '456' becomes ' 456. '.
                Mid(Ch1Address4Tone2MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address4Tone2MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address4Tone2MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address4Tone2MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Sets KeyInChar for the rejection handler above before the mask sees the key, and runs
    ''' EnterToneHandler on Return.
    ''' </summary>
    Private Sub Ch1Address4Tone2MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address4Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            ' On Return, the text is replaced by EnterToneHandler's result for this box.
            Ch1Address4Tone2MaskedTextBox.Text = EnterToneHandler(Ch1Address4Tone2MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address5Tone1MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Period reformatting for the address 5 Tone1 box; it depends on KeyInChar having been set by
    ''' this box's KeyPress handler for the same keystroke.
    ''' </summary>
    Private Sub Ch1Address5Tone1MaskedTextBox_MaskInputRejected(
        ByVal sender As Object,
        ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address5Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address5Tone1MaskedTextBox.Text
            ' Position 3 is zero-based; any other rejected position leaves the text untouched.
            If e.Position = 3 Then
                Ch1Address5Tone1MaskedTextBox.Text = "    . "

                ' With '789' typed, the copies give ' 789. '; position 1 of the template stays a
                ' space.
                Mid(Ch1Address5Tone1MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address5Tone1MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address5Tone1MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address5Tone1MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Keeps KeyInChar current for the rejection handler above: a period sets it, and every other
    ''' key resets it to a space.
    ''' </summary>
    Private Sub Ch1Address5Tone1MaskedTextBox_KeyPress(ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address5Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            ' The returned string from EnterToneHandler fully replaces the typed text.
            Ch1Address5Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address5Tone1MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address5Tone2MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Rebuilds the address 5 Tone2 text when a period is rejected after three typed characters.
    ''' </summary>
    Private Sub Ch1Address5Tone2MaskedTextBox_MaskInputRejected(
            ByVal sender As Object,
            ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address5Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address5Tone2MaskedTextBox.Text


            ' Zero-based index 3 means three characters precede the refused period.
            If e.Position = 3 Then
                Ch1Address5Tone2MaskedTextBox.Text = "    . "

                ' The captured text supplies one-based positions 1 to 3, shifted to 2 to 4; for
                ' example, '012' becomes ' 012. '.
                Mid(Ch1Address5Tone2MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address5Tone2MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address5Tone2MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address5Tone2MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Records a period for the rejection handler above, and on Return hands the text to
    ''' EnterToneHandler.
    ''' </summary>
    Private Sub Ch1Address5Tone2MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address5Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            Ch1Address5Tone2MaskedTextBox.Text = EnterToneHandler(Ch1Address5Tone2MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address6Tone1MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Period reformatting for the address 6 Tone1 box, driven by the KeyInChar flag shared across
    ''' all these boxes.
    ''' </summary>
    Private Sub Ch1Address6Tone1MaskedTextBox_MaskInputRejected(
                ByVal sender As Object,
                ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address6Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address6Tone1MaskedTextBox.Text

            ' Only the period refused at zero-based position 3 is rewritten; rejections elsewhere
            ' keep the mask's result.
            If e.Position = 3 Then
                Ch1Address6Tone1MaskedTextBox.Text = "    . "

                ' Each copy moves one typed character one place to the right; for example, '345'
                ' becomes ' 345. '.
                Mid(Ch1Address6Tone1MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address6Tone1MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address6Tone1MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address6Tone1MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Must run before the mask processes the key so the rejection handler sees the right KeyInChar
    ''' value.
    ''' </summary>
    Private Sub Ch1Address6Tone1MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address6Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            ' The flag is cleared first, then the text is replaced with EnterToneHandler's output.
            Ch1Address6Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address6Tone1MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address6Tone2MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Same rebuild for the address 6 Tone2 box; the saved text supplies the three characters
    ''' placed before the period.
    ''' </summary>
    Private Sub Ch1Address6Tone2MaskedTextBox_MaskInputRejected(
                ByVal sender As Object,
                ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address6Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address6Tone2MaskedTextBox.Text

            If e.Position = 3 Then
                ' Template assignment discards the current text, which is why EnteredString was
                ' captured first.
                Ch1Address6Tone2MaskedTextBox.Text = "    . "

                Mid(Ch1Address6Tone2MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address6Tone2MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address6Tone2MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address6Tone2MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Period sets the flag, Return resets it and runs EnterToneHandler, and any other key resets
    ''' it.
    ''' </summary>
    Private Sub Ch1Address6Tone2MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address6Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            Ch1Address6Tone2MaskedTextBox.Text = EnterToneHandler(Ch1Address6Tone2MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address7Tone1MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Period reformatting for the address 7 Tone1 box, relying on this box's KeyPress handler
    ''' having run first for the same key.
    ''' </summary>
    Private Sub Ch1Address7Tone1MaskedTextBox_MaskInputRejected(
                        ByVal sender As Object,
                        ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address7Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address7Tone1MaskedTextBox.Text

            ' Zero-based position 3: the rejected period follows exactly three typed characters.
            If e.Position = 3 Then
                Ch1Address7Tone1MaskedTextBox.Text = "    . "

                ' For example, '901' fills positions 2 to 4, giving ' 901. '.
                Mid(Ch1Address7Tone1MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address7Tone1MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address7Tone1MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address7Tone1MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Feeds the rejection handler above through KeyInChar and replaces the text via
    ''' EnterToneHandler on Return.
    ''' </summary>
    Private Sub Ch1Address7Tone1MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address7Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            ' Whatever EnterToneHandler returns becomes the box text, reshaped by the box's mask.
            Ch1Address7Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address7Tone1MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address7Tone2MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Same period handling for the address 7 Tone2 box; nothing happens unless KeyInChar holds a
    ''' period.
    ''' </summary>
    Private Sub Ch1Address7Tone2MaskedTextBox_MaskInputRejected(
                        ByVal sender As Object,
                        ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address7Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address7Tone2MaskedTextBox.Text

            If e.Position = 3 Then
                ' Fixed six-character layout with the period at position 5; the following copies
                ' fill positions 2 to 4.
                Ch1Address7Tone2MaskedTextBox.Text = "    . "

                Mid(Ch1Address7Tone2MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address7Tone2MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address7Tone2MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address7Tone2MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Any key other than a period clears KeyInChar, so a later rejection of a different character
    ''' is not reformatted.
    ''' </summary>
    Private Sub Ch1Address7Tone2MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address7Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            Ch1Address7Tone2MaskedTextBox.Text = EnterToneHandler(Ch1Address7Tone2MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address8Tone1MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Period reformatting for the address 8 Tone1 box, using text captured before the template
    ''' overwrites it.
    ''' </summary>
    Private Sub Ch1Address8Tone1MaskedTextBox_MaskInputRejected(
                        ByVal sender As Object,
                        ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address8Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address8Tone1MaskedTextBox.Text

            ' Rejections at any position other than zero-based 3 fall through with no change.
            If e.Position = 3 Then
                Ch1Address8Tone1MaskedTextBox.Text = "    . "

                ' For example, '234' becomes ' 234. ': the first typed character lands at position
                ' 2.
                Mid(Ch1Address8Tone1MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address8Tone1MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address8Tone1MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address8Tone1MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Sets or clears KeyInChar before the mask handles the key, and runs EnterToneHandler on
    ''' Return.
    ''' </summary>
    Private Sub Ch1Address8Tone1MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address8Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            Ch1Address8Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address8Tone1MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address8Tone2MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Rebuild for the address 8 Tone2 box when its mask refuses a period after three characters.
    ''' </summary>
    Private Sub Ch1Address8Tone2MaskedTextBox_MaskInputRejected(
                ByVal sender As Object,
                ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address8Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address8Tone2MaskedTextBox.Text


            ' Only zero-based position 3 triggers the rewrite.
            If e.Position = 3 Then
                Ch1Address8Tone2MaskedTextBox.Text = "    . "

                ' Source positions past the end of EnteredString leave their template spaces
                ' unchanged.
                Mid(Ch1Address8Tone2MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address8Tone2MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address8Tone2MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address8Tone2MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Keeps the shared flag in step with the last key pressed in this box.
    ''' </summary>
    Private Sub Ch1Address8Tone2MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address8Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            ' Return clears the flag and replaces the text with EnterToneHandler's result.
            Ch1Address8Tone2MaskedTextBox.Text = EnterToneHandler(Ch1Address8Tone2MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address9Tone1MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Period reformatting for the address 9 Tone1 box, gated on the KeyInChar value set by its
    ''' KeyPress handler.
    ''' </summary>
    Private Sub Ch1Address9Tone1MaskedTextBox_MaskInputRejected(
                        ByVal sender As Object,
                        ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address9Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address9Tone1MaskedTextBox.Text


            If e.Position = 3 Then
                ' The template fixes the period at position 5 regardless of how many characters
                ' were typed.
                Ch1Address9Tone1MaskedTextBox.Text = "    . "

                Mid(Ch1Address9Tone1MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address9Tone1MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address9Tone1MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address9Tone1MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Records a period for the handler above; Return routes the text through EnterToneHandler.
    ''' </summary>
    Private Sub Ch1Address9Tone1MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address9Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            Ch1Address9Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address9Tone1MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address9Tone2MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Same rebuild for the address 9 Tone2 box; other rejected keys are left alone.
    ''' </summary>
    Private Sub Ch1Address9Tone2MaskedTextBox_MaskInputRejected(
                        ByVal sender As Object,
                        ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address9Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address9Tone2MaskedTextBox.Text


            ' Zero-based 3: exactly three characters precede the refused period.
            If e.Position = 3 Then
                Ch1Address9Tone2MaskedTextBox.Text = "    . "

                ' For example, '567' becomes ' 567. ' after the three copies.
                Mid(Ch1Address9Tone2MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address9Tone2MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address9Tone2MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address9Tone2MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Every branch writes KeyInChar, so the flag always reflects this box's latest key.
    ''' </summary>
    Private Sub Ch1Address9Tone2MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address9Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            ' The box text is replaced wholesale by EnterToneHandler's result.
            Ch1Address9Tone2MaskedTextBox.Text = EnterToneHandler(Ch1Address9Tone2MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address10Tone1MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Period reformatting for the address 10 Tone1 box, based on the text captured before the
    ''' template is applied.
    ''' </summary>
    Private Sub Ch1Address10Tone1MaskedTextBox_MaskInputRejected(
                    ByVal sender As Object,
                    ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address10Tone1MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address10Tone1MaskedTextBox.Text


            ' Any rejected position other than zero-based 3 leaves the text unchanged.
            If e.Position = 3 Then
                Ch1Address10Tone1MaskedTextBox.Text = "    . "

                ' For example, '890' becomes ' 890. ', leaving position 1 blank.
                Mid(Ch1Address10Tone1MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address10Tone1MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address10Tone1MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address10Tone1MaskedTextBox_KeyPress"
    ''' <summary>
    ''' Must set KeyInChar before the mask rejects the key, which is why the flag is written here
    ''' and not in the rejection handler.
    ''' </summary>
    Private Sub Ch1Address10Tone1MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address10Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            ' The returned string replaces the typed text and is reformatted by the mask.
            Ch1Address10Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address10Tone1MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address10Tone2MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Same rebuild for the address 10 Tone2 box, active only while KeyInChar holds a period.
    ''' </summary>
    Private Sub Ch1Address10Tone2MaskedTextBox_MaskInputRejected(
            ByVal sender As Object,
            ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address10Tone2MaskedTextBox.MaskInputRejected

        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address10Tone2MaskedTextBox.Text


            If e.Position = 3 Then
                ' Overwrites the text with the six-character template before the saved characters
                ' are copied back in.
                Ch1Address10Tone2MaskedTextBox.Text = "    . "

                Mid(Ch1Address10Tone2MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address10Tone2MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address10Tone2MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address10Tone2MaskedTextBox_KeyPress"
    ''' <summary>
    ''' A period sets the flag, and both Return and any other key clear it.
    ''' </summary>
    Private Sub Ch1Address10Tone2MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address10Tone2MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            Ch1Address10Tone2MaskedTextBox.Text = EnterToneHandler(Ch1Address10Tone2MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

#Region "Ch1Address11Tone1MaskedTextBox_MaskInputRejected"
    ''' <summary>
    ''' Period reformatting for the address 11 Tone1 box, following the same template and position
    ''' rule as the boxes above.
    ''' </summary>
    Private Sub Ch1Address11Tone1MaskedTextBox_MaskInputRejected(
            ByVal sender As Object,
            ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address11Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then

            Dim EnteredString As String = Ch1Address11Tone1MaskedTextBox.Text


            ' Only a period refused at zero-based position 3 is rewritten.
            If e.Position = 3 Then
                Ch1Address11Tone1MaskedTextBox.Text = "    . "

                ' For example, '135' fills positions 2 to 4, giving ' 135. '.
                Mid(Ch1Address11Tone1MaskedTextBox.Text, 2, 1) = Mid(EnteredString, 1, 1)
                Mid(Ch1Address11Tone1MaskedTextBox.Text, 3, 1) = Mid(EnteredString, 2, 1)
                Mid(Ch1Address11Tone1MaskedTextBox.Text, 4, 1) = Mid(EnteredString, 3, 1)
            End If
        End If

    End Sub
#End Region

#Region "Ch1Address11Tone1MaskedTextBox_KeyPress "
    ''' <summary>
    ''' Feeds KeyInChar to the rejection handler above and applies EnterToneHandler on Return.
    ''' </summary>
    Private Sub Ch1Address11Tone1MaskedTextBox_KeyPress(
         ByVal sender As Object,
         ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address11Tone1MaskedTextBox.KeyPress

        If e.KeyChar.ToString = "." Then

            KeyInChar = "."

        ElseIf e.KeyChar = ChrW(Keys.Return) Then

            KeyInChar = " "
            ' EnterToneHandler's return value becomes this box's text.
            Ch1Address11Tone1MaskedTextBox.Text = EnterToneHandler(Ch1Address11Tone1MaskedTextBox.Text)

        Else

            KeyInChar = " "

        End If

    End Sub
#End Region

End Class
