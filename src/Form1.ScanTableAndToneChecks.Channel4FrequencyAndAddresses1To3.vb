' Keeps the form's scan table, switch-position selectors, two-tone address colouring and channel 4
' entries consistent with one another. The F1, F2 and scan click handlers ask ChannelIsOn whether
' a channel is switched on by its Yes box before changing anything, and the Regulate methods push
' invalid selections back to a default. Channel 4's frequency is parsed, checked against the band
' text and checked for its step before it is reformatted. Each channel 4 address tone box runs the
' same sequence when it loses focus: parse, range check, separation check, then report. These
' steps share form-level error flags (the Ch4Frequency* and General4ToneFrequency* fields), which
' each handler clears and sets in a fixed order so that its final report reads the current result.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets any switch-position combo whose text fails the test to a fixed index and beeps once
    ''' for each reset. Mid reads the second character and returns an empty string for texts shorter
    ''' than two characters. In the non-J10 branch an empty or one-character text therefore fails
    ''' the "1" test and is reset to index 0, while in the J10 branch such a text is left alone.
    ''' </summary>
    Private Sub RegulateSwitchPositionSetting()
        '2010.06.26 change the default to Position1 Position2 Position3, instead of Position Scan Zone Scan
            If J10Version Then
                If Mid(SwitchPosition1.Text, 2, 1) = "2" Then
                    SwitchPosition1.SelectedIndex = 0
                    Beep()
                End If
                ' Position 2 is also reset when its text is exactly "Scan". Its fallback is index
                ' 1 rather than 0, so each J10 position falls back to its own index (0, 1 and 2).
                If Mid(SwitchPosition2.Text, 2, 1) = "2" Or _
                    SwitchPosition2.Text = "Scan" Then
                    SwitchPosition2.SelectedIndex = 1
                    Beep()
                End If
                If Mid(SwitchPosition3.Text, 2, 1) = "2" Then
                    SwitchPosition3.SelectedIndex = 2
                    Beep()
                End If
            Else
                ' Outside J10 all four positions share the same rule and fallback: any text whose
                ' second character is not "1" goes back to index 0.
                If Mid(position1Function.Text, 2, 1) <> "1" Then
                    position1Function.SelectedIndex = 0
                    Beep()
                End If
                If Mid(position2Function.Text, 2, 1) <> "1" Then
                    position2Function.SelectedIndex = 0
                    Beep()
                End If
                If Mid(position3Function.Text, 2, 1) <> "1" Then
                    position3Function.SelectedIndex = 0
                    Beep()
                End If
                If Mid(position4Function.Text, 2, 1) <> "1" Then
                    position4Function.SelectedIndex = 0
                    Beep()
                End If
            End If
    End Sub

    Private Sub RegulatePriorityScanChannel()
        ' Priority scan needs at least one channel; channel 1 is the fallback SpoolDataBuffer writes.
        If Not (PriorityScanCh1.Checked Or PriorityScanCh2.Checked Or PriorityScanCh3.Checked Or _
                PriorityScanCh4.Checked Or PriorityScanCh5.Checked) Then
            ' Setting CheckState from code is not a click, so this does not re-enter
            ' PriorityScanCh_Click. The Or test evaluates all five boxes.
            PriorityScanCh1.CheckState = CheckState.Checked
        End If
    End Sub

    Private Sub RegulateChannelScanChannel()
        ' Channel scan needs at least one channel; channel 1 is the fallback SpoolDataBuffer writes.
        If Not (ChannelScanCh1.Checked Or ChannelScanCh2.Checked Or ChannelScanCh3.Checked Or _
                ChannelScanCh4.Checked Or ChannelScanCh5.Checked) Then
            ' The fallback box is channel 1, which ChannelIsOn treats as always on, so the forced
            ' selection never lands on a channel that is off.
            ChannelScanCh1.CheckState = CheckState.Checked
        End If
    End Sub

    ''' <summary>
    ''' The scan table's boxes never tick themselves (AutoCheck is off): a click on a box of a channel
    ''' that is on moves F1 or F2 to that channel, or toggles its scan; a channel that is off keeps its boxes.
    ''' </summary>
    Private Sub F1ChannelCh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles F1ChannelCh1.Click, F1ChannelCh2.Click, F1ChannelCh3.Click, F1ChannelCh4.Click, F1ChannelCh5.Click
        ' The F1 boxes are passed in channel order, so a box's array position equals the channel
        ' index ChannelIsOn expects; for example, F1ChannelCh3 is at position 2 and is gated by
        ' Ch3Yes.
        SelectOnlyChannel(New CheckBox() {F1ChannelCh1, F1ChannelCh2, F1ChannelCh3, F1ChannelCh4, F1ChannelCh5}, sender)
    End Sub

    Private Sub F2ChannelCh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles F2ChannelCh1.Click, F2ChannelCh2.Click, F2ChannelCh3.Click, F2ChannelCh4.Click, F2ChannelCh5.Click
        ' The F2 row works the same way as the F1 row but is independent of it, so each row keeps
        ' its own single selection.
        SelectOnlyChannel(New CheckBox() {F2ChannelCh1, F2ChannelCh2, F2ChannelCh3, F2ChannelCh4, F2ChannelCh5}, sender)
    End Sub

    ''' <summary>
    ''' Gives radio-style selection: after the loop exactly one box in the row, the clicked one, is
    ''' checked. For example, clicking the fourth box while Ch4Yes is ticked gives index 3,
    ''' ChannelIsOn(3) is True, and boxes 1, 2, 3 and 5 are cleared while box 4 is set. With Ch4Yes
    ''' clear, the method exits and the row is unchanged.
    ''' </summary>
    Private Sub SelectOnlyChannel(ByVal Boxes As CheckBox(), ByVal Clicked As Object)
        ' The sender must be one of Boxes, because its position in the array is used as the
        ' channel index.
        If Not ChannelIsOn(Array.IndexOf(Boxes, Clicked)) Then Exit Sub
        For Each Box As CheckBox In Boxes
            ' Clicking the box that is already checked leaves it checked, so a click can never
            ' empty the row.
            Box.Checked = Box Is Clicked
        Next
    End Sub

    ''' <summary>
    ''' Toggles the clicked box by hand because AutoCheck is off, then lets
    ''' RegulatePriorityScanChannel restore channel 1 if nothing is left. For example, with only
    ''' channel 1 ticked, a click on it unticks it and the regulate call ticks it again, so channel
    ''' 1 can never be the last box cleared.
    ''' </summary>
    Private Sub PriorityScanCh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles PriorityScanCh1.Click, PriorityScanCh2.Click, PriorityScanCh3.Click, PriorityScanCh4.Click, PriorityScanCh5.Click
        If ChannelIsOn(Array.IndexOf(New CheckBox() {PriorityScanCh1, PriorityScanCh2, PriorityScanCh3, PriorityScanCh4, PriorityScanCh5}, sender)) Then
            ' sender is typed Object, so Checked is resolved late-bound at run time.
            sender.Checked = Not sender.Checked
        End If
        ' This runs even when the click was ignored because the channel is off, so the
        ' at-least-one rule is enforced on every click.
        RegulatePriorityScanChannel()
    End Sub

    ''' <summary>
    ''' Channel-scan counterpart of PriorityScanCh_Click, with the same gated toggle, late-bound
    ''' access and fallback to channel 1.
    ''' </summary>
    Private Sub ChannelScanCh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ChannelScanCh1.Click, ChannelScanCh2.Click, ChannelScanCh3.Click, ChannelScanCh4.Click, ChannelScanCh5.Click
        If ChannelIsOn(Array.IndexOf(New CheckBox() {ChannelScanCh1, ChannelScanCh2, ChannelScanCh3, ChannelScanCh4, ChannelScanCh5}, sender)) Then
            sender.Checked = Not sender.Checked
        End If
        RegulateChannelScanChannel()
    End Sub

    ''' <summary>
    ''' Indexes 0 to 4 stand for channels 1 to 5. OrElse stops at Index = 0, so the Nothing
    ''' placeholder that keeps the array aligned with channel numbers is never dereferenced. Index
    ''' 3, for example, reads Ch4Yes.Checked.
    ''' </summary>
    Private Function ChannelIsOn(ByVal Index As Integer) As Boolean
        ' Channel 1 (index 0) is always on; channels 2 to 5 follow their Yes boxes.
        Return Index = 0 OrElse New CheckBox() {Nothing, Ch2Yes, Ch3Yes, Ch4Yes, Ch5Yes}(Index).Checked
    End Function

    Private Sub TwoToneAddressOrSpecialTextComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles TwoToneAddressOrSpecialTextComboBox.SelectedIndexChanged
        ' The address text boxes of the channels that are on are white only in Special Text mode.
        If TwoToneAddressOrSpecialTextComboBox.Text = "Special Text" Then
            ' Channel 1 is white whenever Special Text is selected, in line with ChannelIsOn
            ' treating channel 1 as always on.
            Ch1TextBoxBackColorWhite()
            If Ch2Yes.Checked = True Then Ch2TextBoxBackColorWhite() Else Ch2TextBoxbackColorLightGray()
            If Ch3Yes.Checked = True Then Ch3TextBoxBackColorWhite() Else Ch3TextBoxBackColorLightGray()
            If Ch4Yes.Checked = True Then Ch4TextBoxBackColorWhite() Else Ch4TextBoxBackColorLightGray()
            If Ch5Yes.Checked = True Then Ch5TextBoxBackColorWhite() Else Ch5TextBoxBackColorLightGray()
        Else
            ' Any other selection greys all five channels, including those that are switched on.
            Ch1TextBoxBackColorLightGray()
            Ch2TextBoxbackColorLightGray()
            Ch3TextBoxBackColorLightGray()
            Ch4TextBoxBackColorLightGray()
            Ch5TextBoxBackColorLightGray()
        End If
    End Sub

'2008.10.09 
Private Sub Ch4Frequency_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Ch4Frequency.Validating
    Dim band_start, band_end As String
    Dim make_sure_input_valid As Single
    Dim searching_value As Single
   
    ' If CSng cannot read the text, it raises InvalidCastException. The division and range flags
    ' are cleared only after the parse succeeds, so on a parse failure they keep their previous
    ' values.
    Try
        searching_value = CSng(Ch4Frequency.Text)
    Catch ex As InvalidCastException
        Ch4FrequencyExceptionError = True
        GoTo FrequencyError
    End Try
    Ch4FrequencyExceptionError = False
    Ch4FrequencyDivisionError = False
    Ch4FrequencyRangeError = False
    ' Characters 1 to 3 give the lower limit and characters 5 to 7 the upper limit; the fourth
    ' character is skipped. For example, a band text "136-174" gives band_start "136" and band_end
    ' "174.0000".
    band_start = Mid(Ch4Band.Text, 1, 3)
    band_end = Mid(Ch4Band.Text, 5, 3) + ".0000"
    Select Case Ch4Frequency.Text
        ' The Case range is inclusive at both ends, so in that example 136.0000 and 174.0000 are
        ' themselves in band.
        Case CDec(band_start) To CDec(band_end)
            ' The upper limit decides which step check runs. "136-174" ends at 174, which is not
            ' above 175, so the VHF check runs; a band ending at 470 would use the UHF check.
            If CDec(band_end) <= 175 Then
                'conduct VHF divison check
                If VHFDivisionCheckOk(CDbl(Ch4Frequency.Text)) Then
                Else
                    Ch4FrequencyDivisionError = True
                    ' A step failure skips formatting and jumps to FrequencyError, which beeps and
                    ' refocuses the box but shows no message.
                    GoTo FrequencyError
                End If
            Else
                'conduct UHF divison check
                If UHFDivisionCheckOk(CDbl(Ch4Frequency.Text)) Then
                Else
                    Ch4FrequencyDivisionError = True
                    GoTo FrequencyError
                End If
            End If
        ' An out-of-band frequency shows a message and sets Ch4FrequencyRangeError, which Save
        ' refuses. The value is still formatted and kept.
        Case Else
            MsgBox("Out of Band Frequency")
            Ch4FrequencyRangeError = True
    End Select
    ' This is reached both by an in-band value that passed its step check and by an out-of-band
    ' value. The format pads to three integer and four decimal digits: "98.1" becomes "098.1000"
    ' and "150.5" becomes "150.5000".
    make_sure_input_valid = CSng(Ch4Frequency.Text)
    Ch4Frequency.Text = Format(make_sure_input_valid, "000.0000")
    ' Exit Sub keeps the successful path from falling into the error label.
    Exit Sub
FrequencyError:
    ' The handler never sets e.Cancel. Instead it brings General4TabPage forward and puts focus
    ' back in Ch4Frequency.
    TabControl2.SelectedTab = General4TabPage
    Ch4Frequency.Focus()
    Beep()
End Sub

''' <summary>
''' Colours each channel 4 address's tone boxes white when its Yes box is checked and light gray
''' otherwise. Addresses 1 to 10 have two tone boxes each; addresses 11 to 15 have only Tone1. The
''' tone Validated handlers below call this after every tone that parses.
''' </summary>
Sub ResumeGeneral4PageColor()
    If Ch4Address1Yes.CheckState = CheckState.Checked Then
        Ch4Address1Tone1MaskedTextBox.BackColor = Color.White
        Ch4Address1Tone2MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address1Tone1MaskedTextBox.BackColor = Color.LightGray
        Ch4Address1Tone2MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address2Yes.CheckState = CheckState.Checked Then
        Ch4Address2Tone1MaskedTextBox.BackColor = Color.White
        Ch4Address2Tone2MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address2Tone1MaskedTextBox.BackColor = Color.LightGray
        Ch4Address2Tone2MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address3Yes.CheckState = CheckState.Checked Then
        Ch4Address3Tone1MaskedTextBox.BackColor = Color.White
        Ch4Address3Tone2MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address3Tone1MaskedTextBox.BackColor = Color.LightGray
        Ch4Address3Tone2MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address4Yes.CheckState = CheckState.Checked Then
        Ch4Address4Tone1MaskedTextBox.BackColor = Color.White
        Ch4Address4Tone2MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address4Tone1MaskedTextBox.BackColor = Color.LightGray
        Ch4Address4Tone2MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address5Yes.CheckState = CheckState.Checked Then
        Ch4Address5Tone1MaskedTextBox.BackColor = Color.White
        Ch4Address5Tone2MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address5Tone1MaskedTextBox.BackColor = Color.LightGray
        Ch4Address5Tone2MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address6Yes.CheckState = CheckState.Checked Then
        Ch4Address6Tone1MaskedTextBox.BackColor = Color.White
        Ch4Address6Tone2MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address6Tone1MaskedTextBox.BackColor = Color.LightGray
        Ch4Address6Tone2MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address7Yes.CheckState = CheckState.Checked Then
        Ch4Address7Tone1MaskedTextBox.BackColor = Color.White
        Ch4Address7Tone2MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address7Tone1MaskedTextBox.BackColor = Color.LightGray
        Ch4Address7Tone2MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address8Yes.CheckState = CheckState.Checked Then
        Ch4Address8Tone1MaskedTextBox.BackColor = Color.White
        Ch4Address8Tone2MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address8Tone1MaskedTextBox.BackColor = Color.LightGray
        Ch4Address8Tone2MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address9Yes.CheckState = CheckState.Checked Then
        Ch4Address9Tone1MaskedTextBox.BackColor = Color.White
        Ch4Address9Tone2MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address9Tone1MaskedTextBox.BackColor = Color.LightGray
        Ch4Address9Tone2MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address10Yes.CheckState = CheckState.Checked Then
        Ch4Address10Tone1MaskedTextBox.BackColor = Color.White
        Ch4Address10Tone2MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address10Tone1MaskedTextBox.BackColor = Color.LightGray
        Ch4Address10Tone2MaskedTextBox.BackColor = Color.LightGray
    End If

    ' From address 11 on, only the first tone box is coloured.
    If Ch4Address11Yes.CheckState = CheckState.Checked Then
        Ch4Address11Tone1MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address11Tone1MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address12Yes.CheckState = CheckState.Checked Then
        Ch4Address12Tone1MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address12Tone1MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address13Yes.CheckState = CheckState.Checked Then
        Ch4Address13Tone1MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address13Tone1MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address14Yes.CheckState = CheckState.Checked Then
        Ch4Address14Tone1MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address14Tone1MaskedTextBox.BackColor = Color.LightGray
    End If

    If Ch4Address15Yes.CheckState = CheckState.Checked Then
        Ch4Address15Tone1MaskedTextBox.BackColor = Color.White
    Else
        Ch4Address15Tone1MaskedTextBox.BackColor = Color.LightGray
    End If
