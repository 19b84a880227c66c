' Validates the tone 1 and tone 2 frequency boxes of addresses 4 to 8 on channel 5, with one
' Validated handler per box and the same steps in each. A blank mask clears the whole address:
' both tone boxes, its text box and its Yes check. Otherwise the text must convert to Single, then
' be zero or lie within ToneFrequencyMinimum and ToneFrequencyMaximum, and
' WholeChannel5ToneFrequencySeparationCheckOk is run before ToneFormat rewrites the text. Results
' go into three form-level flags that every handler shares, and any set flag beeps, brings
' General5TabPage forward and shows ToneFrequencyErrorMessage.
Option Strict On
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs after the address 4 tone 1 box has passed validation, so it cannot cancel the focus
    ''' change; errors are reported by refocusing the box and showing a message instead.
    ''' </summary>
    Private Sub Ch5Address4Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address4Tone1MaskedTextBox.Validated

        ' The comparison is exact, so only the untouched mask text of four spaces and a dot counts
        ' as blank; it must be caught here because CSng cannot convert a bare decimal point.
        If Ch5Address4Tone1MaskedTextBox.Text = "    ." Then 'Mask blank.
            Ch5Address4Tone1MaskedTextBox.Text = ""
            ' Blanking either tone box also clears the partner tone box. Setting Text in code does
            ' not raise Validated on that box, so this does not recurse.
            Ch5Address4Tone2MaskedTextBox.Text = ""
            Ch5Address4TextBox.Text = ""
            Ch5Address4Yes.CheckState = CheckState.Unchecked
            ' Leaving here skips ShowErrors, so the three flags and the Deselecting handler stay
            ' as the last handler left them.
            Exit Sub
        Else
            Try
                ' This conversion only tests whether the text parses; each comparison below
                ' converts the text again.
                Dim ValueInFloat As Single = CSng(Ch5Address4Tone1MaskedTextBox.Text)
            Catch exception1 As InvalidCastException
                ' CSng throws InvalidCastException for text that is not a number, and the box
                ' takes focus back so the user can correct it; the I-beam cursor applies only
                ' while the mouse is over this box.
                Ch5Address4Tone1MaskedTextBox.Focus()
                Ch5Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyExceptionError = True
                ' Jumping straight to ShowErrors leaves the range and separation flags holding
                ' their earlier values, and the text is not passed through ToneFormat.
                GoTo ShowErrors
            End Try
            ' From here the text is known to convert. Clearing all three flags first means a
            ' success here wipes errors that any other box set earlier.
            General5ToneFrequencyExceptionError = False
            ResumeGeneral5PageColor()
            General5ToneFrequencyRangeError = False
            General5ToneFrequencySeparationError = False
            ' A zero skips both the range and the separation checks, with both flags cleared.
            If CSng(Ch5Address4Tone1MaskedTextBox.Text) = 0 Then 'Zero is being used in previous installations as a 5-tone filled channel.
            Else
                ' Both bounds are compared strictly, so a value exactly equal to
                ' ToneFrequencyMinimum or ToneFrequencyMaximum is accepted.
                If CSng(Ch5Address4Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address4Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch5Address4Tone1MaskedTextBox.Focus()
                    Ch5Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General5ToneFrequencyRangeError = True
                End If
                ' This runs even when the range flag was just set, so one pass can report both
                ' kinds of error. Any result it returns is discarded, and below this handler reads
                ' only the separation flag.
                WholeChannel5ToneFrequencySeparationCheckOk()
            End If
            Ch5Address4Tone1MaskedTextBox.Text = ToneFormat(Ch5Address4Tone1MaskedTextBox.Text) 'Must be after the comparison statement " = 0.0."
        End If 'Invalid character check.
ShowErrors:
        ' The handler is detached first so that selecting General5TabPage in code does not run
        ' TabControl2_Deselecting. Removing a handler that is not attached has no effect.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' AddHandler runs only inside this branch, so when no flag is set TabControl2_Deselecting
        ' stays detached after this handler returns.
        If General5ToneFrequencyExceptionError Or General5ToneFrequencySeparationError Or General5ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            ' The handler is reattached only after the modal MsgBox returns, so both the tab
            ' switch and the message happen while it is detached.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 2 counterpart of the address 4 handler above. Only the box that is converted, refocused
    ''' and reformatted differs.
    ''' </summary>
    Private Sub Ch5Address4Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address4Tone2MaskedTextBox.Validated

        ' A blank tone 2 box empties tone 1 as well, so the two tone boxes of an address are
        ' cleared together.
        If Ch5Address4Tone2MaskedTextBox.Text = "    ." Then 'Mask blank.
            Ch5Address4Tone1MaskedTextBox.Text = ""
            Ch5Address4Tone2MaskedTextBox.Text = ""
            Ch5Address4TextBox.Text = ""
            Ch5Address4Yes.CheckState = CheckState.Unchecked
            ' As in every handler, the blank case returns before ShowErrors, so no message appears
            ' for a cleared address.
            Exit Sub
        Else
            Try
                Dim ValueInFloat As Single = CSng(Ch5Address4Tone2MaskedTextBox.Text)
            Catch exception1 As InvalidCastException
                ' Focus goes back to tone 2 only; tone 1 keeps whatever text it had.
                Ch5Address4Tone2MaskedTextBox.Focus()
                Ch5Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyExceptionError = True
                GoTo ShowErrors
            End Try
            General5ToneFrequencyExceptionError = False
            ResumeGeneral5PageColor()
            General5ToneFrequencyRangeError = False
            General5ToneFrequencySeparationError = False
            ' For example, text that converts to 0 sets no range error even when
            ' ToneFrequencyMinimum is above zero, because the zero test comes before the bounds.
            If CSng(Ch5Address4Tone2MaskedTextBox.Text) = 0 Then 'Zero is being used in previous installations as a 5-tone filled channel.
            Else
                If CSng(Ch5Address4Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address4Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch5Address4Tone2MaskedTextBox.Focus()
                    Ch5Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam
                    General5ToneFrequencyRangeError = True
                End If
                ' Here too it is called after the range test and whatever that test found.
                WholeChannel5ToneFrequencySeparationCheckOk()
            End If
            Ch5Address4Tone2MaskedTextBox.Text = ToneFormat(Ch5Address4Tone2MaskedTextBox.Text) 'Must be after the comparison statement " = 0.0."
        End If 'Invalid character check.
ShowErrors:
        ' Reached both after a failed conversion and after the normal checks; only the blank case
        ' bypasses it.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError Or General5ToneFrequencySeparationError Or General5ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            ' A later handler with no errors detaches TabControl2_Deselecting again at its own
            ' ShowErrors step.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Address 5 tone 1: the same steps, acting on the Ch5Address5 boxes, text box and Yes check.
    ''' </summary>
    Private Sub Ch5Address5Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address5Tone1MaskedTextBox.Validated

        ' A box holding some digits does not match this string, so it goes on to conversion and
        ' the checks.
        If Ch5Address5Tone1MaskedTextBox.Text = "    ." Then 'Mask blank.
            Ch5Address5Tone1MaskedTextBox.Text = ""
            Ch5Address5Tone2MaskedTextBox.Text = ""
            Ch5Address5TextBox.Text = ""
            Ch5Address5Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                Dim ValueInFloat As Single = CSng(Ch5Address5Tone1MaskedTextBox.Text)
            Catch exception1 As InvalidCastException
                Ch5Address5Tone1MaskedTextBox.Focus()
                ' The exception flag is set before the jump because ShowErrors decides whether to
                ' show a message purely from the three flags.
                Ch5Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyExceptionError = True
                GoTo ShowErrors
            End Try
            General5ToneFrequencyExceptionError = False
            ' This runs on every successful conversion before the range test, so it is called even
            ' when a range or separation error follows.
            ResumeGeneral5PageColor()
            General5ToneFrequencyRangeError = False
            General5ToneFrequencySeparationError = False
            If CSng(Ch5Address5Tone1MaskedTextBox.Text) = 0 Then 'Zero is being used in previous installations as a 5-tone filled channel.
            Else
                If CSng(Ch5Address5Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address5Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch5Address5Tone1MaskedTextBox.Focus()
                    Ch5Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General5ToneFrequencyRangeError = True
                End If
                ' Because the separation flag was cleared just before, the message below reports a
                ' separation problem only if this call or code it reaches sets the flag.
                WholeChannel5ToneFrequencySeparationCheckOk()
            End If
            Ch5Address5Tone1MaskedTextBox.Text = ToneFormat(Ch5Address5Tone1MaskedTextBox.Text) 'Must be after the comparison statement " = 0.0."
        End If 'Invalid character check.
ShowErrors:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' When the conversion fails, the exception flag alone is enough to show the message,
        ' whatever the other two flags still hold.
        If General5ToneFrequencyExceptionError Or General5ToneFrequencySeparationError Or General5ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 2 of address 5, handled exactly like its tone 1 partner.
    ''' </summary>
    Private Sub Ch5Address5Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address5Tone2MaskedTextBox.Validated

        If Ch5Address5Tone2MaskedTextBox.Text = "    ." Then 'Mask blank.
            ' The partner box, the address text box and the Yes check are reset along with this
            ' box.
            Ch5Address5Tone1MaskedTextBox.Text = ""
            Ch5Address5Tone2MaskedTextBox.Text = ""
            Ch5Address5TextBox.Text = ""
            Ch5Address5Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                Dim ValueInFloat As Single = CSng(Ch5Address5Tone2MaskedTextBox.Text)
            Catch exception1 As InvalidCastException
                ' The box is refocused before ShowErrors changes the selected tab, and the tab
                ' switch does not move focus back out.
                Ch5Address5Tone2MaskedTextBox.Focus()
                Ch5Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyExceptionError = True
                GoTo ShowErrors
            End Try
            General5ToneFrequencyExceptionError = False
            ResumeGeneral5PageColor()
            General5ToneFrequencyRangeError = False
            General5ToneFrequencySeparationError = False
            ' Zero takes the empty branch: no range test and no separation call, but ToneFormat
            ' still rewrites the text.
            If CSng(Ch5Address5Tone2MaskedTextBox.Text) = 0 Then 'Zero is being used in previous installations as a 5-tone filled channel.
            Else
                If CSng(Ch5Address5Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address5Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch5Address5Tone2MaskedTextBox.Focus()
                    Ch5Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam
                    General5ToneFrequencyRangeError = True
                End If
                ' Both conversions in the range test above are always evaluated, because Or does
                ' not short-circuit.
                WholeChannel5ToneFrequencySeparationCheckOk()
            End If
            Ch5Address5Tone2MaskedTextBox.Text = ToneFormat(Ch5Address5Tone2MaskedTextBox.Text) 'Must be after the comparison statement " = 0.0."
        End If 'Invalid character check.
ShowErrors:
        ' Every handler ends by removing the same handler, so how TabControl2_Deselecting is
        ' attached depends on which box was validated last.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError Or General5ToneFrequencySeparationError Or General5ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Address 6 tone 1: the same steps again, acting on the Ch5Address6 controls.
    ''' </summary>
    Private Sub Ch5Address6Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address6Tone1MaskedTextBox.Validated

        ' The tone 1 and tone 2 handlers clear the same four controls, so a blank address ends in
        ' the same state whichever box was emptied.
        If Ch5Address6Tone1MaskedTextBox.Text = "    ." Then 'Mask blank.
            Ch5Address6Tone1MaskedTextBox.Text = ""
            Ch5Address6Tone2MaskedTextBox.Text = ""
            Ch5Address6TextBox.Text = ""
            Ch5Address6Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                Dim ValueInFloat As Single = CSng(Ch5Address6Tone1MaskedTextBox.Text)
            Catch exception1 As InvalidCastException
                Ch5Address6Tone1MaskedTextBox.Focus()
                Ch5Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyExceptionError = True
                GoTo ShowErrors
            End Try
            General5ToneFrequencyExceptionError = False
            ' Only the three flags and this call are shared with the other handlers; everything
            ' else here touches the Ch5Address6 controls.
            ResumeGeneral5PageColor()
            General5ToneFrequencyRangeError = False
            General5ToneFrequencySeparationError = False
            If CSng(Ch5Address6Tone1MaskedTextBox.Text) = 0 Then 'Zero is being used in previous installations as a 5-tone filled channel.
            Else
                ' A value outside the bounds keeps focus in this box but is still passed to
                ' ToneFormat below.
                If CSng(Ch5Address6Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address6Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch5Address6Tone1MaskedTextBox.Focus()
                    Ch5Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General5ToneFrequencyRangeError = True
                End If
                WholeChannel5ToneFrequencySeparationCheckOk()
            End If
            Ch5Address6Tone1MaskedTextBox.Text = ToneFormat(Ch5Address6Tone1MaskedTextBox.Text) 'Must be after the comparison statement " = 0.0."
        End If 'Invalid character check.
ShowErrors:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError Or General5ToneFrequencySeparationError Or General5ToneFrequencyRangeError Then
            ' The beep sounds before the tab switch and the message box.
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 2 of address 6, the same steps as its tone 1 partner.
    ''' </summary>
    Private Sub Ch5Address6Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address6Tone2MaskedTextBox.Validated

        ' Unchecking the Yes box is part of the blank path only; no other path here changes it.
        If Ch5Address6Tone2MaskedTextBox.Text = "    ." Then 'Mask blank.
            Ch5Address6Tone1MaskedTextBox.Text = ""
            Ch5Address6Tone2MaskedTextBox.Text = ""
            Ch5Address6TextBox.Text = ""
            Ch5Address6Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                Dim ValueInFloat As Single = CSng(Ch5Address6Tone2MaskedTextBox.Text)
            Catch exception1 As InvalidCastException
                Ch5Address6Tone2MaskedTextBox.Focus()
                Ch5Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyExceptionError = True
                ' The text is left exactly as typed, so the user sees the value that failed to
                ' convert.
                GoTo ShowErrors
            End Try
            General5ToneFrequencyExceptionError = False
            ResumeGeneral5PageColor()
            General5ToneFrequencyRangeError = False
            General5ToneFrequencySeparationError = False
            ' The zero test uses a fresh conversion of the current text, not the value converted
            ' in the Try block.
            If CSng(Ch5Address6Tone2MaskedTextBox.Text) = 0 Then 'Zero is being used in previous installations as a 5-tone filled channel.
            Else
                If CSng(Ch5Address6Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address6Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch5Address6Tone2MaskedTextBox.Focus()
                    Ch5Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam
                    General5ToneFrequencyRangeError = True
                End If
                ' Its effect reaches the message below only through
                ' General5ToneFrequencySeparationError.
                WholeChannel5ToneFrequencySeparationCheckOk()
            End If
            Ch5Address6Tone2MaskedTextBox.Text = ToneFormat(Ch5Address6Tone2MaskedTextBox.Text) 'Must be after the comparison statement " = 0.0."
        End If 'Invalid character check.
ShowErrors:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError Or General5ToneFrequencySeparationError Or General5ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Address 7 tone 1, the same steps acting on the Ch5Address7 controls.
    ''' </summary>
    Private Sub Ch5Address7Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address7Tone1MaskedTextBox.Validated

        If Ch5Address7Tone1MaskedTextBox.Text = "    ." Then 'Mask blank.
            Ch5Address7Tone1MaskedTextBox.Text = ""
            Ch5Address7Tone2MaskedTextBox.Text = ""
            Ch5Address7TextBox.Text = ""
            ' Clearing the pair removes the old values before any later check reads them.
            Ch5Address7Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                Dim ValueInFloat As Single = CSng(Ch5Address7Tone1MaskedTextBox.Text)
            Catch exception1 As InvalidCastException
                Ch5Address7Tone1MaskedTextBox.Focus()
                Ch5Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyExceptionError = True
                ' The GoTo also skips ResumeGeneral5PageColor, which runs only after a successful
                ' conversion.
                GoTo ShowErrors
            End Try
            General5ToneFrequencyExceptionError = False
            ResumeGeneral5PageColor()
            General5ToneFrequencyRangeError = False
            General5ToneFrequencySeparationError = False
            ' Each comparison converts the current text again, so the zero test and the range test
            ' read the same value.
            If CSng(Ch5Address7Tone1MaskedTextBox.Text) = 0 Then 'Zero is being used in previous installations as a 5-tone filled channel.
            Else
                If CSng(Ch5Address7Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address7Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch5Address7Tone1MaskedTextBox.Focus()
                    Ch5Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General5ToneFrequencyRangeError = True
                End If
                WholeChannel5ToneFrequencySeparationCheckOk()
            End If
            ' ToneFormat runs whether or not a range error was found, so an out-of-range value is
            ' still reformatted.
            Ch5Address7Tone1MaskedTextBox.Text = ToneFormat(Ch5Address7Tone1MaskedTextBox.Text) 'Must be after the comparison statement " = 0.0."
        End If 'Invalid character check.
ShowErrors:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError Or General5ToneFrequencySeparationError Or General5ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 2 of address 7, mirroring its tone 1 handler.
    ''' </summary>
    Private Sub Ch5Address7Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address7Tone2MaskedTextBox.Validated

        If Ch5Address7Tone2MaskedTextBox.Text = "    ." Then 'Mask blank.
            ' Clearing starts with the partner box, so both tone boxes end empty whichever one the
            ' user blanked.
            Ch5Address7Tone1MaskedTextBox.Text = ""
            Ch5Address7Tone2MaskedTextBox.Text = ""
            Ch5Address7TextBox.Text = ""
            Ch5Address7Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                Dim ValueInFloat As Single = CSng(Ch5Address7Tone2MaskedTextBox.Text)
            Catch exception1 As InvalidCastException
                Ch5Address7Tone2MaskedTextBox.Focus()
                Ch5Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyExceptionError = True
                ' Skips the zero, range and separation steps entirely; only the error display
                ' below runs.
                GoTo ShowErrors
            End Try
            General5ToneFrequencyExceptionError = False
            ResumeGeneral5PageColor()
            General5ToneFrequencyRangeError = False
            General5ToneFrequencySeparationError = False
            If CSng(Ch5Address7Tone2MaskedTextBox.Text) = 0 Then 'Zero is being used in previous installations as a 5-tone filled channel.
            Else
                If CSng(Ch5Address7Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address7Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch5Address7Tone2MaskedTextBox.Focus()
                    Ch5Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam
                    ' The range flag is the only result of this test; nothing in the handler stops
                    ' at it.
                    General5ToneFrequencyRangeError = True
                End If
                WholeChannel5ToneFrequencySeparationCheckOk()
            End If
            Ch5Address7Tone2MaskedTextBox.Text = ToneFormat(Ch5Address7Tone2MaskedTextBox.Text) 'Must be after the comparison statement " = 0.0."
        End If 'Invalid character check.
ShowErrors:
        ' The flags are checked here, after all the steps above have set them.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError Or General5ToneFrequencySeparationError Or General5ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub


    ''' <summary>
    ''' Address 8 tone 1, the same steps acting on the Ch5Address8 controls.
    ''' </summary>
    Private Sub Ch5Address8Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address8Tone1MaskedTextBox.Validated

        If Ch5Address8Tone1MaskedTextBox.Text = "    ." Then 'Mask blank.
            Ch5Address8Tone1MaskedTextBox.Text = ""
            Ch5Address8Tone2MaskedTextBox.Text = ""
            Ch5Address8TextBox.Text = ""
            Ch5Address8Yes.CheckState = CheckState.Unchecked
            ' As elsewhere, the blank path returns without touching any error flag.
            Exit Sub
        Else
            Try
                Dim ValueInFloat As Single = CSng(Ch5Address8Tone1MaskedTextBox.Text)
            Catch exception1 As InvalidCastException
                Ch5Address8Tone1MaskedTextBox.Focus()
                Ch5Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyExceptionError = True
                ' The same ShowErrors label is used as in every handler; the names do not clash
                ' because each label belongs to its own method.
                GoTo ShowErrors
            End Try
            General5ToneFrequencyExceptionError = False
            ResumeGeneral5PageColor()
            General5ToneFrequencyRangeError = False
            General5ToneFrequencySeparationError = False
            ' Zero is written back through ToneFormat like any other accepted value.
            If CSng(Ch5Address8Tone1MaskedTextBox.Text) = 0 Then 'Zero is being used in previous installations as a 5-tone filled channel.
            Else
                If CSng(Ch5Address8Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address8Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch5Address8Tone1MaskedTextBox.Focus()
                    Ch5Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General5ToneFrequencyRangeError = True
                End If
                WholeChannel5ToneFrequencySeparationCheckOk()
            End If
            ' ToneFormat runs last, so the range test and the separation call both see the text as
            ' typed.
            Ch5Address8Tone1MaskedTextBox.Text = ToneFormat(Ch5Address8Tone1MaskedTextBox.Text) 'Must be after the comparison statement " = 0.0."
        End If 'Invalid character check.
ShowErrors:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' Any one of the three flags is enough to show the single shared message and title.
        If General5ToneFrequencyExceptionError Or General5ToneFrequencySeparationError Or General5ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 2 of address 8, the last of the ten handlers, with the same steps as the others.
    ''' </summary>
    Private Sub Ch5Address8Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address8Tone2MaskedTextBox.Validated

        If Ch5Address8Tone2MaskedTextBox.Text = "    ." Then 'Mask blank.
            ' Even when only tone 2 is blanked, tone 1, the text box and the Yes check of address
            ' 8 are reset.
            Ch5Address8Tone1MaskedTextBox.Text = ""
            Ch5Address8Tone2MaskedTextBox.Text = ""
            Ch5Address8TextBox.Text = ""
            Ch5Address8Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                Dim ValueInFloat As Single = CSng(Ch5Address8Tone2MaskedTextBox.Text)
            Catch exception1 As InvalidCastException
                Ch5Address8Tone2MaskedTextBox.Focus()
                Ch5Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyExceptionError = True
                ' The jump comes after focus returns to the box, so the message appears with the
                ' failed box active.
                GoTo ShowErrors
            End Try
            General5ToneFrequencyExceptionError = False
            ResumeGeneral5PageColor()
            General5ToneFrequencyRangeError = False
            General5ToneFrequencySeparationError = False
            ' Zero again skips both checks, so the range and separation flags stay as they were
            ' cleared above.
            If CSng(Ch5Address8Tone2MaskedTextBox.Text) = 0 Then 'Zero is being used in previous installations as a 5-tone filled channel.
            Else
                If CSng(Ch5Address8Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address8Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch5Address8Tone2MaskedTextBox.Focus()
                    Ch5Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam
                    General5ToneFrequencyRangeError = True
                End If
                WholeChannel5ToneFrequencySeparationCheckOk()
            End If
            ' The formatted text replaces what the user typed only after every check has read it.
            Ch5Address8Tone2MaskedTextBox.Text = ToneFormat(Ch5Address8Tone2MaskedTextBox.Text) 'Must be after the comparison statement " = 0.0."
        End If 'Invalid character check.
ShowErrors:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' When none of the three flags is set, this handler ends silently with
        ' TabControl2_Deselecting detached.
        If General5ToneFrequencyExceptionError Or General5ToneFrequencySeparationError Or General5ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

End Class
