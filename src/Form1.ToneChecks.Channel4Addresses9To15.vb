Option Strict Off                                                      'allows late binding
Imports System.Math                                                    '.Net Math library
Imports System.Runtime.InteropServices.Marshal                         'needed to find out length of visual basic string
Imports Microsoft.Win32                                                'needed for reading and writing to registry
Imports System.Text                                                    'allows me to use stringbuilder
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "global variable declarations"


#End Region

#Region "controls"
#End Region

#Region "validate"
#Region "tone frequency validation and error processing"
    ''' <summary>
    ''' Checks the address 9 tone 1 entry. It is wired to Validated, not Validating, so it runs
    ''' after the focus change has been accepted and cannot cancel it; on error it calls Focus to
    ''' bring the user back to the box. Every tone handler below repeats these steps.
    ''' </summary>
    Private Sub Ch4Address9Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address9Tone1MaskedTextBox.Validated
        ' The exact text of four spaces followed by a period is taken as the clear code. Leaving
        ' here returns before any flag is touched or any message shown, so all three flags keep
        ' their earlier values.
        If Ch4Address9Tone1MaskedTextBox.Text = "    ." Then                             'if special code
            ' Clearing either tone of address 9 blanks both of its tones, its address text and its
            ' Yes box.
            Ch4Address9Tone1MaskedTextBox.Text = ""                                     'clear textbox if bell code
            Ch4Address9Tone2MaskedTextBox.Text = ""
            Ch4Address9TextBox.Text = ""
            Ch4Address9Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        ' ToneValue is thrown away; the conversion only tests whether the text parses. CSng parses
        ' with the current culture, so the decimal separator it accepts follows the user's
        ' regional settings.
        Try                                                                             'try to
            Dim ToneValue As Single = CSng(Ch4Address9Tone1MaskedTextBox.Text)          'convert strings to singles
        Catch exc As System.InvalidCastException                                        'did not convert text to single so:
            Ch4Address9Tone1MaskedTextBox.Focus()                                       'set focus to tone
            Ch4Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyExceptionError = True                                  'show that there was cast exception
            ' Jumping to the label skips the page colour reset, the range and separation checks
            ' and ToneFormat. The bad text stays in the box as typed, and the range and separation
            ' flags keep whatever values they held before.
            GoTo ToneErrorCheck
        End Try
        ' Any good parse clears this flag, even when it was set earlier by a different tone box on
        ' this page.
        General4ToneFrequencyExceptionError = False                                     'show that there was no cast exception
        ' The page colour is restored as soon as the text parses, before the range and separation
        ' checks, so it is restored even when those checks then fail.
        ResumeGeneral4PageColor()                                                       'restore general 4 page to black
        'tone frequency range check area
        General4ToneFrequencyRangeError = False                                         'assume tone within range
        General4ToneFrequencySeparationError = False                                    'assume no error in tone separation
        ' A tone of zero skips both the range and the separation check, so 0 is accepted. The
        ' range and separation flags were already cleared above, so zero also clears them.
        If CSng(Ch4Address9Tone1MaskedTextBox.Text) <> 0 Then

            ' Both bounds are inclusive: 280 and 3400 pass, while 279.9 or 3400.5 set the range
            ' error.
            If CSng(Ch4Address9Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch4Address9Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then 'if ERROR out of range
                Ch4Address9Tone1MaskedTextBox.Focus()                                   'set focus to tone
                ' Cursor sets the mouse pointer shown over the box; the text caret comes from the
                ' Focus call.
                Ch4Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General4ToneFrequencyRangeError = True                                  'tone out of range
            End If
            ' The check runs even when this tone is out of range.
            WholeChannel4ToneFrequencySeparationCheckOk()
        End If
        ' Formatting runs on an out-of-range tone as well, so that text is still rewritten by
        ' ToneFormat. Only the parse-failure path leaves the text untouched.
        Ch4Address9Tone1MaskedTextBox.Text = ToneFormat(Ch4Address9Tone1MaskedTextBox.Text)


' Reached both from the normal path and straight from the catch block. Deselecting on TabControl2
' is detached before the flags are tested, whatever their values.
ToneErrorCheck:
        'Tone Error Check And Display Area
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting        ' Disables deselection event
        ' The three flags are ORed, so any one of them raises the message, including a flag still
        ' set by an earlier check on another box.
        If General4ToneFrequencyExceptionError = True _
         Or General4ToneFrequencySeparationError = True Or General4ToneFrequencyRangeError = True Then
            Beep()
            ' Changing SelectedTab raises Deselecting on the tab control. Because the handler is
            ' detached at this point, TabControl2_Deselecting does not run for this programmatic
            ' move. Beeping and switching first puts the tone page behind the message box.
            TabControl2.SelectedTab = General4TabPage                                   'move to tone error tab
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)                'display error message
            ' MsgBox is modal, so the Deselecting handler stays detached until the user closes the
            ' message. It is attached again only on this error path.
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting       ' Enables deselection event
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the address 9 tone 1 handler, applied to tone 2. Its clear code also blanks
    ''' tone 1, the address text and the Yes box, and its parse-failure path leaves the text as
    ''' typed.
    ''' </summary>
    Private Sub Ch4Address9Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address9Tone2MaskedTextBox.Validated
        ' Either tone box of address 9 can carry the clear code, and both boxes lead to the same
        ' full clear of the address.
        If Ch4Address9Tone2MaskedTextBox.Text = "    ." Then                             'if special code
            Ch4Address9Tone1MaskedTextBox.Text = ""                                     'clear textbox if bell code
            Ch4Address9Tone2MaskedTextBox.Text = ""
            Ch4Address9TextBox.Text = ""
            Ch4Address9Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try                                                                             'try to
            Dim ToneValue As Single = CSng(Ch4Address9Tone2MaskedTextBox.Text)          'convert strings to singles
        Catch exc As System.InvalidCastException                                        'did not convert text to single so:
            Ch4Address9Tone2MaskedTextBox.Focus()                                       'set focus to tone
            Ch4Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyExceptionError = True                                  'show that there was cast exception
            GoTo ToneErrorCheck
        End Try
        General4ToneFrequencyExceptionError = False                                     'show that there was no cast exception
        ResumeGeneral4PageColor()                                                       'restore general 4 page to black
        'tone frequency range check area
        General4ToneFrequencyRangeError = False                                         'assume tone within range
        General4ToneFrequencySeparationError = False
        If CSng(Ch4Address9Tone2MaskedTextBox.Text) <> 0 Then

            If CSng(Ch4Address9Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch4Address9Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then 'if ERROR out of range
                Ch4Address9Tone2MaskedTextBox.Focus()                                   'set focus to tone
                Ch4Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General4ToneFrequencyRangeError = True                                  'tone out of range
            End If
            WholeChannel4ToneFrequencySeparationCheckOk()
        End If
        Ch4Address9Tone2MaskedTextBox.Text = ToneFormat(Ch4Address9Tone2MaskedTextBox.Text)


ToneErrorCheck:
        'Tone Error Check And Display Area
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting        ' Disables deselection event
        If General4ToneFrequencyExceptionError = True _
         Or General4ToneFrequencySeparationError = True Or General4ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General4TabPage                                   'move to tone error tab
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)                'display error message
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting       ' Enables deselection event
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the address 9 tone 1 handler, applied to address 10 tone 1. Its clear code
    ''' blanks both address 10 tones, the address text and the Yes box.
    ''' </summary>
    Private Sub Ch4Address10Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address10Tone1MaskedTextBox.Validated
        If Ch4Address10Tone1MaskedTextBox.Text = "    ." Then                             'if special code
            Ch4Address10Tone1MaskedTextBox.Text = ""                                     'clear textbox if bell code
            Ch4Address10Tone2MaskedTextBox.Text = ""
            Ch4Address10TextBox.Text = ""
            Ch4Address10Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try                                                                             'try to
            Dim ToneValue As Single = CSng(Ch4Address10Tone1MaskedTextBox.Text)         'convert strings to singles
        Catch exc As System.InvalidCastException                                        'did not convert text to single so:
            Ch4Address10Tone1MaskedTextBox.Focus()                                       'set focus to tone
            Ch4Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyExceptionError = True                                  'show that there was cast exception
            GoTo ToneErrorCheck
        End Try
        General4ToneFrequencyExceptionError = False                                     'show that there was no cast exception
        ResumeGeneral4PageColor()                                                       'restore general 4 page to black
        'tone frequency range check area
        General4ToneFrequencyRangeError = False                                         'assume tone within range
        General4ToneFrequencySeparationError = False
        If CSng(Ch4Address10Tone1MaskedTextBox.Text) <> 0 Then

            If CSng(Ch4Address10Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch4Address10Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then 'if ERROR out of range
                Ch4Address10Tone1MaskedTextBox.Focus()                                   'set focus to tone
                Ch4Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General4ToneFrequencyRangeError = True                                  'tone out of range
            End If
            WholeChannel4ToneFrequencySeparationCheckOk()
        End If
        Ch4Address10Tone1MaskedTextBox.Text = ToneFormat(Ch4Address10Tone1MaskedTextBox.Text)


ToneErrorCheck:
        'Tone Error Check And Display Area
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting        ' Disables deselection event
        If General4ToneFrequencyExceptionError = True _
         Or General4ToneFrequencySeparationError = True Or General4ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General4TabPage                                   'move to tone error tab
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)                'display error message
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting       ' Enables deselection event
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the address 9 tone 1 handler, applied to address 10 tone 2. Its clear code
    ''' also blanks tone 1, so either box clears the whole address.
    ''' </summary>
    Private Sub Ch4Address10Tone2MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address10Tone2MaskedTextBox.Validated
        If Ch4Address10Tone2MaskedTextBox.Text = "    ." Then                             'if special code
            Ch4Address10Tone1MaskedTextBox.Text = ""                                     'clear textbox if bell code
            Ch4Address10Tone2MaskedTextBox.Text = ""
            Ch4Address10TextBox.Text = ""
            Ch4Address10Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try                                                                             'try to
            Dim ToneValue As Single = CSng(Ch4Address10Tone2MaskedTextBox.Text)         'convert strings to singles
        Catch exc As System.InvalidCastException                                        'did not convert text to single so:
            Ch4Address10Tone2MaskedTextBox.Focus()                                       'set focus to tone
            Ch4Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyExceptionError = True                                  'show that there was cast exception
            GoTo ToneErrorCheck
        End Try
        General4ToneFrequencyExceptionError = False                                     'show that there was no cast exception
        ResumeGeneral4PageColor()                                                       'restore general 4 page to black
        'tone frequency range check area
        General4ToneFrequencyRangeError = False                                         'assume tone within range
        General4ToneFrequencySeparationError = False
        If CSng(Ch4Address10Tone2MaskedTextBox.Text) <> 0 Then

            If CSng(Ch4Address10Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch4Address10Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then 'if ERROR out of range
                Ch4Address10Tone2MaskedTextBox.Focus()                                   'set focus to tone
                Ch4Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General4ToneFrequencyRangeError = True                                  'tone out of range
            End If
            WholeChannel4ToneFrequencySeparationCheckOk()
        End If
        Ch4Address10Tone2MaskedTextBox.Text = ToneFormat(Ch4Address10Tone2MaskedTextBox.Text)


ToneErrorCheck:
        'Tone Error Check And Display Area
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting        ' Disables deselection event
        If General4ToneFrequencyExceptionError = True _
         Or General4ToneFrequencySeparationError = True Or General4ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General4TabPage                                   'move to tone error tab
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)                'display error message
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting       ' Enables deselection event
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the address 9 tone 1 handler. Address 11 has one tone box, so the clear code
    ''' blanks only that tone, the address text and the Yes box.
    ''' </summary>
    Private Sub Ch4Address11Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address11Tone1MaskedTextBox.Validated
        If Ch4Address11Tone1MaskedTextBox.Text = "    ." Then                             'if special code
            Ch4Address11Tone1MaskedTextBox.Text = ""                                     'clear textbox if bell code
            Ch4Address11TextBox.Text = ""
            Ch4Address11Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try                                                                             'try to
            Dim ToneValue As Single = CSng(Ch4Address11Tone1MaskedTextBox.Text)         'convert strings to singles
        Catch exc As System.InvalidCastException                                        'did not convert text to single so:
            Ch4Address11Tone1MaskedTextBox.Focus()                                       'set focus to tone
            Ch4Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyExceptionError = True                                  'show that there was cast exception
            GoTo ToneErrorCheck
        End Try
        General4ToneFrequencyExceptionError = False                                     'show that there was no cast exception
        ResumeGeneral4PageColor()                                                       'restore general 4 page to black
        'tone frequency range check area
        General4ToneFrequencyRangeError = False                                         'assume tone within range
        General4ToneFrequencySeparationError = False
        If CSng(Ch4Address11Tone1MaskedTextBox.Text) <> 0 Then

            If CSng(Ch4Address11Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch4Address11Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then 'if ERROR out of range
                Ch4Address11Tone1MaskedTextBox.Focus()                                   'set focus to tone
                Ch4Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General4ToneFrequencyRangeError = True                                  'tone out of range
            End If
            WholeChannel4ToneFrequencySeparationCheckOk()
        End If
        Ch4Address11Tone1MaskedTextBox.Text = ToneFormat(Ch4Address11Tone1MaskedTextBox.Text)


ToneErrorCheck:
        'Tone Error Check And Display Area
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting        ' Disables deselection event
        If General4ToneFrequencyExceptionError = True _
         Or General4ToneFrequencySeparationError = True Or General4ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General4TabPage                                   'move to tone error tab
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)                'display error message
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting       ' Enables deselection event
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the address 9 tone 1 handler. Address 12 has one tone box, so the clear code
    ''' blanks only that tone, the address text and the Yes box.
    ''' </summary>
    Private Sub Ch4Address12Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address12Tone1MaskedTextBox.Validated
        If Ch4Address12Tone1MaskedTextBox.Text = "    ." Then                             'if special code
            Ch4Address12Tone1MaskedTextBox.Text = ""                                     'clear textbox if bell code
            Ch4Address12TextBox.Text = ""
            Ch4Address12Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try                                                                             'try to
            Dim ToneValue As Single = CSng(Ch4Address12Tone1MaskedTextBox.Text)         'convert strings to singles
        Catch exc As System.InvalidCastException                                        'did not convert text to single so:
            Ch4Address12Tone1MaskedTextBox.Focus()                                       'set focus to tone
            Ch4Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyExceptionError = True                                  'show that there was cast exception
            GoTo ToneErrorCheck
        End Try
        General4ToneFrequencyExceptionError = False                                     'show that there was no cast exception
        ResumeGeneral4PageColor()                                                       'restore general 4 page to black
        'tone frequency range check area
        General4ToneFrequencyRangeError = False                                         'assume tone within range
        General4ToneFrequencySeparationError = False
        If CSng(Ch4Address12Tone1MaskedTextBox.Text) <> 0 Then

            If CSng(Ch4Address12Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch4Address12Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then 'if ERROR out of range
                Ch4Address12Tone1MaskedTextBox.Focus()                                   'set focus to tone
                Ch4Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General4ToneFrequencyRangeError = True                                  'tone out of range
            End If
            WholeChannel4ToneFrequencySeparationCheckOk()
        End If
        Ch4Address12Tone1MaskedTextBox.Text = ToneFormat(Ch4Address12Tone1MaskedTextBox.Text)


ToneErrorCheck:
        'Tone Error Check And Display Area
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting        ' Disables deselection event
        If General4ToneFrequencyExceptionError = True _
         Or General4ToneFrequencySeparationError = True Or General4ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General4TabPage                                   'move to tone error tab
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)                'display error message
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting       ' Enables deselection event
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the address 9 tone 1 handler. Address 13 has one tone box, so the clear code
    ''' blanks only that tone, the address text and the Yes box.
    ''' </summary>
    Private Sub Ch4Address13Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address13Tone1MaskedTextBox.Validated
        If Ch4Address13Tone1MaskedTextBox.Text = "    ." Then                             'if special code
            Ch4Address13Tone1MaskedTextBox.Text = ""                                     'clear textbox if bell code
            Ch4Address13TextBox.Text = ""
            Ch4Address13Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try                                                                             'try to
            Dim ToneValue As Single = CSng(Ch4Address13Tone1MaskedTextBox.Text)         'convert strings to singles
        Catch exc As System.InvalidCastException                                        'did not convert text to single so:
            Ch4Address13Tone1MaskedTextBox.Focus()                                       'set focus to tone
            Ch4Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyExceptionError = True                                  'show that there was cast exception
            GoTo ToneErrorCheck
        End Try
        General4ToneFrequencyExceptionError = False                                     'show that there was no cast exception
        ResumeGeneral4PageColor()                                                       'restore general 4 page to black
        'tone frequency range check area
        General4ToneFrequencyRangeError = False                                         'assume tone within range
        General4ToneFrequencySeparationError = False
        If CSng(Ch4Address13Tone1MaskedTextBox.Text) <> 0 Then

            If CSng(Ch4Address13Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch4Address13Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then 'if ERROR out of range
                Ch4Address13Tone1MaskedTextBox.Focus()                                   'set focus to tone
                Ch4Address13Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General4ToneFrequencyRangeError = True                                  'tone out of range
            End If
            WholeChannel4ToneFrequencySeparationCheckOk()
        End If
        Ch4Address13Tone1MaskedTextBox.Text = ToneFormat(Ch4Address13Tone1MaskedTextBox.Text)


ToneErrorCheck:
        'Tone Error Check And Display Area
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting        ' Disables deselection event
        If General4ToneFrequencyExceptionError = True _
         Or General4ToneFrequencySeparationError = True Or General4ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General4TabPage                                   'move to tone error tab
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)                'display error message
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting       ' Enables deselection event
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the address 9 tone 1 handler. Address 14 has one tone box, so the clear code
    ''' blanks only that tone, the address text and the Yes box.
    ''' </summary>
    Private Sub Ch4Address14Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address14Tone1MaskedTextBox.Validated
        If Ch4Address14Tone1MaskedTextBox.Text = "    ." Then                             'if special code
            Ch4Address14Tone1MaskedTextBox.Text = ""                                     'clear textbox if bell code
            Ch4Address14TextBox.Text = ""
            Ch4Address14Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try                                                                             'try to
            Dim ToneValue As Single = CSng(Ch4Address14Tone1MaskedTextBox.Text)         'convert strings to singles
        Catch exc As System.InvalidCastException                                        'did not convert text to single so:
            Ch4Address14Tone1MaskedTextBox.Focus()                                       'set focus to tone
            Ch4Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyExceptionError = True                                  'show that there was cast exception
            GoTo ToneErrorCheck
        End Try
        General4ToneFrequencyExceptionError = False                                     'show that there was no cast exception
        ResumeGeneral4PageColor()                                                       'restore general 4 page to black
        'tone frequency range check area
        General4ToneFrequencyRangeError = False                                         'assume tone within range
        General4ToneFrequencySeparationError = False
        If CSng(Ch4Address14Tone1MaskedTextBox.Text) <> 0 Then

            If CSng(Ch4Address14Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch4Address14Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then 'if ERROR out of range
                Ch4Address14Tone1MaskedTextBox.Focus()                                   'set focus to tone
                Ch4Address14Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General4ToneFrequencyRangeError = True                                  'tone out of range
            End If
            WholeChannel4ToneFrequencySeparationCheckOk()
        End If
        Ch4Address14Tone1MaskedTextBox.Text = ToneFormat(Ch4Address14Tone1MaskedTextBox.Text)


ToneErrorCheck:
        'Tone Error Check And Display Area
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting        ' Disables deselection event
        If General4ToneFrequencyExceptionError = True _
         Or General4ToneFrequencySeparationError = True Or General4ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General4TabPage                                   'move to tone error tab
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)                'display error message
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting       ' Enables deselection event
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the address 9 tone 1 handler. Address 15 has one tone box, so the clear code
    ''' blanks only that tone, the address text and the Yes box.
    ''' </summary>
    Private Sub Ch4Address15Tone1MaskedTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ch4Address15Tone1MaskedTextBox.Validated
        If Ch4Address15Tone1MaskedTextBox.Text = "    ." Then                             'if special code
            Ch4Address15Tone1MaskedTextBox.Text = ""                                     'clear textbox if bell code
            Ch4Address15TextBox.Text = ""
            Ch4Address15Yes.CheckState = CheckState.Unchecked
            Exit Sub
        End If
        Try                                                                             'try to
            Dim ToneValue As Single = CSng(Ch4Address15Tone1MaskedTextBox.Text)         'convert strings to singles
        Catch exc As System.InvalidCastException                                        'did not convert text to single so:
            Ch4Address15Tone1MaskedTextBox.Focus()                                       'set focus to tone
            Ch4Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General4ToneFrequencyExceptionError = True                                  'show that there was cast exception
            GoTo ToneErrorCheck
        End Try
        General4ToneFrequencyExceptionError = False                                     'show that there was no cast exception
        ResumeGeneral4PageColor()                                                       'restore general 4 page to black
        'tone frequency range check area
        General4ToneFrequencyRangeError = False                                         'assume tone within range
        General4ToneFrequencySeparationError = False
        ' As in every handler, a zero tone here leaves the separation flag cleared.
        If CSng(Ch4Address15Tone1MaskedTextBox.Text) <> 0 Then

            If CSng(Ch4Address15Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch4Address15Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then 'if ERROR out of range
                Ch4Address15Tone1MaskedTextBox.Focus()                                   'set focus to tone
                Ch4Address15Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General4ToneFrequencyRangeError = True                                  'tone out of range
            End If
            WholeChannel4ToneFrequencySeparationCheckOk()
        End If
        Ch4Address15Tone1MaskedTextBox.Text = ToneFormat(Ch4Address15Tone1MaskedTextBox.Text)


ToneErrorCheck:
        'Tone Error Check And Display Area
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting        ' Disables deselection event
        If General4ToneFrequencyExceptionError = True _
         Or General4ToneFrequencySeparationError = True Or General4ToneFrequencyRangeError = True Then
            Beep()
            TabControl2.SelectedTab = General4TabPage                                   'move to tone error tab
            MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)                'display error message
            AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting       ' Enables deselection event
            Exit Sub
        End If
    End Sub

#End Region
#End Region
End Class
