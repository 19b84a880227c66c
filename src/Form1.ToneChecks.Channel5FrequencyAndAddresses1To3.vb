' Validates channel 5 entries on the General5 tab: the channel frequency against the band chosen
' in Ch5Band, and the two tone boxes of addresses 1 to 3. It also shades the tone boxes of
' addresses 1 to 15 by whether they are in use. Each handler parses its box, clears a set of
' form-level error flags, runs its checks, rewrites the text in a fixed format, and on failure
' brings General5TabPage back into view with a beep. The six tone handlers share the
' General5ToneFrequency flags and call ResumeGeneral5PageColor and
' WholeChannel5ToneFrequencySeparationCheckOk after a successful parse. They also detach
' TabControl2's Deselecting handler on every pass and reattach it only when an error is reported.
Partial Public Class Form1

    ''' <summary>
    ''' Runs as focus leaves Ch5Frequency. Non-numeric text sets Ch5FrequencyExceptionError and goes
    ''' straight to the error tail. Numeric text is compared with the band's edges, checked by the
    ''' VHF or UHF step rule, and rewritten in 000.0000 form.
    ''' </summary>
    Private Sub Ch5Frequency_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Ch5Frequency.Validating

        Dim BandLower As String
        Dim BandUpper As String
        Dim FreqTest As Single

        Try
            ' CSng throws InvalidCastException for text that is not a number, which is the only
            ' failure caught here. FreqTest is not read again; the text is converted afresh each
            ' time it is needed below.
            FreqTest = CSng(Ch5Frequency.Text)
        Catch ex As InvalidCastException
            Ch5FrequencyExceptionError = True
            GoTo Ch5FrequencyValidatingRoutineError
        End Try

        ' These flags are cleared only after a successful parse, so a failed parse leaves the
        ' range and division flags from the previous validation unchanged.
        Ch5FrequencyExceptionError = False
        Ch5FrequencyDivisionError = False
        Ch5FrequencyRangeError = False

        ' Ch5Band.Text is read by position: characters 1-3 give the lower edge and characters 5-7
        ' the upper. A band text such as "136-174" yields "136" and "174.0000".
        BandLower = Mid(Ch5Band.Text, 1, 3)
        BandUpper = Mid(Ch5Band.Text, 5, 3) + ".0000"

        ' The frequency text is compared with an inclusive range, so a value equal to either edge,
        ' such as 174.0000 for the example band, lands in the first case.
        Select Case Ch5Frequency.Text

            Case CDec(BandLower) To CDec(BandUpper)

                ' An upper edge of at most 175 selects the VHF step rule and anything higher the
                ' UHF rule, so the example band with its upper edge of 174 uses
                ' VHFDivisionCheckOk.
                If CDec(BandUpper) <= 175 Then

                    ' A passing step check jumps over the division-error lines to the formatting
                    ' step. A failing one sets Ch5FrequencyDivisionError and goes to the error
                    ' tail.
                    If VHFDivisionCheckOk(CDbl(Ch5Frequency.Text)) Then GoTo StepSizeCheckOk

                    Ch5FrequencyDivisionError = True
                    GoTo Ch5FrequencyValidatingRoutineError

                Else

                    ' Same pattern as the VHF branch, using the UHF step rule.
                    If UHFDivisionCheckOk(CDbl(Ch5Frequency.Text)) Then GoTo StepSizeCheckOk

                    Ch5FrequencyDivisionError = True
                    GoTo Ch5FrequencyValidatingRoutineError

                End If

            Case Else

                MsgBox("Out of Band Frequency")
                Ch5FrequencyRangeError = True

        End Select

StepSizeCheckOk:

        ' Pads to three integer and four decimal digits, e.g. 155.5 becomes "155.5000" and 46.25
        ' becomes "046.2500".
        Dim FrequencyValue As Single = CSng(Ch5Frequency.Text)
        Ch5Frequency.Text = Format(FrequencyValue, "000.0000")

        ' Exit Sub keeps the formatting path from running on into the error label below.
        Exit Sub

Ch5FrequencyValidatingRoutineError:

        ' The General5 tab is selected before Focus is called, because a control on a tab page
        ' that is not shown cannot take focus.
        TabControl2.SelectedTab = General5TabPage
        Ch5Frequency.Focus()
        Beep()

    End Sub

    ''' <summary>
    ''' Shades each channel 5 address's tone boxes white when both that address's Yes box and Ch5Yes
    ''' are checked, and light gray otherwise. It changes only BackColor, never text or Enabled, so
    ''' a gray box can still be edited.
    ''' </summary>
    Public Sub ResumeGeneral5PageColor()

        ' And evaluates both operands. A checked address is still shaded gray while Ch5Yes is
        ' unchecked.
        If Ch5Address1Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address1Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address1Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address1Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch5Address2Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address2Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address2Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address2Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch5Address3Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address3Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address3Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address3Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch5Address4Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address4Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address4Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address4Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch5Address5Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address5Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address5Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address5Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch5Address6Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address6Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address6Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address6Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch5Address7Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address7Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address7Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address7Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch5Address8Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address8Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address8Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch5Address9Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address9Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        If Ch5Address10Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.White
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch5Address10Tone2MaskedTextBox.BackColor = Color.LightGray
        End If


        ' From address 11 on, each address has only a Tone1 box to shade.
        If Ch5Address11Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address11Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address11Tone1MaskedTextBox.BackColor = Color.LightGray
        End If

        If Ch5Address12Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address12Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address12Tone1MaskedTextBox.BackColor = Color.LightGray
        End If

        If Ch5Address13Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address13Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address13Tone1MaskedTextBox.BackColor = Color.LightGray
        End If

        If Ch5Address14Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address14Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address14Tone1MaskedTextBox.BackColor = Color.LightGray
        End If

        If Ch5Address15Yes.CheckState = CheckState.Checked And Ch5Yes.Checked = True Then
            Ch5Address15Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch5Address15Tone1MaskedTextBox.BackColor = Color.LightGray
        End If

    End Sub


    ''' <summary>
    ''' Validates address 1's first tone once focus has left it. A blank entry clears the whole
    ''' address. Otherwise the text must parse, and a value of 0 skips the checks. Any other value
    ''' is flagged when outside the tone limits, then goes through the channel-wide separation
    ''' check, and is finally rewritten by ToneFormat.
    ''' </summary>
    Private Sub Ch5Address1Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address1Tone1MaskedTextBox.Validated

        ' Text of four blanks and a point means no digits were entered. Blanking either tone
        ' empties both tones and the address text, unchecks Ch5Address1Yes, and returns before any
        ' flag or the Deselecting handler is touched.
        If Ch5Address1Tone1MaskedTextBox.Text = "    ." Then
            Ch5Address1Tone1MaskedTextBox.Text = ""
            Ch5Address1Tone2MaskedTextBox.Text = ""
            Ch5Address1TextBox.Text = ""
            Ch5Address1Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            ' PreliminaryTest only makes CSng throw on unparsable text. On failure the box is
            ' refocused with an IBeam cursor and control jumps to the tail, skipping ToneFormat.
            Dim PreliminaryTest As Single = CSng(Ch5Address1Tone1MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch5Address1Tone1MaskedTextBox.Focus()
            Ch5Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo General5ToneFrequencyValidatingRoutineError
        End Try

        ' Reached only after a successful parse, so an exception flag left by an earlier failure
        ' in any General5 tone box is cleared here. The page is then reshaded before the range
        ' checks.
        General5ToneFrequencyExceptionError = False

        ResumeGeneral5PageColor()

        ' These flags are shared by all six General5 tone handlers, so they are reset here so that
        ' only this pass decides what the tail reports.
        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False

        ' Zero stands for no tone here. It bypasses both the range and the separation checks but
        ' is still rewritten by ToneFormat.
        If CSng(Ch5Address1Tone1MaskedTextBox.Text) = 0 Then GoTo General5ToneFrequencySeparationCheckOk

        ' The limits are inclusive, so a value equal to ToneFrequencyMinimum or
        ' ToneFrequencyMaximum passes. An out-of-range value sets the flag and refocuses the box
        ' but still continues to the separation check.
        If CSng(Ch5Address1Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address1Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch5Address1Tone1MaskedTextBox.Focus()
            Ch5Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyRangeError = True
        End If

        ' The separation flag was cleared just above, so the tail sees only what this call leaves
        ' in it.
        WholeChannel5ToneFrequencySeparationCheckOk()

General5ToneFrequencySeparationCheckOk:

        ' The formatted text replaces the raw entry on every path that reaches here, including
        ' zero and out-of-range values.
        Ch5Address1Tone1MaskedTextBox.Text = ToneFormat(Ch5Address1Tone1MaskedTextBox.Text)

General5ToneFrequencyValidatingRoutineError:

        ' Removing the handler first keeps repeated errors from subscribing it twice. It is added
        ' back only after an error message, so it stays attached only while the latest tone
        ' validation failed.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        ' Exception and separation errors always lead to the report. A range error reaches it by
        ' falling past the last test, and with no flag set the handler ends at the OK label.
        If General5ToneFrequencyExceptionError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencySeparationError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencyRangeError = False Then GoTo General5ToneFrequencyValidationOK

General5ToneFrequencyValidationError:

        Beep()
        ' The tab is reselected before the message box so the faulty tone box is visible behind
        ' the message.
        TabControl2.SelectedTab = General5TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

General5ToneFrequencyValidationOK:

    End Sub

    ''' <summary>
    ''' Same steps as the Tone1 handler, applied to address 1's second tone. A blank Tone2 likewise
    ''' clears both tones, the address text and Ch5Address1Yes.
    ''' </summary>
    Private Sub Ch5Address1Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address1Tone2MaskedTextBox.Validated


        If Ch5Address1Tone2MaskedTextBox.Text = "    ." Then
            Ch5Address1Tone1MaskedTextBox.Text = ""
            Ch5Address1Tone2MaskedTextBox.Text = ""
            Ch5Address1TextBox.Text = ""
            Ch5Address1Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim PreliminaryTest As Single = CSng(Ch5Address1Tone2MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch5Address1Tone2MaskedTextBox.Focus()
            Ch5Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo General5ToneFrequencyValidatingRoutineError
        End Try

        General5ToneFrequencyExceptionError = False

        ResumeGeneral5PageColor()

        General5ToneFrequencyRangeError = False

        General5ToneFrequencySeparationError = False

        ' A second tone of 0 is accepted and formatted without range or separation checks, as for
        ' Tone1.
        If CSng(Ch5Address1Tone2MaskedTextBox.Text) = 0 Then GoTo General5ToneFrequencySeparationCheckOk

        If CSng(Ch5Address1Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address1Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch5Address1Tone2MaskedTextBox.Focus()
            Ch5Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyRangeError = True
        End If

        ' Runs the same channel-wide separation check as the Tone1 handler, so a change in either
        ' tone is checked against the whole channel.
        WholeChannel5ToneFrequencySeparationCheckOk()

General5ToneFrequencySeparationCheckOk:

        Ch5Address1Tone2MaskedTextBox.Text = ToneFormat(Ch5Address1Tone2MaskedTextBox.Text)

General5ToneFrequencyValidatingRoutineError:

        ' As in the Tone1 handler, the Deselecting handler comes off here and is re-added only on
        ' the error path.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General5ToneFrequencyExceptionError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencySeparationError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencyRangeError = False Then GoTo General5ToneFrequencyValidationOK

General5ToneFrequencyValidationError:

        Beep()
        TabControl2.SelectedTab = General5TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

General5ToneFrequencyValidationOK:

    End Sub

    ''' <summary>
    ''' Address 2 counterpart of the address 1 Tone1 handler, clearing Ch5Address2's tones, text and
    ''' Yes box on a blank entry.
    ''' </summary>
    Private Sub Ch5Address2Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address2Tone1MaskedTextBox.Validated


        If Ch5Address2Tone1MaskedTextBox.Text = "    ." Then
            Ch5Address2Tone1MaskedTextBox.Text = ""
            Ch5Address2Tone2MaskedTextBox.Text = ""
            Ch5Address2TextBox.Text = ""
            Ch5Address2Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim PreliminaryTest As Single = CSng(Ch5Address2Tone1MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch5Address2Tone1MaskedTextBox.Focus()
            Ch5Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo General5ToneFrequencyValidatingRoutineError
        End Try

        General5ToneFrequencyExceptionError = False

        ResumeGeneral5PageColor()

        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False

        ' Zero bypasses the limit and separation checks for address 2's first tone.
        If CSng(Ch5Address2Tone1MaskedTextBox.Text) = 0 Then GoTo General5ToneFrequencySeparationCheckOk

        If CSng(Ch5Address2Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address2Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch5Address2Tone1MaskedTextBox.Focus()
            Ch5Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyRangeError = True
        End If

        WholeChannel5ToneFrequencySeparationCheckOk()

General5ToneFrequencySeparationCheckOk:

        Ch5Address2Tone1MaskedTextBox.Text = ToneFormat(Ch5Address2Tone1MaskedTextBox.Text)

General5ToneFrequencyValidatingRoutineError:

        ' The shared flags are read after the Deselecting handler is removed, so success leaves it
        ' detached.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General5ToneFrequencyExceptionError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencySeparationError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencyRangeError = False Then GoTo General5ToneFrequencyValidationOK

General5ToneFrequencyValidationError:

        Beep()
        TabControl2.SelectedTab = General5TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

General5ToneFrequencyValidationOK:

    End Sub

    ''' <summary>
    ''' Address 2 Tone2 counterpart: a blank entry here also empties Tone1, the address text and
    ''' Ch5Address2Yes.
    ''' </summary>
    Private Sub Ch5Address2Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address2Tone2MaskedTextBox.Validated


        If Ch5Address2Tone2MaskedTextBox.Text = "    ." Then
            Ch5Address2Tone1MaskedTextBox.Text = ""
            Ch5Address2Tone2MaskedTextBox.Text = ""
            Ch5Address2TextBox.Text = ""
            Ch5Address2Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim PreliminaryTest As Single = CSng(Ch5Address2Tone2MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch5Address2Tone2MaskedTextBox.Focus()
            Ch5Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo General5ToneFrequencyValidatingRoutineError
        End Try

        General5ToneFrequencyExceptionError = False

        ResumeGeneral5PageColor()

        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False

        If CSng(Ch5Address2Tone2MaskedTextBox.Text) = 0 Then GoTo General5ToneFrequencySeparationCheckOk

        If CSng(Ch5Address2Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address2Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch5Address2Tone2MaskedTextBox.Focus()
            Ch5Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyRangeError = True
        End If

        ' Separation is checked across the whole channel, not just address 2.
        WholeChannel5ToneFrequencySeparationCheckOk()

General5ToneFrequencySeparationCheckOk:

        Ch5Address2Tone2MaskedTextBox.Text = ToneFormat(Ch5Address2Tone2MaskedTextBox.Text)

General5ToneFrequencyValidatingRoutineError:

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General5ToneFrequencyExceptionError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencySeparationError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencyRangeError = False Then GoTo General5ToneFrequencyValidationOK

General5ToneFrequencyValidationError:

        Beep()
        TabControl2.SelectedTab = General5TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

General5ToneFrequencyValidationOK:

    End Sub

    ''' <summary>
    ''' Address 3 counterpart of the Tone1 handler, following the same order of parse, reshade,
    ''' reset flags, check, format and report.
    ''' </summary>
    Private Sub Ch5Address3Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address3Tone1MaskedTextBox.Validated


        If Ch5Address3Tone1MaskedTextBox.Text = "    ." Then
            Ch5Address3Tone1MaskedTextBox.Text = ""
            Ch5Address3Tone2MaskedTextBox.Text = ""
            Ch5Address3TextBox.Text = ""
            Ch5Address3Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim PreliminaryTest As Single = CSng(Ch5Address3Tone1MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch5Address3Tone1MaskedTextBox.Focus()
            Ch5Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo General5ToneFrequencyValidatingRoutineError
        End Try

        General5ToneFrequencyExceptionError = False

        ResumeGeneral5PageColor()

        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False

        ' Zero bypasses the limit and separation checks for address 3's first tone.
        If CSng(Ch5Address3Tone1MaskedTextBox.Text) = 0 Then GoTo General5ToneFrequencySeparationCheckOk

        If CSng(Ch5Address3Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address3Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch5Address3Tone1MaskedTextBox.Focus()
            Ch5Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyRangeError = True
        End If

        WholeChannel5ToneFrequencySeparationCheckOk()

General5ToneFrequencySeparationCheckOk:

        Ch5Address3Tone1MaskedTextBox.Text = ToneFormat(Ch5Address3Tone1MaskedTextBox.Text)

General5ToneFrequencyValidatingRoutineError:

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General5ToneFrequencyExceptionError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencySeparationError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencyRangeError = False Then GoTo General5ToneFrequencyValidationOK

General5ToneFrequencyValidationError:

        Beep()
        TabControl2.SelectedTab = General5TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

General5ToneFrequencyValidationOK:

    End Sub


    ''' <summary>
    ''' Address 3 Tone2 counterpart: a blank entry clears both address 3 tones, its text and
    ''' Ch5Address3Yes before any check runs.
    ''' </summary>
    Private Sub Ch5Address3Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch5Address3Tone2MaskedTextBox.Validated


        If Ch5Address3Tone2MaskedTextBox.Text = "    ." Then
            Ch5Address3Tone1MaskedTextBox.Text = ""
            Ch5Address3Tone2MaskedTextBox.Text = ""
            Ch5Address3TextBox.Text = ""
            Ch5Address3Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim PreliminaryTest As Single = CSng(Ch5Address3Tone2MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch5Address3Tone2MaskedTextBox.Focus()
            Ch5Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo General5ToneFrequencyValidatingRoutineError
        End Try

        General5ToneFrequencyExceptionError = False

        ResumeGeneral5PageColor()

        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False

        If CSng(Ch5Address3Tone2MaskedTextBox.Text) = 0 Then GoTo General5ToneFrequencySeparationCheckOk

        If CSng(Ch5Address3Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch5Address3Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch5Address3Tone2MaskedTextBox.Focus()
            Ch5Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyRangeError = True
        End If

        ' Runs even after a range failure, so both the range and separation flags can be set in
        ' one pass, and one message reports them.
        WholeChannel5ToneFrequencySeparationCheckOk()

General5ToneFrequencySeparationCheckOk:

        Ch5Address3Tone2MaskedTextBox.Text = ToneFormat(Ch5Address3Tone2MaskedTextBox.Text)

General5ToneFrequencyValidatingRoutineError:

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General5ToneFrequencyExceptionError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencySeparationError = True Then GoTo General5ToneFrequencyValidationError

        If General5ToneFrequencyRangeError = False Then GoTo General5ToneFrequencyValidationOK

General5ToneFrequencyValidationError:

        ' A beep, the General5 tab and the shared error message are shown once per failed
        ' validation, whichever flag caused it.
        Beep()
        TabControl2.SelectedTab = General5TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

General5ToneFrequencyValidationOK:

    End Sub

End Class
