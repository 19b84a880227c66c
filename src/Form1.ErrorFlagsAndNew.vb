' Form1 keeps public Boolean error flags for tone and channel frequencies, the option lists for
' switch positions and radio bands, and the constructor that prepares the form. All the error
' flags start False, and code elsewhere in the class can read or set them. The constructor first
' tries to open the serial port named in Form2's PortCom text, then fills in the defaults for the
' four positions. Next it calls InitializeAll, assigns the model name, picks the title suffix from
' Form2.UserCYDEVEXVersion and shows the form.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private AllowVoiceRecording As Boolean = True
    Public J10Version As Boolean = True
    Public ExchangeJ10J100Flag As Boolean = False
    ''' <summary>
    ''' There are five flags each for tone range, separation and exception errors, numbered 1 to 5,
    ''' and all of them start False.
    ''' </summary>
    Public General1ToneFrequencyRangeError As Boolean = False
    Public General2ToneFrequencyRangeError As Boolean = False
    Public General3ToneFrequencyRangeError As Boolean = False
    Public General4ToneFrequencyRangeError As Boolean = False
    Public General5ToneFrequencyRangeError As Boolean = False
    Public General1ToneFrequencySeparationError As Boolean = False
    Public General2ToneFrequencySeparationError As Boolean = False
    Public General3ToneFrequencySeparationError As Boolean = False
    Public General4ToneFrequencySeparationError As Boolean = False
    Public General5ToneFrequencySeparationError As Boolean = False
    Public General1ToneFrequencyExceptionError As Boolean = False
    Public General2ToneFrequencyExceptionError As Boolean = False
    Public General3ToneFrequencyExceptionError As Boolean = False
    Public General4ToneFrequencyExceptionError As Boolean = False
    Public General5ToneFrequencyExceptionError As Boolean = False
    ''' <summary>
    ''' Channels 1 to 5 each get exception, division and range flags, all starting False.
    ''' </summary>
    Public Ch1FrequencyExceptionError As Boolean = False
    Public Ch2FrequencyExceptionError As Boolean = False
    Public Ch3FrequencyExceptionError As Boolean = False
    Public Ch4FrequencyExceptionError As Boolean = False
    Public Ch5FrequencyExceptionError As Boolean = False
    Public Ch1FrequencyDivisionError As Boolean = False
    Public Ch2FrequencyDivisionError As Boolean = False
    Public Ch3FrequencyDivisionError As Boolean = False
    Public Ch4FrequencyDivisionError As Boolean = False
    Public Ch5FrequencyDivisionError As Boolean = False
    Public Ch1FrequencyRangeError As Boolean = False
    Public Ch2FrequencyRangeError As Boolean = False
    Public Ch3FrequencyRangeError As Boolean = False
    Public Ch4FrequencyRangeError As Boolean = False
    Public Ch5FrequencyRangeError As Boolean = False
    Public DisableModelIDSelectedIndexChangeOnce As Boolean = True
    Private SwitchPositionSingleFrequency As String() = {"F1 tone alert", "F1 vibrate alert", "F1 tone/vibrate", "F1 tone alert off duty", "F1 vibrate alert off duty", "F1 tone/vibrate alert off duty"}
    ''' <summary>
    ''' This array holds the six F1 entries of SwitchPositionSingleFrequency followed by six F2
    ''' entries, twelve in all.
    ''' </summary>
    Private SwitchPositionTwoFrequency As String() = {"F1 tone alert", "F1 vibrate alert", "F1 tone/vibrate", "F1 tone alert off duty", "F1 vibrate alert off duty", "F1 tone/vibrate alert off duty", "F2 tone alert", "F2 vibrate alert", "F2 tone/vibrate", "F2 tone alert off duty", "F2 vibrate alet off duty", "F2 tone/vibrate alert off duty"}
    ''' <summary>
    ''' This array has the same twelve entries as SwitchPositionTwoFrequency, with "Scan" added as a
    ''' thirteenth.
    ''' </summary>
    Private SwitchPosition2TwoFrequency As String() = {"F1 tone alert", "F1 vibrate alert", "F1 tone/vibrate", "F1 tone alert off duty", "F1 vibrate alert off duty", "F1 tone/vibrate alert off duty", "F2 tone alert", "F2 vibrate alert", "F2 tone/vibrate", _
                                                       "F2 tone alert off duty", "F2 vibrate alet off duty", "F2 tone/vibrate alert off duty", "Scan"}
    Private positionSingleFrequency As String() = {"F1 Selective Call", "F1 Monitor"}
    ''' <summary>
    ''' The first two entries match positionSingleFrequency, followed by five F2 and scan entries.
    ''' </summary>
    Private positionTwoFrequency As String() = {"F1 Selective Call", "F1 Monitor", "F2 Selective Call", "F2 Monitor", "Priority Scan", "Channel Scan", "Selective Call Scan"}

    ''' <summary>
    ''' Each label is a letter, a colon and a range. In VHF, letter E holds the lowest range but
    ''' comes last. In UHF, N (453-461) overlaps A and B.
    ''' </summary>
    Private VHFBand As String() = {"A:143-151", "B:151-159", "C:159-167", "D:167-175", "E:135-143"}
    Private UHFBand As String() = {"A:450-458", "B:458-464", "C:464-470", "D:470-476", "E:476-482", "F:482-488", "G:488-494", "H:494-500", "I:500-506", "J:506-512", "K:406-414", "L:414-422", "M:422-430", "N:453-461"}
    Private ToneFrequencyErrorMessage As String = "Invalid Tone Frequency"
    Private ToneFrequencyErrorTitle As String = "J10 CYDEVEX"
    Public CYDEVEXReadCompleted As Boolean = False
    Public J10OldVersion As Boolean = False
    Private print_Font As New Font("MingLiu", 10)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Notice.Text = " "
        ' Any exception from setting the port name or opening the port lands in the Catch block,
        ' so construction carries on without a working port.
        Try
            SerialPort1.PortName = Form2.PortCom.Text
            SerialPort1.Open()

            ' Both buffers are emptied straight after opening, so later traffic starts with no
            ' leftover bytes.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
        Catch ex As Exception
            ' Only the notice text and the ForeColor of the Write and Read buttons change here.
            Me.Notice.Text = "Serial Port Failure"
            Me.WriteButton.ForeColor = Color.Gray
            Me.ReadButton.ForeColor = Color.Gray

        End Try

        ' OldModelName is set before InitializeAll runs and is copied into ModelName after it, so
        ' the model box ends up showing this value.
        OldModelName = "A4A1WDA2152B"
        ' Each of the four positions gets a function, an alert type, and unchecked Offduty and PTL
        ' boxes.
        Me.position1Function.Text = "F1 Selective Call"
        Me.position1Alert.Text = "Tone alert"
        Me.position1Offduty.CheckState = CheckState.Unchecked
        Me.position1PTL.CheckState = CheckState.Unchecked

        Me.position2Function.Text = "Channel Scan"
        Me.position2Alert.Text = "Tone/Vibrate alert"
        Me.position2Offduty.CheckState = CheckState.Unchecked
        Me.position2PTL.CheckState = CheckState.Unchecked

        Me.position3Function.Text = "F2 Selective Call"
        Me.position3Alert.Text = "Tone alert"
        Me.position3Offduty.CheckState = CheckState.Unchecked
        Me.position3PTL.CheckState = CheckState.Unchecked

        Me.position4Function.Text = "F1 Selective Call"
        Me.position4Alert.Text = "Vibrate alert"
        Me.position4Offduty.CheckState = CheckState.Unchecked
        Me.position4PTL.CheckState = CheckState.Unchecked

        Me.Clockselection.Text = "High"


        InitializeAll()
        Me.ModelName.Text = OldModelName


        ' The title ends in "V0.3F" when Form2.UserCYDEVEXVersion is True and in "V0.3N"
        ' otherwise.
        If Form2.UserCYDEVEXVersion = True Then
            Me.Text = " Watch Dog Programming Software                                         V0.3F"
        Else
            Me.Text = " Watch Dog Programming Software                                         V0.3N"
        End If
        ' Show is called inside the constructor, so the form appears as soon as it is built.
        Me.Show()

    End Sub
End Class
