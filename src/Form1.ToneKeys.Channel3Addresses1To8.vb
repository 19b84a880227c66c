' Handles keyboard input for sixteen masked tone boxes, Address 1 Tone 2 through Address 8 Tone 2
' of channel 3, with one identical KeyPress and MaskInputRejected pair for each box. The KeyPress
' handler records in the shared KeyInChar field whether the last key was a period. The
' MaskInputRejected handler reads that field, so it relies on KeyPress running before the mask
' processes the same character. When a period is rejected at position 3, the handler shifts the
' first three characters one place right into a "    . " template. Enter passes the box text to
' Module1.EnterToneHandler and writes the result back into the box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the last key was a period and the mask refused it at zero-based position 3,
    ''' the fourth slot. The first three characters move to positions 2 to 4 in front of the dot.
    ''' For example, old text "123" becomes " 123. ". A rejection at any other position, or of any
    ''' other key, leaves the text unchanged.
    ''' </summary>
    Private Sub Ch3Address1Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address1Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            ' Captured before Text is overwritten, because the Mid lines below read the old
            ' characters from this copy.
            Dim str As String = Ch3Address1Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                ' Six-character template: four spaces, a dot at 1-based position 5, then a
                ' trailing space. The three Mid lines fill positions 2 to 4 and keep position 1
                ' blank.
                Ch3Address1Tone2MaskedTextBox.Text = "    . "
                ' If the old text is shorter than the position read, Mid returns an empty string
                ' and the Mid statement replaces nothing. For example, "12" leaves position 4
                ' blank and gives " 12 . ".
                Mid(Ch3Address1Tone2MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address1Tone2MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address1Tone2MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets KeyInChar for the next MaskInputRejected event. e.Handled is never set, so every key,
    ''' including the period, still reaches the mask.
    ''' </summary>
    Private Sub Ch3Address1Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address1Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            ' KeyInChar is shared by all sixteen boxes and holds this value until the next key is
            ' pressed in any of them.
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            ' Cleared before the handler call so that an earlier period cannot make the
            ' mask-rejection logic act on Enter.
            KeyInChar = " "
            ' Replaces the whole box text with whatever the module returns for the current text.
            Ch3Address1Tone2MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address1Tone2MaskedTextBox.Text)
        Else
            ' Any other key clears the flag, so a later rejection of a digit or letter does not
            ' trigger the dot realignment.
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 2 Tone 1 copy of the realignment. Old text "045" at a period rejected in slot 3
    ''' becomes " 045. ".
    ''' </summary>
    Private Sub Ch3Address2Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address2Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address2Tone1MaskedTextBox.Text
            ' The check uses the event position, not the caret, so the period must be the
            ' character the mask refused at index 3.
            If e.Position = 3 Then
                Ch3Address2Tone1MaskedTextBox.Text = "    . "
                Mid(Ch3Address2Tone1MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address2Tone1MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address2Tone1MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 2 Tone 1 key tracking. Enter reformats this box only, and the other keys only update
    ''' the shared flag.
    ''' </summary>
    Private Sub Ch3Address2Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address2Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address2Tone1MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address2Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 2 Tone 2 realignment. The box is rebuilt only when the refused character is a period
    ''' at index 3.
    ''' </summary>
    Private Sub Ch3Address2Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address2Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address2Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address2Tone2MaskedTextBox.Text = "    . "
                Mid(Ch3Address2Tone2MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address2Tone2MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address2Tone2MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 2 Tone 2 key tracking. The flag must be set here before the mask raises its
    ''' rejection for the same key.
    ''' </summary>
    Private Sub Ch3Address2Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address2Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address2Tone2MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address2Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 3 Tone 1 realignment. A single-character old text such as "7" yields " 7  . ",
    ''' because the missing characters leave blanks.
    ''' </summary>
    Private Sub Ch3Address3Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address3Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address3Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address3Tone1MaskedTextBox.Text = "    . "
                Mid(Ch3Address3Tone1MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address3Tone1MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address3Tone1MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 3 Tone 1 key tracking. Enter both clears the flag and replaces the text through
    ''' Module1.EnterToneHandler.
    ''' </summary>
    Private Sub Ch3Address3Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address3Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address3Tone1MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address3Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 3 Tone 2 realignment. It reads KeyInChar as written by this box's KeyPress handler
    ''' just before.
    ''' </summary>
    Private Sub Ch3Address3Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address3Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address3Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address3Tone2MaskedTextBox.Text = "    . "
                Mid(Ch3Address3Tone2MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address3Tone2MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address3Tone2MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 3 Tone 2 key tracking. The Enter branch writes back into this box, not the sender
    ''' argument.
    ''' </summary>
    Private Sub Ch3Address3Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address3Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address3Tone2MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address3Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 4 Tone 1 realignment. It overwrites the whole text, so characters after position 3
    ''' in the old text are dropped.
    ''' </summary>
    Private Sub Ch3Address4Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address4Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address4Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address4Tone1MaskedTextBox.Text = "    . "
                Mid(Ch3Address4Tone1MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address4Tone1MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address4Tone1MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 4 Tone 1 key tracking. A period sets the flag, and every other key resets it to a
    ''' space.
    ''' </summary>
    Private Sub Ch3Address4Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address4Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address4Tone1MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address4Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 4 Tone 2 realignment. An empty old text gives the bare template "    . ".
    ''' </summary>
    Private Sub Ch3Address4Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address4Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address4Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address4Tone2MaskedTextBox.Text = "    . "
                Mid(Ch3Address4Tone2MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address4Tone2MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address4Tone2MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 4 Tone 2 key tracking. It follows the same order as the other boxes: set the flag
    ''' first, then on Enter reformat the text.
    ''' </summary>
    Private Sub Ch3Address4Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address4Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address4Tone2MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address4Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 5 Tone 1 realignment. A period refused at any index other than 3 is ignored and the
    ''' text stays as typed.
    ''' </summary>
    Private Sub Ch3Address5Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address5Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address5Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address5Tone1MaskedTextBox.Text = "    . "
                Mid(Ch3Address5Tone1MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address5Tone1MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address5Tone1MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 5 Tone 1 key tracking. The period is not consumed here, so the mask still sees it
    ''' and may reject it.
    ''' </summary>
    Private Sub Ch3Address5Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address5Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address5Tone1MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address5Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 5 Tone 2 realignment. The dot lands at 1-based position 5, directly after the three
    ''' shifted characters.
    ''' </summary>
    Private Sub Ch3Address5Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address5Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address5Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address5Tone2MaskedTextBox.Text = "    . "
                Mid(Ch3Address5Tone2MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address5Tone2MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address5Tone2MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 5 Tone 2 key tracking. Each non-period key, including Enter, leaves KeyInChar as a
    ''' space.
    ''' </summary>
    Private Sub Ch3Address5Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address5Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address5Tone2MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address5Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 6 Tone 1 realignment. Old text "880" at a refused period in slot 3 becomes " 880. ".
    ''' </summary>
    Private Sub Ch3Address6Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address6Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address6Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address6Tone1MaskedTextBox.Text = "    . "
                Mid(Ch3Address6Tone1MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address6Tone1MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address6Tone1MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 6 Tone 1 key tracking. Enter sends the current text of this box to
    ''' Module1.EnterToneHandler and stores the result.
    ''' </summary>
    Private Sub Ch3Address6Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address6Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address6Tone1MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address6Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 6 Tone 2 realignment. The old text is copied first, because the template assignment
    ''' wipes it.
    ''' </summary>
    Private Sub Ch3Address6Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address6Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address6Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address6Tone2MaskedTextBox.Text = "    . "
                Mid(Ch3Address6Tone2MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address6Tone2MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address6Tone2MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 6 Tone 2 key tracking. The shared flag means the last key typed in any of the
    ''' sixteen boxes decides the next rejection.
    ''' </summary>
    Private Sub Ch3Address6Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address6Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address6Tone2MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address6Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 7 Tone 1 realignment. Position 1 of the rebuilt text is always left as a space.
    ''' </summary>
    Private Sub Ch3Address7Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address7Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address7Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address7Tone1MaskedTextBox.Text = "    . "
                Mid(Ch3Address7Tone1MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address7Tone1MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address7Tone1MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 7 Tone 1 key tracking. The value is compared as a string, so only the period
    ''' character sets the flag.
    ''' </summary>
    Private Sub Ch3Address7Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address7Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address7Tone1MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address7Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 7 Tone 2 realignment. Only three old characters are kept, and they shift right by
    ''' exactly one slot.
    ''' </summary>
    Private Sub Ch3Address7Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address7Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address7Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address7Tone2MaskedTextBox.Text = "    . "
                Mid(Ch3Address7Tone2MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address7Tone2MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address7Tone2MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 7 Tone 2 key tracking. Enter reformats through the module call after the flag is
    ''' cleared.
    ''' </summary>
    Private Sub Ch3Address7Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address7Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address7Tone2MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address7Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 8 Tone 1 realignment. It takes effect only when the preceding KeyPress stored a
    ''' period.
    ''' </summary>
    Private Sub Ch3Address8Tone1MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address8Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address8Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address8Tone1MaskedTextBox.Text = "    . "
                Mid(Ch3Address8Tone1MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address8Tone1MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address8Tone1MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 8 Tone 1 key tracking. The period sets the flag, Enter clears it and reformats the
    ''' box, and any other key clears it.
    ''' </summary>
    Private Sub Ch3Address8Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address8Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address8Tone1MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address8Tone1MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

    ''' <summary>
    ''' Address 8 Tone 2 realignment, the last of the sixteen. Old text "5" becomes " 5  . ".
    ''' </summary>
    Private Sub Ch3Address8Tone2MaskedTextBox_MaskInputRejected(ByVal sender As Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch3Address8Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim str As String = Ch3Address8Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch3Address8Tone2MaskedTextBox.Text = "    . "
                Mid(Ch3Address8Tone2MaskedTextBox.Text, 2, 1) = Mid(str, 1, 1)
                Mid(Ch3Address8Tone2MaskedTextBox.Text, 3, 1) = Mid(str, 2, 1)
                Mid(Ch3Address8Tone2MaskedTextBox.Text, 4, 1) = Mid(str, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 8 Tone 2 key tracking. It must keep running before the mask's rejection handler for
    ''' the dot realignment above to work.
    ''' </summary>
    Private Sub Ch3Address8Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch3Address8Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        ElseIf e.KeyChar = Chr(13) Then
            KeyInChar = " "
            Ch3Address8Tone2MaskedTextBox.Text = Module1.EnterToneHandler(Ch3Address8Tone2MaskedTextBox.Text)
        Else
            KeyInChar = " "
        End If
    End Sub

End Class
