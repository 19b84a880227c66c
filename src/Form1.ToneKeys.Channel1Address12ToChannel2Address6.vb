' Fifteen masked text boxes for tone entry share one keystroke scheme, and each box has its own
' KeyPress handler and MaskInputRejected handler. KeyPress records in the form-level field
' KeyInChar whether the last key was a dot. On Enter it replaces the box text with what
' EnterToneHandler returns for that text. When the mask then refuses a character at zero-based
' position 3 right after a dot, the rejection handler rebuilds the text so that the three
' characters already there move one place right, in front of a literal dot. A box's two handlers
' share nothing but KeyInChar, so KeyPress must run before the rejection it explains.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only when the refused key was the dot flagged by KeyPress. A rejection caused by any
    ''' other key, or a dot refused at a position other than 3, leaves the text untouched and leaves
    ''' KeyInChar as it was.
    ''' </summary>
    Private Sub Ch1Address12Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address12Tone1MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            ' The old text is saved first because the next assignment overwrites Text, and the
            ' three leading characters would otherwise be lost.
            MaskedTextBoxContent = Ch1Address12Tone1MaskedTextBox.Text
            ' Position is zero-based, so 3 means the dot came in as the fourth character, after
            ' three characters were already in the box.
            If e.Position = 3 Then
                ' The template has six characters: four blanks, the dot at position 5 and a
                ' trailing blank. Only positions 2 to 4 are filled below, so position 1 stays
                ' blank.
                Ch1Address12Tone1MaskedTextBox.Text = "    . "
                ' Each Mid statement copies one old character one place to the right. Text is a
                ' property, so VB reads it, changes the copy and writes it back. Example: old text
                ' starting "123" becomes " 123. ".
                Mid(Ch1Address12Tone1MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch1Address12Tone1MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                ' If the old text had fewer than three characters, Mid returns an empty string for
                ' the missing slot. The Mid statement then replaces nothing, and that slot stays
                ' blank.
                Mid(Ch1Address12Tone1MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the flag that the rejection handler reads. Every keystroke overwrites it, so the flag
    ''' only ever describes the most recent key.
    ''' </summary>
    Private Sub Ch1Address12Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address12Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            ' ChrW(13) is the carriage return sent by Enter. The flag is cleared before the text
            ' is replaced, so any rejection raised while the new text is assigned finds no dot
            ' flag.
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                ' The box's current text goes through EnterToneHandler, and the return value
                ' becomes the new text.
                Me.Ch1Address12Tone1MaskedTextBox.Text = EnterToneHandler(Me.Ch1Address12Tone1MaskedTextBox.Text)
            Else
                ' Any other key clears the flag, so a later rejection of a non-dot key cannot
                ' reuse a dot pressed earlier.
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Repeats the rebuild used for Ch1Address12Tone1MaskedTextBox, but reads and writes only this
    ''' box. A refused dot after "456" gives " 456. ".
    ''' </summary>
    Private Sub Ch1Address13Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address13Tone1MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch1Address13Tone1MaskedTextBox.Text
            ' Only the fourth character position triggers the shift. A dot refused at positions 0
            ' to 2, or after position 3, passes through with the text unchanged.
            If e.Position = 3 Then
                Ch1Address13Tone1MaskedTextBox.Text = "    . "
                Mid(Ch1Address13Tone1MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch1Address13Tone1MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch1Address13Tone1MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the same KeyInChar as every other box's KeyPress, so moving focus between boxes
    ''' carries no separate state. The first key in the new box overwrites the flag anyway.
    ''' </summary>
    Private Sub Ch1Address13Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address13Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            ' Enter passes only this box's text to EnterToneHandler and leaves the other boxes
            ' alone.
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch1Address13Tone1MaskedTextBox.Text = EnterToneHandler(Me.Ch1Address13Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' The rebuild does not reset KeyInChar. After it runs, the flag still reads "." until the next
    ''' KeyPress in any box sets or clears it.
    ''' </summary>
    Private Sub Ch1Address14Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address14Tone1MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch1Address14Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                ' This assignment also discards everything after the first three old characters;
                ' only those three survive, moved into positions 2 to 4.
                Ch1Address14Tone1MaskedTextBox.Text = "    . "
                Mid(Ch1Address14Tone1MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch1Address14Tone1MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch1Address14Tone1MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' There are three outcomes: a dot sets the flag, Enter clears it and rewrites the text, and
    ''' any other key only clears it.
    ''' </summary>
    Private Sub Ch1Address14Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address14Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch1Address14Tone1MaskedTextBox.Text = EnterToneHandler(Me.Ch1Address14Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Example for this box: old text "907" followed by a refused dot leaves " 907. ", with the
    ''' fourth position now holding the 7.
    ''' </summary>
    Private Sub Ch1Address15Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch1Address15Tone1MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch1Address15Tone1MaskedTextBox.Text
            ' e.Position is the mask index at which the rejected character was aimed, and it is
            ' compared against the fixed value 3.
            If e.Position = 3 Then
                Ch1Address15Tone1MaskedTextBox.Text = "    . "
                Mid(Ch1Address15Tone1MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch1Address15Tone1MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch1Address15Tone1MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Enter branch and the other-key branch set the flag in the same way; only the Enter
    ''' branch also changes the text.
    ''' </summary>
    Private Sub Ch1Address15Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch1Address15Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch1Address15Tone1MaskedTextBox.Text = EnterToneHandler(Me.Ch1Address15Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' First channel 2 box. It uses the same template and character copy as the channel 1 boxes,
    ''' applied to its own text only.
    ''' </summary>
    Private Sub Ch2Address1Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address1Tone1MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address1Tone1MaskedTextBox.Text
            ' After the shift, the first character is always the blank from the template, so the
            ' text in front of the dot sits right-aligned in positions 2 to 4.
            If e.Position = 3 Then
                Ch2Address1Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address1Tone1MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address1Tone1MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address1Tone1MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The handler never sets e.Handled, so every key, the dot included, still goes on to the mask
    ''' for normal processing.
    ''' </summary>
    Private Sub Ch2Address1Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address1Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address1Tone1MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address1Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tone 2 counterpart of the box above. Because each KeyPress overwrites the flag before its
    ''' own box's rejection fires, a dot typed in one box does not trigger the shift in the other.
    ''' </summary>
    Private Sub Ch2Address1Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address1Tone2MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address1Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch2Address1Tone2MaskedTextBox.Text = "    . "
                Mid(Ch2Address1Tone2MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address1Tone2MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address1Tone2MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Enter result replaces only this tone 2 box's text.
    ''' </summary>
    Private Sub Ch2Address1Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address1Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address1Tone2MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address1Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 2, tone 1: a refused dot after "345" yields " 345. ".
    ''' </summary>
    Private Sub Ch2Address2Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address2Tone1MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address2Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch2Address2Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address2Tone1MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address2Tone1MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address2Tone1MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 2, tone 1: a comma or any key other than "." does not count as a dot and clears the
    ''' flag.
    ''' </summary>
    Private Sub Ch2Address2Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address2Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address2Tone1MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address2Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 2, tone 2 rebuild: positions 5 and 6 of the result always hold the dot and a blank,
    ''' whatever was typed before.
    ''' </summary>
    Private Sub Ch2Address2Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address2Tone2MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address2Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch2Address2Tone2MaskedTextBox.Text = "    . "
                Mid(Ch2Address2Tone2MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address2Tone2MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address2Tone2MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the exact character "." sets the flag, compared as a one-character string.
    ''' </summary>
    Private Sub Ch2Address2Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address2Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address2Tone2MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address2Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 3, tone 1: "600" followed by a refused dot becomes " 600. ".
    ''' </summary>
    Private Sub Ch2Address3Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address3Tone1MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address3Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch2Address3Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address3Tone1MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address3Tone1MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address3Tone1MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 3, tone 1: as in every box, Enter resets the flag before EnterToneHandler is called.
    ''' </summary>
    Private Sub Ch2Address3Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address3Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address3Tone1MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address3Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 3, tone 2: a refused non-dot key at position 3 is ignored here, because the flag
    ''' check comes before the position check.
    ''' </summary>
    Private Sub Ch2Address3Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address3Tone2MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address3Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch2Address3Tone2MaskedTextBox.Text = "    . "
                Mid(Ch2Address3Tone2MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address3Tone2MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address3Tone2MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 3, tone 2: keeps the shared flag current for the rejection handler above.
    ''' </summary>
    Private Sub Ch2Address3Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address3Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address3Tone2MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address3Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 4, tone 1: the three saved characters are copied as they are, blanks included, so "1
    ''' 2" becomes " 1 2. ".
    ''' </summary>
    Private Sub Ch2Address4Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address4Tone1MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address4Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch2Address4Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address4Tone1MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address4Tone1MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address4Tone1MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 4, tone 1: pressing Enter on an empty box still calls EnterToneHandler with the
    ''' current text.
    ''' </summary>
    Private Sub Ch2Address4Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address4Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address4Tone1MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address4Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 4, tone 2: the same shift of old positions 1 to 3 into positions 2 to 4.
    ''' </summary>
    Private Sub Ch2Address4Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address4Tone2MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address4Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch2Address4Tone2MaskedTextBox.Text = "    . "
                Mid(Ch2Address4Tone2MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address4Tone2MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address4Tone2MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 4, tone 2: same three-way handling of dot, Enter and other keys.
    ''' </summary>
    Private Sub Ch2Address4Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address4Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address4Tone2MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address4Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 5, tone 1: "250" followed by a refused dot gives " 250. ".
    ''' </summary>
    Private Sub Ch2Address5Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address5Tone1MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address5Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch2Address5Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address5Tone1MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address5Tone1MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address5Tone1MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 5, tone 1: a dot pressed here affects only the next rejection, which comes from this
    ''' box's own keystroke.
    ''' </summary>
    Private Sub Ch2Address5Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address5Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address5Tone1MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address5Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 5, tone 2: nothing happens unless the last KeyPress recorded a dot.
    ''' </summary>
    Private Sub Ch2Address5Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address5Tone2MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address5Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                Ch2Address5Tone2MaskedTextBox.Text = "    . "
                Mid(Ch2Address5Tone2MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address5Tone2MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address5Tone2MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 5, tone 2: Enter writes EnterToneHandler's result straight back into this box.
    ''' </summary>
    Private Sub Ch2Address5Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address5Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address5Tone2MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address5Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 6, tone 1, the last box handled here: same rebuild, so "888" becomes " 888. ".
    ''' </summary>
    Private Sub Ch2Address6Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch2Address6Tone1MaskedTextBox.MaskInputRejected
        Dim MaskedTextBoxContent As String
        If KeyInChar = "." Then
            MaskedTextBoxContent = Ch2Address6Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                Ch2Address6Tone1MaskedTextBox.Text = "    . "
                Mid(Ch2Address6Tone1MaskedTextBox.Text, 2, 1) = Mid(MaskedTextBoxContent, 1, 1)
                Mid(Ch2Address6Tone1MaskedTextBox.Text, 3, 1) = Mid(MaskedTextBoxContent, 2, 1)
                Mid(Ch2Address6Tone1MaskedTextBox.Text, 4, 1) = Mid(MaskedTextBoxContent, 3, 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 6, tone 1: same flag handling as the fourteen boxes above; a change to the scheme
    ''' has to be repeated in every pair.
    ''' </summary>
    Private Sub Ch2Address6Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch2Address6Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = ChrW(13) Then
                KeyInChar = " "
                Me.Ch2Address6Tone1MaskedTextBox.Text = EnterToneHandler(Me.Ch2Address6Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

End Class
