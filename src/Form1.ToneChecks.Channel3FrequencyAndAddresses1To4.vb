' Validates the channel 3 frequency and the tone boxes of addresses 1 to 4 on the General 3 tab as
' the user leaves each field, and reformats accepted entries. The frequency handler reads the band
' limits from the Ch3Band text and picks a VHF or UHF division check by the upper limit. It
' records the outcome in three Ch3Frequency flags. Each tone handler clears its whole address when
' left blank, then parses the value, refreshes the page colours, checks range and separation, and
' formats the text. It then reports through a shared block that beeps, returns to the General 3
' page and shows one message. The three General3ToneFrequency flags are shared by all the tone
' handlers here, so each validation overwrites the result left by the previous one.
Imports System.Security.Cryptography
Imports Microsoft.Win32
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "3. General Channel 3 Related"

    ''' <summary>
    ''' Runs when focus leaves the channel 3 frequency box. It parses the text, checks it against
    ''' the band taken from Ch3Band, runs the matching division check and finally rewrites the text
    ''' in a fixed 000.0000 layout.
    ''' </summary>
    Private Sub Ch3Frequency_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) _
    Handles Ch3Frequency.Validating
        ' Both limits are kept as strings cut from the band text and converted with CDec only
        ' where they are compared.
        Dim HighBrdHz, LowBrdHz As String
        Dim d As Single

        ' The assignment converts the text to Single implicitly and throws InvalidCastException on
        ' text that is not a number. On that path the division and range flags are not reset, so
        ' they keep whatever the previous validation left.
        Try : d = Me.Ch3Frequency.Text
        Catch ex As InvalidCastException
            Ch3FrequencyExceptionError = True : GoTo FrequencyError
        End Try
        ' The three flags are cleared only once the text has parsed, so each successful pass
        ' starts from a clean state before the band and division checks set them again.
        Ch3FrequencyExceptionError = False
        Ch3FrequencyDivisionError = False
        Ch3FrequencyRangeError = False

        ' The band text is read by fixed position: characters 1 to 3 give the lower limit and
        ' characters 5 to 7 give the upper. For example, "136-174" gives LowBrdHz "136" and
        ' HighBrdHz "174.0000".
        LowBrdHz = Mid(Me.Ch3Band.Text, 1, 3)
        HighBrdHz = Mid(Me.Ch3Band.Text, 5, 3) & ".0000"

        ' A Case range in Select Case is inclusive, so a frequency equal to either band edge
        ' counts as in band.
        Select Case Me.Ch3Frequency.Text
            Case CDec(LowBrdHz) To CDec(HighBrdHz)
                ' The upper band limit decides which division check applies. With "136-174" the
                ' upper limit 174 is at most 175, so the VHF check runs. With "400-470" the upper
                ' limit 470 takes the UHF branch.
                Select Case CDec(HighBrdHz)
                    Case Is <= 175
                        ' A failed division check jumps straight to FrequencyError, skipping the
                        ' reformat, so the text stays exactly as typed.
                        If VHFDivisionCheckOk(Me.Ch3Frequency.Text) = False Then
                            Ch3FrequencyDivisionError = True : GoTo FrequencyError
                        End If
                    Case Else
                        If UHFDivisionCheckOk(Me.Ch3Frequency.Text) = False Then
                            Ch3FrequencyDivisionError = True : GoTo FrequencyError
                        End If
                End Select
            ' An out-of-band value shows a message and sets the range flag, which Save refuses.
            ' Execution falls through to the reformat below.
            Case Else : MsgBox("Out of Band Frequency") : Ch3FrequencyRangeError = True
        End Select

        ' The text is parsed again and written back in the 000.0000 layout, so 155.5 becomes
        ' "155.5000". This line is reached both for accepted frequencies and for out-of-band ones.
        Dim temp As Single = Me.Ch3Frequency.Text : Me.Ch3Frequency.Text = Format(temp, "000.0000")
        ' Without this exit, a successful validation would fall into the FrequencyError label and
        ' beep.
        Exit Sub
' The error path switches to the General 3 page, puts focus back in the frequency box and beeps.
' The handler never sets e.Cancel, so returning the user to the field relies on this Focus call
' rather than on cancelling validation.
FrequencyError:      Me.TabControl2.SelectedTab = Me.General3TabPage : Me.Ch3Frequency.Focus() : Beep()
    End Sub

#End Region

#Region "General 3 Tab Page Color Setting"

    ''' <summary>
    ''' Shows which addresses are active by colouring their tone boxes. A checked Yes box gives
    ''' white tone fields, and any other check state, indeterminate included, gives light gray. Each
    ''' tone handler calls it after a successful parse.
    ''' </summary>
    Public Sub ResumeGeneral3PageColor()
        ' Addresses 1 to 10 each have two tone boxes, and both are coloured together from the one
        ' Yes box.
        If Ch3Address1Yes.CheckState = CheckState.Checked Then
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address1Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address1Tone2MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address2Yes.CheckState = CheckState.Checked Then
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address2Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address2Tone2MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address3Yes.CheckState = CheckState.Checked Then
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address3Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address3Tone2MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address4Yes.CheckState = CheckState.Checked Then
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address4Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address4Tone2MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address5Yes.CheckState = CheckState.Checked Then
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address5Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address5Tone2MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address6Yes.CheckState = CheckState.Checked Then
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address6Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address6Tone2MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address7Yes.CheckState = CheckState.Checked Then
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address7Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address7Tone2MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address8Yes.CheckState = CheckState.Checked Then
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address8Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address8Tone2MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address9Yes.CheckState = CheckState.Checked Then
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address9Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address9Tone2MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address10Yes.CheckState = CheckState.Checked Then
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.White
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address10Tone1MaskedTextBox.BackColor = Color.LightGray
            Ch3Address10Tone2MaskedTextBox.BackColor = Color.LightGray
        End If
        ' Addresses 11 to 15 have only a single tone box each, so only Tone1 is coloured from here
        ' to the end.
        If Ch3Address11Yes.CheckState = CheckState.Checked Then
            Ch3Address11Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address11Tone1MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address12Yes.CheckState = CheckState.Checked Then
            Ch3Address12Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address12Tone1MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address13Yes.CheckState = CheckState.Checked Then
            Ch3Address13Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address13Tone1MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address14Yes.CheckState = CheckState.Checked Then
            Ch3Address14Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address14Tone1MaskedTextBox.BackColor = Color.LightGray
        End If
        If Ch3Address15Yes.CheckState = CheckState.Checked Then
            Ch3Address15Tone1MaskedTextBox.BackColor = Color.White
        Else
            Ch3Address15Tone1MaskedTextBox.BackColor = Color.LightGray
        End If
    End Sub

