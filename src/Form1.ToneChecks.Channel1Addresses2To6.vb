' Validates the two tone-frequency entries for addresses 2 through 6 on channel 1, with one
' Validated handler per masked text box, ten in all, each following the same path. A blank entry
' clears that address's whole row and exits. Otherwise the text must convert to Single, a nonzero
' value must lie within ToneFrequencyMinimum and ToneFrequencyMaximum, and
' WholeChannel1ToneFrequencySeparationCheckOk is then run across the channel. The results are kept
' in the shared form fields General1ToneFrequencyExceptionError, General1ToneFrequencyRangeError
' and General1ToneFrequencySeparationError, which are read at each handler's ToneErrorCheck label.
' If any flag is set, the handler beeps, switches TabControl2 to General1TabPage and shows
' ToneFrequencyErrorMessage; TabControl2_Deselecting is detached around that switch and reattached
' only when an error was reported.
Imports System.IO.Ports
Imports VB = Microsoft.VisualBasic

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the address 2 first-tone box has passed validation, when focus leaves it. Every
    ''' other handler in this class repeats these steps on its own address row's controls, so a
    ''' change to one usually needs making in all ten.
    ''' </summary>
    Private Sub Ch1Address2Tone1MaskedTextBox_Validated(sender As Object, e As System.EventArgs) Handles Ch1Address2Tone1MaskedTextBox.Validated

        ' Text of four spaces followed by a period counts as no tone entered. The whole address
        ' row is then discarded: both tones, the address text box and the Yes check box. No error
        ' flag is touched on this path, so flags left by an earlier validation keep their values.
        If Ch1Address2Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address2Tone1MaskedTextBox.Text = ""
            Ch1Address2Tone2MaskedTextBox.Text = ""
            Ch1Address2TextBox.Text = ""
            Ch1Address2Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            ' This conversion only tests that the text parses. Only InvalidCastException, raised
            ' for text CSng cannot read as a number, is caught; any other exception type
            ' propagates out of the handler.
            Dim s1 As Single = CSng(Ch1Address2Tone1MaskedTextBox.Text)
        Catch exc As System.InvalidCastException
            ' Focus is set back on the bad box before the message appears, so the user lands on it
            ' after dismissing. The GoTo skips ToneFormat, so the unparsable text is left as
            ' typed.
            Ch1Address2Tone1MaskedTextBox.Focus()
            Ch1Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ToneErrorCheck
        End Try
        ' Reached only after a good parse. It clears any exception flag a previous bad entry in
        ' any of the shared boxes may have left, then calls ResumeGeneral1PageColor.
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        ' Both flags are reset before the checks so that a stale result from another box cannot
        ' raise the message here. Nothing in this handler sets the separation flag; it is left for
        ' the WholeChannel1ToneFrequencySeparationCheckOk run below.
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False
        ' A value of zero skips both the range check and the separation check, so zero is
        ' accepted. CSng runs again at each comparison, and the Try above guarantees it succeeds.
        If CSng(Ch1Address2Tone1MaskedTextBox.Text) <> 0 Then
            ' The bounds are inclusive. For example, with a minimum of 300 and a maximum of 3000,
            ' an entry of 3000 passes and 3000.5 sets the range flag. The Or operator evaluates
            ' both comparisons every time.
            If CSng(Ch1Address2Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address2Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address2Tone1MaskedTextBox.Focus()
                Ch1Address2Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            ' Called whether or not the range check failed, so an out-of-range tone is still
            ' compared against the rest of channel 1.
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If
        ' Reached on both the clean path and the out-of-range path. A range error therefore still
        ' leaves the text reformatted by ToneFormat before the message appears.
        Ch1Address2Tone1MaskedTextBox.Text = ToneFormat(Ch1Address2Tone1MaskedTextBox.Text)

ToneErrorCheck:
        ' The Deselecting handler is detached on every path through here, before SelectedTab
        ' changes, so the switch below does not reach TabControl2_Deselecting. Because removal
        ' always comes before the add, these handlers never leave more than one subscription of
        ' their own.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        ' A message is shown when any of the three flags is set. When all are clear, the handler
        ' exits and TabControl2_Deselecting stays detached.
        If General1ToneFrequencyExceptionError = False Then
            ' A separation error alone lands in this empty branch and falls through to the beep
            ' and the message.
            If General1ToneFrequencySeparationError Then
                ' GOTO TONE ERROR HANDLING
            Else
                If General1ToneFrequencyRangeError = False Then
                    'No TONE ASSIGNMENT ERROR TO TRAP.
                    Exit Sub
                End If
            End If
        End If

        ' The message box is modal, so the handler is reattached only after the user dismisses it,
        ' while General1TabPage is showing. Focus was only requested for parse and range errors,
        ' not for a separation error alone.
        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

    End Sub

    ''' <summary>
    ''' Performs the same steps as the address 2 first-tone handler, applied to the second tone. The
    ''' flags and error section are shared, so an error in either tone of any address produces the
    ''' same message.
    ''' </summary>
    Private Sub Ch1Address2Tone2MaskedTextBox_Validated(sender As Object, e As System.EventArgs) Handles Ch1Address2Tone2MaskedTextBox.Validated

        ' Blanking the second tone also clears the first, so no row keeps a single tone. Emptying
        ' either box drops both tones, the address text and the Yes tick.
        If Ch1Address2Tone2MaskedTextBox.Text = "    ." Then
            Ch1Address2Tone1MaskedTextBox.Text = ""
            Ch1Address2Tone2MaskedTextBox.Text = ""
            Ch1Address2TextBox.Text = ""
            Ch1Address2Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            ' Parse test only. On failure, the text stays as typed and control jumps to the shared
            ' error section with the exception flag set.
            Dim s2 As Single = CSng(Ch1Address2Tone2MaskedTextBox.Text)
        Catch exc As System.InvalidCastException
            Ch1Address2Tone2MaskedTextBox.Focus()
            Ch1Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ToneErrorCheck
        End Try
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False
        ' Zero bypasses both checks. A nonzero value must lie within the inclusive bounds and is
        ' then compared against the rest of channel 1.
        If CSng(Ch1Address2Tone2MaskedTextBox.Text) <> 0 Then
            If CSng(Ch1Address2Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address2Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address2Tone2MaskedTextBox.Focus()
                Ch1Address2Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If
        Ch1Address2Tone2MaskedTextBox.Text = ToneFormat(Ch1Address2Tone2MaskedTextBox.Text)

ToneErrorCheck:
        ' Detached on every path and reattached only after an error message, leaving at most one
        ' subscription from this code.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        If General1ToneFrequencyExceptionError = False Then
            If General1ToneFrequencySeparationError Then
                ' GOTO TONE ERROR HANDLING
            Else
                If General1ToneFrequencyRangeError = False Then
                    'No TONE ASSIGNMENT ERROR TO TRAP.
                    Exit Sub
                End If
            End If
        End If

        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

    End Sub

    ''' <summary>
    ''' Address 3 first tone, following the same flow with the address 3 controls.
    ''' </summary>
    Private Sub Ch1Address3Tone1MaskedTextBox_Validated(sender As Object, e As System.EventArgs) Handles Ch1Address3Tone1MaskedTextBox.Validated

        ' A blank entry clears address 3's tones, address text box and Yes check box, then exits
        ' without changing any flag.
        If Ch1Address3Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address3Tone1MaskedTextBox.Text = ""
            Ch1Address3Tone2MaskedTextBox.Text = ""
            Ch1Address3TextBox.Text = ""
            Ch1Address3Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim s1 As Single = CSng(Ch1Address3Tone1MaskedTextBox.Text)
        Catch exc As System.InvalidCastException
            Ch1Address3Tone1MaskedTextBox.Focus()
            Ch1Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ToneErrorCheck
        End Try
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False
        ' Trace for an entry of 0: both checks are skipped, the text goes to ToneFormat with all
        ' three flags false, and the handler exits below without a message.
        If CSng(Ch1Address3Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch1Address3Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address3Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address3Tone1MaskedTextBox.Focus()
                Ch1Address3Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If
        Ch1Address3Tone1MaskedTextBox.Text = ToneFormat(Ch1Address3Tone1MaskedTextBox.Text)

ToneErrorCheck:
        ' Also runs on a clean entry, so a valid tone typed after an error leaves
        ' TabControl2_Deselecting detached.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        If General1ToneFrequencyExceptionError = False Then
            If General1ToneFrequencySeparationError Then
                ' GOTO TONE ERROR HANDLING
            Else
                If General1ToneFrequencyRangeError = False Then
                    'No TONE ASSIGNMENT ERROR TO TRAP.
                    Exit Sub
                End If
            End If
        End If

        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

    End Sub

    ''' <summary>
    ''' Address 3 second tone; like the other second-tone handlers, it clears its partner box too
    ''' when blanked.
    ''' </summary>
    Private Sub Ch1Address3Tone2MaskedTextBox_Validated(sender As Object, e As System.EventArgs) Handles Ch1Address3Tone2MaskedTextBox.Validated

        If Ch1Address3Tone2MaskedTextBox.Text = "    ." Then
            Ch1Address3Tone1MaskedTextBox.Text = ""
            Ch1Address3Tone2MaskedTextBox.Text = ""
            Ch1Address3TextBox.Text = ""
            Ch1Address3Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            ' Trace for text CSng cannot read: the exception flag is set, the range and separation
            ' checks and ToneFormat are skipped, and the error section shows the message.
            Dim s2 As Single = CSng(Ch1Address3Tone2MaskedTextBox.Text)
        Catch exc As System.InvalidCastException
            Ch1Address3Tone2MaskedTextBox.Focus()
            Ch1Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ToneErrorCheck
        End Try
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False
        If CSng(Ch1Address3Tone2MaskedTextBox.Text) <> 0 Then
            If CSng(Ch1Address3Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address3Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address3Tone2MaskedTextBox.Focus()
                Ch1Address3Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            ' The separation check covers the whole channel, not just address 3. Its result is
            ' read through the shared flag, which was reset just above.
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If
        Ch1Address3Tone2MaskedTextBox.Text = ToneFormat(Ch1Address3Tone2MaskedTextBox.Text)

ToneErrorCheck:
        ' Removal comes before the flag test so the tab switch in the error path never reaches
        ' TabControl2_Deselecting.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        If General1ToneFrequencyExceptionError = False Then
            If General1ToneFrequencySeparationError Then
                ' GOTO TONE ERROR HANDLING
            Else
                If General1ToneFrequencyRangeError = False Then
                    'No TONE ASSIGNMENT ERROR TO TRAP.
                    Exit Sub
                End If
            End If
        End If

        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

    End Sub

    ''' <summary>
    ''' Address 4 first tone, following the same flow with the address 4 controls.
    ''' </summary>
    Private Sub Ch1Address4Tone1MaskedTextBox_Validated(sender As Object, e As System.EventArgs) Handles Ch1Address4Tone1MaskedTextBox.Validated

        ' This is the only path that unticks Ch1Address4Yes; it also empties the address 4 text
        ' box and both tone boxes.
        If Ch1Address4Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address4Tone1MaskedTextBox.Text = ""
            Ch1Address4Tone2MaskedTextBox.Text = ""
            Ch1Address4TextBox.Text = ""
            Ch1Address4Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim s1 As Single = CSng(Ch1Address4Tone1MaskedTextBox.Text)
        Catch exc As System.InvalidCastException
            Ch1Address4Tone1MaskedTextBox.Focus()
            Ch1Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ToneErrorCheck
        End Try
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False
        ' Trace with a minimum of 300: an entry of 250 sets the range flag and focuses this box,
        ' the separation check still runs, the text is reformatted, and the error section shows
        ' the message.
        If CSng(Ch1Address4Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch1Address4Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address4Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address4Tone1MaskedTextBox.Focus()
                Ch1Address4Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If
        Ch1Address4Tone1MaskedTextBox.Text = ToneFormat(Ch1Address4Tone1MaskedTextBox.Text)

ToneErrorCheck:
        ' The message appears if any one of the three flags is set; the exception flag is tested
        ' first.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        If General1ToneFrequencyExceptionError = False Then
            If General1ToneFrequencySeparationError Then
                ' GOTO TONE ERROR HANDLING
            Else
                If General1ToneFrequencyRangeError = False Then
                    'No TONE ASSIGNMENT ERROR TO TRAP.
                    Exit Sub
                End If
            End If
        End If

        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

    End Sub

    ''' <summary>
    ''' Address 4 second tone; when blanked, it clears the first-tone box as well.
    ''' </summary>
    Private Sub Ch1Address4Tone2MaskedTextBox_Validated(sender As Object, e As System.EventArgs) Handles Ch1Address4Tone2MaskedTextBox.Validated

        If Ch1Address4Tone2MaskedTextBox.Text = "    ." Then
            Ch1Address4Tone1MaskedTextBox.Text = ""
            Ch1Address4Tone2MaskedTextBox.Text = ""
            Ch1Address4TextBox.Text = ""
            Ch1Address4Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            ' Only InvalidCastException is caught here; other exception types leave the handler
            ' without reaching the error section.
            Dim s2 As Single = CSng(Ch1Address4Tone2MaskedTextBox.Text)
        Catch exc As System.InvalidCastException
            Ch1Address4Tone2MaskedTextBox.Focus()
            Ch1Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ToneErrorCheck
        End Try
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False
        ' A nonzero second tone goes through the same inclusive bounds check as the first tone,
        ' then through the channel-wide separation check.
        If CSng(Ch1Address4Tone2MaskedTextBox.Text) <> 0 Then
            If CSng(Ch1Address4Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address4Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address4Tone2MaskedTextBox.Focus()
                Ch1Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If
        Ch1Address4Tone2MaskedTextBox.Text = ToneFormat(Ch1Address4Tone2MaskedTextBox.Text)

ToneErrorCheck:
        ' Detached before any tab change; reattached below only after an error message has been
        ' dismissed.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        If General1ToneFrequencyExceptionError = False Then
            If General1ToneFrequencySeparationError Then
                ' GOTO TONE ERROR HANDLING
            Else
                If General1ToneFrequencyRangeError = False Then
                    'No TONE ASSIGNMENT ERROR TO TRAP.
                    Exit Sub
                End If
            End If
        End If

        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

    End Sub

    ''' <summary>
    ''' Address 5 first tone, following the same flow with the address 5 controls.
    ''' </summary>
    Private Sub Ch1Address5Tone1MaskedTextBox_Validated(sender As Object, e As System.EventArgs) Handles Ch1Address5Tone1MaskedTextBox.Validated

        ' A blank entry clears the address 5 row and returns at once, skipping
        ' ResumeGeneral1PageColor and the error section.
        If Ch1Address5Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address5Tone1MaskedTextBox.Text = ""
            Ch1Address5Tone2MaskedTextBox.Text = ""
            Ch1Address5TextBox.Text = ""
            Ch1Address5Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim s1 As Single = CSng(Ch1Address5Tone1MaskedTextBox.Text)
        Catch exc As System.InvalidCastException
            Ch1Address5Tone1MaskedTextBox.Focus()
            Ch1Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ToneErrorCheck
        End Try
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False
        ' Trace for an in-range nonzero entry where the separation check leaves its flag false:
        ' all flags stay clear, the text is reformatted, and the handler exits silently.
        If CSng(Ch1Address5Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch1Address5Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address5Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address5Tone1MaskedTextBox.Focus()
                Ch1Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If
        Ch1Address5Tone1MaskedTextBox.Text = ToneFormat(Ch1Address5Tone1MaskedTextBox.Text)

ToneErrorCheck:
        ' Also runs on the clean path, so a clean entry always ends with the handler detached.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        If General1ToneFrequencyExceptionError = False Then
            If General1ToneFrequencySeparationError Then
                ' GOTO TONE ERROR HANDLING
            Else
                If General1ToneFrequencyRangeError = False Then
                    'No TONE ASSIGNMENT ERROR TO TRAP.
                    Exit Sub
                End If
            End If
        End If

        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

    End Sub

    ''' <summary>
    ''' Address 5 second tone; when blanked, it clears the first-tone box as well.
    ''' </summary>
    Private Sub Ch1Address5Tone2MaskedTextBox_Validated(sender As Object, e As System.EventArgs) Handles Ch1Address5Tone2MaskedTextBox.Validated

        If Ch1Address5Tone2MaskedTextBox.Text = "    ." Then
            Ch1Address5Tone1MaskedTextBox.Text = ""
            Ch1Address5Tone2MaskedTextBox.Text = ""
            Ch1Address5TextBox.Text = ""
            Ch1Address5Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            ' Parse test; a failure skips ToneFormat and keeps the typed text for the user to
            ' correct.
            Dim s2 As Single = CSng(Ch1Address5Tone2MaskedTextBox.Text)
        Catch exc As System.InvalidCastException
            Ch1Address5Tone2MaskedTextBox.Focus()
            Ch1Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ToneErrorCheck
        End Try
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False
        ' Zero skips both checks; otherwise the range check and then the separation check run, in
        ' that order.
        If CSng(Ch1Address5Tone2MaskedTextBox.Text) <> 0 Then
            If CSng(Ch1Address5Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address5Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address5Tone2MaskedTextBox.Focus()
                Ch1Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If
        Ch1Address5Tone2MaskedTextBox.Text = ToneFormat(Ch1Address5Tone2MaskedTextBox.Text)

ToneErrorCheck:
        ' Removal comes first, so the later AddHandler cannot stack a second subscription from
        ' these handlers.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        If General1ToneFrequencyExceptionError = False Then
            If General1ToneFrequencySeparationError Then
                ' GOTO TONE ERROR HANDLING
            Else
                If General1ToneFrequencyRangeError = False Then
                    'No TONE ASSIGNMENT ERROR TO TRAP.
                    Exit Sub
                End If
            End If
        End If

        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

    End Sub

    ''' <summary>
    ''' Address 6 first tone, following the same flow with the address 6 controls.
    ''' </summary>
    Private Sub Ch1Address6Tone1MaskedTextBox_Validated(sender As Object, e As System.EventArgs) Handles Ch1Address6Tone1MaskedTextBox.Validated

        ' A blank entry clears the address 6 row, including the Yes check box, without reading or
        ' changing the error flags.
        If Ch1Address6Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address6Tone1MaskedTextBox.Text = ""
            Ch1Address6Tone2MaskedTextBox.Text = ""
            Ch1Address6TextBox.Text = ""
            Ch1Address6Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim s1 As Single = CSng(Ch1Address6Tone1MaskedTextBox.Text)
        Catch exc As System.InvalidCastException
            Ch1Address6Tone1MaskedTextBox.Focus()
            Ch1Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ToneErrorCheck
        End Try
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False
        ' The range check and the separation check run only for nonzero values, and the separation
        ' check runs even after a range failure.
        If CSng(Ch1Address6Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch1Address6Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address6Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address6Tone1MaskedTextBox.Focus()
                Ch1Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If
        Ch1Address6Tone1MaskedTextBox.Text = ToneFormat(Ch1Address6Tone1MaskedTextBox.Text)

ToneErrorCheck:
        ' From here on, a separation error with no range or parse error still produces the message
        ' through the empty branch.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        If General1ToneFrequencyExceptionError = False Then
            If General1ToneFrequencySeparationError Then
                ' GOTO TONE ERROR HANDLING
            Else
                If General1ToneFrequencyRangeError = False Then
                    'No TONE ASSIGNMENT ERROR TO TRAP.
                    Exit Sub
                End If
            End If
        End If

        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

    End Sub

    ''' <summary>
    ''' Address 6 second tone, the last of the ten handlers; when blanked, it clears the first-tone
    ''' box too.
    ''' </summary>
    Private Sub Ch1Address6Tone2MaskedTextBox_Validated(sender As Object, e As System.EventArgs) Handles Ch1Address6Tone2MaskedTextBox.Validated

        If Ch1Address6Tone2MaskedTextBox.Text = "    ." Then
            Ch1Address6Tone1MaskedTextBox.Text = ""
            Ch1Address6Tone2MaskedTextBox.Text = ""
            Ch1Address6TextBox.Text = ""
            Ch1Address6Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            ' Parse test; on InvalidCastException, control jumps to the error section with the
            ' exception flag set.
            Dim s2 As Single = CSng(Ch1Address6Tone2MaskedTextBox.Text)
        Catch exc As System.InvalidCastException
            Ch1Address6Tone2MaskedTextBox.Focus()
            Ch1Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ToneErrorCheck
        End Try
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False
        ' Zero means no checks; a nonzero value is checked against the inclusive bounds and then
        ' across channel 1.
        If CSng(Ch1Address6Tone2MaskedTextBox.Text) <> 0 Then
            If CSng(Ch1Address6Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address6Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address6Tone2MaskedTextBox.Focus()
                Ch1Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If
        ' Reached on the clean and range-error paths only; a parse failure never reaches
        ' ToneFormat.
        Ch1Address6Tone2MaskedTextBox.Text = ToneFormat(Ch1Address6Tone2MaskedTextBox.Text)

ToneErrorCheck:
        ' Detached on every path; the add after the message runs only when a flag was set.
        RemoveHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting
        If General1ToneFrequencyExceptionError = False Then
            If General1ToneFrequencySeparationError Then
                ' GOTO TONE ERROR HANDLING
            Else
                If General1ToneFrequencyRangeError = False Then
                    'No TONE ASSIGNMENT ERROR TO TRAP.
                    Exit Sub
                End If
            End If
        End If

        Beep()
        TabControl2.SelectedTab = General1TabPage
        ' This modal message holds the handler until dismissed; TabControl2_Deselecting is
        ' reattached only afterwards.
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf Me.TabControl2_Deselecting

    End Sub

End Class
