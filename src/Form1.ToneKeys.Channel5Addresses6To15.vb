' Handles keyboard entry for the channel 5 tone boxes of addresses 6 to 15, plus several option
' controls on the form. Each tone box has a KeyPress handler that records in the shared KeyInChar
' field whether the last key was a dot. Its MaskInputRejected handler then uses that record: when
' the mask rejects the dot at position 3, it rebuilds the text so the three typed characters sit
' just before a fixed dot. Pressing Enter passes the box's text through EnterToneHandler and
' writes the result back. The remaining handlers mirror the scan waiting time, enable or disable
' the manual alert time, refill the band list, and recompute the tone frequency separation before
' rechecking all five channels.
Imports System.io
Partial Public Class Form1
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Runs after the KeyPress handler below has set KeyInChar, because the mask validates a typed
   ''' character only after the KeyPress event. Only a rejected dot at zero-based position 3, that
   ''' is after three characters, is reworked. Any other rejection leaves the text as the mask left
   ''' it.
   ''' </summary>
   Private Sub Ch5Address6Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address6Tone2MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         ' The old text is saved first because the next assignment overwrites Text, and the three
         ' copies below read from the saved value.
         TempStr = Ch5Address6Tone2MaskedTextBox.Text
         If e.Position = 3 Then
            ' The template holds four blanks, a dot and a blank. The three saved characters then
            ' fill places 2 to 4, leaving place 1 blank. For example, saved text "123" is written
            ' back as " 123. ", which puts the dot after the third character.
            Ch5Address6Tone2MaskedTextBox.Text = "    . "
            ' A Mid statement on a property reads Text, replaces one character and assigns the
            ' whole string back, so each of these three lines rewrites the box once.
            Mid(Ch5Address6Tone2MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address6Tone2MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address6Tone2MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   Private Sub Ch5Address6Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address6Tone2MaskedTextBox.KeyPress
      ' KeyInChar is one field shared by every tone box. Each keypress sets it one way or the
      ' other, so a dot from an earlier key or from another box cannot trigger the rejected-input
      ' rework.
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         ' KeyInChar is cleared before the text is replaced. If the returned text is itself
         ' rejected by the mask, the rejection handler therefore skips the dot rework.
         KeyInChar = " "
         ' The box's current text goes through EnterToneHandler, and its return value replaces the
         ' text in place.
         Ch5Address6Tone2MaskedTextBox.Text = EnterToneHandler(Ch5Address6Tone2MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' This is the same dot rework as for the address 6 tone 2 box, here on the address 7 tone 1
   ''' box. For example, saved "456" is written back as " 456. ".
   ''' </summary>
   Private Sub Ch5Address7Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address7Tone1MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address7Tone1MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address7Tone1MaskedTextBox.Text = "    . "
            Mid(Ch5Address7Tone1MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address7Tone1MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address7Tone1MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' This handler records the dot or clears KeyInChar before the mask checks the key, as for the
   ''' other tone boxes. On Enter it applies EnterToneHandler.
   ''' </summary>
   Private Sub Ch5Address7Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address7Tone1MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address7Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address7Tone1MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' For address 7 tone 2, only a dot rejected at position 3 is reworked. A rejected digit, or a
   ''' dot rejected elsewhere, changes nothing here.
   ''' </summary>
   Private Sub Ch5Address7Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address7Tone2MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address7Tone2MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address7Tone2MaskedTextBox.Text = "    . "
            Mid(Ch5Address7Tone2MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address7Tone2MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address7Tone2MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' On Enter, KeyInChar is reset first, and then the address 7 tone 2 text is rewritten with
   ''' EnterToneHandler's result.
   ''' </summary>
   Private Sub Ch5Address7Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address7Tone2MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address7Tone2MaskedTextBox.Text = EnterToneHandler(Ch5Address7Tone2MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' For address 8 tone 1, the characters at places 1 to 3 of the saved text move one place right,
   ''' ahead of the dot at place 5.
   ''' </summary>
   Private Sub Ch5Address8Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address8Tone1MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address8Tone1MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address8Tone1MaskedTextBox.Text = "    . "
            Mid(Ch5Address8Tone1MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address8Tone1MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address8Tone1MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' Any key other than dot or Enter, digits included, sets KeyInChar to a blank. A later
   ''' rejection on any box is then not mistaken for a dot.
   ''' </summary>
   Private Sub Ch5Address8Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address8Tone1MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address8Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address8Tone1MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' For address 8 tone 2: if the saved text has fewer than three characters, Mid returns an empty
   ''' string, and the matching place in the template stays blank.
   ''' </summary>
   Private Sub Ch5Address8Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address8Tone2MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address8Tone2MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address8Tone2MaskedTextBox.Text = "    . "
            Mid(Ch5Address8Tone2MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address8Tone2MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address8Tone2MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' KeyInChar is set before the mask sees the key. Pressing Enter in the address 8 tone 2 box
   ''' also replaces its text with EnterToneHandler's result.
   ''' </summary>
   Private Sub Ch5Address8Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address8Tone2MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address8Tone2MaskedTextBox.Text = EnterToneHandler(Ch5Address8Tone2MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' For address 9 tone 1, a dot typed as the fourth character, for example after "147", yields "
   ''' 147. ".
   ''' </summary>
   Private Sub Ch5Address9Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address9Tone1MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address9Tone1MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address9Tone1MaskedTextBox.Text = "    . "
            Mid(Ch5Address9Tone1MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address9Tone1MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address9Tone1MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' For address 9 tone 1, the flag set here is what the rejection handler above tests for the
   ''' same keystroke.
   ''' </summary>
   Private Sub Ch5Address9Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address9Tone1MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address9Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address9Tone1MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' For address 9 tone 2 the rework is the same, and the template's trailing blank at place 6 is
   ''' left as is.
   ''' </summary>
   Private Sub Ch5Address9Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address9Tone2MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address9Tone2MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address9Tone2MaskedTextBox.Text = "    . "
            Mid(Ch5Address9Tone2MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address9Tone2MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address9Tone2MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' On Enter in the address 9 tone 2 box, KeyInChar is cleared, and then the box's text is
   ''' replaced by whatever EnterToneHandler returns.
   ''' </summary>
   Private Sub Ch5Address9Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address9Tone2MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address9Tone2MaskedTextBox.Text = EnterToneHandler(Ch5Address9Tone2MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' For address 10 tone 1, saved "250" is written back as " 250. ".
   ''' </summary>
   Private Sub Ch5Address10Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address10Tone1MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address10Tone1MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address10Tone1MaskedTextBox.Text = "    . "
            Mid(Ch5Address10Tone1MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address10Tone1MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address10Tone1MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' Key tracking for address 10 tone 1 uses the same KeyInChar field as every other tone box on
   ''' the form.
   ''' </summary>
   Private Sub Ch5Address10Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address10Tone1MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address10Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address10Tone1MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' Address 10 tone 2 is the last Tone2 box in this file. Addresses 11 to 15 have Tone1 handlers
   ''' only.
   ''' </summary>
   Private Sub Ch5Address10Tone2MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address10Tone2MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address10Tone2MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address10Tone2MaskedTextBox.Text = "    . "
            Mid(Ch5Address10Tone2MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address10Tone2MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address10Tone2MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' Enter rewrites the address 10 tone 2 text. Dot and all other keys only set KeyInChar.
   ''' </summary>
   Private Sub Ch5Address10Tone2MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address10Tone2MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address10Tone2MaskedTextBox.Text = EnterToneHandler(Ch5Address10Tone2MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' For address 11 tone 1, a rejection at any position other than 3 returns without touching the
   ''' text.
   ''' </summary>
   Private Sub Ch5Address11Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address11Tone1MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address11Tone1MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address11Tone1MaskedTextBox.Text = "    . "
            Mid(Ch5Address11Tone1MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address11Tone1MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address11Tone1MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' Key tracking for address 11 tone 1. Resetting KeyInChar to a blank on ordinary keys keeps the
   ''' dot rework tied to the keystroke that caused the rejection.
   ''' </summary>
   Private Sub Ch5Address11Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address11Tone1MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address11Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address11Tone1MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' For address 12 tone 1, saved "088" is written back as " 088. ". The leading zero is kept
   ''' because the characters are copied as text.
   ''' </summary>
   Private Sub Ch5Address12Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address12Tone1MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address12Tone1MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address12Tone1MaskedTextBox.Text = "    . "
            Mid(Ch5Address12Tone1MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address12Tone1MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address12Tone1MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' For address 12 tone 1 keys, a dot sets the flag, Enter clears it and applies
   ''' EnterToneHandler, and any other key clears it.
   ''' </summary>
   Private Sub Ch5Address12Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address12Tone1MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address12Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address12Tone1MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' For address 13 tone 1, the same three characters are shifted in front of the dot at place 5.
   ''' </summary>
   Private Sub Ch5Address13Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address13Tone1MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address13Tone1MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address13Tone1MaskedTextBox.Text = "    . "
            Mid(Ch5Address13Tone1MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address13Tone1MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address13Tone1MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' Key tracking for address 13 tone 1 follows the same flow as the other tone boxes.
   ''' </summary>
   Private Sub Ch5Address13Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address13Tone1MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address13Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address13Tone1MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' For address 14 tone 1, the saved text is read before the template overwrites it.
   ''' </summary>
   Private Sub Ch5Address14Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address14Tone1MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address14Tone1MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address14Tone1MaskedTextBox.Text = "    . "
            Mid(Ch5Address14Tone1MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address14Tone1MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address14Tone1MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' For address 14 tone 1, Enter replaces the text with EnterToneHandler's result.
   ''' </summary>
   Private Sub Ch5Address14Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address14Tone1MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address14Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address14Tone1MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' Address 15 tone 1 is the last tone box handled here, with the same dot rework at position 3.
   ''' </summary>
   Private Sub Ch5Address15Tone1MaskedTextBox_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles Ch5Address15Tone1MaskedTextBox.MaskInputRejected
      Dim TempStr As String
      If KeyInChar = "." Then
         TempStr = Ch5Address15Tone1MaskedTextBox.Text
         If e.Position = 3 Then
            Ch5Address15Tone1MaskedTextBox.Text = "    . "
            Mid(Ch5Address15Tone1MaskedTextBox.Text, 2, 1) = Mid(TempStr, 1, 1)
            Mid(Ch5Address15Tone1MaskedTextBox.Text, 3, 1) = Mid(TempStr, 2, 1)
            Mid(Ch5Address15Tone1MaskedTextBox.Text, 4, 1) = Mid(TempStr, 3, 1)
         End If
      End If
   End Sub

   ''' <summary>
   ''' Key tracking for address 15 tone 1, with the same dot, Enter and blank cases as the other
   ''' boxes.
   ''' </summary>
   Private Sub Ch5Address15Tone1MaskedTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ch5Address15Tone1MaskedTextBox.KeyPress
      If e.KeyChar.ToString = "." Then
         KeyInChar = "."
      ElseIf e.KeyChar = Chr(Keys.Enter) Then
         KeyInChar = " "
         Ch5Address15Tone1MaskedTextBox.Text = EnterToneHandler(Ch5Address15Tone1MaskedTextBox.Text)
      Else
         KeyInChar = " "
      End If
   End Sub

   ''' <summary>
   ''' Keeps ScanWaitingTime on the same index as ScanWaitingTimeInScan, so both lists must hold
   ''' their items in the same order. An index beyond ScanWaitingTime's item count makes the
   ''' assignment throw ArgumentOutOfRangeException. An index of -1 clears its selection as well.
   ''' </summary>
   Private Sub ScanWaitingTimeInScan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanWaitingTimeInScan.SelectedIndexChanged
      ScanWaitingTime.SelectedIndex = ScanWaitingTimeInScan.SelectedIndex
   End Sub

   Private Sub AlertTimeOption_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlertTimeOption.SelectedIndexChanged
      ' The choice is made on the displayed text, not the index, so any other text leaves
      ' ManualAlertTime's state unchanged. Automatic disables and greys the manual field, and
      ' manual enables it with a white background.
      Select Case AlertTimeOption.Text
         Case "Automatic Alert time"
            ManualAlertTime.BackColor = Color.LightGray
            ManualAlertTime.Enabled = False
         Case "Manual Alert time"
            ManualAlertTime.BackColor = Color.White
            ManualAlertTime.Enabled = True
      End Select
   End Sub

   Private Sub VHFOrUHF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VHFOrUHF.SelectedIndexChanged

      ' Clearing first keeps the items of the previously chosen band out of the list.
      Band.Items.Clear()
      ' Only the exact text "3:VHF" selects the VHF list. Every other selection, including an
      ' empty one, loads UHFBand.
      If VHFOrUHF.Text = "3:VHF" Then
         Band.Items.AddRange(VHFBand)
         ' The first band is selected after each refill. This assignment throws if the loaded
         ' array is empty.
         Band.SelectedIndex = 0
      Else
         Band.Items.AddRange(UHFBand)
         Band.SelectedIndex = 0
      End If

   End Sub

   Private Sub ToneFrequencyResolution_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToneFrequencyResolution.SelectedIndexChanged
      ' Separation is (index × 0.2 + 0.5) / 100, rising by 0.002 per step. Index 0 gives 0.005,
      ' index 1 gives about 0.007 and index 2 about 0.009. With no selection (-1) the result is
      ' about 0.003.
      ToneFrequencySeparation = (ToneFrequencyResolution.SelectedIndex * 0.2 + 0.1 + 0.4) / 100

      ' All five error flags are cleared before the checks, so an error found under the old
      ' separation does not survive the change.
      General1ToneFrequencySeparationError = False
      General2ToneFrequencySeparationError = False
      General3ToneFrequencySeparationError = False
      General4ToneFrequencySeparationError = False
      General5ToneFrequencySeparationError = False

      ' The five general pages have their colours restored before the checks below run under the
      ' new separation.
      ResumeGeneral1PageColor()
      ResumeGeneral2PageColor()
      ResumeGeneral3PageColor()
      ResumeGeneral4PageColor()
      ResumeGeneral5PageColor()

      ' Each channel is checked against the new ToneFrequencySeparation. The flags are read only
      ' after all five checks have run.
      WholeChannel1ToneFrequencySeparationCheckOk()
      WholeChannel2ToneFrequencySeparationCheckOk()
      WholeChannel3ToneFrequencySeparationCheckOk()
      WholeChannel4ToneFrequencySeparationCheckOk()
      WholeChannel5ToneFrequencySeparationCheckOk()

      ' A single message is shown if any of the five flags is set after the checks, however many
      ' channels failed.
      If General1ToneFrequencySeparationError = True OrElse General2ToneFrequencySeparationError = True OrElse General3ToneFrequencySeparationError = True OrElse General4ToneFrequencySeparationError = True OrElse General5ToneFrequencySeparationError = True Then
         MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
      End If

   End Sub


End Class
