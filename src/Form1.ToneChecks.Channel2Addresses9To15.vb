' Validates the tone-frequency masked text boxes for channel 2 addresses 9 to 15, with one
' Validated handler for each of eight boxes, and every handler follows the same order. A box
' holding exactly four spaces and a dot clears that address's tone boxes, its text box and its Yes
' check box. Otherwise the text must convert to Single, and a nonzero value must fall within
' ToneFrequencyMinimum and ToneFrequencyMaximum before the separation check runs and ToneFormat
' rewrites the text. Results pass through form-level General2ToneFrequency flags, and any raised
' flag beeps, switches TabControl2 to General2TabPage and shows the tone error message.
Option Explicit On

Imports Microsoft.VisualBasic
Imports System

Partial Public Class Form1
    Inherits System.Windows.Forms.Form




#Region " Channel 2 Tab Page "

    ''' <summary>
    ''' Runs after the address 9 second-tone box has passed validation. It converts, range-checks
    ''' and reformats the box's text, or clears the whole address when the box is blank, and reports
    ''' any failure through the shared flags and a message box.
    ''' </summary>
    Private Sub CH2Address9Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address9Tone2MaskedTextBox.Validated
        ' Exactly four spaces and a dot is treated as no entry. Blanking the second tone also
        ' clears the first tone, the address text box and the Yes check, so this path leaves
        ' neither tone of the address set.
        If Ch2Address9Tone2MaskedTextBox.Text = "    ." Then
            Ch2Address9Tone1MaskedTextBox.Text = ""
            Ch2Address9Tone2MaskedTextBox.Text = ""
            Ch2Address9TextBox.Text = ""
            Ch2Address9Yes.CheckState = CheckState.Unchecked
        Else
            'perform out of range check
            'Check for valid numeric input
            Try
                ' Assigning the String to a Single relies on implicit Visual Basic conversion.
                ' Text that does not parse as a number throws InvalidCastException, the only
                ' exception caught here. The variable is never read, because the assignment exists
                ' only as the test.
                Dim MaskedTextboxNumericVal As Single
                MaskedTextboxNumericVal = Ch2Address9Tone2MaskedTextBox.Text
            Catch ex As InvalidCastException
                ' On a failed conversion, focus goes back to the box and the pointer becomes an
                ' I-beam so the user can retype. Only the exception flag is set; the range and
                ' separation flags keep whatever an earlier handler left in them.
                Ch2Address9Tone2MaskedTextBox.Focus()
                Ch2Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam()
                General2ToneFrequencyExceptionError = True

                ' Jumping to ToneErrorCheck skips the range check, the separation call and
                ' ToneFormat, so text that would not convert stays in the box as typed.
                GoTo ToneErrorCheck
            End Try
            ' Reached only after a successful conversion. ResumeGeneral2PageColor runs here,
            ' before the range result is known, so it runs even when the range test below then
            ' fails.
            General2ToneFrequencyExceptionError = False
            ResumeGeneral2PageColor()

            'Out of range check
            General2ToneFrequencyRangeError = False
            ' Both flags are cleared before testing, so a failure recorded while validating an
            ' earlier box does not trigger the message for this one.
            General2ToneFrequencySeparationError = False
            ' A value of zero means no tone and skips both the range and separation checks, with
            ' both flags cleared.
            If CSng(Ch2Address9Tone2MaskedTextBox.Text) <> 0 Then
                ' Bounds are inclusive: a value equal to ToneFrequencyMaximum or
                ' ToneFrequencyMinimum passes, while ToneFrequencyMaximum plus 0.0001 sets the
                ' range flag. The text is converted again for each comparison, which cannot fail
                ' because the same text already converted once. After this test the separation
                ' call and ToneFormat still run, even for an out-of-range value.
                If CSng(Ch2Address9Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch2Address9Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address9Tone2MaskedTextBox.Focus()
                    Ch2Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
                    ' The separation call below discards its return value, and this method only
                    ' ever clears General2ToneFrequencySeparationError. The separation flag read
                    ' at the error test therefore changes only if that call sets it.
                    General2ToneFrequencyRangeError = True
                End If

                'Check for possible unit gain because of tone separation
                ' The call's return value is not used.
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            'convert to four decimal places
            Ch2Address9Tone2MaskedTextBox.Text = ToneFormat((Ch2Address9Tone2MaskedTextBox.Text))

            'Temperarily disable the tab deselection event.
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

            ' Every path, including the GoTo from a failed conversion, reaches the ToneErrorCheck
            ' label, where the Deselecting handler is detached before this test. Any one of the
            ' three flags is enough. An entered zero leaves all three false, so it never shows the
            ' message.
            If General2ToneFrequencyExceptionError = True Or General2ToneFrequencySeparationError = True Or General2ToneFrequencyRangeError = True Then
                Beep()
                ' The page switch happens while TabControl2_Deselecting is detached, so setting
                ' SelectedTab from code does not run that handler.
                TabControl2.SelectedTab = General2TabPage
                MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
                ' Re-attached only after the modal message box is dismissed, so the handler is
                ' back in place before the user can change tabs again.
                AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same order for the first tone of address 10. A blank entry clears both address 10 tone
    ''' boxes, its text box and its Yes check, matching the second-tone handler below, so blanking
    ''' either tone removes the whole address.
    ''' </summary>
    Private Sub CH2Address10Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address10Tone1MaskedTextBox.Validated
        If Ch2Address10Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address10Tone1MaskedTextBox.Text = ""
            Ch2Address10Tone2MaskedTextBox.Text = ""
            Ch2Address10TextBox.Text = ""
            Ch2Address10Yes.CheckState = CheckState.Unchecked
        Else
            'perform out of range check
            'Check for valid numeric input
            Try
                Dim MaskedTextboxNumericVal As Single
                ' The parsed value is thrown away; the steps below convert the text again with
                ' CSng.
                MaskedTextboxNumericVal = Ch2Address10Tone1MaskedTextBox.Text
            Catch ex As InvalidCastException
                Ch2Address10Tone1MaskedTextBox.Focus()
                Ch2Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam()
                General2ToneFrequencyExceptionError = True
                ' Skips the range check, the separation call and formatting. The box keeps focus
                ' with the exception flag set, and the message is shown at ToneErrorCheck.
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False
            ResumeGeneral2PageColor()

            'Out of range check
            General2ToneFrequencyRangeError = False
            ' For an entered zero, both flags stay cleared, the separation call is skipped, and
            ' ToneFormat still rewrites the text, so no message appears.
            General2ToneFrequencySeparationError = False
            ' Zero skips the range and separation checks, with both flags cleared.
            If CSng(Ch2Address10Tone1MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address10Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch2Address10Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address10Tone1MaskedTextBox.Focus()
                    Ch2Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True
                End If

                'Check for possible unit gain because of tone separation
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            'convert to four decimal places
            Ch2Address10Tone1MaskedTextBox.Text = ToneFormat((Ch2Address10Tone1MaskedTextBox.Text))

            'Temperarily disable the tab deselection event.
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

            ' The flags are form-level and shared by every handler here. This decision therefore
            ' combines this box's conversion and range results with whatever the separation call
            ' left in the separation flag.
            If General2ToneFrequencyExceptionError = True Or General2ToneFrequencySeparationError = True Or General2ToneFrequencyRangeError = True Then
                Beep()
                TabControl2.SelectedTab = General2TabPage
                MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
                AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            End If
        End If
    End Sub

    ''' <summary>
    ''' Second tone of address 10. It matches the first-tone handler except for the box it reads,
    ''' focuses and formats, and both clear the same set of address 10 controls on a blank entry.
    ''' </summary>
    Private Sub CH2Address10Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address10Tone2MaskedTextBox.Validated
        If Ch2Address10Tone2MaskedTextBox.Text = "    ." Then
            Ch2Address10Tone1MaskedTextBox.Text = ""
            Ch2Address10Tone2MaskedTextBox.Text = ""
            Ch2Address10TextBox.Text = ""
            Ch2Address10Yes.CheckState = CheckState.Unchecked
        Else
            'perform out of range check
            'Check for valid numeric input
            Try
                Dim MaskedTextboxNumericVal As Single
                MaskedTextboxNumericVal = Ch2Address10Tone2MaskedTextBox.Text
            Catch ex As InvalidCastException
                Ch2Address10Tone2MaskedTextBox.Focus()
                Ch2Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam()
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False
            ResumeGeneral2PageColor()

            'Out of range check
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' Zero skips both checks, with both flags cleared.
            If CSng(Ch2Address10Tone2MaskedTextBox.Text) <> 0 Then
                ' Any nonzero value below ToneFrequencyMinimum, however small, sets the range
                ' flag; only an exact zero avoids the test.
                If CSng(Ch2Address10Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch2Address10Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address10Tone2MaskedTextBox.Focus()
                    Ch2Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True
                End If

                'Check for possible unit gain because of tone separation

                WholeChannel2ToneFrequencySeparationCheckOk()
            End If


            'convert to four decimal places
            Ch2Address10Tone2MaskedTextBox.Text = ToneFormat((Ch2Address10Tone2MaskedTextBox.Text))

            'Temperarily disable the tab deselection event.
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

            ' The checks at this label run on both the formatted-success path and the
            ' failed-conversion path.
            If General2ToneFrequencyExceptionError = True Or General2ToneFrequencySeparationError = True Or General2ToneFrequencyRangeError = True Then
                Beep()
                TabControl2.SelectedTab = General2TabPage
                MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
                AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 11 has only a first-tone handler here, so a blank entry clears that box, the address
    ''' text box and the Yes check without touching any second-tone box.
    ''' </summary>
    Private Sub CH2Address11Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address11Tone1MaskedTextBox.Validated
        If Ch2Address11Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address11Tone1MaskedTextBox.Text = ""
            Ch2Address11TextBox.Text = ""
            Ch2Address11Yes.CheckState = CheckState.Unchecked
        Else
            'perform out of range check
            'Check for valid numeric input
            Try
                Dim MaskedTextboxNumericVal As Single
                MaskedTextboxNumericVal = Ch2Address11Tone1MaskedTextBox.Text
            Catch ex As InvalidCastException
                Ch2Address11Tone1MaskedTextBox.Focus()
                Ch2Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam()
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False
            ' As in the other handlers, reached only when the text converted, so a conversion
            ' failure never calls ResumeGeneral2PageColor.
            ResumeGeneral2PageColor()

            'Out of range check
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' Zero skips both checks, with both flags cleared.
            If CSng(Ch2Address11Tone1MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address11Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch2Address11Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address11Tone1MaskedTextBox.Focus()
                    Ch2Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True
                End If

                'Check for possible unit gain because of tone separation

                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            'convert to four decimal places
            Ch2Address11Tone1MaskedTextBox.Text = ToneFormat((Ch2Address11Tone1MaskedTextBox.Text))

            'Temperarily disable the tab deselection event.
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

            If General2ToneFrequencyExceptionError = True Or General2ToneFrequencySeparationError = True Or General2ToneFrequencyRangeError = True Then
                Beep()
                TabControl2.SelectedTab = General2TabPage
                MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
                AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            End If
        End If
    End Sub

    ''' <summary>
    ''' Single-tone handler for address 12, in the same order as address 11: blank clears,
    ''' conversion test, inclusive range check for nonzero values, separation call, ToneFormat, then
    ''' the shared error report.
    ''' </summary>
    Private Sub CH2Address12Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address12Tone1MaskedTextBox.Validated
        If Ch2Address12Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address12Tone1MaskedTextBox.Text = ""
            Ch2Address12TextBox.Text = ""
            Ch2Address12Yes.CheckState = CheckState.Unchecked
        Else
            'perform out of range check
            'Check for valid numeric input
            Try
                Dim MaskedTextboxNumericVal As Single
                MaskedTextboxNumericVal = Ch2Address12Tone1MaskedTextBox.Text
            Catch ex As InvalidCastException
                Ch2Address12Tone1MaskedTextBox.Focus()
                Ch2Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam()
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False
            ResumeGeneral2PageColor()

            'Out of range check
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' Zero means no tone here as well, so only formatting follows.
            If CSng(Ch2Address12Tone1MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address12Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch2Address12Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address12Tone1MaskedTextBox.Focus()
                    Ch2Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True
                End If

                'Check for possible unit gain because of tone separation
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            'convert to four decimal places
            Ch2Address12Tone1MaskedTextBox.Text = ToneFormat((Ch2Address12Tone1MaskedTextBox.Text))

            'Temperarily disable the tab deselection event.
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

            ' Any single raised flag leads to the beep, the tab switch and the message, whichever
            ' step raised it.
            If General2ToneFrequencyExceptionError = True Or General2ToneFrequencySeparationError = True Or General2ToneFrequencyRangeError = True Then
                Beep()
                TabControl2.SelectedTab = General2TabPage
                MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
                AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 13 follows the same single-tone order and touches only its own tone box, text box
    ''' and Yes check.
    ''' </summary>
    Private Sub CH2Address13Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address13Tone1MaskedTextBox.Validated
        If Ch2Address13Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address13Tone1MaskedTextBox.Text = ""
            Ch2Address13TextBox.Text = ""
            Ch2Address13Yes.CheckState = CheckState.Unchecked
        Else
            'perform out of range check
            'Check for valid numeric input
            Try
                Dim MaskedTextboxNumericVal As Single
                MaskedTextboxNumericVal = Ch2Address13Tone1MaskedTextBox.Text
            Catch ex As InvalidCastException
                Ch2Address13Tone1MaskedTextBox.Focus()
                Ch2Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam()
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False
            ResumeGeneral2PageColor()

            'Out of range check
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' The separation call sits inside this block, so changing a tone to zero does not
            ' re-run it. The separation flag cleared just above stays cleared for this validation.
            If CSng(Ch2Address13Tone1MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address13Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch2Address13Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address13Tone1MaskedTextBox.Focus()
                    Ch2Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True
                End If

                'Check for possible unit gain because of tone separation
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            'convert to four decimal places
            Ch2Address13Tone1MaskedTextBox.Text = ToneFormat((Ch2Address13Tone1MaskedTextBox.Text))

            'Temperarily disable the tab deselection event.
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

            If General2ToneFrequencyExceptionError = True Or General2ToneFrequencySeparationError = True Or General2ToneFrequencyRangeError = True Then
                Beep()
                TabControl2.SelectedTab = General2TabPage
                MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
                AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 14 uses the same order. A blank entry clears its tone box and text box and unchecks
    ''' its Yes box.
    ''' </summary>
    Private Sub CH2Address14Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address14Tone1MaskedTextBox.Validated
        If Ch2Address14Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address14Tone1MaskedTextBox.Text = ""
            Ch2Address14TextBox.Text = ""
            Ch2Address14Yes.CheckState = CheckState.Unchecked
        Else
            'perform out of range check
            'Check for valid numeric input
            Try
                Dim MaskedTextboxNumericVal As Single
                MaskedTextboxNumericVal = Ch2Address14Tone1MaskedTextBox.Text
            Catch ex As InvalidCastException
                Ch2Address14Tone1MaskedTextBox.Focus()
                Ch2Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam()
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False
            ' The exception flag is cleared before the range flags are reset, so all three start
            ' this validation false once conversion succeeds.
            ResumeGeneral2PageColor()

            'Out of range check
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            If CSng(Ch2Address14Tone1MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address14Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch2Address14Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address14Tone1MaskedTextBox.Focus()
                    Ch2Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    ' The range flag is set here, but the separation call and ToneFormat below
                    ' still run, so the out-of-range value is kept, formatted, while the message
                    ' reports the error.
                    General2ToneFrequencyRangeError = True
                End If

                'Check for possible unit gain because of tone separation
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            'convert to four decimal places
            Ch2Address14Tone1MaskedTextBox.Text = ToneFormat((Ch2Address14Tone1MaskedTextBox.Text))

            'Temperarily disable the tab deselection event.
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

            If General2ToneFrequencyExceptionError = True Or General2ToneFrequencySeparationError = True Or General2ToneFrequencyRangeError = True Then
                Beep()
                TabControl2.SelectedTab = General2TabPage
                MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
                AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            End If
        End If
    End Sub

    ''' <summary>
    ''' Address 15 is the last single-tone handler and has the same steps as addresses 11 to 14.
    ''' </summary>
    Private Sub CH2Address15Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address15Tone1MaskedTextBox.Validated
        If Ch2Address15Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address15Tone1MaskedTextBox.Text = ""
            Ch2Address15TextBox.Text = ""
            Ch2Address15Yes.CheckState = CheckState.Unchecked
        Else
            'perform out of range check
            'Check for valid numeric input
            Try
                Dim MaskedTextboxNumericVal As Single
                MaskedTextboxNumericVal = Ch2Address15Tone1MaskedTextBox.Text
            Catch ex As InvalidCastException
                ' Focus and the I-beam pointer return the user to this box; the message itself is
                ' shown only after the jump to ToneErrorCheck.
                Ch2Address15Tone1MaskedTextBox.Focus()
                Ch2Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam()
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False
            ResumeGeneral2PageColor()

            'Out of range check
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' Both the range check and the separation call depend on this nonzero test, and zero
            ' passes through to formatting.
            If CSng(Ch2Address15Tone1MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address15Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch2Address15Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address15Tone1MaskedTextBox.Focus()
                    Ch2Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True
                End If

                'Check for possible unit gain because of tone separation
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            'convert to four decimal places
            Ch2Address15Tone1MaskedTextBox.Text = ToneFormat((Ch2Address15Tone1MaskedTextBox.Text))

            'Temperarily disable the tab deselection event.
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

            If General2ToneFrequencyExceptionError = True Or General2ToneFrequencySeparationError = True Or General2ToneFrequencyRangeError = True Then
                Beep()
                ' General2TabPage is selected before the modal message, so the page is already
                ' visible when the message appears.
                TabControl2.SelectedTab = General2TabPage
                MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
                ' The Deselecting handler is re-attached after the message box closes, on the same
                ' error branch that switched tabs.
                AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            End If
        End If
    End Sub


#End Region

End Class
