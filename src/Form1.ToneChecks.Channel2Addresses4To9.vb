' Checks each tone-frequency entry for channel 2 addresses 4 to 9 once its masked text box has
' validated. Every handler first treats a text of four spaces and a period as a cleared entry, and
' blanks that address's two tone boxes, its text box and its Yes check box. Otherwise the handler
' converts the text to Single, tests it against ToneFrequencyMinimum and ToneFrequencyMaximum,
' runs the channel-wide separation check and rewrites the text through ToneFormat. The three
' General2ToneFrequency error flags are Form1 state shared by all these handlers. When any flag is
' true, the user is sent back to General2TabPage with a message and TabControl2.Deselecting is
' attached; a later run that ends without errors detaches it again.
Option Explicit On
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the address 4 Tone2 box has validated. Validated cannot cancel the focus change,
    ''' so errors are signalled another way: the handler refocuses the box, sets the shared flags
    ''' and re-attaches the tab Deselecting handler.
    ''' </summary>
    Private Sub CH2Address4Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address4Tone2MaskedTextBox.Validated
        ' A text of four spaces and a period counts as an emptied entry. The whole address is
        ' reset, including the Tone1 partner box even if it held a readable value.
        If Ch2Address4Tone2MaskedTextBox.Text = "    ." Then
            Ch2Address4Tone1MaskedTextBox.Text = ""
            Ch2Address4Tone2MaskedTextBox.Text = ""
            Ch2Address4TextBox.Text = ""
            Ch2Address4Yes.CheckState = CheckState.Unchecked
            ' Leaving here skips TestDone, so the error flags and any Deselecting subscription
            ' stay as an earlier run left them.
            Exit Sub
        End If
        Try
            ' The implicit String-to-Single conversion is only a parse test: the value is
            ' discarded and read again with CSng below. Text that cannot be read as a number
            ' throws InvalidCastException.
            Dim Dummy As Single = Ch2Address4Tone2MaskedTextBox.Text
        Catch ex As System.InvalidCastException
            ' Focus goes back to the rejected box so the user can correct it. The IBeam cursor
            ' applies while the pointer is over that box.
            Ch2Address4Tone2MaskedTextBox.Focus()
            Ch2Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General2ToneFrequencyExceptionError = True
            ' Jumping to TestDone skips the range test and ToneFormat, so the unreadable text
            ' stays as typed. The range and separation flags keep whatever values an earlier run
            ' left in them.
            GoTo TestDone
        End Try
        ' Only a readable number gets here, so the exception flag is cleared before
        ' ResumeGeneral2PageColor is called.
        General2ToneFrequencyExceptionError = False
        ResumeGeneral2PageColor()

        ' Both remaining flags are cleared before the checks. A true value at TestDone can
        ' therefore come only from this run's range test or from calls made after this point.
        General2ToneFrequencyRangeError = False
        General2ToneFrequencySeparationError = False
        If CSng(Ch2Address4Tone2MaskedTextBox.Text) <> 0 Then
            ' The bounds themselves pass. A value equal to ToneFrequencyMaximum is neither greater
            ' than the maximum nor less than the minimum, so the range flag stays false.
            If (CSng(Ch2Address4Tone2MaskedTextBox.Text) > ToneFrequencyMaximum) Or (CSng(Ch2Address4Tone2MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                Ch2Address4Tone2MaskedTextBox.Focus()
                Ch2Address4Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyRangeError = True
            End If
            ' The separation check runs for the whole channel even when the range test has just
            ' failed. Because it runs after that test, both results are set before TestDone reads
            ' them.
            WholeChannel2ToneFrequencySeparationCheckOk()
        End If

        ' Readable values are rewritten through ToneFormat whether or not they passed the range
        ' and separation checks, and zero goes through it as well.
        Ch2Address4Tone2MaskedTextBox.Text = ToneFormat(Ch2Address4Tone2MaskedTextBox.Text)
TestDone:
        ' The handler is detached before the error branch re-attaches it. Each AddHandler of the
        ' same method adds another call and each RemoveHandler takes one away, so this keeps
        ' repeated failing runs from stacking subscriptions. After a clean run it stays detached.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        ' Any of the three flags triggers the response, including an exception flag set on the
        ' path that jumped here.
        If (General2ToneFrequencyExceptionError = True) OrElse _
           (General2ToneFrequencySeparationError = True) OrElse _
           (General2ToneFrequencyRangeError = True) Then
            Beep()
            ' Selecting a tab in code also raises Deselecting. Doing it while the handler is
            ' detached keeps TabControl2_Deselecting from running for this switch.
            TabControl2.SelectedTab = General2TabPage
            ' MsgBox is modal, so the handler is re-attached only after the user dismisses the
            ' message.
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            ' The handler is re-attached only on error, so tab changes pass through
            ' TabControl2_Deselecting only while a tone entry is in error.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub


    ''' <summary>
    ''' Follows the same sequence as the address 4 Tone2 handler, applied to the address 5 Tone1
    ''' box. When its entry is emptied it also clears the Tone2 box of the same address.
    ''' </summary>
    Private Sub CH2Address5Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address5Tone1MaskedTextBox.Validated
        If Ch2Address5Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address5Tone1MaskedTextBox.Text = ""
            Ch2Address5Tone2MaskedTextBox.Text = ""
            Ch2Address5TextBox.Text = ""
            Ch2Address5Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            ' Worked case: the text " 12.5" converts to 12.5, so control goes on to the flag
            ' resets. Text that is not a number leaves through the Catch with nothing reformatted.
            Dim Dummy As Single = Ch2Address5Tone1MaskedTextBox.Text
        Catch ex As System.InvalidCastException
            Ch2Address5Tone1MaskedTextBox.Focus()
            Ch2Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General2ToneFrequencyExceptionError = True
            GoTo TestDone
        End Try
        General2ToneFrequencyExceptionError = False
        ' This is called only after a successful parse, never on the exception path or the
        ' emptied-entry exit.
        ResumeGeneral2PageColor()

        General2ToneFrequencyRangeError = False
        General2ToneFrequencySeparationError = False
        If CSng(Ch2Address5Tone1MaskedTextBox.Text) <> 0 Then
            If (CSng(Ch2Address5Tone1MaskedTextBox.Text) > ToneFrequencyMaximum) Or (CSng(Ch2Address5Tone1MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                Ch2Address5Tone1MaskedTextBox.Focus()
                Ch2Address5Tone1MaskedTextBox.Cursor = Cursors.IBeam
                ' The range flag is set but execution continues, so the separation check and
                ' ToneFormat still run for this out-of-range value.
                General2ToneFrequencyRangeError = True
            End If
            WholeChannel2ToneFrequencySeparationCheckOk()
        End If

        Ch2Address5Tone1MaskedTextBox.Text = ToneFormat(Ch2Address5Tone1MaskedTextBox.Text)
TestDone:

        ' Every path reaches this line except the emptied-entry exit, whether or not an error was
        ' found.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If (General2ToneFrequencyExceptionError = True) OrElse _
           (General2ToneFrequencySeparationError = True) OrElse _
           (General2ToneFrequencyRangeError = True) Then
            Beep()
            ' Switching to General2TabPage happens before the message box, so the page holding the
            ' bad entry is showing when the message appears.
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' This is the Tone2 counterpart for address 5. Its emptied-entry reset matches the Tone1
    ''' handler's, so emptying either box clears the pair.
    ''' </summary>
    Private Sub CH2Address5Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address5Tone2MaskedTextBox.Validated
        If Ch2Address5Tone2MaskedTextBox.Text = "    ." Then
            Ch2Address5Tone1MaskedTextBox.Text = ""
            Ch2Address5Tone2MaskedTextBox.Text = ""
            Ch2Address5TextBox.Text = ""
            Ch2Address5Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            ' This test and the CSng calls below read the same text, and nothing changes it in
            ' between, so a value that passes here does not throw in CSng.
            Dim Dummy As Single = Ch2Address5Tone2MaskedTextBox.Text
        Catch ex As System.InvalidCastException
            Ch2Address5Tone2MaskedTextBox.Focus()
            Ch2Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General2ToneFrequencyExceptionError = True
            GoTo TestDone
        End Try
        General2ToneFrequencyExceptionError = False
        ResumeGeneral2PageColor()

        General2ToneFrequencyRangeError = False
        General2ToneFrequencySeparationError = False
        ' Zero skips the range and separation checks here too, with both flags cleared.
        If CSng(Ch2Address5Tone2MaskedTextBox.Text) <> 0 Then
            If (CSng(Ch2Address5Tone2MaskedTextBox.Text) > ToneFrequencyMaximum) Or (CSng(Ch2Address5Tone2MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                Ch2Address5Tone2MaskedTextBox.Focus()
                Ch2Address5Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyRangeError = True
            End If
            ' Called as a statement, so its outcome can reach the test at TestDone only through
            ' shared state such as General2ToneFrequencySeparationError.
            WholeChannel2ToneFrequencySeparationCheckOk()
        End If

        Ch2Address5Tone2MaskedTextBox.Text = ToneFormat(Ch2Address5Tone2MaskedTextBox.Text)
TestDone:

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If (General2ToneFrequencyExceptionError = True) OrElse _
           (General2ToneFrequencySeparationError = True) OrElse _
           (General2ToneFrequencyRangeError = True) Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            ' Re-attaching comes last, after the tab switch and the message, so neither of them
            ' runs the Deselecting handler.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub


    ''' <summary>
    ''' Applies the shared check sequence to the address 6 Tone1 box. All tone boxes of channel 2
    ''' share the same three flags, so this run overwrites results left by any other box.
    ''' </summary>
    Private Sub CH2Address6Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address6Tone1MaskedTextBox.Validated
        If Ch2Address6Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address6Tone1MaskedTextBox.Text = ""
            Ch2Address6Tone2MaskedTextBox.Text = ""
            Ch2Address6TextBox.Text = ""
            Ch2Address6Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            ' Parse failure is detected only by this exception type. Any other exception raised by
            ' the conversion is not caught in this handler.
            Dim Dummy As Single = Ch2Address6Tone1MaskedTextBox.Text
        Catch ex As System.InvalidCastException
            Ch2Address6Tone1MaskedTextBox.Focus()
            Ch2Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General2ToneFrequencyExceptionError = True
            GoTo TestDone
        End Try
        General2ToneFrequencyExceptionError = False
        ResumeGeneral2PageColor()

        General2ToneFrequencyRangeError = False
        General2ToneFrequencySeparationError = False
        If CSng(Ch2Address6Tone1MaskedTextBox.Text) <> 0 Then
            ' Or evaluates both comparisons. For a value below ToneFrequencyMinimum the first is
            ' false and the second true, so the range flag is set and focus returns to this box.
            If (CSng(Ch2Address6Tone1MaskedTextBox.Text) > ToneFrequencyMaximum) Or (CSng(Ch2Address6Tone1MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                Ch2Address6Tone1MaskedTextBox.Focus()
                Ch2Address6Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyRangeError = True
            End If
            WholeChannel2ToneFrequencySeparationCheckOk()
        End If

        ' Reached only by a parsed value, so ToneFormat always receives text that CSng has already
        ' read.
        Ch2Address6Tone1MaskedTextBox.Text = ToneFormat(Ch2Address6Tone1MaskedTextBox.Text)
TestDone:

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If (General2ToneFrequencyExceptionError = True) OrElse _
           (General2ToneFrequencySeparationError = True) OrElse _
           (General2ToneFrequencyRangeError = True) Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            ' After this, the Deselecting handler stays attached until some later run of a tone
            ' handler reaches TestDone without errors.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Applies the shared check sequence to the address 6 Tone2 box. Its emptied-entry branch
    ''' resets the Tone1 box, the address text box and the Yes check box as well.
    ''' </summary>
    Private Sub CH2Address6Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address6Tone2MaskedTextBox.Validated
        If Ch2Address6Tone2MaskedTextBox.Text = "    ." Then
            Ch2Address6Tone1MaskedTextBox.Text = ""
            Ch2Address6Tone2MaskedTextBox.Text = ""
            Ch2Address6TextBox.Text = ""
            Ch2Address6Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            Dim Dummy As Single = Ch2Address6Tone2MaskedTextBox.Text
        Catch ex As System.InvalidCastException
            ' Focusing from inside Validated moves the user back to this box even though the focus
            ' change that triggered validation has already happened.
            Ch2Address6Tone2MaskedTextBox.Focus()
            Ch2Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General2ToneFrequencyExceptionError = True
            GoTo TestDone
        End Try
        General2ToneFrequencyExceptionError = False
        ResumeGeneral2PageColor()

        General2ToneFrequencyRangeError = False
        General2ToneFrequencySeparationError = False
        ' CSng is applied to the same text up to three times here. Each call yields the same value
        ' because the text is not changed until ToneFormat below.
        If CSng(Ch2Address6Tone2MaskedTextBox.Text) <> 0 Then
            If (CSng(Ch2Address6Tone2MaskedTextBox.Text) > ToneFrequencyMaximum) Or (CSng(Ch2Address6Tone2MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                Ch2Address6Tone2MaskedTextBox.Focus()
                Ch2Address6Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyRangeError = True
            End If
            WholeChannel2ToneFrequencySeparationCheckOk()
        End If

        Ch2Address6Tone2MaskedTextBox.Text = ToneFormat(Ch2Address6Tone2MaskedTextBox.Text)
TestDone:

        ' Executed on both clean and failing runs, so a clean run here clears a subscription left
        ' by an earlier error in any channel 2 tone box.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If (General2ToneFrequencyExceptionError = True) OrElse _
           (General2ToneFrequencySeparationError = True) OrElse _
           (General2ToneFrequencyRangeError = True) Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub


    ''' <summary>
    ''' Applies the shared check sequence to the address 7 Tone1 box.
    ''' </summary>
    Private Sub CH2Address7Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address7Tone1MaskedTextBox.Validated
        If Ch2Address7Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address7Tone1MaskedTextBox.Text = ""
            Ch2Address7Tone2MaskedTextBox.Text = ""
            Ch2Address7TextBox.Text = ""
            Ch2Address7Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            ' A text of four spaces and a period never reaches this conversion, because it was
            ' handled by the early exit above.
            Dim Dummy As Single = Ch2Address7Tone1MaskedTextBox.Text
        Catch ex As System.InvalidCastException
            Ch2Address7Tone1MaskedTextBox.Focus()
            Ch2Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General2ToneFrequencyExceptionError = True
            GoTo TestDone
        End Try
        General2ToneFrequencyExceptionError = False
        ' Runs before the range and separation flags are cleared, so any page colouring it
        ' restores does not depend on this run's range or separation result.
        ResumeGeneral2PageColor()

        General2ToneFrequencyRangeError = False
        General2ToneFrequencySeparationError = False
        If CSng(Ch2Address7Tone1MaskedTextBox.Text) <> 0 Then
            If (CSng(Ch2Address7Tone1MaskedTextBox.Text) > ToneFrequencyMaximum) Or (CSng(Ch2Address7Tone1MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                Ch2Address7Tone1MaskedTextBox.Focus()
                Ch2Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyRangeError = True
            End If
            ' The separation check runs only when the entered value is nonzero.
            WholeChannel2ToneFrequencySeparationCheckOk()
        End If

        Ch2Address7Tone1MaskedTextBox.Text = ToneFormat(Ch2Address7Tone1MaskedTextBox.Text)
TestDone:

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If (General2ToneFrequencyExceptionError = True) OrElse _
           (General2ToneFrequencySeparationError = True) OrElse _
           (General2ToneFrequencyRangeError = True) Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Applies the shared check sequence to the address 7 Tone2 box. It is identical to the Tone1
    ''' handler apart from which box is parsed, refocused and reformatted.
    ''' </summary>
    Private Sub CH2Address7Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address7Tone2MaskedTextBox.Validated
        If Ch2Address7Tone2MaskedTextBox.Text = "    ." Then
            Ch2Address7Tone1MaskedTextBox.Text = ""
            Ch2Address7Tone2MaskedTextBox.Text = ""
            Ch2Address7TextBox.Text = ""
            Ch2Address7Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            Dim Dummy As Single = Ch2Address7Tone2MaskedTextBox.Text
        Catch ex As System.InvalidCastException
            Ch2Address7Tone2MaskedTextBox.Focus()
            Ch2Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General2ToneFrequencyExceptionError = True
            ' With GoTo, TestDone is the single exit for parse failures, range failures and clean
            ' runs alike.
            GoTo TestDone
        End Try
        General2ToneFrequencyExceptionError = False
        ResumeGeneral2PageColor()

        General2ToneFrequencyRangeError = False
        General2ToneFrequencySeparationError = False
        If CSng(Ch2Address7Tone2MaskedTextBox.Text) <> 0 Then
            If (CSng(Ch2Address7Tone2MaskedTextBox.Text) > ToneFrequencyMaximum) Or (CSng(Ch2Address7Tone2MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                Ch2Address7Tone2MaskedTextBox.Focus()
                Ch2Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyRangeError = True
            End If
            WholeChannel2ToneFrequencySeparationCheckOk()
        End If

        ' The formatted text is written back into the box itself, so a later validation of this
        ' box parses the ToneFormat output rather than the typed text.
        Ch2Address7Tone2MaskedTextBox.Text = ToneFormat(Ch2Address7Tone2MaskedTextBox.Text)
TestDone:

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If (General2ToneFrequencyExceptionError = True) OrElse _
           (General2ToneFrequencySeparationError = True) OrElse _
           (General2ToneFrequencyRangeError = True) Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub


    ''' <summary>
    ''' Applies the shared check sequence to the address 8 Tone1 box.
    ''' </summary>
    Private Sub CH2Address8Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address8Tone1MaskedTextBox.Validated
        If Ch2Address8Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address8Tone1MaskedTextBox.Text = ""
            Ch2Address8Tone2MaskedTextBox.Text = ""
            Ch2Address8TextBox.Text = ""
            Ch2Address8Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            Dim Dummy As Single = Ch2Address8Tone1MaskedTextBox.Text
        Catch ex As System.InvalidCastException
            Ch2Address8Tone1MaskedTextBox.Focus()
            Ch2Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General2ToneFrequencyExceptionError = True
            ' The exception flag set just above is what makes the error branch at TestDone fire
            ' for unreadable text.
            GoTo TestDone
        End Try
        General2ToneFrequencyExceptionError = False
        ResumeGeneral2PageColor()

        General2ToneFrequencyRangeError = False
        General2ToneFrequencySeparationError = False
        If CSng(Ch2Address8Tone1MaskedTextBox.Text) <> 0 Then
            If (CSng(Ch2Address8Tone1MaskedTextBox.Text) > ToneFrequencyMaximum) Or (CSng(Ch2Address8Tone1MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                Ch2Address8Tone1MaskedTextBox.Focus()
                Ch2Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyRangeError = True
            End If
            WholeChannel2ToneFrequencySeparationCheckOk()
        End If

        ' Formatting happens after the checks, so the range test compares the typed value, not the
        ' formatted one.
        Ch2Address8Tone1MaskedTextBox.Text = ToneFormat(Ch2Address8Tone1MaskedTextBox.Text)
TestDone:

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If (General2ToneFrequencyExceptionError = True) OrElse _
           (General2ToneFrequencySeparationError = True) OrElse _
           (General2ToneFrequencyRangeError = True) Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Applies the shared check sequence to the address 8 Tone2 box.
    ''' </summary>
    Private Sub CH2Address8Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address8Tone2MaskedTextBox.Validated
        If Ch2Address8Tone2MaskedTextBox.Text = "    ." Then
            Ch2Address8Tone1MaskedTextBox.Text = ""
            Ch2Address8Tone2MaskedTextBox.Text = ""
            Ch2Address8TextBox.Text = ""
            Ch2Address8Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            Dim Dummy As Single = Ch2Address8Tone2MaskedTextBox.Text
        Catch ex As System.InvalidCastException
            Ch2Address8Tone2MaskedTextBox.Focus()
            Ch2Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General2ToneFrequencyExceptionError = True
            GoTo TestDone
        End Try
        General2ToneFrequencyExceptionError = False
        ResumeGeneral2PageColor()

        General2ToneFrequencyRangeError = False
        General2ToneFrequencySeparationError = False
        ' A nonzero entry is range-tested and then separation-checked, in that order.
        If CSng(Ch2Address8Tone2MaskedTextBox.Text) <> 0 Then
            If (CSng(Ch2Address8Tone2MaskedTextBox.Text) > ToneFrequencyMaximum) Or (CSng(Ch2Address8Tone2MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                Ch2Address8Tone2MaskedTextBox.Focus()
                Ch2Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyRangeError = True
            End If
            WholeChannel2ToneFrequencySeparationCheckOk()
        End If

        Ch2Address8Tone2MaskedTextBox.Text = ToneFormat(Ch2Address8Tone2MaskedTextBox.Text)
TestDone:

        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If (General2ToneFrequencyExceptionError = True) OrElse _
           (General2ToneFrequencySeparationError = True) OrElse _
           (General2ToneFrequencyRangeError = True) Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            ' Each error path re-attaches exactly once per run, after the single RemoveHandler
            ' above.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub


    ''' <summary>
    ''' Applies the shared check sequence to the address 9 Tone1 box, the last handler in this
    ''' group.
    ''' </summary>
    Private Sub CH2Address9Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch2Address9Tone1MaskedTextBox.Validated
        If Ch2Address9Tone1MaskedTextBox.Text = "    ." Then
            Ch2Address9Tone1MaskedTextBox.Text = ""
            Ch2Address9Tone2MaskedTextBox.Text = ""
            Ch2Address9TextBox.Text = ""
            Ch2Address9Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try
            ' Parsing and the later CSng calls depend on implicit narrowing from String being
            ' allowed, since Option Strict is not turned on in this file.
            Dim Dummy As Single = Ch2Address9Tone1MaskedTextBox.Text
        Catch ex As System.InvalidCastException
            Ch2Address9Tone1MaskedTextBox.Focus()
            Ch2Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General2ToneFrequencyExceptionError = True
            GoTo TestDone
        End Try
        General2ToneFrequencyExceptionError = False
        ResumeGeneral2PageColor()


        General2ToneFrequencyRangeError = False
        General2ToneFrequencySeparationError = False
        If CSng(Ch2Address9Tone1MaskedTextBox.Text) <> 0 Then
            ' The same inclusive bounds apply as for every other channel 2 tone box.
            If (CSng(Ch2Address9Tone1MaskedTextBox.Text) > ToneFrequencyMaximum) Or (CSng(Ch2Address9Tone1MaskedTextBox.Text) < ToneFrequencyMinimum) Then
                Ch2Address9Tone1MaskedTextBox.Focus()
                Ch2Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General2ToneFrequencyRangeError = True
            End If
            WholeChannel2ToneFrequencySeparationCheckOk()
        End If

        Ch2Address9Tone1MaskedTextBox.Text = ToneFormat(Ch2Address9Tone1MaskedTextBox.Text)
TestDone:

        ' As in each handler above, removal comes before the error test so the subscription is
        ' rebuilt only when this run found an error.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If (General2ToneFrequencyExceptionError = True) OrElse _
           (General2ToneFrequencySeparationError = True) OrElse _
           (General2ToneFrequencyRangeError = True) Then
            Beep()
            TabControl2.SelectedTab = General2TabPage
            ' The message text and title come from shared form values, so every tone box reports
            ' errors with the same wording.
            MsgBox(ToneFrequencyErrorMessage, MsgBoxStyle.OkOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

End Class
