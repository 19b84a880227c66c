Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''This portion of code checks for corrent input for tone frequencies'
    'Global constants for maximum and minimum values'
    'DIM a global variable used to determine frequency range error'
    'DIM a global variable used to determine frequency separation error'
    'DIM a global variable used to determine if there was an exception 
    'private variables to hold the error MsgBox values'

    ''' <summary>
    ''' Attached to Validated, which fires after focus has already left the box and cannot be
    ''' cancelled. An error is handled by pulling focus back, reselecting the page and showing a
    ''' message. Every tone handler on the page writes the same public error flags, so the flags
    ''' only describe the box validated last.
    ''' </summary>
    Private Sub Ch5Address9Tone1MaskedTextBox_Validated(ByVal _
    sender As System.Object, ByVal e As System.EventArgs) _
    Handles Ch5Address9Tone1MaskedTextBox.Validated
        'if period was input then all entries must be equal to nothing and the address ignored'
        If Ch5Address9Tone1MaskedTextBox.Text = "    ." Then
            Ch5Address9Tone1MaskedTextBox.Text = ""
            Ch5Address9Tone2MaskedTextBox.Text = ""
            Ch5Address9TextBox.Text = ""
            ' Unchecking Yes disables the address. The handler exits without reaching the error
            ' block, so no message is shown for a cleared address.
            Ch5Address9Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        'check to see if the input value is a valid number'
        Try
            ' The implicit String to Single conversion is only a parse test. It throws
            ' InvalidCastException for text that is not a number, including an empty box. Other
            ' exception types are not caught here.
            Dim toneValue As Single = Ch5Address9Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch5Address9Tone1MaskedTextBox.Focus()
            Ch5Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            ' This jump skips the page colour update, the range and spacing checks and the
            ' reformat. The range and spacing flags keep whatever values the previous validation
            ' left in them.
            GoTo CheckToneFrequencyError
        End Try
        ' Cleared only after a successful parse, so every step past this point works on a numeric
        ' value.
        General5ToneFrequencyExceptionError = False
        'call the subroutine to update the color of the page'
        ResumeGeneral5PageColor()
        'verify that the value entered is in the correct range'
        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False
        ' Zero means no tone, so it skips both the range and spacing checks and is still
        ' reformatted below. Example: "0" gives no error and the spacing flag is left cleared.
        If CSng(Ch5Address9Tone1MaskedTextBox.Text) <> 0 Then
            ' Both limits are inclusive: 280 and 3400 pass, 279.9 and 3400.1 fail. A range error
            ' does not stop the spacing check or the reformat below.
            If CSng(Ch5Address9Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
            CSng(Ch5Address9Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch5Address9Tone1MaskedTextBox.Focus()
                Ch5Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyRangeError = True
            End If
            'call the function to check tone frequency spacing'
            ' Only the flag, cleared above, decides the outcome afterwards.
            ' A value that already failed the range check is still spacing-checked.
            WholeChannel5ToneFrequencySeparationCheckOk()
        End If
        'take the entered value and reformat it to the original format'
        Ch5Address9Tone1MaskedTextBox.Text = ToneFormat(Ch5Address9Tone1MaskedTextBox.Text)
CheckToneFrequencyError:
        'if an error ocured then don't allow the user to access the tag page'
        'until the error is corrected'
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' All three flags count. The exception flag must be tested here because the jump from the
        ' Catch block lands on this label without passing the other checks.
        If General5ToneFrequencyExceptionError = True OrElse General5ToneFrequencySeparationError = True OrElse General5ToneFrequencyRangeError = True Then
            Beep()
            ' The tab is selected before the handler is reattached, so this switch back does not
            ' raise it.
            TabControl2.SelectedTab = General5TabPage
            ' MsgBox is modal, so the handler does not finish until the user closes the message.
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the Tone1 handler above. A period in either tone box clears both tones of the
    ''' address.
    ''' </summary>
    Private Sub Ch5Address9Tone2MaskedTextBox_Validated(ByVal _
    sender As System.Object, ByVal e As System.EventArgs) _
    Handles Ch5Address9Tone2MaskedTextBox.Validated
        'if period was input then all entries must be equal to nothing and the address ignored'
        If Ch5Address9Tone2MaskedTextBox.Text = "    ." Then
            ' Both tone boxes are cleared so the address never keeps one tone without the other.
            Ch5Address9Tone1MaskedTextBox.Text = ""
            Ch5Address9Tone2MaskedTextBox.Text = ""
            Ch5Address9TextBox.Text = ""
            Ch5Address9Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        'check to see if the input value is a valid number'
        Try
            Dim toneValue As Single = Ch5Address9Tone2MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch5Address9Tone2MaskedTextBox.Focus()
            Ch5Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo CheckToneFrequencyError
        End Try
        General5ToneFrequencyExceptionError = False
        'call the subroutine to update the color of the page'
        ResumeGeneral5PageColor()
        'verify that the value entered is in the correct range'
        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False
        ' Zero skips the range and spacing checks here too, so an empty second tone written as 0
        ' raises no error.
        If CSng(Ch5Address9Tone2MaskedTextBox.Text) <> 0 Then
            If CSng(Ch5Address9Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
             CSng(Ch5Address9Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch5Address9Tone2MaskedTextBox.Focus()
                Ch5Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyRangeError = True
            End If
            'call the function to check tone frequency spacing'
            WholeChannel5ToneFrequencySeparationCheckOk()
        End If
        'take the entered value and reformat it to the original format'
        Ch5Address9Tone2MaskedTextBox.Text = ToneFormat(Ch5Address9Tone2MaskedTextBox.Text)
CheckToneFrequencyError:
        'if an error ocured then don't allow the user to access the tag page'
        'until the error is corrected'
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError = True OrElse General5ToneFrequencySeparationError = True OrElse General5ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If
    End Sub

    ''' <summary>
    ''' Address 10 follows the same steps as address 9, and a period in its first box clears both of
    ''' its tones.
    ''' </summary>
    Private Sub Ch5Address10Tone1MaskedTextBox_Validated(ByVal _
    sender As System.Object, ByVal e As System.EventArgs) _
    Handles Ch5Address10Tone1MaskedTextBox.Validated
        'if period was input then all entries must be equal to nothing and the address ignored'
        If Ch5Address10Tone1MaskedTextBox.Text = "    ." Then
            Ch5Address10Tone1MaskedTextBox.Text = ""
            Ch5Address10Tone2MaskedTextBox.Text = ""
            Ch5Address10TextBox.Text = ""
            Ch5Address10Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        'check to see if the input value is a valid number'
        Try
            Dim toneValue As Single = Ch5Address10Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch5Address10Tone1MaskedTextBox.Focus()
            Ch5Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo CheckToneFrequencyError
        End Try
        General5ToneFrequencyExceptionError = False
        'call the subroutine to update the color of the page'
        ResumeGeneral5PageColor()
        'verify that the value entered is in the correct range'
        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False
        If CSng(Ch5Address10Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch5Address10Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
             CSng(Ch5Address10Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch5Address10Tone1MaskedTextBox.Focus()
                Ch5Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyRangeError = True
            End If
            'call the function to check tone frequency spacing'
            WholeChannel5ToneFrequencySeparationCheckOk()
        End If
        'take the entered value and reformat it to the original format'
        Ch5Address10Tone1MaskedTextBox.Text = ToneFormat(Ch5Address10Tone1MaskedTextBox.Text)
CheckToneFrequencyError:
        'if an error ocured then don't allow the user to access the tag page'
        'until the error is corrected'
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError = True OrElse General5ToneFrequencySeparationError = True OrElse General5ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the address 10 Tone1 handler. A period in either box clears both tones and
    ''' disables the address.
    ''' </summary>
    Private Sub Ch5Address10Tone2MaskedTextBox_Validated(ByVal _
    sender As System.Object, ByVal e As System.EventArgs) _
    Handles Ch5Address10Tone2MaskedTextBox.Validated
        'if period was input then all entries must be equal to nothing and the address ignored'
        If Ch5Address10Tone2MaskedTextBox.Text = "    ." Then
            Ch5Address10Tone1MaskedTextBox.Text = ""
            Ch5Address10Tone2MaskedTextBox.Text = ""
            Ch5Address10TextBox.Text = ""
            Ch5Address10Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        'check to see if the input value is a valid number'
        Try
            Dim toneValue As Single = Ch5Address10Tone2MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch5Address10Tone2MaskedTextBox.Focus()
            Ch5Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo CheckToneFrequencyError
        End Try
        General5ToneFrequencyExceptionError = False
        'call the subroutine to update the color of the page'
        ResumeGeneral5PageColor()
        'verify that the value entered is in the correct range'
        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False
        If CSng(Ch5Address10Tone2MaskedTextBox.Text) <> 0 Then
            If CSng(Ch5Address10Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or _
             CSng(Ch5Address10Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch5Address10Tone2MaskedTextBox.Focus()
                Ch5Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyRangeError = True
            End If
            'call the function to check tone frequency spacing'
            WholeChannel5ToneFrequencySeparationCheckOk()
        End If
        'take the entered value and reformat it to the original format'
        Ch5Address10Tone2MaskedTextBox.Text = ToneFormat(Ch5Address10Tone2MaskedTextBox.Text)
CheckToneFrequencyError:
        'if an error ocured then don't allow the user to access the tag page'
        'until the error is corrected'
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError = True OrElse General5ToneFrequencySeparationError = True OrElse General5ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If
    End Sub

    ''' <summary>
    ''' Single-tone address. The period clears only this tone box, the address text box and the Yes
    ''' box. The numeric, range and spacing checks match the two-tone handlers.
    ''' </summary>
    Private Sub Ch5Address11Tone1MaskedTextBox_Validated(ByVal _
    sender As System.Object, ByVal e As System.EventArgs) _
    Handles Ch5Address11Tone1MaskedTextBox.Validated
        'if period was input then all entries must be equal to nothing and the address ignored'
        If Ch5Address11Tone1MaskedTextBox.Text = "    ." Then
            Ch5Address11Tone1MaskedTextBox.Text = ""
            Ch5Address11TextBox.Text = ""
            Ch5Address11Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        'check to see if the input value is a valid number'
        Try
            Dim toneValue As Single = Ch5Address11Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch5Address11Tone1MaskedTextBox.Focus()
            ' Shows the text cursor over the box that needs correcting.
            Ch5Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo CheckToneFrequencyError
        End Try
        General5ToneFrequencyExceptionError = False
        'call the subroutine to update the color of the page'
        ResumeGeneral5PageColor()
        'verify that the value entered is in the correct range'
        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False
        If CSng(Ch5Address11Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch5Address11Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
             CSng(Ch5Address11Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch5Address11Tone1MaskedTextBox.Focus()
                Ch5Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyRangeError = True
            End If
            'call the function to check tone frequency spacing'
            ' The spacing check runs over the whole channel. Changing this single tone can
            ' therefore raise or clear a spacing error that involves another address.
            WholeChannel5ToneFrequencySeparationCheckOk()
        End If
        'take the entered value and reformat it to the original format'
        Ch5Address11Tone1MaskedTextBox.Text = ToneFormat(Ch5Address11Tone1MaskedTextBox.Text)
CheckToneFrequencyError:
        'if an error ocured then don't allow the user to access the tag page'
        'until the error is corrected'
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError = True OrElse General5ToneFrequencySeparationError = True OrElse General5ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If
    End Sub

    ''' <summary>
    ''' Same checks as the address 11 handler, for a single-tone address.
    ''' </summary>
    Private Sub Ch5Address12Tone1MaskedTextBox_Validated(ByVal _
    sender As System.Object, ByVal e As System.EventArgs) _
    Handles Ch5Address12Tone1MaskedTextBox.Validated
        'if period was input then all entries must be equal to nothing and the address ignored'
        If Ch5Address12Tone1MaskedTextBox.Text = "    ." Then
            Ch5Address12Tone1MaskedTextBox.Text = ""
            Ch5Address12TextBox.Text = ""
            Ch5Address12Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        'check to see if the input value is a valid number'
        Try
            Dim toneValue As Single = Ch5Address12Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch5Address12Tone1MaskedTextBox.Focus()
            Ch5Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo CheckToneFrequencyError
        End Try
        General5ToneFrequencyExceptionError = False
        'call the subroutine to update the color of the page'
        ResumeGeneral5PageColor()
        'verify that the value entered is in the correct range'
        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False
        If CSng(Ch5Address12Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch5Address12Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
             CSng(Ch5Address12Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch5Address12Tone1MaskedTextBox.Focus()
                Ch5Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyRangeError = True
            End If
            'call the function to check tone frequency spacing'
            WholeChannel5ToneFrequencySeparationCheckOk()
        End If
        'take the entered value and reformat it to the original format'
        Ch5Address12Tone1MaskedTextBox.Text = ToneFormat(Ch5Address12Tone1MaskedTextBox.Text)
CheckToneFrequencyError:
        'if an error ocured then don't allow the user to access the tag page'
        'until the error is corrected'
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError = True OrElse General5ToneFrequencySeparationError = True OrElse General5ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If
    End Sub

    ''' <summary>
    ''' Same checks as the address 11 handler, for a single-tone address.
    ''' </summary>
    Private Sub Ch5Address13Tone1MaskedTextBox_Validated(ByVal _
    sender As System.Object, ByVal e As System.EventArgs) _
    Handles Ch5Address13Tone1MaskedTextBox.Validated
        'if period was input then all entries must be equal to nothing and the address ignored'
        If Ch5Address13Tone1MaskedTextBox.Text = "    ." Then
            Ch5Address13Tone1MaskedTextBox.Text = ""
            Ch5Address13TextBox.Text = ""
            Ch5Address13Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        'check to see if the input value is a valid number'
        Try
            Dim toneValue As Single = Ch5Address13Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch5Address13Tone1MaskedTextBox.Focus()
            Ch5Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo CheckToneFrequencyError
        End Try
        General5ToneFrequencyExceptionError = False
        'call the subroutine to update the color of the page'
        ResumeGeneral5PageColor()
        'verify that the value entered is in the correct range'
        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False
        If CSng(Ch5Address13Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch5Address13Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
              CSng(Ch5Address13Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch5Address13Tone1MaskedTextBox.Focus()
                Ch5Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyRangeError = True
            End If
            'call the function to check tone frequency spacing'
            WholeChannel5ToneFrequencySeparationCheckOk()
        End If
        'take the entered value and reformat it to the original format'
        Ch5Address13Tone1MaskedTextBox.Text = ToneFormat(Ch5Address13Tone1MaskedTextBox.Text)
CheckToneFrequencyError:
        'if an error ocured then don't allow the user to access the tag page'
        'until the error is corrected'
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError = True OrElse General5ToneFrequencySeparationError = True OrElse General5ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If
    End Sub

    ''' <summary>
    ''' Same checks as the address 11 handler, for a single-tone address.
    ''' </summary>
    Private Sub Ch5Address14Tone1MaskedTextBox_Validated(ByVal _
    sender As System.Object, ByVal e As System.EventArgs) _
    Handles Ch5Address14Tone1MaskedTextBox.Validated
        'if period was input then all entries must be equal to nothing and the address ignored'
        If Ch5Address14Tone1MaskedTextBox.Text = "    ." Then
            Ch5Address14Tone1MaskedTextBox.Text = ""
            Ch5Address14TextBox.Text = ""
            Ch5Address14Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        'check to see if the input value is a valid number'
        Try
            Dim toneValue As Single = Ch5Address14Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch5Address14Tone1MaskedTextBox.Focus()
            Ch5Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo CheckToneFrequencyError
        End Try
        General5ToneFrequencyExceptionError = False
        'call the subroutine to update the color of the page'
        ResumeGeneral5PageColor()
        'verify that the value entered is in the correct range'
        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False
        If CSng(Ch5Address14Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch5Address14Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
             CSng(Ch5Address14Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch5Address14Tone1MaskedTextBox.Focus()
                Ch5Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyRangeError = True
            End If
            'call the function to check tone frequency spacing'
            WholeChannel5ToneFrequencySeparationCheckOk()
        End If
        'take the entered value and reformat it to the original format'
        Ch5Address14Tone1MaskedTextBox.Text = ToneFormat(Ch5Address14Tone1MaskedTextBox.Text)
CheckToneFrequencyError:
        'if an error ocured then don't allow the user to access the tag page'
        'until the error is corrected'
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError = True OrElse General5ToneFrequencySeparationError = True OrElse General5ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If
    End Sub

    ''' <summary>
    ''' Same checks as the address 11 handler, for a single-tone address.
    ''' </summary>
    Private Sub Ch5Address15Tone1MaskedTextBox_Validated(ByVal _
    sender As System.Object, ByVal e As System.EventArgs) _
    Handles Ch5Address15Tone1MaskedTextBox.Validated
        'if period was input then all entries must be equal to nothing and the address ignored'
        If Ch5Address15Tone1MaskedTextBox.Text = "    ." Then
            Ch5Address15Tone1MaskedTextBox.Text = ""
            Ch5Address15TextBox.Text = ""
            Ch5Address15Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        'check to see if the input value is a valid number'
        Try
            Dim toneValue As Single = Ch5Address15Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch5Address15Tone1MaskedTextBox.Focus()
            Ch5Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General5ToneFrequencyExceptionError = True
            GoTo CheckToneFrequencyError
        End Try
        General5ToneFrequencyExceptionError = False
        'call the subroutine to update the color of the page'
        ResumeGeneral5PageColor()
        'verify that the value entered is in the correct range'
        General5ToneFrequencyRangeError = False
        General5ToneFrequencySeparationError = False
        If CSng(Ch5Address15Tone1MaskedTextBox.Text) <> 0 Then
            If CSng(Ch5Address15Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or _
              CSng(Ch5Address15Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch5Address15Tone1MaskedTextBox.Focus()
                Ch5Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General5ToneFrequencyRangeError = True
            End If
            'call the function to check tone frequency spacing'
            WholeChannel5ToneFrequencySeparationCheckOk()
        End If
        'take the entered value and reformat it to the original format'
        Ch5Address15Tone1MaskedTextBox.Text = ToneFormat(Ch5Address15Tone1MaskedTextBox.Text)
CheckToneFrequencyError:
        'if an error ocured then don't allow the user to access the tag page'
        'until the error is corrected'
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General5ToneFrequencyExceptionError = True OrElse General5ToneFrequencySeparationError = True OrElse General5ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General5TabPage
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If
    End Sub

End Class
