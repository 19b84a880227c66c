Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'General 1 Page
#Region "Tone Frequency Processing Subs & Functions"

    ''' <summary>
    ''' Handles Validated, not Validating, so it runs after focus has already left the box. It gets
    ''' plain EventArgs, so it cannot cancel that move. An error is reported afterwards instead:
    ''' focus goes back to the box, General1TabPage is selected and a message is shown. Each handler
    ''' below repeats this flow for its own box.
    ''' </summary>
    Private Sub Ch1Address7Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address7Tone1MaskedTextBox.Validated

        'Error detecting Routines
        If Ch1Address7Tone1MaskedTextBox.Text = "    ." Then
            ' Text of four spaces and a dot counts as an empty entry. Emptying either tone of the
            ' address clears both tone boxes and the address text box, and unchecks Ch1Address7Yes
            ' (CheckState 0 is Unchecked). It then leaves without any check or message, so the
            ' flags and the Deselecting handler stay as they were.
            Ch1Address7Tone1MaskedTextBox.Text = ""
            Ch1Address7Tone2MaskedTextBox.Text = ""
            Ch1Address7TextBox.Text = ""
            Ch1Address7Yes.CheckState = 0
            Exit Sub
        End If
        Try
            ' Only the conversion matters here: a non-numeric string makes the implicit String to
            ' Single conversion throw InvalidCastException. The value is discarded and converted
            ' again with CSng below.
            Dim isitaNumber1 As Single = Ch1Address7Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address7Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
            Ch1Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
            ' The three error flags are form fields shared by all the tone handlers on this page.
            ' A parse error skips the range check, the separation check and the formatting, and
            ' goes straight to ErrorCheck. On this path the range and separation flags are not
            ' touched, so they keep their earlier values.
            General1ToneFrequencyExceptionError = True
            GoTo ErrorCheck
        End Try

        ' Cleared only once the text converts, so a parse error stays flagged until one of these
        ' tone boxes converts without error.
        General1ToneFrequencyExceptionError = False

        ' Runs only after a successful conversion; a parse error never reaches it.
        ResumeGeneral1PageColor()

        'So far so good.. no character or frequency range error here
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        'Check the Tone Frequency Value 1 in Address 7 : Frequency range checks are necessary only if Tone frequency value is entered or modified
        If (CSng(Ch1Address7Tone1MaskedTextBox.Text) <> 0) Then
            ' Zero skips both the range check and the separation check, so an entry that converts
            ' to 0 is accepted as it is. The bounds are inclusive: a value equal to
            ' ToneFrequencyMinimum or ToneFrequencyMaximum passes, and any value above the maximum
            ' sets the range flag.
            If CSng(Ch1Address7Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address7Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address7Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
                Ch1Address7Tone1MaskedTextBox.Cursor = Cursors.IBeam
                ' Setting focus does not stop this run. For an out-of-range value the separation
                ' check and the formatting below still execute, and the message only comes at
                ' ErrorCheck.
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If

        'Format the frequency entries to display 3 digit after banking..
        Ch1Address7Tone1MaskedTextBox.Text = ToneFormat(Ch1Address7Tone1MaskedTextBox.Text)

ErrorCheck:
        ' The Deselecting handler is detached before either exit from here, so setting SelectedTab
        ' in ErrorExist does not run TabControl2_Deselecting. Removing a handler that is not
        ' attached does nothing. Only the ErrorExist path attaches it again; the Exit Sub on the
        ' success path leaves it detached.
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        ' All three flags lead to the same ErrorExist block and the same message, so the order of
        ' the tests does not change the outcome.
        If General1ToneFrequencyExceptionError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencySeparationError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencyRangeError Then
            GoTo ErrorExist
        Else
            Exit Sub
        End If

ErrorExist:
        Beep()
        ' The page is selected before the modal MsgBox, so it is already in view while the message
        ' is up.
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        ' Re-attached only after the modal MsgBox returns, once the tab switch above has already
        ' happened.
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End Sub

    ''' <summary>
    ''' Same flow as the address 7 Tone1 handler, for the second tone. An empty entry here also
    ''' clears Tone1, because both tones of an address are emptied together.
    ''' </summary>
    Private Sub Ch1Address7Tone2MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address7Tone2MaskedTextBox.Validated

        'Error detecting Routines
        If Ch1Address7Tone2MaskedTextBox.Text = "    ." Then
            Ch1Address7Tone1MaskedTextBox.Text = ""
            Ch1Address7Tone2MaskedTextBox.Text = ""
            Ch1Address7TextBox.Text = ""
            Ch1Address7Yes.CheckState = 0
            Exit Sub
        End If
        Try
            Dim isitaNumber1 As Single = Ch1Address7Tone2MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address7Tone2MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
            Ch1Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ErrorCheck
        End Try

        General1ToneFrequencyExceptionError = False

        ResumeGeneral1PageColor()

        'So far so good.. no character or frequency range error here
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        'Check the Tone Frequency Value 2 in Address 7 : Frequency range checks are necessary only if Tone frequency value is entered or modified
        If (CSng(Ch1Address7Tone2MaskedTextBox.Text) <> 0) Then
            If CSng(Ch1Address7Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address7Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address7Tone2MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
                Ch1Address7Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If

        'Format the frequency entries to display 3 digit after banking..
        Ch1Address7Tone2MaskedTextBox.Text = ToneFormat(Ch1Address7Tone2MaskedTextBox.Text)

ErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General1ToneFrequencyExceptionError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencySeparationError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencyRangeError Then
            GoTo ErrorExist
        Else
            Exit Sub
        End If

ErrorExist:
        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End Sub

    ''' <summary>
    ''' Same flow for address 8, first tone. An empty entry clears both tone boxes, the address text
    ''' box and the Yes box.
    ''' </summary>
    Private Sub Ch1Address8Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address8Tone1MaskedTextBox.Validated

        'Error detecting Routines
        If Ch1Address8Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address8Tone1MaskedTextBox.Text = ""
            Ch1Address8Tone2MaskedTextBox.Text = ""
            Ch1Address8TextBox.Text = ""
            Ch1Address8Yes.CheckState = 0
            Exit Sub
        End If
        Try
            Dim isitaNumber1 As Single = Ch1Address8Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address8Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
            Ch1Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ErrorCheck
        End Try

        General1ToneFrequencyExceptionError = False

        ResumeGeneral1PageColor()

        'So far so good.. no character or frequency range error here
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        'Check the Tone Frequency Value 1 in Address 8 : Frequency range checks are necessary only if Tone frequency value is entered or modified
        If (CSng(Ch1Address8Tone1MaskedTextBox.Text) <> 0) Then
            If CSng(Ch1Address8Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address8Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address8Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
                Ch1Address8Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If

        'Format the frequency entries to display 3 digit after banking..
        Ch1Address8Tone1MaskedTextBox.Text = ToneFormat(Ch1Address8Tone1MaskedTextBox.Text)

ErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General1ToneFrequencyExceptionError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencySeparationError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencyRangeError Then
            GoTo ErrorExist
        Else
            Exit Sub
        End If

ErrorExist:
        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End Sub

    ''' <summary>
    ''' Same flow for address 8, second tone. An empty entry also clears Tone1.
    ''' </summary>
    Private Sub Ch1Address8Tone2MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address8Tone2MaskedTextBox.Validated

        'Error detecting Routines
        If Ch1Address8Tone2MaskedTextBox.Text = "    ." Then
            Ch1Address8Tone1MaskedTextBox.Text = ""
            Ch1Address8Tone2MaskedTextBox.Text = ""
            Ch1Address8TextBox.Text = ""
            Ch1Address8Yes.CheckState = 0
            Exit Sub
        End If
        Try
            Dim isitaNumber1 As Single = Ch1Address8Tone2MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address8Tone2MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
            Ch1Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ErrorCheck
        End Try

        General1ToneFrequencyExceptionError = False

        ResumeGeneral1PageColor()

        'So far so good.. no character or frequency range error here
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        'Check the Tone Frequency Value 2 in Address 8 : Frequency range checks are necessary only if Tone frequency value is entered or modified
        If (CSng(Ch1Address8Tone2MaskedTextBox.Text) <> 0) Then
            If CSng(Ch1Address8Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address8Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address8Tone2MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
                Ch1Address8Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If

        'Format the frequency entries to display 3 digit after banking..
        Ch1Address8Tone2MaskedTextBox.Text = ToneFormat(Ch1Address8Tone2MaskedTextBox.Text)

ErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General1ToneFrequencyExceptionError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencySeparationError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencyRangeError Then
            GoTo ErrorExist
        Else
            Exit Sub
        End If

ErrorExist:
        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End Sub

    ''' <summary>
    ''' Same flow for address 9, first tone. An empty entry clears both tone boxes, the address text
    ''' box and the Yes box.
    ''' </summary>
    Private Sub Ch1Address9Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address9Tone1MaskedTextBox.Validated

        'Error detecting Routines
        If Ch1Address9Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address9Tone1MaskedTextBox.Text = ""
            Ch1Address9Tone2MaskedTextBox.Text = ""
            Ch1Address9TextBox.Text = ""
            Ch1Address9Yes.CheckState = 0
            Exit Sub
        End If
        Try
            Dim isitaNumber1 As Single = Ch1Address9Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address9Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
            Ch1Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ErrorCheck
        End Try

        General1ToneFrequencyExceptionError = False

        ResumeGeneral1PageColor()

        'So far so good.. no character or frequency range error here
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        'Check the Tone Frequency Value 1 in Address 9 : Frequency range checks are necessary only if Tone frequency value is entered or modified
        If (CSng(Ch1Address9Tone1MaskedTextBox.Text) <> 0) Then
            If CSng(Ch1Address9Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address9Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address9Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
                Ch1Address9Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If

        'Format the frequency entries to display 3 digit after banking..
        Ch1Address9Tone1MaskedTextBox.Text = ToneFormat(Ch1Address9Tone1MaskedTextBox.Text)

ErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General1ToneFrequencyExceptionError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencySeparationError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencyRangeError Then
            GoTo ErrorExist
        Else
            Exit Sub
        End If

ErrorExist:
        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End Sub

    ''' <summary>
    ''' Same flow for address 9, second tone. An empty entry also clears Tone1.
    ''' </summary>
    Private Sub Ch1Address9Tone2MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address9Tone2MaskedTextBox.Validated

        'Error detecting Routines
        If Ch1Address9Tone2MaskedTextBox.Text = "    ." Then
            Ch1Address9Tone1MaskedTextBox.Text = ""
            Ch1Address9Tone2MaskedTextBox.Text = ""
            Ch1Address9TextBox.Text = ""
            Ch1Address9Yes.CheckState = 0
            Exit Sub
        End If
        Try
            Dim isitaNumber1 As Single = Ch1Address9Tone2MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address9Tone2MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
            Ch1Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ErrorCheck
        End Try

        General1ToneFrequencyExceptionError = False

        ResumeGeneral1PageColor()

        'So far so good.. no character or frequency range error here
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        'Check the Tone Frequency Value 2 in Address 9 : Frequency range checks are necessary only if Tone frequency value is entered or modified
        If (CSng(Ch1Address9Tone2MaskedTextBox.Text) <> 0) Then
            If CSng(Ch1Address9Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address9Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address9Tone2MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
                Ch1Address9Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If

        'Format the frequency entries to display 3 digit after banking..
        Ch1Address9Tone2MaskedTextBox.Text = ToneFormat(Ch1Address9Tone2MaskedTextBox.Text)

ErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General1ToneFrequencyExceptionError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencySeparationError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencyRangeError Then
            GoTo ErrorExist
        Else
            Exit Sub
        End If

ErrorExist:
        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End Sub

    ''' <summary>
    ''' Same flow for address 10, first tone. An empty entry clears both tone boxes, the address
    ''' text box and the Yes box.
    ''' </summary>
    Private Sub Ch1Address10Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address10Tone1MaskedTextBox.Validated

        'Error detecting Routines
        If Ch1Address10Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address10Tone1MaskedTextBox.Text = ""
            Ch1Address10Tone2MaskedTextBox.Text = ""
            Ch1Address10TextBox.Text = ""
            Ch1Address10Yes.CheckState = 0
            Exit Sub
        End If
        Try
            Dim isitaNumber1 As Single = Ch1Address10Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address10Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
            Ch1Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ErrorCheck
        End Try

        General1ToneFrequencyExceptionError = False

        ResumeGeneral1PageColor()

        'So far so good.. no character or frequency range error here
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        'Check the Tone Frequency Value 1 in Address 10 : Frequency range checks are necessary only if Tone frequency value is entered or modified
        If (CSng(Ch1Address10Tone1MaskedTextBox.Text) <> 0) Then
            If CSng(Ch1Address10Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address10Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address10Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
                Ch1Address10Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If

        'Format the frequency entries to display 3 digit after banking..
        Ch1Address10Tone1MaskedTextBox.Text = ToneFormat(Ch1Address10Tone1MaskedTextBox.Text)

ErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General1ToneFrequencyExceptionError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencySeparationError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencyRangeError Then
            GoTo ErrorExist
        Else
            Exit Sub
        End If

ErrorExist:
        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End Sub

    ''' <summary>
    ''' Same flow for address 10, second tone. An empty entry also clears Tone1.
    ''' </summary>
    Private Sub Ch1Address10Tone2MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address10Tone2MaskedTextBox.Validated

        'Error detecting Routines
        If Ch1Address10Tone2MaskedTextBox.Text = "    ." Then
            Ch1Address10Tone1MaskedTextBox.Text = ""
            Ch1Address10Tone2MaskedTextBox.Text = ""
            Ch1Address10TextBox.Text = ""
            Ch1Address10Yes.CheckState = 0
            Exit Sub
        End If
        Try
            Dim isitaNumber1 As Single = Ch1Address10Tone2MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address10Tone2MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
            Ch1Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ErrorCheck
        End Try

        General1ToneFrequencyExceptionError = False

        ResumeGeneral1PageColor()

        'So far so good.. no character or frequency range error here
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        'Check the Tone Frequency Value 2 in Address 10 : Frequency range checks are necessary only if Tone frequency value is entered or modified
        If (CSng(Ch1Address10Tone2MaskedTextBox.Text) <> 0) Then
            If CSng(Ch1Address10Tone2MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address10Tone2MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address10Tone2MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
                Ch1Address10Tone2MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If

        'Format the frequency entries to display 3 digit after banking..
        Ch1Address10Tone2MaskedTextBox.Text = ToneFormat(Ch1Address10Tone2MaskedTextBox.Text)

ErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General1ToneFrequencyExceptionError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencySeparationError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencyRangeError Then
            GoTo ErrorExist
        Else
            Exit Sub
        End If

ErrorExist:
        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End Sub

    ''' <summary>
    ''' Same flow for address 11. Only Tone1 is handled for this address, so the empty case clears
    ''' Tone1, the address text box and the Yes box.
    ''' </summary>
    Private Sub Ch1Address11Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address11Tone1MaskedTextBox.Validated

        'Error detecting Routines
        If Ch1Address11Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address11Tone1MaskedTextBox.Text = ""
            Ch1Address11TextBox.Text = ""
            Ch1Address11Yes.CheckState = 0
            Exit Sub
        End If
        Try
            Dim isitaNumber1 As Single = Ch1Address11Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address11Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
            Ch1Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ErrorCheck
        End Try

        General1ToneFrequencyExceptionError = False

        ResumeGeneral1PageColor()

        'So far so good.. no character or frequency range error here
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        'Check the Tone Frequency Value 1 in Address 11 : Frequency range checks are necessary only if Tone frequency value is entered or modified
        If (CSng(Ch1Address11Tone1MaskedTextBox.Text) <> 0) Then
            If CSng(Ch1Address11Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address11Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address11Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
                Ch1Address11Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If

        'Format the frequency entries to display 3 digit after banking..
        Ch1Address11Tone1MaskedTextBox.Text = ToneFormat(Ch1Address11Tone1MaskedTextBox.Text)

ErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General1ToneFrequencyExceptionError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencySeparationError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencyRangeError Then
            GoTo ErrorExist
        Else
            Exit Sub
        End If

ErrorExist:
        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End Sub

    ''' <summary>
    ''' Same flow for address 12. Only Tone1 is handled for this address, so the empty case clears
    ''' Tone1, the address text box and the Yes box.
    ''' </summary>
    Private Sub Ch1Address12Tone1MaskedTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ch1Address12Tone1MaskedTextBox.Validated

        'Error detecting Routines
        If Ch1Address12Tone1MaskedTextBox.Text = "    ." Then
            Ch1Address12Tone1MaskedTextBox.Text = ""
            Ch1Address12TextBox.Text = ""
            Ch1Address12Yes.CheckState = 0
            Exit Sub
        End If
        Try
            Dim isitaNumber1 As Single = Ch1Address12Tone1MaskedTextBox.Text
        Catch ex As InvalidCastException
            Ch1Address12Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
            Ch1Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
            General1ToneFrequencyExceptionError = True
            GoTo ErrorCheck
        End Try

        General1ToneFrequencyExceptionError = False

        ResumeGeneral1PageColor()

        'So far so good.. no character or frequency range error here
        General1ToneFrequencyRangeError = False
        General1ToneFrequencySeparationError = False

        'Check the Tone Frequency Value 1 in Address 12 : Frequency range checks are necessary only if Tone frequency value is entered or modified
        If (CSng(Ch1Address12Tone1MaskedTextBox.Text) <> 0) Then
            If CSng(Ch1Address12Tone1MaskedTextBox.Text) > ToneFrequencyMaximum Or CSng(Ch1Address12Tone1MaskedTextBox.Text) < ToneFrequencyMinimum Then
                Ch1Address12Tone1MaskedTextBox.Focus()    'To be processed for Tab Page change when 'Ok' this is not useful..
                Ch1Address12Tone1MaskedTextBox.Cursor = Cursors.IBeam
                General1ToneFrequencyRangeError = True
            End If
            WholeChannel1ToneFrequencySeparationCheckOk()
        End If

        'Format the frequency entries to display 3 digit after banking..
        Ch1Address12Tone1MaskedTextBox.Text = ToneFormat(Ch1Address12Tone1MaskedTextBox.Text)

ErrorCheck:
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
        If General1ToneFrequencyExceptionError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencySeparationError Then
            GoTo ErrorExist
        ElseIf General1ToneFrequencyRangeError Then
            GoTo ErrorExist
        Else
            Exit Sub
        End If

ErrorExist:
        Beep()
        TabControl2.SelectedTab = General1TabPage
        MsgBox(ToneFrequencyErrorMessage, , ToneFrequencyErrorTitle)
        AddHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting
    End Sub

#End Region

End Class