#End Region

#Region "Validating General Tab Pages Masked Text Boxes"

    ''' <summary>
    ''' Runs after the address 1 first tone box has passed validation. This handler and the others
    ''' below share one pattern, and only the control names differ between them.
    ''' </summary>
    Private Sub Ch3Address1Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Ch3Address1Tone1MaskedTextBox.Validated

        ' This text is the box's content when only the decimal point remains and every digit
        ' position is blank. A blank tone clears both tones, the address text and the Yes box, and
        ' returns before any flag is touched.
        If Ch3Address1Tone1MaskedTextBox.Text = "    ." Then
            Ch3Address1Tone1MaskedTextBox.Text = ""
            Ch3Address1Tone2MaskedTextBox.Text = ""
            Ch3Address1TextBox.Text = ""
            Ch3Address1Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        ' CSng throws InvalidCastException on text it cannot parse. The jump to ToneErrorCheck skips
        ' the range check and the formatting, and the exception flag makes the message show.
        Try
            ' The value is parsed only to see whether it throws. The later CSng calls reparse the
            ' same text, and that text is known to convert by then.
            Dim testvar As Single = CSng(Ch3Address1Tone1MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch3Address1Tone1MaskedTextBox.Focus()
            Ch3Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General3ToneFrequencyExceptionError = True : GoTo ToneErrorCheck
        End Try
        ' The colours are refreshed only after a parse succeeds. The blank path above unchecks Yes
        ' but returns before reaching this call.
        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        ' Range and separation are cleared before any check, so a value of zero leaves both false
        ' and passes straight to formatting.
        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False
        ' A zero tone is treated as unused. It is not range-checked and it does not trigger the
        ' separation check.
        If CSng(Ch3Address1Tone1MaskedTextBox.Text) <> 0 Then
            ' Both bounds are inclusive, because only values strictly above the maximum or
            ' strictly below the minimum set the flag. A tone equal to either limit passes.
            If CSng(Ch3Address1Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch3Address1Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch3Address1Tone1MaskedTextBox.Focus()
                Ch3Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
                ' An out-of-range value is not rejected here. It is still formatted below, and the
                ' flag raises the message at ToneErrorCheck.
                General3ToneFrequencyRangeError = True
            End If
            ' The check's return value is discarded, so only the flag carries its outcome to
            ' ToneErrorCheck.
            Call WholeChannel3ToneFrequencySeparationCheckOk()
        End If
        ' Formatting runs on both valid and out-of-range values. Only the exception path skips it,
        ' by jumping past this line.
        Ch3Address1Tone1MaskedTextBox.Text = ToneFormat(Ch3Address1Tone1MaskedTextBox.Text)
' Setting SelectedTab raises TabControl2.Deselecting on the current page. Detaching the handler
' keeps TabControl2_Deselecting from acting on the forced switch below or while the message box is
' open, and leaves tab changes free once the entry is put right.
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        ' Any one of the three shared flags is enough to raise the single message. The text is the
        ' same whichever check failed.
        If General3ToneFrequencyExceptionError = True Or General3ToneFrequencySeparationError = True Or General3ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            ' The message box is modal, so the handler is reattached only after the user has
            ' dismissed it.
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            ' The handler is reattached only on an error, and the RemoveHandler just above runs
            ' first on every pass. Because of that order, this path can never leave
            ' TabControl2_Deselecting attached more than once.
            AddHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same checks to the address 1 second tone box. A blank second tone clears the
    ''' first tone as well, just as a blank first tone clears the second.
    ''' </summary>
    Private Sub Ch3Address1Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Ch3Address1Tone2MaskedTextBox.Validated
        ' Leaving either tone blank deactivates the whole address, not only this field.
        If Ch3Address1Tone2MaskedTextBox.Text = "    ." Then
            Ch3Address1Tone1MaskedTextBox.Text = ""
            Ch3Address1Tone2MaskedTextBox.Text = ""
            Ch3Address1TextBox.Text = ""
            Ch3Address1Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            Dim testvar As Single = CSng(Ch3Address1Tone2MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch3Address1Tone2MaskedTextBox.Focus()
            Ch3Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General3ToneFrequencyExceptionError = True : GoTo ToneErrorCheck
        End Try
        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False
        ' The zero test, the inclusive range and the separation call are the same as for the first
        ' tone, and they write the same shared flags.
        If CSng(Ch3Address1Tone2MaskedTextBox.Text) <> 0 Then
            If CSng(Ch3Address1Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch3Address1Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch3Address1Tone2MaskedTextBox.Focus()
                Ch3Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General3ToneFrequencyRangeError = True
            End If
            Call WholeChannel3ToneFrequencySeparationCheckOk()
        End If
        Ch3Address1Tone2MaskedTextBox.Text = ToneFormat(Ch3Address1Tone2MaskedTextBox.Text)
' Removing a delegate that is not currently attached does nothing in VB.NET. That makes this line
' harmless after an earlier successful validation has already left the handler detached.
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        If General3ToneFrequencyExceptionError = True Or General3ToneFrequencySeparationError = True Or General3ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the address 2 first tone box. A blank entry clears both address 2 tones,
    ''' the address 2 text and the address 2 Yes box.
    ''' </summary>
    Private Sub Ch3Address2Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Ch3Address2Tone1MaskedTextBox.Validated
        If Ch3Address2Tone1MaskedTextBox.Text = "    ." Then
            Ch3Address2Tone1MaskedTextBox.Text = ""
            Ch3Address2Tone2MaskedTextBox.Text = ""
            Ch3Address2TextBox.Text = ""
            Ch3Address2Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            ' A failed parse skips the colour refresh and leaves the range and separation flags as
            ' the last validation set them. The message still shows, because the exception flag is
            ' set.
            Dim testvar As Single = CSng(Ch3Address2Tone1MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch3Address2Tone1MaskedTextBox.Focus()
            Ch3Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General3ToneFrequencyExceptionError = True : GoTo ToneErrorCheck
        End Try
        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False
        If CSng(Ch3Address2Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch3Address2Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch3Address2Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch3Address2Tone1MaskedTextBox.Focus()
                Ch3Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General3ToneFrequencyRangeError = True
            End If
            ' This call runs even when the range check has just failed, so a single entry can set
            ' both the range flag and the separation flag.
            Call WholeChannel3ToneFrequencySeparationCheckOk()
        End If
        Ch3Address2Tone1MaskedTextBox.Text = ToneFormat(Ch3Address2Tone1MaskedTextBox.Text)
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        If General3ToneFrequencyExceptionError = True Or General3ToneFrequencySeparationError = True Or General3ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the address 2 second tone box. Leaving it blank also empties the first tone
    ''' box of address 2.
    ''' </summary>
    Private Sub Ch3Address2Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Ch3Address2Tone2MaskedTextBox.Validated
        If Ch3Address2Tone2MaskedTextBox.Text = "    ." Then
            Ch3Address2Tone1MaskedTextBox.Text = ""
            Ch3Address2Tone2MaskedTextBox.Text = ""
            Ch3Address2TextBox.Text = ""
            Ch3Address2Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            Dim testvar As Single = CSng(Ch3Address2Tone2MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch3Address2Tone2MaskedTextBox.Focus()
            Ch3Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
            ' The jump lands on the shared reporting block, which beeps, selects the General 3
            ' page and shows the message.
            General3ToneFrequencyExceptionError = True : GoTo ToneErrorCheck
        End Try
        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False
        If CSng(Ch3Address2Tone2MaskedTextBox.Text) <> 0 Then
            If CSng(Ch3Address2Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch3Address2Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch3Address2Tone2MaskedTextBox.Focus()
                Ch3Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General3ToneFrequencyRangeError = True
            End If
            Call WholeChannel3ToneFrequencySeparationCheckOk()
        End If
        Ch3Address2Tone2MaskedTextBox.Text = ToneFormat(Ch3Address2Tone2MaskedTextBox.Text)
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        If General3ToneFrequencyExceptionError = True Or General3ToneFrequencySeparationError = True Or General3ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the address 3 first tone box, working only on address 3 controls apart from
    ''' the shared flags and the tab control.
    ''' </summary>
    Private Sub Ch3Address3Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Ch3Address3Tone1MaskedTextBox.Validated
        If Ch3Address3Tone1MaskedTextBox.Text = "    ." Then
            Ch3Address3Tone1MaskedTextBox.Text = ""
            Ch3Address3Tone2MaskedTextBox.Text = ""
            Ch3Address3TextBox.Text = ""
            Ch3Address3Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            Dim testvar As Single = CSng(Ch3Address3Tone1MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch3Address3Tone1MaskedTextBox.Focus()
            Ch3Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General3ToneFrequencyExceptionError = True : GoTo ToneErrorCheck
        End Try
        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False
        If CSng(Ch3Address3Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch3Address3Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch3Address3Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch3Address3Tone1MaskedTextBox.Focus()
                Ch3Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General3ToneFrequencyRangeError = True
            End If
            Call WholeChannel3ToneFrequencySeparationCheckOk()
        End If
        ' Out-of-range values are formatted here too, so the box shows the formatted text while
        ' the message explains the error.
        Ch3Address3Tone1MaskedTextBox.Text = ToneFormat(Ch3Address3Tone1MaskedTextBox.Text)
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        If General3ToneFrequencyExceptionError = True Or General3ToneFrequencySeparationError = True Or General3ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the address 3 second tone box. Leaving it blank also clears address 3's
    ''' first tone, its text and its Yes box.
    ''' </summary>
    Private Sub Ch3Address3Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Ch3Address3Tone2MaskedTextBox.Validated
        If Ch3Address3Tone2MaskedTextBox.Text = "    ." Then
            Ch3Address3Tone1MaskedTextBox.Text = ""
            Ch3Address3Tone2MaskedTextBox.Text = ""
            Ch3Address3TextBox.Text = ""
            Ch3Address3Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            Dim testvar As Single = CSng(Ch3Address3Tone2MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch3Address3Tone2MaskedTextBox.Focus()
            Ch3Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General3ToneFrequencyExceptionError = True : GoTo ToneErrorCheck
        End Try
        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False
        If CSng(Ch3Address3Tone2MaskedTextBox.Text) <> 0 Then
            If CSng(Ch3Address3Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch3Address3Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch3Address3Tone2MaskedTextBox.Focus()
                Ch3Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General3ToneFrequencyRangeError = True
            End If
            ' Because the flags are shared across all tone boxes, a clean result here also clears
            ' any range or separation error left by a different box.
            Call WholeChannel3ToneFrequencySeparationCheckOk()
        End If
        Ch3Address3Tone2MaskedTextBox.Text = ToneFormat(Ch3Address3Tone2MaskedTextBox.Text)
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        If General3ToneFrequencyExceptionError = True Or General3ToneFrequencySeparationError = True Or General3ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the address 4 first tone box, the last handler in this file. Its blank
    ''' entry deactivates all of address 4.
    ''' </summary>
    Private Sub Ch3Address4Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Ch3Address4Tone1MaskedTextBox.Validated
        If Ch3Address4Tone1MaskedTextBox.Text = "    ." Then
            Ch3Address4Tone1MaskedTextBox.Text = ""
            Ch3Address4Tone2MaskedTextBox.Text = ""
            Ch3Address4TextBox.Text = ""
            Ch3Address4Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            Dim testvar As Single = CSng(Ch3Address4Tone1MaskedTextBox.Text)
        Catch ex As InvalidCastException
            Ch3Address4Tone1MaskedTextBox.Focus()
            Ch3Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
            ' Focus has already been put back in this box above, so after the message the user is
            ' returned to the field that failed to parse.
            General3ToneFrequencyExceptionError = True : GoTo ToneErrorCheck
        End Try
        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False
        If CSng(Ch3Address4Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch3Address4Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch3Address4Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch3Address4Tone1MaskedTextBox.Focus()
                Ch3Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General3ToneFrequencyRangeError = True
            End If
            Call WholeChannel3ToneFrequencySeparationCheckOk()
        End If
        ' Zero values reach this line too, since the zero test above only skips the range and
        ' separation checks.
        Ch3Address4Tone1MaskedTextBox.Text = ToneFormat(Ch3Address4Tone1MaskedTextBox.Text)
ToneErrorCheck:      RemoveHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        If General3ToneFrequencyExceptionError = True Or General3ToneFrequencySeparationError = True Or General3ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General3TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            ' After a successful validation the handler stays detached until some later error
            ' reattaches it.
            AddHandler TabControl2.Deselecting, New System.Windows.Forms.TabControlCancelEventHandler(AddressOf Me.TabControl2_Deselecting)
        End If
    End Sub

#End Region

End Class
