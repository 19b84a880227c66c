' Validates the channel 3 tone entries for addresses 9 to 15, with one Validated handler for each
' masked text box, run each time that box passes validation. Each handler does one of two things.
' If the entry is blank, it clears that address row. Otherwise it checks that the text converts to
' a Single, that a nonzero value lies between ToneFrequencyMinimum and ToneFrequencyMaximum, and
' that the channel passes WholeChannel3ToneFrequencySeparationCheckOk, then rewrites the text
' through ToneFormat. The three General3ToneFrequency error flags are form-level state shared by
' every handler here. If any flag is set after the checks, the user is sent back to
' General3TabPage with a beep and a message box, while TabControl2_Deselecting is detached around
' that tab switch.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form





    ''' <summary>
    ''' Handles the address 9 second tone. A blank entry wipes both address 9 tones, its text box
    ''' and its Yes check box, so emptying this one tone removes the whole address; any other entry
    ''' is checked and reformatted.
    ''' </summary>
    Private Sub Ch3Address9Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address9Tone2MaskedTextBox.Validated

        ' This exact text is handled as an empty entry, and comparing the string first keeps it
        ' away from CSng.
        If Ch3Address9Tone2MaskedTextBox.Text = "    ." Then
            Ch3Address9Tone1MaskedTextBox.Text = ""
            Ch3Address9Tone2MaskedTextBox.Text = ""
            Ch3Address9TextBox.Text = ""
            Ch3Address9Yes.CheckState = CheckState.Unchecked
            ' Leaving here skips the error block at the end, so clearing an address never shows a
            ' message and leaves the three shared error flags as they were.
            Exit Sub
        Else
            Dim ToneIsNumber As Boolean = True

            Try

                ' The converted value is thrown away; the conversion only tests whether the text
                ' is a number, since CSng raises InvalidCastException for text it cannot read as a
                ' Single.
                Dim Result As Single = CSng(Ch3Address9Tone2MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch3Address9Tone2MaskedTextBox.Focus()
                Ch3Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
                ' Only the exception flag changes here; the range and separation flags keep
                ' whatever an earlier handler left, and this flag alone is enough to trigger the
                ' message below.
                General3ToneFrequencyExceptionError = True
                ToneIsNumber = False
            End Try

            If ToneIsNumber Then
                General3ToneFrequencyExceptionError = False      'exceptionerror check OK--no exception error
                ResumeGeneral3PageColor()
                General3ToneFrequencyRangeError = False      'general assume no error
                ' With all three flags cleared at this point, a message further down can only come
                ' from this entry's own checks.
                General3ToneFrequencySeparationError = False

                ' Zero skips both the range test and the separation check, so an entry of 0 leaves
                ' every flag cleared, is only reformatted and raises no message.
                If CSng(Ch3Address9Tone2MaskedTextBox.Text) <> 0 Then
                    ' The bounds are inclusive, so a value equal to either limit passes; if the
                    ' minimum were 300, an entry of 250 would set the range error here.
                    If CSng(Ch3Address9Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address9Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                        Ch3Address9Tone2MaskedTextBox.Focus() 'select error tone so can fix it
                        Ch3Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
                        General3ToneFrequencyRangeError = True
                    End If
                    ' Runs whether or not the range test failed, so one entry can raise both a
                    ' range and a separation error.
                    WholeChannel3ToneFrequencySeparationCheckOk()
                End If


                ' Formatting runs even after a range error, so the rejected value stays in the box
                ' in formatted form for the user to correct.
                Ch3Address9Tone2MaskedTextBox.Text = ToneFormat(Ch3Address9Tone2MaskedTextBox.Text)
            End If

        End If

        ' Setting SelectedTab raises Deselecting, so detaching TabControl2_Deselecting first keeps
        ' the programmatic switch to General3TabPage from running that handler; removing a
        ' delegate that is not attached does nothing.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' Or evaluates all three flags, and any single one being set is enough to report an error.
        If General3ToneFrequencyExceptionError Or General3ToneFrequencySeparationError Or General3ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            ' The handler is attached again only inside this branch, after the message box has
            ' been closed.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If


    End Sub

    ''' <summary>
    ''' Handles the address 10 first tone with the same steps as the address 9 handler above. A
    ''' blank entry here also clears the second tone, so either tone box can empty the whole address
    ''' 10 row.
    ''' </summary>
    Private Sub Ch3Address10Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address10Tone1MaskedTextBox.Validated

        ' The blank test comes before any conversion because this text would not convert to a
        ' number.
        If Ch3Address10Tone1MaskedTextBox.Text = "    ." Then
            Ch3Address10Tone1MaskedTextBox.Text = ""
            Ch3Address10Tone2MaskedTextBox.Text = ""
            Ch3Address10TextBox.Text = ""
            Ch3Address10Yes.CheckState = CheckState.Unchecked
            ' Returning here bypasses the flag-driven message, so clearing a row is never reported
            ' as an error.
            Exit Sub
        Else
            Dim ToneIsNumber As Boolean = True

            Try

                ' A failed conversion is the only path that leaves ToneIsNumber false, which skips
                ' the range check, the separation check and formatting.
                Dim Result As Single = CSng(Ch3Address10Tone1MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch3Address10Tone1MaskedTextBox.Focus()
                Ch3Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
                ' Setting the flag without returning lets execution fall through to the shared
                ' error block, which then beeps and shows the message.
                General3ToneFrequencyExceptionError = True
                ToneIsNumber = False
            End Try

            If ToneIsNumber Then
                General3ToneFrequencyExceptionError = False      'exceptionerror check OK--no exception error
                ' Called only after the text has parsed, just as the exception flag is cleared.
                ResumeGeneral3PageColor()
                General3ToneFrequencyRangeError = False      'general assume no error
                General3ToneFrequencySeparationError = False

                ' The text is converted again for each comparison, since the earlier conversion
                ' result was not kept.
                If CSng(Ch3Address10Tone1MaskedTextBox.Text) <> 0 Then
                    ' A value above ToneFrequencyMaximum or below ToneFrequencyMinimum fails;
                    ' focus and an I-beam cursor are put back on this box.
                    If CSng(Ch3Address10Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address10Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                        Ch3Address10Tone1MaskedTextBox.Focus() 'select error tone so can fix it
                        Ch3Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
                        General3ToneFrequencyRangeError = True
                    End If
                    ' Checks the whole of channel 3, not just this box, after the separation flag
                    ' was cleared above.
                    WholeChannel3ToneFrequencySeparationCheckOk()
                End If


                ' The formatted text replaces the user's entry.
                Ch3Address10Tone1MaskedTextBox.Text = ToneFormat(Ch3Address10Tone1MaskedTextBox.Text)
            End If

        End If

        ' Detached for the whole error block so the forced tab change below does not run the
        ' Deselecting logic.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General3ToneFrequencyExceptionError Or General3ToneFrequencySeparationError Or General3ToneFrequencyRangeError Then
            Beep()
            ' Brings the page holding these tone boxes forward before the message appears, so the
            ' box that was focused is visible.
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Handles the address 10 second tone. Its blank case clears both address 10 tones, matching
    ''' the first tone's handler, and every other step follows the same order of parse, range,
    ''' separation, format and report.
    ''' </summary>
    Private Sub Ch3Address10Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address10Tone2MaskedTextBox.Validated

        ' Only this exact string counts as blank; any other text goes on to CSng.
        If Ch3Address10Tone2MaskedTextBox.Text = "    ." Then
            Ch3Address10Tone1MaskedTextBox.Text = ""
            Ch3Address10Tone2MaskedTextBox.Text = ""
            Ch3Address10TextBox.Text = ""
            Ch3Address10Yes.CheckState = CheckState.Unchecked
            ' Exits before the RemoveHandler call further down, so TabControl2_Deselecting is left
            ' as it was.
            Exit Sub
        Else
            Dim ToneIsNumber As Boolean = True

            Try

                ' The assignment is there only to force the conversion inside the Try.
                Dim Result As Single = CSng(Ch3Address10Tone2MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch3Address10Tone2MaskedTextBox.Focus()
                Ch3Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
                ' An unreadable entry is reported through the same shared message as range and
                ' separation errors.
                General3ToneFrequencyExceptionError = True
                ToneIsNumber = False
            End Try

            If ToneIsNumber Then
                General3ToneFrequencyExceptionError = False      'exceptionerror check OK--no exception error
                ResumeGeneral3PageColor()
                General3ToneFrequencyRangeError = False      'general assume no error
                General3ToneFrequencySeparationError = False

                ' A zero tone counts as unused, so neither its range nor its separation against
                ' other tones is checked.
                If CSng(Ch3Address10Tone2MaskedTextBox.Text) <> 0 Then
                    If CSng(Ch3Address10Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address10Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                        Ch3Address10Tone2MaskedTextBox.Focus() 'select error tone so can fix it
                        Ch3Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
                        General3ToneFrequencyRangeError = True
                    End If
                    ' Its outcome can only reach the user through the separation flag tested in
                    ' the error block.
                    WholeChannel3ToneFrequencySeparationCheckOk()
                End If


                ' Runs for zero and nonzero values alike, once parsing has succeeded.
                Ch3Address10Tone2MaskedTextBox.Text = ToneFormat(Ch3Address10Tone2MaskedTextBox.Text)
            End If

        End If

        ' Removal happens on every non-blank path, whether an error is found or not.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General3ToneFrequencyExceptionError Or General3ToneFrequencySeparationError Or General3ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Handles the address 11 tone. This address has a single tone box, so a blank entry clears
    ''' only that box, the address text box and the Yes check box.
    ''' </summary>
    Private Sub Ch3Address11Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address11Tone1MaskedTextBox.Validated

        ' The blank text is matched exactly and skips all checks.
        If Ch3Address11Tone1MaskedTextBox.Text = "    ." Then
            Ch3Address11Tone1MaskedTextBox.Text = ""
            Ch3Address11TextBox.Text = ""
            Ch3Address11Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Dim ToneIsNumber As Boolean = True

            Try

                ' Any text CSng cannot read leads to the catch block and leaves ToneIsNumber
                ' false.
                Dim Result As Single = CSng(Ch3Address11Tone1MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch3Address11Tone1MaskedTextBox.Focus()
                Ch3Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
                ' The range and separation flags are not reset on this path.
                General3ToneFrequencyExceptionError = True
                ToneIsNumber = False
            End Try

            If ToneIsNumber Then
                General3ToneFrequencyExceptionError = False      'exceptionerror check OK--no exception error
                ResumeGeneral3PageColor()
                General3ToneFrequencyRangeError = False      'general assume no error
                General3ToneFrequencySeparationError = False

                ' The range and separation checks run only for a nonzero tone.
                If CSng(Ch3Address11Tone1MaskedTextBox.Text) <> 0 Then
                    If CSng(Ch3Address11Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address11Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                        Ch3Address11Tone1MaskedTextBox.Focus() 'select error tone so can fix it
                        Ch3Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
                        General3ToneFrequencyRangeError = True
                    End If
                    ' Called even when this value was already out of range.
                    WholeChannel3ToneFrequencySeparationCheckOk()
                End If


                Ch3Address11Tone1MaskedTextBox.Text = ToneFormat(Ch3Address11Tone1MaskedTextBox.Text)
            End If

        End If

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' Because the flags are form-level, a flag left set by an earlier handler also counts here
        ' when this entry fails to parse.
        If General3ToneFrequencyExceptionError Or General3ToneFrequencySeparationError Or General3ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Handles the address 12 tone with a single tone box and the same steps as address 11.
    ''' </summary>
    Private Sub Ch3Address12Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address12Tone1MaskedTextBox.Validated

        ' A blank entry empties the row and skips validation.
        If Ch3Address12Tone1MaskedTextBox.Text = "    ." Then
            Ch3Address12Tone1MaskedTextBox.Text = ""
            Ch3Address12TextBox.Text = ""
            Ch3Address12Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Dim ToneIsNumber As Boolean = True

            Try

                ' Only the exception matters here; on success the parsed value is used again below
                ' through fresh CSng calls.
                Dim Result As Single = CSng(Ch3Address12Tone1MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch3Address12Tone1MaskedTextBox.Focus()
                Ch3Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General3ToneFrequencyExceptionError = True
                ToneIsNumber = False
            End Try

            If ToneIsNumber Then
                General3ToneFrequencyExceptionError = False      'exceptionerror check OK--no exception error
                ResumeGeneral3PageColor()
                ' The range flag is reset for each parsed entry, so an earlier out-of-range tone
                ' elsewhere no longer blocks once this entry passes.
                General3ToneFrequencyRangeError = False      'general assume no error
                General3ToneFrequencySeparationError = False

                If CSng(Ch3Address12Tone1MaskedTextBox.Text) <> 0 Then
                    ' For example, with a maximum of 3000, an entry of 3000 passes and an entry of
                    ' 3000.5 sets the range error.
                    If CSng(Ch3Address12Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address12Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                        Ch3Address12Tone1MaskedTextBox.Focus() 'select error tone so can fix it
                        Ch3Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
                        General3ToneFrequencyRangeError = True
                    End If
                    WholeChannel3ToneFrequencySeparationCheckOk()
                End If


                ' The text is normalised here before the user leaves the box.
                Ch3Address12Tone1MaskedTextBox.Text = ToneFormat(Ch3Address12Tone1MaskedTextBox.Text)
            End If

        End If

        ' This keeps the tab change below from running the Deselecting handler.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General3ToneFrequencyExceptionError Or General3ToneFrequencySeparationError Or General3ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Handles the address 13 tone, whose single box follows the address 11 pattern.
    ''' </summary>
    Private Sub Ch3Address13Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address13Tone1MaskedTextBox.Validated

        If Ch3Address13Tone1MaskedTextBox.Text = "    ." Then
            Ch3Address13Tone1MaskedTextBox.Text = ""
            Ch3Address13TextBox.Text = ""
            Ch3Address13Yes.CheckState = CheckState.Unchecked
            ' Exits with the row cleared and no message shown.
            Exit Sub
        Else
            Dim ToneIsNumber As Boolean = True

            Try

                Dim Result As Single = CSng(Ch3Address13Tone1MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch3Address13Tone1MaskedTextBox.Focus()
                Ch3Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
                ' This flag alone causes the beep and the message box further down.
                General3ToneFrequencyExceptionError = True
                ToneIsNumber = False
            End Try

            If ToneIsNumber Then
                General3ToneFrequencyExceptionError = False      'exceptionerror check OK--no exception error
                ResumeGeneral3PageColor()
                General3ToneFrequencyRangeError = False      'general assume no error
                General3ToneFrequencySeparationError = False

                ' Zero is accepted as it stands.
                If CSng(Ch3Address13Tone1MaskedTextBox.Text) <> 0 Then
                    If CSng(Ch3Address13Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address13Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                        Ch3Address13Tone1MaskedTextBox.Focus() 'select error tone so can fix it
                        Ch3Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
                        General3ToneFrequencyRangeError = True
                    End If
                    ' Runs the channel-wide separation check for any nonzero entry.
                    WholeChannel3ToneFrequencySeparationCheckOk()
                End If


                Ch3Address13Tone1MaskedTextBox.Text = ToneFormat(Ch3Address13Tone1MaskedTextBox.Text)
            End If

        End If

        ' Detached here before the flags are tested.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General3ToneFrequencyExceptionError Or General3ToneFrequencySeparationError Or General3ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Handles the address 14 tone in the same way, with one tone box.
    ''' </summary>
    Private Sub Ch3Address14Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address14Tone1MaskedTextBox.Validated

        If Ch3Address14Tone1MaskedTextBox.Text = "    ." Then
            Ch3Address14Tone1MaskedTextBox.Text = ""
            Ch3Address14TextBox.Text = ""
            Ch3Address14Yes.CheckState = CheckState.Unchecked
            ' The blank path leaves every shared flag untouched.
            Exit Sub
        Else
            Dim ToneIsNumber As Boolean = True

            Try

                Dim Result As Single = CSng(Ch3Address14Tone1MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch3Address14Tone1MaskedTextBox.Focus()
                Ch3Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
                ' Focus stays on this box with the exception flag set.
                General3ToneFrequencyExceptionError = True
                ToneIsNumber = False
            End Try

            If ToneIsNumber Then
                General3ToneFrequencyExceptionError = False      'exceptionerror check OK--no exception error
                ResumeGeneral3PageColor()
                General3ToneFrequencyRangeError = False      'general assume no error
                General3ToneFrequencySeparationError = False

                If CSng(Ch3Address14Tone1MaskedTextBox.Text) <> 0 Then
                    If CSng(Ch3Address14Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address14Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                        Ch3Address14Tone1MaskedTextBox.Focus() 'select error tone so can fix it
                        Ch3Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
                        ' Focus goes back to this box, so the user returns here after the message
                        ' box closes.
                        General3ToneFrequencyRangeError = True
                    End If
                    WholeChannel3ToneFrequencySeparationCheckOk()
                End If


                ' Formatting happens after both checks so they read the text as typed.
                Ch3Address14Tone1MaskedTextBox.Text = ToneFormat(Ch3Address14Tone1MaskedTextBox.Text)
            End If

        End If

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General3ToneFrequencyExceptionError Or General3ToneFrequencySeparationError Or General3ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            ' Reattached once the error has been shown.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Handles the address 15 tone, the last in this range, with the same single-box steps.
    ''' </summary>
    Private Sub Ch3Address15Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address15Tone1MaskedTextBox.Validated

        If Ch3Address15Tone1MaskedTextBox.Text = "    ." Then
            Ch3Address15Tone1MaskedTextBox.Text = ""
            Ch3Address15TextBox.Text = ""
            Ch3Address15Yes.CheckState = CheckState.Unchecked
            ' Nothing further runs for a blank entry.
            Exit Sub
        Else
            Dim ToneIsNumber As Boolean = True

            Try

                Dim Result As Single = CSng(Ch3Address15Tone1MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch3Address15Tone1MaskedTextBox.Focus()
                Ch3Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General3ToneFrequencyExceptionError = True
                ' The range check, the separation check and formatting are skipped for unparsed
                ' text.
                ToneIsNumber = False
            End Try

            If ToneIsNumber Then
                General3ToneFrequencyExceptionError = False      'exceptionerror check OK--no exception error
                ResumeGeneral3PageColor()
                General3ToneFrequencyRangeError = False      'general assume no error
                General3ToneFrequencySeparationError = False

                If CSng(Ch3Address15Tone1MaskedTextBox.Text) <> 0 Then
                    ' Each comparison converts the text again with CSng.
                    If CSng(Ch3Address15Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address15Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                        Ch3Address15Tone1MaskedTextBox.Focus() 'select error tone so can fix it
                        Ch3Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
                        General3ToneFrequencyRangeError = True
                    End If
                    ' Channel-wide check for a nonzero entry.
                    WholeChannel3ToneFrequencySeparationCheckOk()
                End If


                Ch3Address15Tone1MaskedTextBox.Text = ToneFormat(Ch3Address15Tone1MaskedTextBox.Text)
            End If

        End If

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' Any of the three flags set leads to the beep, the tab switch and the message.
        If General3ToneFrequencyExceptionError Or General3ToneFrequencySeparationError Or General3ToneFrequencyRangeError Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            ' TabControl2_Deselecting is reattached only on this error path.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

End Class
