' Checks channel 2's frequency against the band picked in Ch2Band, and checks the tone boxes for
' addresses 1 to 4 on the General2 tab. Results go into form-level flags: Ch2Frequency*Error for
' the frequency and General2ToneFrequency*Error for tones. Every tone handler takes the same path:
' a blank tone switches its address off, a good parse reshades the page through
' ResumeGeneral2PageColor, the range and separation flags are cleared and rechecked, the text is
' rewritten by ToneFormat, and ToneErrorCheck reports any flag. All tone boxes share the tone
' flags, so the box validated last decides their state.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Channel 2 Frequency"

    ''' <summary>
    ''' Runs when Ch2Frequency is validated. A parse or division failure jumps to FrequencyError,
    ''' which beeps and returns focus without a message. A value that reaches the end is rewritten
    ''' in 000.0000 form.
    ''' </summary>
    Private Sub CH2Frequency_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Ch2Frequency.Validating
        Dim CH2lo As String = Nothing
        Dim CH2hi As String = Nothing
        Dim Freq2 As Single
        Dim FrequencyValue As Single
        Try
            ' A value that cannot be read as a number makes CSng throw InvalidCastException. Only
            ' the exception flag is set then, and the range and division flags keep whatever the
            ' last run left.
            FrequencyValue = CSng(Ch2Frequency.Text)
        Catch ex As InvalidCastException
            Ch2FrequencyExceptionError = True
            GoTo FrequencyError
        End Try
        ' The three flags are cleared together so a corrected value leaves no stale error. After
        ' this point a run can set only one of them, because a division failure exits and the
        ' range flag is set only in Case Else.
        Ch2FrequencyExceptionError = False

        Ch2FrequencyDivisionError = False

        Ch2FrequencyRangeError = False

        ' The band text is read by position: characters 1 to 3 give the lower edge and characters
        ' 5 to 7 the upper edge. For example, 136-174 gives lo 136 and hi 174.0000, with the .0000
        ' added so the edge matches the frequency format.
        CH2lo = Mid(Ch2Band.Text, 1, 3)
        CH2hi = Mid(Ch2Band.Text, 5, 3) & ".0000"

        Select Case Ch2Frequency.Text
            ' Both edges are inclusive, so a frequency equal to 136 or 174.0000 in that example
            ' counts as in band.
            Case CDec(CH2lo) To CDec(CH2hi)
                ' The upper band edge chooses the step rule. An upper edge of 174 is at most 175,
                ' so VHFDivisionCheckOk applies; an upper edge such as 470 goes to
                ' UHFDivisionCheckOk. A failed check sets the division flag and leaves the text
                ' unformatted.
                If CDec(CH2hi) <= 175 Then
                    If Not VHFDivisionCheckOk(CDbl(Ch2Frequency.Text)) Then
                        Ch2FrequencyDivisionError = True
                        GoTo FrequencyError
                    End If
                Else
                    If Not UHFDivisionCheckOk(CDbl(Ch2Frequency.Text)) Then
                        Ch2FrequencyDivisionError = True
                        GoTo FrequencyError
                    End If
                End If
            ' An out-of-band frequency shows a message and sets the range flag, which Save refuses.
            ' The value still falls through to be formatted and kept.
            Case Else
                MsgBox("Out of Band Frequency")
                Ch2FrequencyRangeError = True
        End Select
        ' Reached by in-band values that passed the division check and also by out-of-band ones.
        ' Format pads to three integer and four decimal digits, so 155.5 becomes 155.5000 and
        ' 87.25 becomes 087.2500.
        Freq2 = CSng(Ch2Frequency.Text)
        Ch2Frequency.Text = Format(Freq2, "000.0000")
        Exit Sub
' Shared exit for parse and division failures: the General2 tab is brought forward and focus goes
' back to the frequency box, so the user sees the box that failed.
FrequencyError:
        TabControl2.SelectedTab = General2TabPage
        Ch2Frequency.Focus()
        Beep()
    End Sub

#End Region

    ''' <summary>
    ''' Sets each channel 2 tone box's background from its address's Yes checkbox: white when
    ''' checked, light gray otherwise. Addresses 1 to 10 shade both tone boxes. Every tone handler
    ''' below calls this after a good parse, so the shading matches the current check states before
    ''' the range and separation checks run.
    ''' </summary>
    Sub ResumeGeneral2PageColor()
        If Ch2Address1Yes.CheckState = CheckState.Checked Then
            Ch2Address1Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch2Address1Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address1Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address1Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address2Yes.CheckState = CheckState.Checked Then
            Ch2Address2Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch2Address2Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address2Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address2Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address3Yes.CheckState = CheckState.Checked Then
            Ch2Address3Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch2Address3Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address3Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address3Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address4Yes.CheckState = CheckState.Checked Then
            Ch2Address4Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch2Address4Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address4Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address4Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address5Yes.CheckState = CheckState.Checked Then
            Ch2Address5Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch2Address5Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address5Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address5Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address6Yes.CheckState = CheckState.Checked Then
            Ch2Address6Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch2Address6Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address6Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address6Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address7Yes.CheckState = CheckState.Checked Then
            Ch2Address7Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch2Address7Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address7Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address7Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address8Yes.CheckState = CheckState.Checked Then
            Ch2Address8Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch2Address8Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address8Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address8Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address9Yes.CheckState = CheckState.Checked Then
            Ch2Address9Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch2Address9Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address9Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address9Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address10Yes.CheckState = CheckState.Checked Then
            Ch2Address10Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
            Ch2Address10Tone2MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address10Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
            Ch2Address10Tone2MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        ' From address 11 on, each address has only a Tone1 box to shade.
        If Ch2Address11Yes.CheckState = CheckState.Checked Then
            Ch2Address11Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address11Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address12Yes.CheckState = CheckState.Checked Then
            Ch2Address12Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address12Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address13Yes.CheckState = CheckState.Checked Then
            Ch2Address13Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address13Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address14Yes.CheckState = CheckState.Checked Then
            Ch2Address14Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address14Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If

        If Ch2Address15Yes.CheckState = CheckState.Checked Then
            Ch2Address15Tone1MaskedTextBox.BackColor = System.Drawing.Color.White
        Else
            Ch2Address15Tone1MaskedTextBox.BackColor = System.Drawing.Color.LightGray
        End If
    End Sub

#Region "General Page Tone Frequencies"
    ''' <summary>
    ''' Validates the first tone of Address1. The blank exit changes none of the
    ''' General2ToneFrequency flags, so they keep whatever the previously validated box left in
    ''' them.
    ''' </summary>
    Private Sub CH2Address1Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address1Tone1MaskedTextBox.Validated
        Dim ToneValue As Single

        ' "    ." is the mask's text with every digit position empty. Blanking either tone clears
        ' both tones and the address text and unchecks the address, so one blank tone disables the
        ' whole address. This exit skips ToneErrorCheck, so no message is shown.
        If Ch2Address1Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address1Tone1MaskedTextBox.Text = ""
            Ch2Address1Tone2MaskedTextBox.Text = ""
            Ch2Address1TextBox.Text = ""
            Ch2Address1Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            ' A non-numeric entry makes CSng throw InvalidCastException. The exception flag then
            ' routes straight to the error message at ToneErrorCheck, skipping shading and formatting.
            Try
                ToneValue = CSng(Ch2Address1Tone1MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch2Address1Tone1MaskedTextBox.Focus()
                Ch2Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False

            ' Reshading happens before the flags are cleared and before
            ' WholeChannel2ToneFrequencySeparationCheckOk runs.
            ResumeGeneral2PageColor()
            ' The range and separation flags are cleared only after a good parse, so this run
            ' decides both of them afresh.
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' A value of zero skips both the range and separation checks. A tone that parses to 0
            ' is accepted and only reformatted.
            If CSng(Ch2Address1Tone1MaskedTextBox.Text) <> 0 Then
                ' ToneFrequencyMinimum and ToneFrequencyMaximum are inclusive, so a value equal to
                ' either passes. An out-of-range value keeps focus and sets the flag, but the
                ' separation check and the reformatting below still run.
                If (CSng(Ch2Address1Tone1MaskedTextBox.Text) > ToneFrequencyMaximum) Or
                (CSng(Ch2Address1Tone1MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                    Ch2Address1Tone1MaskedTextBox.Focus()
                    Ch2Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True

                End If
                ' The return value of WholeChannel2ToneFrequencySeparationCheckOk is discarded, and
                ' ToneErrorCheck looks only at the flag.
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            ' ToneFormat runs on every value that parsed, out-of-range ones included, so the box
            ' shows the rewritten text even when the error message follows.
            Ch2Address1Tone1MaskedTextBox.Text = ToneFormat(Ch2Address1Tone1MaskedTextBox.Text)
        End If
ToneErrorCheck:
        ' Setting SelectedTab below can raise TabControl2.Deselecting. The handler is detached
        ' first so TabControl2_Deselecting takes no part in this forced switch, and it is attached
        ' again after the message.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' Any of the three flags leads to the same beep and message, so the user is not told which
        ' check failed.
        If General2ToneFrequencyExceptionError = True OrElse
            General2ToneFrequencySeparationError = True OrElse
            General2ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, vbOKOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the Tone1 handler, but Tone2 is the box that is parsed, range-checked, focused
    ''' and reformatted. Tone1 is touched only on the blank path.
    ''' </summary>
    Private Sub CH2Address1Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address1Tone2MaskedTextBox.Validated
        Dim ToneValue As Single

        ' Clearing Tone1 here too keeps the pair together: an address never keeps one tone after
        ' the other is blanked.
        If Ch2Address1Tone2MaskedTextBox.Text = "    ." Then
            Ch2Address1Tone1MaskedTextBox.Text = ""
            Ch2Address1Tone2MaskedTextBox.Text = ""
            Ch2Address1TextBox.Text = ""
            Ch2Address1Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                ToneValue = CSng(Ch2Address1Tone2MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch2Address1Tone2MaskedTextBox.Focus()
                Ch2Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False

            ResumeGeneral2PageColor()
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' Each tone is range-checked only against its own bounds. How it sits against the
            ' channel's other tones is left to WholeChannel2ToneFrequencySeparationCheckOk, which
            ' takes no arguments.
            If CSng(Ch2Address1Tone2MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address1Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or
                  CSng(Ch2Address1Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address1Tone2MaskedTextBox.Focus()
                    Ch2Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True

                End If
                ' This runs even when the range flag was just set, so one pass can raise both the
                ' range and separation flags, and both lead to the single shared message.
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            ' Reformatting happens before ToneErrorCheck, so the message appears over the
            ' rewritten value.
            Ch2Address1Tone2MaskedTextBox.Text = ToneFormat(Ch2Address1Tone2MaskedTextBox.Text)
        End If
ToneErrorCheck:
        ' Reached by the exception jump and by normal completion alike. The blank path returns
        ' earlier and never gets here.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General2ToneFrequencyExceptionError = True OrElse
            General2ToneFrequencySeparationError = True OrElse
            General2ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, vbOKOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Address2's first tone, handled the same way. A blank tone clears Ch2Address2TextBox and
    ''' unchecks Ch2Address2Yes.
    ''' </summary>
    Private Sub CH2Address2Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address2Tone1MaskedTextBox.Validated
        Dim ToneValue As Single

        ' A box with no digits shows only the mask's literal text, so the address is switched off
        ' with no message even if its other tone holds a valid value.
        If Ch2Address2Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address2Tone1MaskedTextBox.Text = ""
            Ch2Address2Tone2MaskedTextBox.Text = ""
            Ch2Address2TextBox.Text = ""
            Ch2Address2Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                ' On failure, control goes to ToneErrorCheck with the exception flag set, and
                ' shading, the range and separation checks and ToneFormat are all skipped.
                ToneValue = CSng(Ch2Address2Tone1MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch2Address2Tone1MaskedTextBox.Focus()
                Ch2Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False

            ' This runs on every good parse, not only when a check state changes, so a box grayed
            ' earlier turns white again once its Yes box is checked.
            ResumeGeneral2PageColor()
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            If CSng(Ch2Address2Tone1MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address2Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or
                  CSng(Ch2Address2Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address2Tone1MaskedTextBox.Focus()
                    Ch2Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True

                End If
                ' The boolean result is not used here; only the separation flag cleared above,
                ' read at ToneErrorCheck, affects what the user sees.
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            ' The formatted text replaces what was typed, so the next handler to parse this box
            ' reads ToneFormat's output.
            Ch2Address2Tone1MaskedTextBox.Text = ToneFormat(Ch2Address2Tone1MaskedTextBox.Text)
        End If
ToneErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General2ToneFrequencyExceptionError = True OrElse
            General2ToneFrequencySeparationError = True OrElse
            General2ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, vbOKOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Address2's second tone, handled as in the Address1 Tone2 handler, with Address2's controls.
    ''' </summary>
    Private Sub CH2Address2Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address2Tone2MaskedTextBox.Validated
        Dim ToneValue As Single

        ' Blanking this tone also empties Tone1 and the address text, so the whole Address2 entry
        ' is cleared.
        If Ch2Address2Tone2MaskedTextBox.Text = "    ." Then
            Ch2Address2Tone1MaskedTextBox.Text = ""
            Ch2Address2Tone2MaskedTextBox.Text = ""
            Ch2Address2TextBox.Text = ""
            Ch2Address2Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                ToneValue = CSng(Ch2Address2Tone2MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch2Address2Tone2MaskedTextBox.Focus()
                Ch2Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False

            ResumeGeneral2PageColor()
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' For example, a tone that parses to 0 skips both checks here and goes straight to
            ' ToneFormat, leaving all three flags clear.
            If CSng(Ch2Address2Tone2MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address2Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or
                  CSng(Ch2Address2Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address2Tone2MaskedTextBox.Focus()
                    Ch2Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True

                End If
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            Ch2Address2Tone2MaskedTextBox.Text = ToneFormat(Ch2Address2Tone2MaskedTextBox.Text)
        End If
ToneErrorCheck:
        ' The forced tab switch is wrapped by the handler removal and re-adding, so the General2
        ' page is shown before the message box opens.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General2ToneFrequencyExceptionError = True OrElse
           General2ToneFrequencySeparationError = True OrElse
                General2ToneFrequencyRangeError = True Then
            Beep()

            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, vbOKOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Address3's first tone. It follows the same order as the other tone handlers: blank test,
    ''' parse, reshade, clear flags, check, format, report.
    ''' </summary>
    Private Sub CH2Address3Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address3Tone1MaskedTextBox.Validated
        Dim ToneValue As Single

        If Ch2Address3Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address3Tone1MaskedTextBox.Text = ""
            Ch2Address3Tone2MaskedTextBox.Text = ""
            Ch2Address3TextBox.Text = ""
            Ch2Address3Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                ' A parse failure leaves the typed text in place, because ToneFormat is skipped on
                ' the exception path.
                ToneValue = CSng(Ch2Address3Tone1MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch2Address3Tone1MaskedTextBox.Focus()
                Ch2Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False

            ResumeGeneral2PageColor()
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' The zero test and the range test each parse the text again, which works because the
            ' Try above has already shown that it parses.
            If CSng(Ch2Address3Tone1MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address3Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or
                  CSng(Ch2Address3Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address3Tone1MaskedTextBox.Focus()
                    Ch2Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True

                End If
                ' The separation check runs after the range test, whether or not the range flag
                ' was set.
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            Ch2Address3Tone1MaskedTextBox.Text = ToneFormat(Ch2Address3Tone1MaskedTextBox.Text)
        End If
ToneErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General2ToneFrequencyExceptionError = True OrElse
           General2ToneFrequencySeparationError = True OrElse
                General2ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, vbOKOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Address3's second tone, with Tone2 as the box that is checked and reformatted.
    ''' </summary>
    Private Sub CH2Address3Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address3Tone2MaskedTextBox.Validated
        Dim ToneValue As Single

        ' Either of Address3's tone boxes reaching this state clears both tones, the address text
        ' and the Yes checkbox.
        If Ch2Address3Tone2MaskedTextBox.Text = "    ." Then
            Ch2Address3Tone1MaskedTextBox.Text = ""
            Ch2Address3Tone2MaskedTextBox.Text = ""
            Ch2Address3TextBox.Text = ""
            Ch2Address3Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                ToneValue = CSng(Ch2Address3Tone2MaskedTextBox.Text)
            Catch ex As InvalidCastException
                Ch2Address3Tone2MaskedTextBox.Focus()
                Ch2Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False

            ResumeGeneral2PageColor()
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' A tone equal to ToneFrequencyMinimum or ToneFrequencyMaximum is inside the range and
            ' does not set the range flag.
            If CSng(Ch2Address3Tone2MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address3Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or
                  CSng(Ch2Address3Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address3Tone2MaskedTextBox.Focus()
                    Ch2Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True

                End If
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            ' The box is reformatted even if the range flag was set above.
            Ch2Address3Tone2MaskedTextBox.Text = ToneFormat(Ch2Address3Tone2MaskedTextBox.Text)
        End If
ToneErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General2ToneFrequencyExceptionError = True OrElse
            General2ToneFrequencySeparationError = True OrElse
                General2ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, vbOKOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Address4's first tone. On a blank tone it clears Ch2Address4TextBox and unchecks
    ''' Ch2Address4Yes.
    ''' </summary>
    Private Sub CH2Address4Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address4Tone1MaskedTextBox.Validated
        Dim ToneValue As Single

        If Ch2Address4Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address4Tone1MaskedTextBox.Text = ""
            Ch2Address4Tone2MaskedTextBox.Text = ""
            Ch2Address4TextBox.Text = ""
            Ch2Address4Yes.CheckState = CheckState.Unchecked
            Exit Sub
        Else
            Try
                ' Non-numeric text sets the exception flag. The range and separation flags keep
                ' their previous values, but the message is shown because the exception flag is
                ' set.
                ToneValue = CSng(Ch2Address4Tone1MaskedTextBox.Text)
            Catch ex As InvalidCastException

                Ch2Address4Tone1MaskedTextBox.Focus()
                Ch2Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyExceptionError = True
                GoTo ToneErrorCheck
            End Try
            General2ToneFrequencyExceptionError = False

            ResumeGeneral2PageColor()
            General2ToneFrequencyRangeError = False
            General2ToneFrequencySeparationError = False
            ' A zero tone skips both checks, and the flags cleared just above stay clear.
            If CSng(Ch2Address4Tone1MaskedTextBox.Text) <> 0 Then
                If CSng(Ch2Address4Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or
                  CSng(Ch2Address4Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                    Ch2Address4Tone1MaskedTextBox.Focus()
                    Ch2Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
                    General2ToneFrequencyRangeError = True

                End If
                WholeChannel2ToneFrequencySeparationCheckOk()
            End If

            ' ToneFormat's result becomes the box text for Address4 Tone1, just as in every other
            ' handler.
            Ch2Address4Tone1MaskedTextBox.Text = ToneFormat(Ch2Address4Tone1MaskedTextBox.Text)
        End If
ToneErrorCheck:
        ' TabControl2_Deselecting is detached here on every path through ToneErrorCheck, and the
        ' page switch, message and reattach follow only when a flag is set.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General2ToneFrequencyExceptionError = True OrElse
            General2ToneFrequencySeparationError = True OrElse
                General2ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, vbOKOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
            Exit Sub
        End If
    End Sub


#End Region

End Class
