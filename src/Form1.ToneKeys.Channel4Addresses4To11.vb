' Handles keystrokes in the channel 4 tone boxes for addresses 4 through 11, fifteen boxes in all:
' two per address, and only tone 1 for address 11. Each KeyPress handler records in the form-wide
' KeyInChar field whether the latest key was a period, and on Enter replaces the box text with
' what EnterToneHandler returns for it. Each MaskInputRejected handler reads that field, so it
' depends on KeyPress having already run for the same keystroke. When a refused period arrives at
' zero-based position 3, the handler rebuilds the text so the three characters already typed move
' one place right, with the period after them.
Imports System.Drawing  'for SystemFonts
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices   'for DLLImport
Imports System.IO    'for StreamWriter
Imports System.Deployment.Application

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when the mask refuses a character typed into the address 4 tone 1 box. Only a refused
    ''' period at zero-based position 3, the fourth character, changes anything; a refused period
    ''' anywhere else, or any other refused key, leaves the text as the mask left it.
    ''' </summary>
    Private Sub Ch4Address4Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address4Tone1MaskedTextBox.MaskInputRejected

        ' KeyInChar holds the key last seen by whichever KeyPress handler ran most recently, so
        ' this test reflects the keystroke the mask has just refused in this box.
        If KeyInChar = "." Then
            ' The old text is saved before Text is overwritten, because the lines below copy its
            ' first three characters from this copy.
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address4Tone1MaskedTextBox.Text
            ' Worked case: with temp starting "146", the string built below is " 146. " before any
            ' reformatting by the mask. The three digits sit in characters 2 to 4 and the period
            ' is fifth.
            If e.Position = 3 Then
                ' Template of four spaces, a period and a space, six characters in all; characters
                ' 2 to 4 are filled in next.
                Ch4Address4Tone1MaskedTextBox.Text = "    . "
                ' Each Mid statement reads Text, replaces one character, and assigns the whole
                ' string back to the property, so Text is set three more times. If temp has fewer
                ' than three characters, Mid(temp, n, 1) returns an empty string and that slot
                ' keeps its space.
                Mid(Ch4Address4Tone1MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address4Tone1MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address4Tone1MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Classifies each key typed into this box before the mask handles it. A period sets the flag
    ''' that MaskInputRejected tests, and every other key clears it, so a period counts only for the
    ''' keystroke that typed it.
    ''' </summary>
    Private Sub Ch4Address4Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address4Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            ' Chr(Keys.Return) is character 13, the character KeyPress reports for the Enter key.
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                ' The current text is passed to EnterToneHandler and replaced wholesale by its
                ' return value. The flag was cleared just above, so a rejection raised while that
                ' text is applied is not treated as a period.
                Ch4Address4Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address4Tone1MaskedTextBox.Text)
            Else
                ' Digits, Backspace and every other key clear the flag here as well.
                KeyInChar = " "
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same period handling for the address 4 tone 2 box. It shares KeyInChar with every other box
    ''' in this class, which works only because each KeyPress writes the flag before its own box's
    ''' mask can reject the key.
    ''' </summary>
    Private Sub Ch4Address4Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address4Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address4Tone2MaskedTextBox.Text
            ' Position is zero-based, so 3 means the period was typed as the fourth character,
            ' after three others.
            If e.Position = 3 Then
                Ch4Address4Tone2MaskedTextBox.Text = "    . "
                Mid(Ch4Address4Tone2MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address4Tone2MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address4Tone2MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same key classification for the address 4 tone 2 box; a period sets the shared flag, and
    ''' every other key resets it to a space.
    ''' </summary>
    Private Sub Ch4Address4Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address4Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                ' Enter hands this box's own text to EnterToneHandler and shows whatever string
                ' comes back.
                Ch4Address4Tone2MaskedTextBox.Text = EnterToneHandler(Ch4Address4Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If

    End Sub

    ''' <summary>
    ''' Period handling for the address 5 tone 1 box, with the same single trigger: a refused period
    ''' at position 3.
    ''' </summary>
    Private Sub Ch4Address5Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address5Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address5Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                ' The template is applied first, and characters 2 to 4 are filled from the saved
                ' text, so the old fourth and later characters are dropped.
                Ch4Address5Tone1MaskedTextBox.Text = "    . "
                Mid(Ch4Address5Tone1MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address5Tone1MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address5Tone1MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 5 tone 1 box. It must run for a keystroke before that
    ''' box's MaskInputRejected handler, which reads the flag set here.
    ''' </summary>
    Private Sub Ch4Address5Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address5Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address5Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address5Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub


    ''' <summary>
    ''' Period handling for the address 5 tone 2 box. Nothing is done unless the last KeyPress saw a
    ''' period and the mask refused it at position 3.
    ''' </summary>
    Private Sub Ch4Address5Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address5Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address5Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                ' With temp "72" only, the result is " 72 . ": the third copy takes an empty
                ' string and leaves the fourth character a space.
                Ch4Address5Tone2MaskedTextBox.Text = "    . "
                Mid(Ch4Address5Tone2MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address5Tone2MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address5Tone2MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 5 tone 2 box; only a period leaves the flag set after
    ''' this handler returns.
    ''' </summary>
    Private Sub Ch4Address5Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address5Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                ' The Enter path resets the flag before replacing the text with EnterToneHandler's
                ' result for this box.
                Ch4Address5Tone2MaskedTextBox.Text = EnterToneHandler(Ch4Address5Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If

    End Sub

    ''' <summary>
    ''' Period handling for the address 6 tone 1 box. A period refused at any position other than 3
    ''' is simply dropped.
    ''' </summary>
    Private Sub Ch4Address6Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address6Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address6Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                ' Characters 1 and 6 of the template stay spaces, and character 5 stays the
                ' period.
                Ch4Address6Tone1MaskedTextBox.Text = "    . "
                Mid(Ch4Address6Tone1MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address6Tone1MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address6Tone1MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 6 tone 1 box; Enter also triggers the EnterToneHandler
    ''' rewrite of this box's text.
    ''' </summary>
    Private Sub Ch4Address6Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address6Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address6Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address6Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub


    ''' <summary>
    ''' Period handling for the address 6 tone 2 box, shifting the first three saved characters one
    ''' place right.
    ''' </summary>
    Private Sub Ch4Address6Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address6Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address6Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                ' Worked case: temp "908" gives " 908. " before the mask applies its format.
                Ch4Address6Tone2MaskedTextBox.Text = "    . "
                Mid(Ch4Address6Tone2MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address6Tone2MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address6Tone2MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 6 tone 2 box; the flag is overwritten on every key, so no
    ''' earlier period carries over.
    ''' </summary>
    Private Sub Ch4Address6Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address6Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address6Tone2MaskedTextBox.Text = EnterToneHandler(Ch4Address6Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If

    End Sub

    ''' <summary>
    ''' Period handling for the address 7 tone 1 box; the flag read here is the one its KeyPress
    ''' handler set for the same keystroke.
    ''' </summary>
    Private Sub Ch4Address7Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address7Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address7Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                ' The template overwrites everything typed so far; only characters 1 to 3 of the
                ' saved text survive, in new positions.
                Ch4Address7Tone1MaskedTextBox.Text = "    . "
                Mid(Ch4Address7Tone1MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address7Tone1MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address7Tone1MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 7 tone 1 box; Enter replaces its text with
    ''' EnterToneHandler's result.
    ''' </summary>
    Private Sub Ch4Address7Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address7Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address7Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address7Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If

    End Sub

    ''' <summary>
    ''' Period handling for the address 7 tone 2 box, triggered only by a refused period at
    ''' zero-based position 3.
    ''' </summary>
    Private Sub Ch4Address7Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address7Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address7Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                ' Characters 2, 3 and 4 receive the saved characters 1, 2 and 3, in that order.
                Ch4Address7Tone2MaskedTextBox.Text = "    . "
                Mid(Ch4Address7Tone2MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address7Tone2MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address7Tone2MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 7 tone 2 box; every key other than a period resets the
    ''' shared flag to a space.
    ''' </summary>
    Private Sub Ch4Address7Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address7Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address7Tone2MaskedTextBox.Text = EnterToneHandler(Ch4Address7Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub


    ''' <summary>
    ''' Period handling for the address 8 tone 1 box; a refused key that is not a period leaves the
    ''' text untouched.
    ''' </summary>
    Private Sub Ch4Address8Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address8Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address8Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                ' With temp "5", the result is " 5  . ": only the first copy has a character to
                ' place.
                Ch4Address8Tone1MaskedTextBox.Text = "    . "
                Mid(Ch4Address8Tone1MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address8Tone1MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address8Tone1MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 8 tone 1 box, feeding the flag its MaskInputRejected
    ''' handler reads.
    ''' </summary>
    Private Sub Ch4Address8Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address8Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address8Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address8Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub


    ''' <summary>
    ''' Period handling for the address 8 tone 2 box; the first three saved characters move one
    ''' place right.
    ''' </summary>
    Private Sub Ch4Address8Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address8Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address8Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                ' Six-character template; the period always ends up fifth, whatever the saved text
                ' held.
                Ch4Address8Tone2MaskedTextBox.Text = "    . "
                Mid(Ch4Address8Tone2MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address8Tone2MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address8Tone2MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 8 tone 2 box; Enter sends its current text through
    ''' EnterToneHandler.
    ''' </summary>
    Private Sub Ch4Address8Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address8Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address8Tone2MaskedTextBox.Text = EnterToneHandler(Ch4Address8Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If

    End Sub

    ''' <summary>
    ''' Period handling for the address 9 tone 1 box, with the same position 3 trigger as every
    ''' other box here.
    ''' </summary>
    Private Sub Ch4Address9Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address9Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address9Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                ' Worked case: temp "333" gives " 333. " before the mask formats it.
                Ch4Address9Tone1MaskedTextBox.Text = "    . "
                Mid(Ch4Address9Tone1MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address9Tone1MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address9Tone1MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 9 tone 1 box; the flag stays set only after a period.
    ''' </summary>
    Private Sub Ch4Address9Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address9Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address9Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address9Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If

    End Sub

    ''' <summary>
    ''' Period handling for the address 9 tone 2 box; nothing changes unless the flag holds a
    ''' period.
    ''' </summary>
    Private Sub Ch4Address9Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address9Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address9Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                ' Any saved characters past the third are discarded once the template is applied.
                Ch4Address9Tone2MaskedTextBox.Text = "    . "
                Mid(Ch4Address9Tone2MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address9Tone2MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address9Tone2MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 9 tone 2 box; Enter resets the flag and then rewrites the
    ''' text.
    ''' </summary>
    Private Sub Ch4Address9Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address9Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address9Tone2MaskedTextBox.Text = EnterToneHandler(Ch4Address9Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Period handling for the address 10 tone 1 box, rebuilding its text around a fifth-character
    ''' period.
    ''' </summary>
    Private Sub Ch4Address10Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address10Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address10Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                ' Three one-character Mid writes follow, each reassigning the box's Text property.
                Ch4Address10Tone1MaskedTextBox.Text = "    . "
                Mid(Ch4Address10Tone1MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address10Tone1MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address10Tone1MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 10 tone 1 box; its flag value is shared with every other
    ''' tone box in this class.
    ''' </summary>
    Private Sub Ch4Address10Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address10Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address10Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address10Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub


    ''' <summary>
    ''' Period handling for the address 10 tone 2 box, acting only when a period is refused at
    ''' position 3.
    ''' </summary>
    Private Sub Ch4Address10Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address10Tone2MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address10Tone2MaskedTextBox.Text
            If e.Position = 3 Then
                ' With temp "81", the result is " 81 . ", because Mid(temp, 3, 1) is empty.
                Ch4Address10Tone2MaskedTextBox.Text = "    . "
                Mid(Ch4Address10Tone2MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address10Tone2MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address10Tone2MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 10 tone 2 box; Enter passes its text to EnterToneHandler
    ''' and shows the result.
    ''' </summary>
    Private Sub Ch4Address10Tone2MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address10Tone2MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                Ch4Address10Tone2MaskedTextBox.Text = EnterToneHandler(Ch4Address10Tone2MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If

    End Sub

    ''' <summary>
    ''' Period handling for the address 11 tone 1 box, the last box given these handlers.
    ''' </summary>
    Private Sub Ch4Address11Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch4Address11Tone1MaskedTextBox.MaskInputRejected
        If KeyInChar = "." Then
            Dim temp As String
            'if a period was entered then move all characters after the current position right one space
            temp = Ch4Address11Tone1MaskedTextBox.Text
            If e.Position = 3 Then
                ' Worked case: temp "250" gives " 250. ", the digits shifted right ahead of the
                ' period.
                Ch4Address11Tone1MaskedTextBox.Text = "    . "
                Mid(Ch4Address11Tone1MaskedTextBox.Text, 2, 1) = Mid(temp, 1, 1)
                Mid(Ch4Address11Tone1MaskedTextBox.Text, 3, 1) = Mid(temp, 2, 1)
                Mid(Ch4Address11Tone1MaskedTextBox.Text, 4, 1) = Mid(temp, 3, 1)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Key classification for the address 11 tone 1 box; a period sets the flag, and every other
    ''' key clears it.
    ''' </summary>
    Private Sub Ch4Address11Tone1MaskedTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch4Address11Tone1MaskedTextBox.KeyPress
        If e.KeyChar.ToString = "." Then
            KeyInChar = "."
        Else
            If e.KeyChar = Chr(Keys.Return) Then
                'enter key was pressed
                KeyInChar = " "
                ' Enter replaces the text with EnterToneHandler's result, after the flag has been
                ' cleared.
                Ch4Address11Tone1MaskedTextBox.Text = EnterToneHandler(Ch4Address11Tone1MaskedTextBox.Text)
            Else
                KeyInChar = " "
            End If
        End If
    End Sub

End Class
