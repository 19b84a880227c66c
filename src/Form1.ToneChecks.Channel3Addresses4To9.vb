' Validates the tone frequencies typed into channel 3's masked boxes, with one Validated handler
' for each box: tone 2 of address 4, both tones of addresses 5 to 8, and tone 1 of address 9. When
' the text is exactly blank, a handler clears the address row and stops. Otherwise it converts the
' text with CSng, range-checks it, runs the whole-channel separation check and rewrites the text
' with ToneFormat. Three form-level flags carry the parse, range and separation results to a
' shared tail that beeps, switches TabControl2 to General3TabPage and shows the error message. All
' the handlers share these flags, and each successful parse clears all three before its own
' checks, so a later box's result replaces an earlier one's.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the tone 2 box of address 4 raises Validated. Its results are the three shared
    ''' error flags and, unless the parse fails, a reformatted box text. The tail after the
    ''' [continue] label reads only those flags, so every path must have set them before it jumps
    ''' there.
    ''' </summary>
    Private Sub Ch3Address4Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address4Tone2MaskedTextBox.Validated

        ' Only an exact match on four spaces followed by a point counts as blank. Any other text,
        ' including partly filled text, goes on to the conversion below. A blank tone 2 clears the
        ' whole address row, including tone 1 and the address text box, even though only tone 2
        ' was edited.
        If Ch3Address4Tone2MaskedTextBox.Text = "    ." Then

            Ch3Address4Tone1MaskedTextBox.Text = ""
            Ch3Address4Tone2MaskedTextBox.Text = ""
            Ch3Address4TextBox.Text = ""
            ' Exit Sub leaves the three error flags as the previous validation set them. It shows
            ' no dialog and never applies ToneFormat to the cleared boxes.
            Ch3Address4Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        ' CSng is called only to test whether the text converts; freq2 is never read.
        ' InvalidCastException is the only exception caught, so any other exception from the
        ' conversion propagates out of the handler.
        Try
            Dim freq2 As Single = CSng(Ch3Address4Tone2MaskedTextBox.Text)
        Catch exp As System.InvalidCastException
            ' Focus returns to the failing box. The jump to [continue] skips the flag resets, both
            ' checks and ToneFormat, so unparsable text is left as typed. The range and separation
            ' flags keep whatever values an earlier validation gave them.
            Ch3Address4Tone2MaskedTextBox.Focus()
            Ch3Address4Tone2MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyExceptionError = True
            GoTo [continue]
        End Try

        ' Reaching this line means the text converted. ResumeGeneral3PageColor is called on every
        ' successful parse, even when a later check in this handler fails.
        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        ' These two flags are cleared on each parse so that a stale result from another tone box
        ' cannot by itself keep raising the dialog.
        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False

        ' Zero skips the range and separation checks but is still reformatted. Both flags are
        ' cleared above.
        If CSng(Ch3Address4Tone2MaskedTextBox.Text) = 0 Then
            GoTo bypass3
        End If

        ' Both bounds are exclusive, so a value exactly equal to ToneFrequencyMinimum or
        ' ToneFrequencyMaximum passes. VB's Or evaluates both comparisons, and each one calls CSng
        ' again on the same unchanged text. For example, if the limits were 300 and 3000, text
        ' converting to 3640 would set the range flag, while 3000 itself would not.
        If CSng(Ch3Address4Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address4Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            ' Unlike a parse failure, a range error does not skip the later steps: the separation
            ' check still runs and ToneFormat still rewrites the out-of-range text before the
            ' dialog.
            Ch3Address4Tone2MaskedTextBox.Focus()
            Ch3Address4Tone2MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyRangeError = True
        End If

        ' The whole-channel check runs even when a range error was just raised.
        WholeChannel3ToneFrequencySeparationCheckOk()

' The zero branch and the normal path meet here. Only the parse-failure path bypasses this label.
bypass3:

        '**********************************************************************************************************
        ' Forces Tone values to be the same format after being changed.  Ensures subsequent tests will read value
        ' correctly.  If not done, certain values will get stuck (e.g.  "3640.0" will get stuck.
        '
        Ch3Address4Tone2MaskedTextBox.Text = ToneFormat(Ch3Address4Tone2MaskedTextBox.Text)

        '*************************************************************************************************************

[continue]:

        ' Setting SelectedTab below raises TabControl2.Deselecting, so the handler is detached
        ' first to keep TabControl2_Deselecting out of this programmatic switch. RemoveHandler
        ' does nothing when the handler is not attached. The handler is attached again only inside
        ' the error branch.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        ' The three operands are plain flag reads, so VB's non-short-circuit Or has no side
        ' effects here. Any one flag is enough. Text that parses and lies in range still raises
        ' the dialog if General3ToneFrequencySeparationError is true once the whole-channel call
        ' returns.
        If General3ToneFrequencyExceptionError = True _
            Or General3ToneFrequencySeparationError = True _
            Or General3ToneFrequencyRangeError = True _
            Then

            Beep()

            ' The tab switch happens before the message box, so the dialog appears over
            ' General3TabPage.
            TabControl2.SelectedTab = General3TabPage

            ' MsgBox is modal, so the Deselecting handler is reattached only after the user
            ' dismisses the message.
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)

            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 1 counterpart for address 5. Editing either tone of an address leads into the same
    ''' whole-channel separation check and the same shared flags.
    ''' </summary>
    Private Sub Ch3Address5Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address5Tone1MaskedTextBox.Validated

        ' A blank tone 1 clears the address 5 row just as a blank tone 2 does, including
        ' unchecking Ch3Address5Yes.
        If Ch3Address5Tone1MaskedTextBox.Text = "    ." Then

            Ch3Address5Tone1MaskedTextBox.Text = ""
            Ch3Address5Tone2MaskedTextBox.Text = ""
            Ch3Address5TextBox.Text = ""
            Ch3Address5Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim freq1 As Single = CSng(Ch3Address5Tone1MaskedTextBox.Text)
        Catch exp As System.InvalidCastException
            Ch3Address5Tone1MaskedTextBox.Focus()
            Ch3Address5Tone1MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            ' Only the exception flag is written on this path; the other two flags keep their
            ' earlier values.
            General3ToneFrequencyExceptionError = True
            GoTo [continue]
        End Try

        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False

        ' The zero test compares the converted value, so any text that converts to 0 takes this
        ' branch. It reaches ToneFormat with all three flags cleared, so zero never raises the
        ' dialog.
        If CSng(Ch3Address5Tone1MaskedTextBox.Text) = 0 Then
            GoTo bypass3
        End If

        ' A nonzero value outside the limits sets only the range flag here. Control still falls
        ' through to the separation check.
        If CSng(Ch3Address5Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address5Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch3Address5Tone1MaskedTextBox.Focus()
            Ch3Address5Tone1MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyRangeError = True
        End If

        ' Any value this call returns is ignored. The tail below decides only from the shared
        ' flags.
        WholeChannel3ToneFrequencySeparationCheckOk()

' ToneFormat is applied on both the zero path and the checked path, so the text in the box
' afterwards is the formatted form rather than what was typed.
bypass3:
        '**********************************************************************************************************
        ' Forces Tone values to be the same format after being changed.  Ensures subsequent tests will read value
        ' correctly.  If not done, certain values will get stuck (e.g.  "3640.0" will get stuck.
        '
        Ch3Address5Tone1MaskedTextBox.Text = ToneFormat(Ch3Address5Tone1MaskedTextBox.Text)

        '*************************************************************************************************************

[continue]:

        ' This detach runs on every path that reaches [continue], whether or not an error was
        ' found.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General3ToneFrequencyExceptionError = True _
            Or General3ToneFrequencySeparationError = True _
            Or General3ToneFrequencyRangeError = True _
            Then

            Beep()

            ' TabControl2 is switched to General3TabPage from whichever tab is showing when
            ' Validated fires.
            TabControl2.SelectedTab = General3TabPage

            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)

            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 2 counterpart for address 5. A blank here also clears tone 1 and the address text.
    ''' </summary>
    Private Sub Ch3Address5Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address5Tone2MaskedTextBox.Validated

        If Ch3Address5Tone2MaskedTextBox.Text = "    ." Then

            Ch3Address5Tone1MaskedTextBox.Text = ""
            Ch3Address5Tone2MaskedTextBox.Text = ""
            Ch3Address5TextBox.Text = ""
            Ch3Address5Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim freq1 As Single = CSng(Ch3Address5Tone2MaskedTextBox.Text)
        Catch exp As System.InvalidCastException
            Ch3Address5Tone2MaskedTextBox.Focus()
            Ch3Address5Tone2MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            ' This flag stays set until a later handler parses successfully and clears it in its
            ' own reset step.
            General3ToneFrequencyExceptionError = True
            GoTo [continue]
        End Try

        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False

        ' Text that converts to 0, such as 0.0, skips both checks but is still reformatted.
        If CSng(Ch3Address5Tone2MaskedTextBox.Text) = 0 Then
            GoTo bypass3
        End If

        ' The range test reads the box text again rather than the converted local. Any change made
        ' to the text between these lines would therefore be what gets checked.
        If CSng(Ch3Address5Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address5Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch3Address5Tone2MaskedTextBox.Focus()
            Ch3Address5Tone2MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyRangeError = True
        End If

        WholeChannel3ToneFrequencySeparationCheckOk()

bypass3:

        '**********************************************************************************************************
        ' Forces Tone values to be the same format after being changed.  Ensures subsequent tests will read value
        ' correctly.  If not done, certain values will get stuck (e.g.  "3640.0" will get stuck.
        '
        Ch3Address5Tone2MaskedTextBox.Text = ToneFormat(Ch3Address5Tone2MaskedTextBox.Text)

        '*************************************************************************************************************

[continue]:

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General3ToneFrequencyExceptionError = True _
            Or General3ToneFrequencySeparationError = True _
            Or General3ToneFrequencyRangeError = True _
            Then

            Beep()

            ' The switch happens only when at least one flag is set. On success, the selected tab
            ' is left as it was.
            TabControl2.SelectedTab = General3TabPage

            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)

            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 1 handler for address 6. Its steps match the address 5 handlers, with the address 6
    ''' controls.
    ''' </summary>
    Private Sub Ch3Address6Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address6Tone1MaskedTextBox.Validated

        ' The blank test must stay an exact string compare, because partly blank text falls
        ' through to CSng and is handled as a parse failure or a value.
        If Ch3Address6Tone1MaskedTextBox.Text = "    ." Then

            Ch3Address6Tone1MaskedTextBox.Text = ""
            Ch3Address6Tone2MaskedTextBox.Text = ""
            Ch3Address6TextBox.Text = ""
            Ch3Address6Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim freq1 As Single = CSng(Ch3Address6Tone1MaskedTextBox.Text)
        Catch exp As System.InvalidCastException
            Ch3Address6Tone1MaskedTextBox.Focus()
            Ch3Address6Tone1MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            ' After this jump, the box keeps focus with an I-beam cursor, and the dialog is shown
            ' by the shared tail.
            General3ToneFrequencyExceptionError = True
            GoTo [continue]
        End Try

        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False

        ' Zero is tested before the range check, so it is accepted even if ToneFrequencyMinimum is
        ' above 0.
        If CSng(Ch3Address6Tone1MaskedTextBox.Text) = 0 Then
            GoTo bypass3
        End If

        If CSng(Ch3Address6Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address6Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch3Address6Tone1MaskedTextBox.Focus()
            Ch3Address6Tone1MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyRangeError = True
        End If

        WholeChannel3ToneFrequencySeparationCheckOk()

bypass3:
        '**********************************************************************************************************
        ' Forces Tone values to be the same format after being changed.  Ensures subsequent tests will read value
        ' correctly.  If not done, certain values will get stuck (e.g.  "3640.0" will get stuck.
        '
        Ch3Address6Tone1MaskedTextBox.Text = ToneFormat(Ch3Address6Tone1MaskedTextBox.Text)

        '*************************************************************************************************************

[continue]:

        ' Because the detach comes before the flag test, a clean validation returns with
        ' TabControl2_Deselecting no longer attached.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General3ToneFrequencyExceptionError = True _
            Or General3ToneFrequencySeparationError = True _
            Or General3ToneFrequencyRangeError = True _
            Then

            Beep()

            TabControl2.SelectedTab = General3TabPage

            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)

            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 2 handler for address 6. A blank value clears both address 6 tones, the address text
    ''' and the Yes box.
    ''' </summary>
    Private Sub Ch3Address6Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address6Tone2MaskedTextBox.Validated

        If Ch3Address6Tone2MaskedTextBox.Text = "    ." Then

            Ch3Address6Tone1MaskedTextBox.Text = ""
            Ch3Address6Tone2MaskedTextBox.Text = ""
            Ch3Address6TextBox.Text = ""
            Ch3Address6Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim freq1 As Single = CSng(Ch3Address6Tone2MaskedTextBox.Text)
        Catch exp As System.InvalidCastException
            Ch3Address6Tone2MaskedTextBox.Focus()
            Ch3Address6Tone2MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyExceptionError = True
            GoTo [continue]
        End Try

        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        ' Clearing the separation flag here means a separation result from an earlier box does not
        ' carry over into this validation.
        General3ToneFrequencySeparationError = False

        If CSng(Ch3Address6Tone2MaskedTextBox.Text) = 0 Then
            GoTo bypass3
        End If

        If CSng(Ch3Address6Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address6Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch3Address6Tone2MaskedTextBox.Focus()
            Ch3Address6Tone2MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyRangeError = True
        End If

        ' The separation flag was cleared above, so only this check can set it again.
        WholeChannel3ToneFrequencySeparationCheckOk()

bypass3:

        '**********************************************************************************************************
        ' Forces Tone values to be the same format after being changed.  Ensures subsequent tests will read value
        ' correctly.  If not done, certain values will get stuck (e.g.  "3640.0" will get stuck.
        '
        Ch3Address6Tone2MaskedTextBox.Text = ToneFormat(Ch3Address6Tone2MaskedTextBox.Text)

        '*************************************************************************************************************

[continue]:

        ' The same remove, test and reattach sequence as the other handlers, acting on the single
        ' shared TabControl2 handler.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General3ToneFrequencyExceptionError = True _
            Or General3ToneFrequencySeparationError = True _
            Or General3ToneFrequencyRangeError = True _
            Then

            Beep()

            TabControl2.SelectedTab = General3TabPage

            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)

            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 1 handler for address 7, following the same sequence as the earlier tone 1 handlers.
    ''' </summary>
    Private Sub Ch3Address7Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address7Tone1MaskedTextBox.Validated

        If Ch3Address7Tone1MaskedTextBox.Text = "    ." Then

            Ch3Address7Tone1MaskedTextBox.Text = ""
            Ch3Address7Tone2MaskedTextBox.Text = ""
            Ch3Address7TextBox.Text = ""
            Ch3Address7Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim freq1 As Single = CSng(Ch3Address7Tone1MaskedTextBox.Text)
        Catch exp As System.InvalidCastException
            Ch3Address7Tone1MaskedTextBox.Focus()
            Ch3Address7Tone1MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyExceptionError = True
            GoTo [continue]
        End Try

        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False

        ' Zero leaves all three flags cleared, so a zero tone ends this handler with no beep or
        ' message.
        If CSng(Ch3Address7Tone1MaskedTextBox.Text) = 0 Then
            GoTo bypass3
        End If

        ' Example: converted text equal to ToneFrequencyMaximum passes. Any larger value, even by
        ' a fraction, sets the range flag.
        If CSng(Ch3Address7Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address7Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch3Address7Tone1MaskedTextBox.Focus()
            Ch3Address7Tone1MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyRangeError = True
        End If

        WholeChannel3ToneFrequencySeparationCheckOk()

bypass3:
        '**********************************************************************************************************
        ' Forces Tone values to be the same format after being changed.  Ensures subsequent tests will read value
        ' correctly.  If not done, certain values will get stuck (e.g.  "3640.0" will get stuck.
        '
        Ch3Address7Tone1MaskedTextBox.Text = ToneFormat(Ch3Address7Tone1MaskedTextBox.Text)

        '*************************************************************************************************************

[continue]:

        ' The detach is unconditional; only the error branch below attaches the handler again.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General3ToneFrequencyExceptionError = True _
            Or General3ToneFrequencySeparationError = True _
            Or General3ToneFrequencyRangeError = True _
            Then

            Beep()

            TabControl2.SelectedTab = General3TabPage

            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)

            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 2 handler for address 7. A blank here resets the whole address 7 row.
    ''' </summary>
    Private Sub Ch3Address7Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address7Tone2MaskedTextBox.Validated

        If Ch3Address7Tone2MaskedTextBox.Text = "    ." Then

            Ch3Address7Tone1MaskedTextBox.Text = ""
            Ch3Address7Tone2MaskedTextBox.Text = ""
            Ch3Address7TextBox.Text = ""
            Ch3Address7Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim freq1 As Single = CSng(Ch3Address7Tone2MaskedTextBox.Text)
        Catch exp As System.InvalidCastException
            Ch3Address7Tone2MaskedTextBox.Focus()
            Ch3Address7Tone2MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyExceptionError = True
            ' Skipping to [continue] bypasses ToneFormat, so the unparsed text remains in the box
            ' for the user to correct.
            GoTo [continue]
        End Try

        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False

        ' Zero bypasses the range check and the whole-channel separation call.
        If CSng(Ch3Address7Tone2MaskedTextBox.Text) = 0 Then
            GoTo bypass3
        End If

        If CSng(Ch3Address7Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address7Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch3Address7Tone2MaskedTextBox.Focus()
            Ch3Address7Tone2MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyRangeError = True
        End If

        WholeChannel3ToneFrequencySeparationCheckOk()

bypass3:

        '**********************************************************************************************************
        ' Forces Tone values to be the same format after being changed.  Ensures subsequent tests will read value
        ' correctly.  If not done, certain values will get stuck (e.g.  "3640.0" will get stuck.
        '
        Ch3Address7Tone2MaskedTextBox.Text = ToneFormat(Ch3Address7Tone2MaskedTextBox.Text)

        '*************************************************************************************************************

[continue]:

        ' Removing first means the programmatic tab change below cannot trigger
        ' TabControl2_Deselecting.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General3ToneFrequencyExceptionError = True _
            Or General3ToneFrequencySeparationError = True _
            Or General3ToneFrequencyRangeError = True _
            Then

            Beep()

            TabControl2.SelectedTab = General3TabPage

            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)

            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 1 handler for address 8, with the same blank, parse, range, separation and format
    ''' order.
    ''' </summary>
    Private Sub Ch3Address8Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address8Tone1MaskedTextBox.Validated

        ' A blank tone 1 also clears tone 2, Ch3Address8TextBox and Ch3Address8Yes.
        If Ch3Address8Tone1MaskedTextBox.Text = "    ." Then

            Ch3Address8Tone1MaskedTextBox.Text = ""
            Ch3Address8Tone2MaskedTextBox.Text = ""
            Ch3Address8TextBox.Text = ""
            Ch3Address8Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim freq1 As Single = CSng(Ch3Address8Tone1MaskedTextBox.Text)
        Catch exp As System.InvalidCastException
            Ch3Address8Tone1MaskedTextBox.Focus()
            Ch3Address8Tone1MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyExceptionError = True
            GoTo [continue]
        End Try

        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False

        ' The comparison uses the converted Single, so leading or trailing characters that CSng
        ' accepts do not stop zero from matching.
        If CSng(Ch3Address8Tone1MaskedTextBox.Text) = 0 Then
            GoTo bypass3
        End If

        If CSng(Ch3Address8Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address8Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch3Address8Tone1MaskedTextBox.Focus()
            Ch3Address8Tone1MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyRangeError = True
        End If

        ' This call runs for every nonzero value that parsed, whether or not the range flag was
        ' just set.
        WholeChannel3ToneFrequencySeparationCheckOk()

bypass3:
        '**********************************************************************************************************
        ' Forces Tone values to be the same format after being changed.  Ensures subsequent tests will read value
        ' correctly.  If not done, certain values will get stuck (e.g.  "3640.0" will get stuck.
        '
        Ch3Address8Tone1MaskedTextBox.Text = ToneFormat(Ch3Address8Tone1MaskedTextBox.Text)

        '*************************************************************************************************************

[continue]:

        ' Every path that reaches [continue], success or error, passes through this detach.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General3ToneFrequencyExceptionError = True _
            Or General3ToneFrequencySeparationError = True _
            Or General3ToneFrequencyRangeError = True _
            Then

            Beep()

            TabControl2.SelectedTab = General3TabPage

            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)

            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 2 handler for address 8. Its blank branch clears tone 1 as well.
    ''' </summary>
    Private Sub Ch3Address8Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address8Tone2MaskedTextBox.Validated

        If Ch3Address8Tone2MaskedTextBox.Text = "    ." Then

            Ch3Address8Tone1MaskedTextBox.Text = ""
            Ch3Address8Tone2MaskedTextBox.Text = ""
            Ch3Address8TextBox.Text = ""
            Ch3Address8Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim freq1 As Single = CSng(Ch3Address8Tone2MaskedTextBox.Text)
        Catch exp As System.InvalidCastException
            Ch3Address8Tone2MaskedTextBox.Focus()
            Ch3Address8Tone2MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            ' Setting only the exception flag here is enough to make the tail show the dialog.
            General3ToneFrequencyExceptionError = True
            GoTo [continue]
        End Try

        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False

        If CSng(Ch3Address8Tone2MaskedTextBox.Text) = 0 Then
            GoTo bypass3
        End If

        ' The value is converted twice more here. Both conversions read the same text as the Try
        ' block, so they cannot throw InvalidCastException at this point.
        If CSng(Ch3Address8Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address8Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch3Address8Tone2MaskedTextBox.Focus()
            Ch3Address8Tone2MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyRangeError = True
        End If

        WholeChannel3ToneFrequencySeparationCheckOk()

bypass3:

        '**********************************************************************************************************
        ' Forces Tone values to be the same format after being changed.  Ensures subsequent tests will read value
        ' correctly.  If not done, certain values will get stuck (e.g.  "3640.0" will get stuck.
        '
        Ch3Address8Tone2MaskedTextBox.Text = ToneFormat(Ch3Address8Tone2MaskedTextBox.Text)

        '*************************************************************************************************************

[continue]:

        ' Detaching before the test keeps TabControl2_Deselecting out of the SelectedTab
        ' assignment in the error branch.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General3ToneFrequencyExceptionError = True _
            Or General3ToneFrequencySeparationError = True _
            Or General3ToneFrequencyRangeError = True _
            Then

            Beep()

            TabControl2.SelectedTab = General3TabPage

            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)

            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Tone 1 handler for address 9, the last box handled in this file, with the same steps.
    ''' </summary>
    Private Sub Ch3Address9Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch3Address9Tone1MaskedTextBox.Validated

        ' A blank tone 1 clears both address 9 tones, Ch3Address9TextBox and Ch3Address9Yes, then
        ' returns without touching any flag.
        If Ch3Address9Tone1MaskedTextBox.Text = "    ." Then

            Ch3Address9Tone1MaskedTextBox.Text = ""
            Ch3Address9Tone2MaskedTextBox.Text = ""
            Ch3Address9TextBox.Text = ""
            Ch3Address9Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim freq1 As Single = CSng(Ch3Address9Tone1MaskedTextBox.Text)
        Catch exp As System.InvalidCastException
            Ch3Address9Tone1MaskedTextBox.Focus()
            Ch3Address9Tone1MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyExceptionError = True
            GoTo [continue]
        End Try

        General3ToneFrequencyExceptionError = False
        ResumeGeneral3PageColor()

        General3ToneFrequencyRangeError = False
        General3ToneFrequencySeparationError = False

        ' Zero skips the checks, but the flags were already cleared above, so it passes
        ' validation.
        If CSng(Ch3Address9Tone1MaskedTextBox.Text) = 0 Then
            GoTo bypass3
        End If

        If CSng(Ch3Address9Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch3Address9Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
            Ch3Address9Tone1MaskedTextBox.Focus()
            Ch3Address9Tone1MaskedTextBox.Cursor() = System.Windows.Forms.Cursors.IBeam
            General3ToneFrequencyRangeError = True
        End If

        ' The range result is already in its flag, so this call's outcome adds to it rather than
        ' replacing it.
        WholeChannel3ToneFrequencySeparationCheckOk()

bypass3:
        '**********************************************************************************************************
        ' Forces Tone values to be the same format after being changed.  Ensures subsequent tests will read value
        ' correctly.  If not done, certain values will get stuck (e.g.  "3640.0" will get stuck.
        '
        Ch3Address9Tone1MaskedTextBox.Text = ToneFormat(Ch3Address9Tone1MaskedTextBox.Text)

        '*************************************************************************************************************

[continue]:

        ' The detach precedes the flag test on this handler too. On success, it returns with the
        ' handler still detached.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        ' One flag is enough: a parse failure, an out-of-range value or a separation problem each
        ' lead to the same beep, tab switch and message.
        If General3ToneFrequencyExceptionError = True _
            Or General3ToneFrequencySeparationError = True _
            Or General3ToneFrequencyRangeError = True _
            Then

            Beep()

            ' The tab switch runs while Deselecting is detached, so TabControl2_Deselecting does
            ' not run during it.
            TabControl2.SelectedTab = General3TabPage

            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)

            ' Once the message is dismissed, TabControl2_Deselecting handles any later attempt to
            ' leave the tab.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If
    End Sub

End Class