End Sub

''' <summary>
''' Checks the first tone of channel 4 address 1 when the box loses focus. An empty mask wipes the
''' whole address. An unreadable number, an out-of-range tone or a separation failure is reported
''' with one shared message. A parsed tone is rewritten through ToneFormat, while a parse error
''' leaves the text untouched.
''' </summary>
Private Sub Ch4Address1Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address1Tone1MaskedTextBox.Validated
    ' The handler treats this text, four spaces and a point, as empty. It then clears both tones
    ' and the address text, unchecks Ch4Address1Yes, and exits before any check or colour update.
    If Ch4Address1Tone1MaskedTextBox.Text = "    ." Then
        Ch4Address1Tone1MaskedTextBox.Text = ""
        Ch4Address1Tone2MaskedTextBox.Text = ""
        Ch4Address1TextBox.Text = ""
        Ch4Address1Yes.CheckState = CheckState.Unchecked
        Exit Sub
    End If
    Try
        ' If CSng cannot read the text, the handler jumps to ToneErrorCheck with only the
        ' exception flag set, and the page colours are not refreshed on this path.
        Dim checkFormat As Single = CSng(Ch4Address1Tone1MaskedTextBox.Text)
    Catch exc As InvalidCastException
        Ch4Address1Tone1MaskedTextBox.Focus()
        Ch4Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
        General4ToneFrequencyExceptionError = True
        GoTo ToneErrorCheck
    End Try

    General4ToneFrequencyExceptionError = False
    ' Page colours are refreshed only once the tone has parsed.
    ResumeGeneral4PageColor()
    General4ToneFrequencyRangeError = False
    General4ToneFrequencySeparationError = False
    ' A Single used as a condition is True when it is nonzero, so a tone of 0 skips both the range
    ' and separation checks and goes straight to formatting.
    If CSng(Ch4Address1Tone1MaskedTextBox.Text) Then
        ' A range error only sets the flag. The message is shown after ToneErrorCheck, and the text is
        ' still passed through ToneFormat.
        If CSng(Ch4Address1Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch4Address1Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch4Address1Tone1MaskedTextBox.Focus()
            Ch4Address1Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyRangeError = True
        End If
        ' The separation flag was set to False above, before this check stores its result in it.
        WholeChannel4ToneFrequencySeparationCheckOk()
    End If
    Ch4Address1Tone1MaskedTextBox.Text = ToneFormat(Ch4Address1Tone1MaskedTextBox.Text)
ToneErrorCheck:
    ' Removing the handler first and adding it back only when a message is shown keeps this path
    ' from adding a second subscription to TabControl2.Deselecting. After a clean check, the
    ' handler is left detached.
    RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    ' A parse failure goes straight to the Else branch, while a separation or range error jumps
    ' into it through ShowToneError. Both paths lead to the same message.
    If General4ToneFrequencyExceptionError = False Then
        If General4ToneFrequencySeparationError = True Then GoTo ShowToneError
        If General4ToneFrequencyRangeError = True Then GoTo ShowToneError
    Else
ShowToneError:
        Beep()
        TabControl2.SelectedTab = General4TabPage
        ' Parse, range and separation errors all share this message and title, so the message does
        ' not say which check failed.
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End If
End Sub

''' <summary>
''' Handles the second tone of address 1 with the same sequence as the first tone's handler, using
''' the same ToneFrequencyMinimum and ToneFrequencyMaximum limits, and again runs the separation
''' check over the whole channel.
''' </summary>
Private Sub Ch4Address1Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address1Tone2MaskedTextBox.Validated
    ' An empty second tone clears the first tone too, so this path always leaves both tones of
    ' address 1 empty.
    If Ch4Address1Tone2MaskedTextBox.Text = "    ." Then
        Ch4Address1Tone1MaskedTextBox.Text = ""
        Ch4Address1Tone2MaskedTextBox.Text = ""
        Ch4Address1TextBox.Text = ""
        Ch4Address1Yes.CheckState = CheckState.Unchecked
        Exit Sub
    End If
    Try
        Dim checkFormat As Single = CSng(Ch4Address1Tone2MaskedTextBox.Text)
    Catch exc As InvalidCastException
        Ch4Address1Tone2MaskedTextBox.Focus()
        Ch4Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
        General4ToneFrequencyExceptionError = True
        GoTo ToneErrorCheck
    End Try

    General4ToneFrequencyExceptionError = False
    ResumeGeneral4PageColor()
    General4ToneFrequencyRangeError = False
    General4ToneFrequencySeparationError = False
    If CSng(Ch4Address1Tone2MaskedTextBox.Text) Then
        If CSng(Ch4Address1Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch4Address1Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch4Address1Tone2MaskedTextBox.Focus()
            Ch4Address1Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyRangeError = True
        End If
        ' The separation check runs on every nonzero tone, including one already out of range, so
        ' both flags can be set and still produce only one message.
        WholeChannel4ToneFrequencySeparationCheckOk()
    End If
    Ch4Address1Tone2MaskedTextBox.Text = ToneFormat(Ch4Address1Tone2MaskedTextBox.Text)
ToneErrorCheck:
    RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    If General4ToneFrequencyExceptionError = False Then
        If General4ToneFrequencySeparationError = True Then GoTo ShowToneError
        If General4ToneFrequencyRangeError = True Then GoTo ShowToneError
    Else
ShowToneError:
        Beep()
        TabControl2.SelectedTab = General4TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End If
End Sub

''' <summary>
''' Handles the first tone of address 2 the same way as address 1, using the Ch4Address2 controls,
''' including Ch4Address2Yes and Ch4Address2TextBox. All channel 4 tone boxes share the error flags,
''' so each handler overwrites the result left by the previous one.
''' </summary>
Private Sub Ch4Address2Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address2Tone1MaskedTextBox.Validated
    If Ch4Address2Tone1MaskedTextBox.Text = "    ." Then
        Ch4Address2Tone1MaskedTextBox.Text = ""
        Ch4Address2Tone2MaskedTextBox.Text = ""
        Ch4Address2TextBox.Text = ""
        Ch4Address2Yes.CheckState = CheckState.Unchecked
        Exit Sub
    End If
    Try
        Dim checkFormat As Single = CSng(Ch4Address2Tone1MaskedTextBox.Text)
    Catch exc As InvalidCastException
        Ch4Address2Tone1MaskedTextBox.Focus()
        Ch4Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
        General4ToneFrequencyExceptionError = True
        GoTo ToneErrorCheck
    End Try

    General4ToneFrequencyExceptionError = False
    ' ResumeGeneral4PageColor recolours all fifteen addresses, not only address 2.
    ResumeGeneral4PageColor()
    General4ToneFrequencyRangeError = False
    General4ToneFrequencySeparationError = False
    If CSng(Ch4Address2Tone1MaskedTextBox.Text) Then
        If CSng(Ch4Address2Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch4Address2Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch4Address2Tone1MaskedTextBox.Focus()
            Ch4Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyRangeError = True
        End If
        WholeChannel4ToneFrequencySeparationCheckOk()
    End If
    Ch4Address2Tone1MaskedTextBox.Text = ToneFormat(Ch4Address2Tone1MaskedTextBox.Text)
ToneErrorCheck:
    RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    If General4ToneFrequencyExceptionError = False Then
        If General4ToneFrequencySeparationError = True Then GoTo ShowToneError
        If General4ToneFrequencyRangeError = True Then GoTo ShowToneError
    Else
ShowToneError:
        Beep()
        TabControl2.SelectedTab = General4TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End If
End Sub

''' <summary>
''' Handles the second tone of address 2 with the same flow; its empty-mask branch also clears
''' Ch4Address2Tone1.
''' </summary>
Private Sub Ch4Address2Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address2Tone2MaskedTextBox.Validated
    If Ch4Address2Tone2MaskedTextBox.Text = "    ." Then
        Ch4Address2Tone1MaskedTextBox.Text = ""
        Ch4Address2Tone2MaskedTextBox.Text = ""
        Ch4Address2TextBox.Text = ""
        Ch4Address2Yes.CheckState = CheckState.Unchecked
        Exit Sub
    End If
    Try
        Dim checkFormat As Single = CSng(Ch4Address2Tone2MaskedTextBox.Text)
    Catch exc As InvalidCastException
        Ch4Address2Tone2MaskedTextBox.Focus()
        Ch4Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
        General4ToneFrequencyExceptionError = True
        GoTo ToneErrorCheck
    End Try

    General4ToneFrequencyExceptionError = False
    ResumeGeneral4PageColor()
    General4ToneFrequencyRangeError = False
    General4ToneFrequencySeparationError = False
    If CSng(Ch4Address2Tone2MaskedTextBox.Text) Then
        If CSng(Ch4Address2Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch4Address2Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch4Address2Tone2MaskedTextBox.Focus()
            Ch4Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyRangeError = True
        End If
        WholeChannel4ToneFrequencySeparationCheckOk()
    End If
    Ch4Address2Tone2MaskedTextBox.Text = ToneFormat(Ch4Address2Tone2MaskedTextBox.Text)
ToneErrorCheck:
    RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    If General4ToneFrequencyExceptionError = False Then
        If General4ToneFrequencySeparationError = True Then GoTo ShowToneError
        If General4ToneFrequencyRangeError = True Then GoTo ShowToneError
    Else
ShowToneError:
        Beep()
        TabControl2.SelectedTab = General4TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End If
End Sub

''' <summary>
''' Handles the first tone of address 3 with the same sequence, using the Ch4Address3 controls.
''' </summary>
Private Sub Ch4Address3Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address3Tone1MaskedTextBox.Validated
    If Ch4Address3Tone1MaskedTextBox.Text = "    ." Then
        Ch4Address3Tone1MaskedTextBox.Text = ""
        Ch4Address3Tone2MaskedTextBox.Text = ""
        Ch4Address3TextBox.Text = ""
        Ch4Address3Yes.CheckState = CheckState.Unchecked
        Exit Sub
    End If
    Try
        Dim checkFormat As Single = CSng(Ch4Address3Tone1MaskedTextBox.Text)
    Catch exc As InvalidCastException
        ' Focus and the I-beam cursor are set here, before ShowToneError brings General4TabPage
        ' forward and shows the message.
        Ch4Address3Tone1MaskedTextBox.Focus()
        Ch4Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
        General4ToneFrequencyExceptionError = True
        GoTo ToneErrorCheck
    End Try

    General4ToneFrequencyExceptionError = False
    ResumeGeneral4PageColor()
    General4ToneFrequencyRangeError = False
    General4ToneFrequencySeparationError = False
    If CSng(Ch4Address3Tone1MaskedTextBox.Text) Then
        If CSng(Ch4Address3Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch4Address3Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch4Address3Tone1MaskedTextBox.Focus()
            Ch4Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyRangeError = True
        End If
        WholeChannel4ToneFrequencySeparationCheckOk()
    End If
    Ch4Address3Tone1MaskedTextBox.Text = ToneFormat(Ch4Address3Tone1MaskedTextBox.Text)
ToneErrorCheck:
    RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    If General4ToneFrequencyExceptionError = False Then
        If General4ToneFrequencySeparationError = True Then GoTo ShowToneError
        If General4ToneFrequencyRangeError = True Then GoTo ShowToneError
    Else
ShowToneError:
        Beep()
        TabControl2.SelectedTab = General4TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End If
End Sub

''' <summary>
''' Handles the second tone of address 3. Emptying it clears both address 3 tones and its text, and
''' unchecks Ch4Address3Yes.
''' </summary>
Private Sub Ch4Address3Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address3Tone2MaskedTextBox.Validated
    If Ch4Address3Tone2MaskedTextBox.Text = "    ." Then
        Ch4Address3Tone1MaskedTextBox.Text = ""
        Ch4Address3Tone2MaskedTextBox.Text = ""
        Ch4Address3TextBox.Text = ""
        Ch4Address3Yes.CheckState = CheckState.Unchecked
        Exit Sub
    End If
    Try
        Dim checkFormat As Single = CSng(Ch4Address3Tone2MaskedTextBox.Text)
    Catch exc As InvalidCastException
        Ch4Address3Tone2MaskedTextBox.Focus()
        Ch4Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
        General4ToneFrequencyExceptionError = True
        GoTo ToneErrorCheck
    End Try

    General4ToneFrequencyExceptionError = False
    ResumeGeneral4PageColor()
    General4ToneFrequencyRangeError = False
    General4ToneFrequencySeparationError = False
    If CSng(Ch4Address3Tone2MaskedTextBox.Text) Then
        If CSng(Ch4Address3Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch4Address3Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch4Address3Tone2MaskedTextBox.Focus()
            Ch4Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyRangeError = True
        End If
        WholeChannel4ToneFrequencySeparationCheckOk()
    End If
    Ch4Address3Tone2MaskedTextBox.Text = ToneFormat(Ch4Address3Tone2MaskedTextBox.Text)
ToneErrorCheck:
    RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    ' When none of the three flags is set, the If branch falls through to End Sub with the
    ' Deselecting handler still detached.
    If General4ToneFrequencyExceptionError = False Then
        If General4ToneFrequencySeparationError = True Then GoTo ShowToneError
        If General4ToneFrequencyRangeError = True Then GoTo ShowToneError
    Else
ShowToneError:
        Beep()
        TabControl2.SelectedTab = General4TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End If
End Sub

End Class
