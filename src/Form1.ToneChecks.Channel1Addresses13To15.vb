' Three Validated handlers check the first tone frequency typed into channel 1's address 13, 14
' and 15 fields, and all three follow the same steps. A blank mask clears the field, its companion
' text box and its Yes check box. Otherwise the text must convert to Single, and a nonzero value
' then goes through a range check and the whole-channel separation check. All three handlers write
' the same General1 error flags, and those flags decide at the shared ShowToneError label whether
' to beep, bring the General1 page forward and show the error message.
Imports System.IO.Ports


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the address 13 tone box loses focus and passes validation, so every result here
    ''' is applied after the user has already left the field.
    ''' </summary>
    Private Sub Ch1Address13Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch1Address13Tone1MaskedTextBox.Validated

        ' Four spaces and a point are what the masked box shows when every digit position is
        ' empty. That counts as clearing the entry rather than as a parse failure.
        If Ch1Address13Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address13Tone1MaskedTextBox.Text = ""
            Ch1Address13TextBox.Text = ""
            Ch1Address13Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            ' The assignment acts as a parse test. Text that VB cannot convert to Single raises
            ' InvalidCastException, and the catch turns that into the exception error.
            Dim X As Single = Ch1Address13Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException

            Ch1Address13Tone1MaskedTextBox.Focus()
            Ch1Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
            ' Jumping to the label skips the reset below, so the range and separation flags keep
            ' whatever values an earlier validation left in them.
            General1ToneFrequencyExceptionError = True
            GoTo ShowToneError
        End Try

        ' Reached only when the text parses. The flags are shared by all tone fields, so each
        ' handler resets them before running its own checks.
        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        ' Zero skips both the range and separation steps, and the separation flag stays cleared.
        If Not CSng(Ch1Address13Tone1MaskedTextBox.Text) = 0 Then
            ' The bounds are exclusive for failure, so a value equal to ToneFrequencyMaximum or
            ' ToneFrequencyMinimum passes.
            If CSng(Ch1Address13Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address13Tone1MaskedTextBox.Text) < (ToneFrequencyMinimum) Then
                Ch1Address13Tone1MaskedTextBox.Focus()
                Ch1Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If

            ' The separation check runs even after a range failure, so both errors can be reported
            ' together.
            WholeChannel1ToneFrequencySeparationCheckOk()

        End If

        ' Reformatting also runs after a range or separation failure, because those paths fall
        ' through to here. Only a parse failure jumps past it.
        Ch1Address13Tone1MaskedTextBox.Text = ToneFormat(Ch1Address13Tone1MaskedTextBox.Text)

ShowToneError:
        ' The Deselecting handler is detached before SelectedTab is set in code, so forcing the
        ' General1 page forward does not pass through that handler. It is attached again after the
        ' message box closes.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' Any one of the three flags is enough to report, and the same message is shown whichever
        ' check failed.
        If General1ToneFrequencyExceptionError Or General1ToneFrequencySeparationError Or General1ToneFrequencyRangeError Then

            Beep()
            TabControl2.SelectedTab = General1TabPage
            MsgBox(ToneFrequencyErrorMessage, vbOKOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If

    End Sub

    ''' <summary>
    ''' Follows the same flow as the address 13 handler, here for address 14's tone box, companion
    ''' text box and Yes check box.
    ''' </summary>
    Private Sub Ch1Address14Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch1Address14Tone1MaskedTextBox.Validated

        If Ch1Address14Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address14Tone1MaskedTextBox.Text = ""
            Ch1Address14TextBox.Text = ""
            Ch1Address14Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim X As Single = Ch1Address14Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException

            Ch1Address14Tone1MaskedTextBox.Focus()
            Ch1Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ShowToneError
        End Try

        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        If Not CSng(Ch1Address14Tone1MaskedTextBox.Text) = 0 Then
            If CSng(Ch1Address14Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address14Tone1MaskedTextBox.Text) < (ToneFrequencyMinimum) Then
                Ch1Address14Tone1MaskedTextBox.Focus()
                Ch1Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If

            WholeChannel1ToneFrequencySeparationCheckOk()

        End If

        Ch1Address14Tone1MaskedTextBox.Text = ToneFormat(Ch1Address14Tone1MaskedTextBox.Text)

ShowToneError:
        ' Detached on every path; the AddHandler below is reached only when an error is shown.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        If General1ToneFrequencyExceptionError Or General1ToneFrequencySeparationError Or General1ToneFrequencyRangeError Then

            Beep()
            TabControl2.SelectedTab = General1TabPage
            MsgBox(ToneFrequencyErrorMessage, vbOKOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If


    End Sub

    ''' <summary>
    ''' Follows the same flow as the address 13 handler, here for address 15's tone box, companion
    ''' text box and Yes check box.
    ''' </summary>
    Private Sub Ch1Address15Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch1Address15Tone1MaskedTextBox.Validated

        If Ch1Address15Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address15Tone1MaskedTextBox.Text = ""
            Ch1Address15TextBox.Text = ""
            Ch1Address15Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If

        Try
            Dim X As Single = Ch1Address15Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException

            Ch1Address15Tone1MaskedTextBox.Focus()
            Ch1Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ShowToneError
        End Try

        General1ToneFrequencyExceptionError = False
        ResumeGeneral1PageColor()

        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        If Not CSng(Ch1Address15Tone1MaskedTextBox.Text) = 0 Then
            If CSng(Ch1Address15Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address15Tone1MaskedTextBox.Text) < (ToneFrequencyMinimum) Then
                Ch1Address15Tone1MaskedTextBox.Focus()
                Ch1Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If

            ' Because the whole channel is checked, a conflict between address 15 and any other
            ' address can set the separation flag here.
            WholeChannel1ToneFrequencySeparationCheckOk()

        End If

        Ch1Address15Tone1MaskedTextBox.Text = ToneFormat(Ch1Address15Tone1MaskedTextBox.Text)

ShowToneError:
        ' Detached on every path; the AddHandler below is reached only when an error is shown.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General1ToneFrequencyExceptionError Or General1ToneFrequencySeparationError Or General1ToneFrequencyRangeError Then

            Beep()
            TabControl2.SelectedTab = General1TabPage
            MsgBox(ToneFrequencyErrorMessage, vbOKOnly, ToneFrequencyErrorTitle)
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        End If


    End Sub

End Class
