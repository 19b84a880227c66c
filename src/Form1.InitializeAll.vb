' Resets the programming form to built-in defaults. The defaults cover five channels of fifteen
' two-tone addresses each, plus timing, reset, message, scan, battery, display and frequency-band
' settings, all written as control text or check states. InitializeAll runs straight through with
' no loops. Every value is a literal except ScanWaitingTimeInScan, which copies ScanWaitingTime,
' and ModelName, which takes OldModelName. J10Version decides whether RemoveJ100Components runs
' first. Form2.UserCYDEVEXVersion is read twice: once to toggle the exchange controls, and once at
' the end to hide factory controls and lay out the rest again.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Resets every control on the form to its factory default. For users (Form2.UserCYDEVEXVersion) it
    ''' then hides the factory-only controls and moves the remaining ones into the freed space. The
    ''' order matters: the defaults and the default layout are written first, and the user branch at
    ''' the end overrides positions and sizes. Any new default position must therefore sit above
    ''' that branch, or users will see it in the wrong place. TabControl2's Deselecting handler is
    ''' detached before anything changes, so the tab removal and value changes below do not fire it.
    ''' It is not reattached in this method.
    ''' </summary>
    Private Sub InitializeAll()

        'stop uncessary event
        RemoveHandler TabControl2.Deselecting, AddressOf TabControl2_Deselecting

        'J100 has an extra page for two-tone ident
        If J10Version Then
            ' RemoveJ100Components runs only when J10Version is True, and it runs before any
            ' default is written. Every assignment below therefore acts on the form as it stands
            ' after that call, with the Deselecting handler already detached.
            RemoveJ100Components()
        End If

        'set serial number
        SerialNumber.Text = "911000011"

        'init switch position
        SwitchPosition1.Text = "F1 tone alert"
        ' Positions 2 and 3 are set next to position 1. Neither branch at the end touches the
        ' switch controls, so the same three texts are written for factory and user sessions.
        SwitchPosition2.Text = "Scan"
        SwitchPosition3.Text = "F2 vibrate alert"

        'hide SetVersion, not used
        SetVersion.Visible = False
        ' The version row is hidden for everyone here. The user branch later sets the same three
        ' controls to False again and the Else branch leaves them alone, so no path through this
        ' method shows them.
        SetVersionLabel.Visible = False
        SetVersionRichTextBox.Visible = False

        'hide Exchange CYDEVEX, only appear if user is factory
        If Form2.UserCYDEVEXVersion Then
            ' Both branches assign Visible explicitly instead of relying on the designer state.
            ' That way a later call made with the other flag value still ends with the matching
            ' visibility: True hides all three exchange controls, False shows all three.
            ExchangeJ10J100Label.Visible = False
            ExchangeJ10J100.Visible = False
            BoxExchangeJ10J100RichText.Visible = False
        Else
            ' For factory sessions (flag False) this is the only flag-dependent Visible = True in
            ' the method. The block at the end only hides or moves controls.
            ExchangeJ10J100Label.Visible = True
            ExchangeJ10J100.Visible = True
            BoxExchangeJ10J100RichText.Visible = True
        End If

        'set address1 checkstate enable
        Ch1Address1Yes.CheckState = CheckState.Checked
        ' Address 1 above is the only Checked Yes box in the channel, and addresses 2 to 15 are
        ' Unchecked. The same pattern repeats for Ch2 to Ch5, so 5 of the 75 Yes boxes end up
        ' checked, one per channel.
        Ch1Address2Yes.CheckState = CheckState.Unchecked
        Ch1Address3Yes.CheckState = CheckState.Unchecked
        Ch1Address4Yes.CheckState = CheckState.Unchecked
        Ch1Address5Yes.CheckState = CheckState.Unchecked
        Ch1Address6Yes.CheckState = CheckState.Unchecked
        Ch1Address7Yes.CheckState = CheckState.Unchecked
        Ch1Address8Yes.CheckState = CheckState.Unchecked
        Ch1Address9Yes.CheckState = CheckState.Unchecked
        Ch1Address10Yes.CheckState = CheckState.Unchecked
        Ch1Address11Yes.CheckState = CheckState.Unchecked
        Ch1Address12Yes.CheckState = CheckState.Unchecked
        Ch1Address13Yes.CheckState = CheckState.Unchecked
        Ch1Address14Yes.CheckState = CheckState.Unchecked
        Ch1Address15Yes.CheckState = CheckState.Unchecked

        ' Channel 2 repeats channel 1's pattern. Each ChN block writes all fifteen addresses,
        ' because any box not written here keeps whatever state it had before the call.
        Ch2Address1Yes.CheckState = CheckState.Checked
        Ch2Address2Yes.CheckState = CheckState.Unchecked
        Ch2Address3Yes.CheckState = CheckState.Unchecked
        Ch2Address4Yes.CheckState = CheckState.Unchecked
        Ch2Address5Yes.CheckState = CheckState.Unchecked
        Ch2Address6Yes.CheckState = CheckState.Unchecked
        Ch2Address7Yes.CheckState = CheckState.Unchecked
        Ch2Address8Yes.CheckState = CheckState.Unchecked
        Ch2Address9Yes.CheckState = CheckState.Unchecked
        Ch2Address10Yes.CheckState = CheckState.Unchecked
        Ch2Address11Yes.CheckState = CheckState.Unchecked
        Ch2Address12Yes.CheckState = CheckState.Unchecked
        Ch2Address13Yes.CheckState = CheckState.Unchecked
        Ch2Address14Yes.CheckState = CheckState.Unchecked
        Ch2Address15Yes.CheckState = CheckState.Unchecked

        Ch3Address1Yes.CheckState = CheckState.Checked
        Ch3Address2Yes.CheckState = CheckState.Unchecked
        Ch3Address3Yes.CheckState = CheckState.Unchecked
        Ch3Address4Yes.CheckState = CheckState.Unchecked
        Ch3Address5Yes.CheckState = CheckState.Unchecked
        Ch3Address6Yes.CheckState = CheckState.Unchecked
        Ch3Address7Yes.CheckState = CheckState.Unchecked
        Ch3Address8Yes.CheckState = CheckState.Unchecked
        Ch3Address9Yes.CheckState = CheckState.Unchecked
        Ch3Address10Yes.CheckState = CheckState.Unchecked
        Ch3Address11Yes.CheckState = CheckState.Unchecked
        Ch3Address12Yes.CheckState = CheckState.Unchecked
        Ch3Address13Yes.CheckState = CheckState.Unchecked
        Ch3Address14Yes.CheckState = CheckState.Unchecked
        Ch3Address15Yes.CheckState = CheckState.Unchecked

        Ch4Address1Yes.CheckState = CheckState.Checked
        Ch4Address2Yes.CheckState = CheckState.Unchecked
        Ch4Address3Yes.CheckState = CheckState.Unchecked
        Ch4Address4Yes.CheckState = CheckState.Unchecked
        Ch4Address5Yes.CheckState = CheckState.Unchecked
        Ch4Address6Yes.CheckState = CheckState.Unchecked
        Ch4Address7Yes.CheckState = CheckState.Unchecked
        Ch4Address8Yes.CheckState = CheckState.Unchecked
        Ch4Address9Yes.CheckState = CheckState.Unchecked
        Ch4Address10Yes.CheckState = CheckState.Unchecked
        Ch4Address11Yes.CheckState = CheckState.Unchecked
        Ch4Address12Yes.CheckState = CheckState.Unchecked
        Ch4Address13Yes.CheckState = CheckState.Unchecked
        Ch4Address14Yes.CheckState = CheckState.Unchecked
        Ch4Address15Yes.CheckState = CheckState.Unchecked

        Ch5Address1Yes.CheckState = CheckState.Checked
        Ch5Address2Yes.CheckState = CheckState.Unchecked
        Ch5Address3Yes.CheckState = CheckState.Unchecked
        Ch5Address4Yes.CheckState = CheckState.Unchecked
        Ch5Address5Yes.CheckState = CheckState.Unchecked
        Ch5Address6Yes.CheckState = CheckState.Unchecked
        Ch5Address7Yes.CheckState = CheckState.Unchecked
        Ch5Address8Yes.CheckState = CheckState.Unchecked
        Ch5Address9Yes.CheckState = CheckState.Unchecked
        Ch5Address10Yes.CheckState = CheckState.Unchecked
        Ch5Address11Yes.CheckState = CheckState.Unchecked
        Ch5Address12Yes.CheckState = CheckState.Unchecked
        Ch5Address13Yes.CheckState = CheckState.Unchecked
        Ch5Address14Yes.CheckState = CheckState.Unchecked
        Ch5Address15Yes.CheckState = CheckState.Unchecked

        ' Address 1 of every channel gets the tone pair 300.0 and 400.0, each written with a
        ' leading space. Addresses 2 to 10 get both tone boxes emptied, and addresses 11 to 15 get
        ' their Tone1 box emptied. Only address 1 carries tones after a reset, matching its single
        ' Checked Yes box.
        Ch1Address1Tone1MaskedTextBox.Text = " 300.0"
        Ch1Address1Tone2MaskedTextBox.Text = " 400.0"
        Ch1Address2Tone1MaskedTextBox.Text = ""
        Ch1Address2Tone2MaskedTextBox.Text = ""
        Ch1Address3Tone1MaskedTextBox.Text = ""
        Ch1Address3Tone2MaskedTextBox.Text = ""
        Ch1Address4Tone1MaskedTextBox.Text = ""
        Ch1Address4Tone2MaskedTextBox.Text = ""
        Ch1Address5Tone1MaskedTextBox.Text = ""
        Ch1Address5Tone2MaskedTextBox.Text = ""
        Ch1Address6Tone1MaskedTextBox.Text = ""
        Ch1Address6Tone2MaskedTextBox.Text = ""
        Ch1Address7Tone1MaskedTextBox.Text = ""
        Ch1Address7Tone2MaskedTextBox.Text = ""
        Ch1Address8Tone1MaskedTextBox.Text = ""
        Ch1Address8Tone2MaskedTextBox.Text = ""
        Ch1Address9Tone1MaskedTextBox.Text = ""
        Ch1Address9Tone2MaskedTextBox.Text = ""
        Ch1Address10Tone1MaskedTextBox.Text = ""
        Ch1Address10Tone2MaskedTextBox.Text = ""
        Ch1Address11Tone1MaskedTextBox.Text = ""
        Ch1Address12Tone1MaskedTextBox.Text = ""
        Ch1Address13Tone1MaskedTextBox.Text = ""
        Ch1Address14Tone1MaskedTextBox.Text = ""
        Ch1Address15Tone1MaskedTextBox.Text = ""

        ' Channels 2 to 5 use the same tone values as channel 1. Across the Yes, tone, name,
        ' OffDuty and Cadence blocks the five channels get identical per-address data; only the
        ' Priority block below differs between them.
        Ch2Address1Tone1MaskedTextBox.Text = " 300.0"
        Ch2Address1Tone2MaskedTextBox.Text = " 400.0"
        Ch2Address2Tone1MaskedTextBox.Text = ""
        Ch2Address2Tone2MaskedTextBox.Text = ""
        Ch2Address3Tone1MaskedTextBox.Text = ""
        Ch2Address3Tone2MaskedTextBox.Text = ""
        Ch2Address4Tone1MaskedTextBox.Text = ""
        Ch2Address4Tone2MaskedTextBox.Text = ""
        Ch2Address5Tone1MaskedTextBox.Text = ""
        Ch2Address5Tone2MaskedTextBox.Text = ""
        Ch2Address6Tone1MaskedTextBox.Text = ""
        Ch2Address6Tone2MaskedTextBox.Text = ""
        Ch2Address7Tone1MaskedTextBox.Text = ""
        Ch2Address7Tone2MaskedTextBox.Text = ""
        Ch2Address8Tone1MaskedTextBox.Text = ""
        Ch2Address8Tone2MaskedTextBox.Text = ""
        Ch2Address9Tone1MaskedTextBox.Text = ""
        Ch2Address9Tone2MaskedTextBox.Text = ""
        Ch2Address10Tone1MaskedTextBox.Text = ""
        Ch2Address10Tone2MaskedTextBox.Text = ""
        Ch2Address11Tone1MaskedTextBox.Text = ""
        Ch2Address12Tone1MaskedTextBox.Text = ""
        Ch2Address13Tone1MaskedTextBox.Text = ""
        Ch2Address14Tone1MaskedTextBox.Text = ""
        Ch2Address15Tone1MaskedTextBox.Text = ""

        Ch3Address1Tone1MaskedTextBox.Text = " 300.0"
        Ch3Address1Tone2MaskedTextBox.Text = " 400.0"
        Ch3Address2Tone1MaskedTextBox.Text = ""
        Ch3Address2Tone2MaskedTextBox.Text = ""
        Ch3Address3Tone1MaskedTextBox.Text = ""
        Ch3Address3Tone2MaskedTextBox.Text = ""
        Ch3Address4Tone1MaskedTextBox.Text = ""
        Ch3Address4Tone2MaskedTextBox.Text = ""
        Ch3Address5Tone1MaskedTextBox.Text = ""
        Ch3Address5Tone2MaskedTextBox.Text = ""
        Ch3Address6Tone1MaskedTextBox.Text = ""
        Ch3Address6Tone2MaskedTextBox.Text = ""
        Ch3Address7Tone1MaskedTextBox.Text = ""
        Ch3Address7Tone2MaskedTextBox.Text = ""
        Ch3Address8Tone1MaskedTextBox.Text = ""
        Ch3Address8Tone2MaskedTextBox.Text = ""
        Ch3Address9Tone1MaskedTextBox.Text = ""
        Ch3Address9Tone2MaskedTextBox.Text = ""
        Ch3Address10Tone1MaskedTextBox.Text = ""
        Ch3Address10Tone2MaskedTextBox.Text = ""
        Ch3Address11Tone1MaskedTextBox.Text = ""
        Ch3Address12Tone1MaskedTextBox.Text = ""
        Ch3Address13Tone1MaskedTextBox.Text = ""
        Ch3Address14Tone1MaskedTextBox.Text = ""
        Ch3Address15Tone1MaskedTextBox.Text = ""

        Ch4Address1Tone1MaskedTextBox.Text = " 300.0"
        Ch4Address1Tone2MaskedTextBox.Text = " 400.0"
        Ch4Address2Tone1MaskedTextBox.Text = ""
        Ch4Address2Tone2MaskedTextBox.Text = ""
        Ch4Address3Tone1MaskedTextBox.Text = ""
        Ch4Address3Tone2MaskedTextBox.Text = ""
        Ch4Address4Tone1MaskedTextBox.Text = ""
        Ch4Address4Tone2MaskedTextBox.Text = ""
        Ch4Address5Tone1MaskedTextBox.Text = ""
        Ch4Address5Tone2MaskedTextBox.Text = ""
        Ch4Address6Tone1MaskedTextBox.Text = ""
        Ch4Address6Tone2MaskedTextBox.Text = ""
        Ch4Address7Tone1MaskedTextBox.Text = ""
        Ch4Address7Tone2MaskedTextBox.Text = ""
        Ch4Address8Tone1MaskedTextBox.Text = ""
        Ch4Address8Tone2MaskedTextBox.Text = ""
        Ch4Address9Tone1MaskedTextBox.Text = ""
        Ch4Address9Tone2MaskedTextBox.Text = ""
        Ch4Address10Tone1MaskedTextBox.Text = ""
        Ch4Address10Tone2MaskedTextBox.Text = ""
        Ch4Address11Tone1MaskedTextBox.Text = ""
        Ch4Address12Tone1MaskedTextBox.Text = ""
        Ch4Address13Tone1MaskedTextBox.Text = ""
        Ch4Address14Tone1MaskedTextBox.Text = ""
        Ch4Address15Tone1MaskedTextBox.Text = ""

        Ch5Address1Tone1MaskedTextBox.Text = " 300.0"
        Ch5Address1Tone2MaskedTextBox.Text = " 400.0"
        Ch5Address2Tone1MaskedTextBox.Text = ""
        Ch5Address2Tone2MaskedTextBox.Text = ""
        Ch5Address3Tone1MaskedTextBox.Text = ""
        Ch5Address3Tone2MaskedTextBox.Text = ""
        Ch5Address4Tone1MaskedTextBox.Text = ""
        Ch5Address4Tone2MaskedTextBox.Text = ""
        Ch5Address5Tone1MaskedTextBox.Text = ""
        Ch5Address5Tone2MaskedTextBox.Text = ""
        Ch5Address6Tone1MaskedTextBox.Text = ""
        Ch5Address6Tone2MaskedTextBox.Text = ""
        Ch5Address7Tone1MaskedTextBox.Text = ""
        Ch5Address7Tone2MaskedTextBox.Text = ""
        Ch5Address8Tone1MaskedTextBox.Text = ""
        Ch5Address8Tone2MaskedTextBox.Text = ""
        Ch5Address9Tone1MaskedTextBox.Text = ""
        Ch5Address9Tone2MaskedTextBox.Text = ""
        Ch5Address10Tone1MaskedTextBox.Text = ""
        Ch5Address10Tone2MaskedTextBox.Text = ""
        Ch5Address11Tone1MaskedTextBox.Text = ""
        Ch5Address12Tone1MaskedTextBox.Text = ""
        Ch5Address13Tone1MaskedTextBox.Text = ""
        Ch5Address14Tone1MaskedTextBox.Text = ""
        Ch5Address15Tone1MaskedTextBox.Text = ""

        ' Address 1 of each channel is named WatchDog and the other fourteen names are cleared.
        ' The named address is the same one that has its Yes box Checked and the 300.0 / 400.0
        ' tones.
        Ch1Address1TextBox.Text = "WatchDog"
        Ch1Address2TextBox.Text = ""
        Ch1Address3TextBox.Text = ""
        Ch1Address4TextBox.Text = ""
        Ch1Address5TextBox.Text = ""
        Ch1Address6TextBox.Text = ""
        Ch1Address7TextBox.Text = ""
        Ch1Address8TextBox.Text = ""
        Ch1Address9TextBox.Text = ""
        Ch1Address10TextBox.Text = ""
        Ch1Address11TextBox.Text = ""
        Ch1Address12TextBox.Text = ""
        Ch1Address13TextBox.Text = ""
        Ch1Address14TextBox.Text = ""
        Ch1Address15TextBox.Text = ""

        Ch2Address1TextBox.Text = "WatchDog"
        Ch2Address2TextBox.Text = ""
        Ch2Address3TextBox.Text = ""
        Ch2Address4TextBox.Text = ""
        Ch2Address5TextBox.Text = ""
        Ch2Address6TextBox.Text = ""
        Ch2Address7TextBox.Text = ""
        Ch2Address8TextBox.Text = ""
        Ch2Address9TextBox.Text = ""
        Ch2Address10TextBox.Text = ""
        Ch2Address11TextBox.Text = ""
        Ch2Address12TextBox.Text = ""
        Ch2Address13TextBox.Text = ""
        Ch2Address14TextBox.Text = ""
        Ch2Address15TextBox.Text = ""

        Ch3Address1TextBox.Text = "WatchDog"
        Ch3Address2TextBox.Text = ""
        Ch3Address3TextBox.Text = ""
        Ch3Address4TextBox.Text = ""
        Ch3Address5TextBox.Text = ""
        Ch3Address6TextBox.Text = ""
        Ch3Address7TextBox.Text = ""
        Ch3Address8TextBox.Text = ""
        Ch3Address9TextBox.Text = ""
        Ch3Address10TextBox.Text = ""
        Ch3Address11TextBox.Text = ""
        Ch3Address12TextBox.Text = ""
        Ch3Address13TextBox.Text = ""
        Ch3Address14TextBox.Text = ""
        Ch3Address15TextBox.Text = ""

        Ch4Address1TextBox.Text = "WatchDog"
        Ch4Address2TextBox.Text = ""
        Ch4Address3TextBox.Text = ""
        Ch4Address4TextBox.Text = ""
        Ch4Address5TextBox.Text = ""
        Ch4Address6TextBox.Text = ""
        Ch4Address7TextBox.Text = ""
        Ch4Address8TextBox.Text = ""
        Ch4Address9TextBox.Text = ""
        Ch4Address10TextBox.Text = ""
        Ch4Address11TextBox.Text = ""
        Ch4Address12TextBox.Text = ""
        Ch4Address13TextBox.Text = ""
        Ch4Address14TextBox.Text = ""
        Ch4Address15TextBox.Text = ""

        Ch5Address1TextBox.Text = "WatchDog"
        Ch5Address2TextBox.Text = ""
        Ch5Address3TextBox.Text = ""
        Ch5Address4TextBox.Text = ""
        Ch5Address5TextBox.Text = ""
        Ch5Address6TextBox.Text = ""
        Ch5Address7TextBox.Text = ""
        Ch5Address8TextBox.Text = ""
        Ch5Address9TextBox.Text = ""
        Ch5Address10TextBox.Text = ""
        Ch5Address11TextBox.Text = ""
        Ch5Address12TextBox.Text = ""
        Ch5Address13TextBox.Text = ""
        Ch5Address14TextBox.Text = ""
        Ch5Address15TextBox.Text = ""

        ' OffDuty starts Unchecked for all 75 addresses. No channel or address is an exception,
        ' unlike the Priority block that follows.
        Ch1Address1OffDuty.CheckState = CheckState.Unchecked
        Ch1Address2OffDuty.CheckState = CheckState.Unchecked
        Ch1Address3OffDuty.CheckState = CheckState.Unchecked
        Ch1Address4OffDuty.CheckState = CheckState.Unchecked
        Ch1Address5OffDuty.CheckState = CheckState.Unchecked
        Ch1Address6OffDuty.CheckState = CheckState.Unchecked
        Ch1Address7OffDuty.CheckState = CheckState.Unchecked
        Ch1Address8OffDuty.CheckState = CheckState.Unchecked
        Ch1Address9OffDuty.CheckState = CheckState.Unchecked
        Ch1Address10OffDuty.CheckState = CheckState.Unchecked
        Ch1Address11OffDuty.CheckState = CheckState.Unchecked
        Ch1Address12OffDuty.CheckState = CheckState.Unchecked
        Ch1Address13OffDuty.CheckState = CheckState.Unchecked
        Ch1Address14OffDuty.CheckState = CheckState.Unchecked
        Ch1Address15OffDuty.CheckState = CheckState.Unchecked

        Ch2Address1OffDuty.CheckState = CheckState.Unchecked
        Ch2Address2OffDuty.CheckState = CheckState.Unchecked
        Ch2Address3OffDuty.CheckState = CheckState.Unchecked
        Ch2Address4OffDuty.CheckState = CheckState.Unchecked
        Ch2Address5OffDuty.CheckState = CheckState.Unchecked
        Ch2Address6OffDuty.CheckState = CheckState.Unchecked
        Ch2Address7OffDuty.CheckState = CheckState.Unchecked
        Ch2Address8OffDuty.CheckState = CheckState.Unchecked
        Ch2Address9OffDuty.CheckState = CheckState.Unchecked
        Ch2Address10OffDuty.CheckState = CheckState.Unchecked
        Ch2Address11OffDuty.CheckState = CheckState.Unchecked
        Ch2Address12OffDuty.CheckState = CheckState.Unchecked
        Ch2Address13OffDuty.CheckState = CheckState.Unchecked
        Ch2Address14OffDuty.CheckState = CheckState.Unchecked
        Ch2Address15OffDuty.CheckState = CheckState.Unchecked

        Ch3Address1OffDuty.CheckState = CheckState.Unchecked
        Ch3Address2OffDuty.CheckState = CheckState.Unchecked
        Ch3Address3OffDuty.CheckState = CheckState.Unchecked
        Ch3Address4OffDuty.CheckState = CheckState.Unchecked
        Ch3Address5OffDuty.CheckState = CheckState.Unchecked
        Ch3Address6OffDuty.CheckState = CheckState.Unchecked
        Ch3Address7OffDuty.CheckState = CheckState.Unchecked
        Ch3Address8OffDuty.CheckState = CheckState.Unchecked
        Ch3Address9OffDuty.CheckState = CheckState.Unchecked
        Ch3Address10OffDuty.CheckState = CheckState.Unchecked
        Ch3Address11OffDuty.CheckState = CheckState.Unchecked
        Ch3Address12OffDuty.CheckState = CheckState.Unchecked
        Ch3Address13OffDuty.CheckState = CheckState.Unchecked
        Ch3Address14OffDuty.CheckState = CheckState.Unchecked
        Ch3Address15OffDuty.CheckState = CheckState.Unchecked

        Ch4Address1OffDuty.CheckState = CheckState.Unchecked
        Ch4Address2OffDuty.CheckState = CheckState.Unchecked
        Ch4Address3OffDuty.CheckState = CheckState.Unchecked
        Ch4Address4OffDuty.CheckState = CheckState.Unchecked
        Ch4Address5OffDuty.CheckState = CheckState.Unchecked
        Ch4Address6OffDuty.CheckState = CheckState.Unchecked
        Ch4Address7OffDuty.CheckState = CheckState.Unchecked
        Ch4Address8OffDuty.CheckState = CheckState.Unchecked
        Ch4Address9OffDuty.CheckState = CheckState.Unchecked
        Ch4Address10OffDuty.CheckState = CheckState.Unchecked
        Ch4Address11OffDuty.CheckState = CheckState.Unchecked
        Ch4Address12OffDuty.CheckState = CheckState.Unchecked
        Ch4Address13OffDuty.CheckState = CheckState.Unchecked
        Ch4Address14OffDuty.CheckState = CheckState.Unchecked
        Ch4Address15OffDuty.CheckState = CheckState.Unchecked

        Ch5Address1OffDuty.CheckState = CheckState.Unchecked
        Ch5Address2OffDuty.CheckState = CheckState.Unchecked
        Ch5Address3OffDuty.CheckState = CheckState.Unchecked
        Ch5Address4OffDuty.CheckState = CheckState.Unchecked
        Ch5Address5OffDuty.CheckState = CheckState.Unchecked
        Ch5Address6OffDuty.CheckState = CheckState.Unchecked
        Ch5Address7OffDuty.CheckState = CheckState.Unchecked
        Ch5Address8OffDuty.CheckState = CheckState.Unchecked
        Ch5Address9OffDuty.CheckState = CheckState.Unchecked
        Ch5Address10OffDuty.CheckState = CheckState.Unchecked
        Ch5Address11OffDuty.CheckState = CheckState.Unchecked
        Ch5Address12OffDuty.CheckState = CheckState.Unchecked
        Ch5Address13OffDuty.CheckState = CheckState.Unchecked
        Ch5Address14OffDuty.CheckState = CheckState.Unchecked
        Ch5Address15OffDuty.CheckState = CheckState.Unchecked

        ' Channel 1 has no Priority address. In channels 2 to 5 only address 9 is Checked, so
        ' after a reset 4 of the 75 Priority boxes are set, all at address 9.
        Ch1Address1Priority.CheckState = CheckState.Unchecked
        Ch1Address2Priority.CheckState = CheckState.Unchecked
        Ch1Address3Priority.CheckState = CheckState.Unchecked
        Ch1Address4Priority.CheckState = CheckState.Unchecked
        Ch1Address5Priority.CheckState = CheckState.Unchecked
        Ch1Address6Priority.CheckState = CheckState.Unchecked
        Ch1Address7Priority.CheckState = CheckState.Unchecked
        Ch1Address8Priority.CheckState = CheckState.Unchecked
        Ch1Address9Priority.CheckState = CheckState.Unchecked
        Ch1Address10Priority.CheckState = CheckState.Unchecked
        Ch1Address11Priority.CheckState = CheckState.Unchecked
        Ch1Address12Priority.CheckState = CheckState.Unchecked
        Ch1Address13Priority.CheckState = CheckState.Unchecked
        Ch1Address14Priority.CheckState = CheckState.Unchecked
        Ch1Address15Priority.CheckState = CheckState.Unchecked

        Ch2Address1Priority.CheckState = CheckState.Unchecked
        Ch2Address2Priority.CheckState = CheckState.Unchecked
        Ch2Address3Priority.CheckState = CheckState.Unchecked
        Ch2Address4Priority.CheckState = CheckState.Unchecked
        Ch2Address5Priority.CheckState = CheckState.Unchecked
        Ch2Address6Priority.CheckState = CheckState.Unchecked
        Ch2Address7Priority.CheckState = CheckState.Unchecked
        Ch2Address8Priority.CheckState = CheckState.Unchecked
        ' Address 9 is the only Checked Priority box in this channel. It is also the address whose
        ' cadence is U below, while its Yes box is Unchecked and its name and tones are empty.
        Ch2Address9Priority.CheckState = CheckState.Checked
        Ch2Address10Priority.CheckState = CheckState.Unchecked
        Ch2Address11Priority.CheckState = CheckState.Unchecked
        Ch2Address12Priority.CheckState = CheckState.Unchecked
        Ch2Address13Priority.CheckState = CheckState.Unchecked
        Ch2Address14Priority.CheckState = CheckState.Unchecked
        Ch2Address15Priority.CheckState = CheckState.Unchecked

        Ch3Address1Priority.CheckState = CheckState.Unchecked
        Ch3Address2Priority.CheckState = CheckState.Unchecked
        Ch3Address3Priority.CheckState = CheckState.Unchecked
        Ch3Address4Priority.CheckState = CheckState.Unchecked
        Ch3Address5Priority.CheckState = CheckState.Unchecked
        Ch3Address6Priority.CheckState = CheckState.Unchecked
        Ch3Address7Priority.CheckState = CheckState.Unchecked
        Ch3Address8Priority.CheckState = CheckState.Unchecked
        Ch3Address9Priority.CheckState = CheckState.Checked
        Ch3Address10Priority.CheckState = CheckState.Unchecked
        Ch3Address11Priority.CheckState = CheckState.Unchecked
        Ch3Address12Priority.CheckState = CheckState.Unchecked
        Ch3Address13Priority.CheckState = CheckState.Unchecked
        Ch3Address14Priority.CheckState = CheckState.Unchecked
        Ch3Address15Priority.CheckState = CheckState.Unchecked

        Ch4Address1Priority.CheckState = CheckState.Unchecked
        Ch4Address2Priority.CheckState = CheckState.Unchecked
        Ch4Address3Priority.CheckState = CheckState.Unchecked
        Ch4Address4Priority.CheckState = CheckState.Unchecked
        Ch4Address5Priority.CheckState = CheckState.Unchecked
        Ch4Address6Priority.CheckState = CheckState.Unchecked
        Ch4Address7Priority.CheckState = CheckState.Unchecked
        Ch4Address8Priority.CheckState = CheckState.Unchecked
        Ch4Address9Priority.CheckState = CheckState.Checked
        Ch4Address10Priority.CheckState = CheckState.Unchecked
        Ch4Address11Priority.CheckState = CheckState.Unchecked
        Ch4Address12Priority.CheckState = CheckState.Unchecked
        Ch4Address13Priority.CheckState = CheckState.Unchecked
        Ch4Address14Priority.CheckState = CheckState.Unchecked
        Ch4Address15Priority.CheckState = CheckState.Unchecked

        Ch5Address1Priority.CheckState = CheckState.Unchecked
        Ch5Address2Priority.CheckState = CheckState.Unchecked
        Ch5Address3Priority.CheckState = CheckState.Unchecked
        Ch5Address4Priority.CheckState = CheckState.Unchecked
        Ch5Address5Priority.CheckState = CheckState.Unchecked
        Ch5Address6Priority.CheckState = CheckState.Unchecked
        Ch5Address7Priority.CheckState = CheckState.Unchecked
        Ch5Address8Priority.CheckState = CheckState.Unchecked
        Ch5Address9Priority.CheckState = CheckState.Checked
        Ch5Address10Priority.CheckState = CheckState.Unchecked
        Ch5Address11Priority.CheckState = CheckState.Unchecked
        Ch5Address12Priority.CheckState = CheckState.Unchecked
        Ch5Address13Priority.CheckState = CheckState.Unchecked
        Ch5Address14Priority.CheckState = CheckState.Unchecked
        Ch5Address15Priority.CheckState = CheckState.Unchecked

        ' Cadence follows the address number in every channel: addresses 1 to 8 get A, address 9
        ' gets U and addresses 10 to 15 get B. For example, Ch3Address12Cadence ends up B and
        ' Ch4Address9Cadence ends up U.
        Ch1Address1Cadence.Text = "A"
        Ch1Address2Cadence.Text = "A"
        Ch1Address3Cadence.Text = "A"
        Ch1Address4Cadence.Text = "A"
        Ch1Address5Cadence.Text = "A"
        Ch1Address6Cadence.Text = "A"
        Ch1Address7Cadence.Text = "A"
        Ch1Address8Cadence.Text = "A"
        ' Address 9 is the single U in each channel and splits the block of A values from the
        ' block of B values.
        Ch1Address9Cadence.Text = "U"
        Ch1Address10Cadence.Text = "B"
        Ch1Address11Cadence.Text = "B"
        Ch1Address12Cadence.Text = "B"
        Ch1Address13Cadence.Text = "B"
        Ch1Address14Cadence.Text = "B"
        Ch1Address15Cadence.Text = "B"

        Ch2Address1Cadence.Text = "A"
        Ch2Address2Cadence.Text = "A"
        Ch2Address3Cadence.Text = "A"
        Ch2Address4Cadence.Text = "A"
        Ch2Address5Cadence.Text = "A"
        Ch2Address6Cadence.Text = "A"
        Ch2Address7Cadence.Text = "A"
        Ch2Address8Cadence.Text = "A"
        Ch2Address9Cadence.Text = "U"
        Ch2Address10Cadence.Text = "B"
        Ch2Address11Cadence.Text = "B"
        Ch2Address12Cadence.Text = "B"
        Ch2Address13Cadence.Text = "B"
        Ch2Address14Cadence.Text = "B"
        Ch2Address15Cadence.Text = "B"

        Ch3Address1Cadence.Text = "A"
        Ch3Address2Cadence.Text = "A"
        Ch3Address3Cadence.Text = "A"
        Ch3Address4Cadence.Text = "A"
        Ch3Address5Cadence.Text = "A"
        Ch3Address6Cadence.Text = "A"
        Ch3Address7Cadence.Text = "A"
        Ch3Address8Cadence.Text = "A"
        Ch3Address9Cadence.Text = "U"
        Ch3Address10Cadence.Text = "B"
        Ch3Address11Cadence.Text = "B"
        Ch3Address12Cadence.Text = "B"
        Ch3Address13Cadence.Text = "B"
        Ch3Address14Cadence.Text = "B"
        Ch3Address15Cadence.Text = "B"

        Ch4Address1Cadence.Text = "A"
        Ch4Address2Cadence.Text = "A"
        Ch4Address3Cadence.Text = "A"
        Ch4Address4Cadence.Text = "A"
        Ch4Address5Cadence.Text = "A"
        Ch4Address6Cadence.Text = "A"
        Ch4Address7Cadence.Text = "A"
        Ch4Address8Cadence.Text = "A"
        Ch4Address9Cadence.Text = "U"
        Ch4Address10Cadence.Text = "B"
        Ch4Address11Cadence.Text = "B"
        Ch4Address12Cadence.Text = "B"
        Ch4Address13Cadence.Text = "B"
        Ch4Address14Cadence.Text = "B"
        Ch4Address15Cadence.Text = "B"

        Ch5Address1Cadence.Text = "A"
        Ch5Address2Cadence.Text = "A"
        Ch5Address3Cadence.Text = "A"
        Ch5Address4Cadence.Text = "A"
        Ch5Address5Cadence.Text = "A"
        Ch5Address6Cadence.Text = "A"
        Ch5Address7Cadence.Text = "A"
        Ch5Address8Cadence.Text = "A"
        Ch5Address9Cadence.Text = "U"
        Ch5Address10Cadence.Text = "B"
        Ch5Address11Cadence.Text = "B"
        Ch5Address12Cadence.Text = "B"
        Ch5Address13Cadence.Text = "B"
        Ch5Address14Cadence.Text = "B"
        Ch5Address15Cadence.Text = "B"

        ' Channel names carry the channel number, Watchdog-1 to Watchdog-5, spelled with a
        ' lowercase d, unlike the WatchDog address names above.
        Channel1Name.Text = "Watchdog-1"
        Channel2Name.Text = "Watchdog-2"
        Channel3Name.Text = "Watchdog-3"
        Channel4Name.Text = "Watchdog-4"
        Channel5Name.Text = "Watchdog-5"

        ' Only Channel1Name is made editable here, with a white background, a text cursor and
        ' ReadOnly False. Channel2Name to Channel5Name get new text, but their ReadOnly, colour
        ' and cursor are not written, so they keep the state they had.
        Channel1Name.BackColor = Color.White
        Channel1Name.Cursor = Cursors.IBeam
        Channel1Name.ReadOnly = False

        ' The two-tone timing defaults are written as text: 500 inter-tone gap, 200 for each
        ' tone's detecting time, 4.00 long tone length, 500 error-tone ignore period and 1.1
        ' frequency resolution. For users all of these except LongToneLength are hidden at the
        ' end, together with their msec, sec and percent labels.
        DurationOfInterToneGap.Text = "500"
        Tone1DetectingTime.Text = "200"
        Tone2DetectingTime.Text = "200"
        LongToneLength.Text = "4.00"
        LongToneIgnoreErrorTonePeriod.Text = "500"
        ToneFrequencyResolution.Text = "1.1"
        SimulcastYes.Checked = True
        ' ScanWaitingTime must be written before the user branch. That branch copies this 100 into
        ' ScanWaitingTimeInScan and then hides the original field.
        ScanWaitingTime.Text = "100"

        ' The reset defaults are the N-factor revert mode with an N-factor of 3.0 and a 60.0
        ' time-out. The alert option is automatic, yet ManualAlertTime still gets 3.0 whichever
        ' option is selected.
        ModeOfReset.Text = "N-factor revert reset"
        NFactorSetting.Text = "3.0"
        TimeOutTimer.Text = "60.0"
        AlertTimeOption.Text = "Automatic Alert time"
        ManualAlertTime.Text = "3.0"

        ' Both StandbyScreen and TwoToneAddressOrSpecialTextComboBox get the string Special Text,
        ' and Watch Dog is the special text itself. The power-up message is set on its own.
        PowerUpMessage.Text = "Welcome WatchDog"
        StandbyScreenSpecialText.Text = "Watch Dog"
        StandbyScreen.Text = "Special Text"
        TwoToneAddressOrSpecialTextComboBox.Text = "Special Text"

        ' DateFormat, PushToListen and the LCD and backlight hold times are plain text defaults
        ' that no branch below overrides.
        DateFormat.Text = "MM/DD"
        PushToListen.Text = "No"

        LcdHoldTime.Text = "10"
        BacklightHoldTime.Text = "5"
        BacklightOnOption.Text = "Press any key"

        ' The three message-option rows and their labels are made visible unconditionally. Nothing
        ' later in this method hides them, so they show for users and factory alike.
        AbilityDeleteMessage.Visible = True
        AbilityDeleteMessageLabel.Visible = True
        AbilityProtectMessage.Visible = True
        AbilityProtectMessageLabel.Visible = True
        MessageNumberOrder.Visible = True
        MessageNumberOrderLabel.Visible = True
        ' The label sits at Y 210 and RecordingMode beside it at 207.
        RecordingModeLabel.Location = New Point(69, 210)
        ' Neither branch at the end moves RecordingMode or its label, so this position applies to
        ' every session.
        RecordingMode.Location = New Point(242, 207)
        ' Voice recording and the delete and protect abilities all start Checked, with message
        ' numbering set to Increment and recording set to After alert.
        EnableVoiceRecording.CheckState = CheckState.Checked
        AbilityDeleteMessage.CheckState = CheckState.Checked  'There is enable after re-download
        AbilityProtectMessage.CheckState = CheckState.Checked
        MessageNumberOrder.Text = "Increment"
        RecordingMode.Text = "After alert"

        ' The scan defaults are 160 scan time, priority scan as the default mode, 160 scan-back
        ' time and 2.0 staying time on F2. For users the first three lose their controls below,
        ' but the values written here stay in the hidden controls' Text.
        ScanTimeForScan.Text = "160"
        DefaultScanMode.Text = "Priority scan"
        ScanBackTimeForPriorityScan.Text = "160"
        StayingTimeOnF2ForPriorityScan.Text = "2.0"
        AlertVolumeOption.Text = "Volume control"
        ' Power-up beep and vibrate counts are both 4, and the private option starts Unchecked.
        NumberOfPowerUpBeep.Text = "4"
        NumberOfPowerUpVibrate.Text = "4"
        EnablePrivateOption.CheckState = CheckState.Unchecked
        ' These are the default scan-back and staying-time rows, 35 pixels apart at Y 103 and 138.
        ' The user branch hides the scan-back row, moves staying time up to Y 68 and places
        ' ScanWaitingTimeInScan in the vacated Y 103 slot. The fields stay at X 303 throughout.
        ScanBackTimeLabel.Location = New Point(79, 103)
        ScanBackTimeForPriorityScan.Location = New Point(303, 100)
        ScanBackTimemsecLabel.Location = New Point(398, 103)
        ' Both staying-time labels sit at Y 138 and the field between them at 135.
        StayingTimeLabel.Location = New Point(79, 138)
        StayingTimeOnF2ForPriorityScan.Location = New Point(303, 135)
        StayingTimesecLabel.Location = New Point(398, 138)

        ' For users the height is changed again to 155 further down, while the width stays as set
        ' here.
        ScanRichTextBox.Size = New Size(401, 150)

        ' F1 and F2 each select one channel: F1 gets channel 1 and F2 gets channel 2. Priority
        ' scan and channel scan both start with channels 1 and 2 Checked and channels 3 to 5
        ' Unchecked, so the scan lists cover exactly the F1 and F2 channels.
        F1ChannelCh1.CheckState = CheckState.Checked
        F1ChannelCh2.CheckState = CheckState.Unchecked
        F1ChannelCh3.CheckState = CheckState.Unchecked
        F1ChannelCh4.CheckState = CheckState.Unchecked
        F1ChannelCh5.CheckState = CheckState.Unchecked

        F2ChannelCh1.CheckState = CheckState.Unchecked
        F2ChannelCh2.CheckState = CheckState.Checked
        F2ChannelCh3.CheckState = CheckState.Unchecked
        F2ChannelCh4.CheckState = CheckState.Unchecked
        F2ChannelCh5.CheckState = CheckState.Unchecked

        PriorityScanCh1.CheckState = CheckState.Checked
        PriorityScanCh2.CheckState = CheckState.Checked
        PriorityScanCh3.CheckState = CheckState.Unchecked
        PriorityScanCh4.CheckState = CheckState.Unchecked
        PriorityScanCh5.CheckState = CheckState.Unchecked

        ChannelScanCh1.CheckState = CheckState.Checked
        ChannelScanCh2.CheckState = CheckState.Checked
        ChannelScanCh3.CheckState = CheckState.Unchecked
        ChannelScanCh4.CheckState = CheckState.Unchecked
        ChannelScanCh5.CheckState = CheckState.Unchecked

        ' Battery saving starts on with 160 power-on time and 550 power-off time. The
        ' channel-priority-scan and selective-scan off times are 600 and 400.
        EnableBatterySaving.CheckState = CheckState.Checked
        BatteryPowerOnTime.Text = "160"
        BatteryPowerOffTime.Text = "550"
        ChannelPriorityScanBSOffTime.Text = "600"
        SelectiveScanBSOffTime.Text = "400"

        ' The three voltage thresholds descend: HighToMHighVoltage 3.80, MHighToMLowVoltage 3.70,
        ' MLowToLowVoltage 3.55. Each is 0.10 or 0.15 below the previous one and is written with
        ' two decimals.
        EnableLowBatteryAlarm.CheckState = CheckState.Checked
        EnableLowBatteryDisplay.CheckState = CheckState.Checked
        HighToMHighVoltage.Text = "3.80"
        MHighToMLowVoltage.Text = "3.70"
        MLowToLowVoltage.Text = "3.55"

        ' LcdContrast is set to 10 and, together with its value label, made visible for every
        ' session.
        LcdContrast.Text = "10"

        LcdContrast.Visible = True
        LcdContrastValueLabel.Visible = True


        ' The band spans 151.0000 to 159.0000, with the low end below the high end and both
        ' written with four decimals. Neither branch below changes them.
        LowEndFrequencyBand.Text = "151.0000"
        HighEndFrequencyBand.Text = "159.0000"

        'hide decompile user can not program
        If Form2.UserCYDEVEXVersion Then
            ' For users the serial number written at the top, 911000011, becomes read-only and
            ' uses the default cursor. The Else branch sets ReadOnly back to False.
            SerialNumber.ReadOnly = True
            SerialNumber.Cursor = Cursors.Default
            ' The version row is hidden a second time here, together with the model-ID and
            ' model-name rows.
            SetVersionRichTextBox.Visible = False
            SetVersion.Visible = False
            SetVersionLabel.Visible = False
            ModelIDsRichTextBox.Visible = False
            SetModelNameLabel.Visible = False
            SetModelNameRichTextBox.Visible = False

            ' The band, spacing and model-ID selectors and the Yes button are hidden for users.
            ' This method writes no value into them.
            VHFUHFLabel.Visible = False
            VHFOrUHF.Visible = False
            ChannelSpacingLabel.Visible = False
            ChannelSpacing.Visible = False
            BandLabel.Visible = False
            Band.Visible = False
            ModelIDsLabel.Visible = False
            ModelID.Visible = False
            J100ModelID.Visible = False
            YesLabel.Visible = False
            YesButton.Visible = False

            ' The factory tab is removed first through RemoveByKey, which matches the page's Name,
            ' and then through Remove with the page reference. The page is only taken out of
            ' TabControl2, not disposed. The Else branch never adds it back, so once removed it
            ' stays out for later calls.
            TabControl2.TabPages.RemoveByKey("FactorySettingTabPage")
            TabControl2.TabPages.Remove(FactorySettingTabPage)



            ' Fifteen two-tone timing controls disappear here: five labels, five fields and five
            ' unit labels. LongToneLength is not among them, and the hidden fields' Text still
            ' holds the defaults written above.
            DurationOfInterToneGapLabel.Visible = False
            FirstToneDetectingTimeLabel.Visible = False
            SecondToneDetectingTimeLabel.Visible = False
            LongToneIgnoreErrorTonePeriodLabel.Visible = False
            TwoToneFrequencyResolutionLabel.Visible = False
            DurationOfInterToneGap.Visible = False
            Tone1DetectingTime.Visible = False
            Tone2DetectingTime.Visible = False
            LongToneIgnoreErrorTonePeriod.Visible = False
            ToneFrequencyResolution.Visible = False
            DurationOfInterToneGapmsecLabel.Visible = False
            FirstToneDetectingTimemsecLabel.Visible = False
            SecondToneDetectingTimemsecLabel.Visible = False
            LongToneIgnoreErrorTonePeriodmsecLabel.Visible = False
            TwoToneFrequencyResolutionPercentLabel.Visible = False

            ' The ScanWaitingTime row leaves the two-tone page for users. Its value reappears on
            ' the scan page through ScanWaitingTimeInScan.
            ScanWaitingTimeLabel.Visible = False
            ScanWaitingTime.Visible = False
            ScanWaitingTimesecLabel.Visible = False
            ' With those rows hidden, the two-tone box shrinks to height 60 and the long-tone row
            ' moves up to Y 65, with its field at 63.
            TwoToneFrequencyRichTextBox.Height = 60
            LongToneLengthLabel.Location = New Point(75, 65)
            LongToneLength.Location = New Point(330, 63)
            LongToneLengthsecLabel.Location = New Point(422, 65)
            ' The reset group moves up, with the label 16 pixels right of and 8 pixels above its
            ' box: label at (60, 149), box at (44, 157). The alert-time group below keeps the same
            ' offset, at (60, 300) against (44, 308).
            ResetLabel.Location = New Point(60, 149)
            ResetRichTextBox.Location = New Point(44, 157)

            ' Rows inside the reset box are about 32 to 33 pixels apart: the labels sit at Y 181,
            ' 213 and 246, and each field sits 2 or 3 pixels higher, at 179, 211 and 243.
            ModeOfResetLabel.Location = New Point(77, 181)
            ModeOfReset.Location = New Point(189, 179)
            NFactorSettingLabel.Location = New Point(77, 213)
            NFactorSetting.Location = New Point(254, 211)
            ' This label sits at Y 214, its neighbours at 213 and 211.
            NFactorSettingsecLabel.Location = New Point(344, 214)
            TimeOutTimerLabel.Location = New Point(77, 246)
            TimeOutTimer.Location = New Point(254, 243)
            ' TimeOutTimersecLabel sits at Y 247, one pixel below its row label.
            TimeOutTimersecLabel.Location = New Point(344, 247)

            ' In the alert-time group the option label is at Y 332 and its field 21 pixels lower
            ' at 353. The manual-time row follows at Y 397, with its field at 395.
            AlertTimeLabel.Location = New Point(60, 300)
            AlertTimeRichTextBox.Location = New Point(44, 308)
            AlertTimeOptionLabel.Location = New Point(60, 332)
            AlertTimeOption.Location = New Point(85, 353)
            ManualAlertTimeLabel.Location = New Point(60, 397)
            ManualAlertTime.Location = New Point(176, 395)
            ManualAlertTimeSecLabel.Location = New Point(246, 397)

            ' This copy needs ScanWaitingTime to have been written first. It carries the 100 set
            ' above onto the scan page, so changing that default also changes what users see.
            ' Without the copy, the scan-page field would keep its previous text.
            ScanWaitingTimeInScan.Text = ScanWaitingTime.Text

            ' ModelName takes OldModelName, the only value in this method that is neither a
            ' literal nor copied from another control.
            ModelName.Text = OldModelName

            ' The scan-time, default-mode and scan-back rows are hidden for users. The scan box is
            ' then raised to height 155 and the staying-time and scan-waiting rows are moved up.
            ScanTimeForScanLabel.Visible = False
            ScanTimeForScan.Visible = False
            ScanTimeForScanmsecLabel.Visible = False

            DefaultScanModeLabel.Visible = False
            DefaultScanMode.Visible = False
            ScanBackTimeLabel.Visible = False
            ScanBackTimeForPriorityScan.Visible = False
            ScanBackTimemsecLabel.Visible = False
            ScanRichTextBox.Height = 155
            ' Staying time moves from Y 138 to 68, 70 pixels up. Its sec label uses X 397 here but
            ' 398 in the default layout.
            StayingTimeLabel.Location = New Point(79, 68)
            StayingTimeOnF2ForPriorityScan.Location = New Point(303, 65)
            StayingTimesecLabel.Location = New Point(397, 68)

            ' ScanWaitingTimeInScan fills the Y 103 / 100 slot that the scan-back row uses in the
            ' default layout. Users therefore see the copied 100 where factory sessions see
            ' scan-back time.
            ScanWaitingTimeInScanLabel.Location = New Point(79, 103)
            ScanWaitingTimeInScan.Location = New Point(303, 100)
            ScanWaitingTimesecInScanLabel.Location = New Point(397, 103)
        Else 'This for watchdog
            ' Factory sessions see ScanWaitingTime on the two-tone page, so the scan-page copy and
            ' both of its labels are hidden, and SerialNumber becomes editable. This branch only
            ' hides and unlocks; it does not undo positions or visibility set by the user branch.
            ScanWaitingTimeInScanLabel.Visible = False
            ScanWaitingTimesecInScanLabel.Visible = False
            ScanWaitingTimeInScan.Visible = False
            SerialNumber.ReadOnly = False

        End If 'Form2.UserCYDEVEXVersion = True 

    End Sub
End Class
