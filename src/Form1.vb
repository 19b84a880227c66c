' Declares the form's controls and the fixed tables the rest of Form1 reads from: tab pages,
' channel, scan, tone, alert and model-setting controls, all Friend WithEvents. It also holds a
' large set of shared constants. Most are Integer positions named ...Location that place every
' setting in one flat numbered layout, with Byte lengths for the text fields and four ID marker
' values at positions 0, 1, 214 and 215. Frequency bands appear twice, as display strings and as
' whole-MHz Min/Max pairs whose numbers match those strings. Apart from a few Public and Private
' fields that carry state between the form's other members, nothing here changes at run time, so
' editing a constant shifts the layout for all code that uses it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers elsewhere in the class attach to each control through Handles
    ''' clauses, and reassigning one of these fields moves those handlers to the new control. Friend
    ''' makes every control reachable from any code in the same assembly, not only from inside
    ''' Form1.
    ''' </summary>
    Friend WithEvents Configuration As System.Windows.Forms.TabPage
    Friend WithEvents FactorySettingTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ScanOthersTabPage As System.Windows.Forms.TabPage
    Friend WithEvents VoiceRecordTabPage As System.Windows.Forms.TabPage
    Friend WithEvents DisplayTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TwoToneTabPage As System.Windows.Forms.TabPage
    Friend WithEvents General1TabPage As System.Windows.Forms.TabPage
    Friend WithEvents General2TabPage As System.Windows.Forms.TabPage
    Friend WithEvents General3TabPage As System.Windows.Forms.TabPage
    Friend WithEvents General4TabPage As System.Windows.Forms.TabPage
    Friend WithEvents General5TabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The named tab pages above are the pages this tab control is expected to host; the pages and
    ''' their contents are arranged wherever the designer layout sets Controls and Parent, not in
    ''' these declarations.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents ModelName As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' The three switch-position combo boxes pair by name with SwitchPosition1Location to
    ''' SwitchPosition3Location (257 to 259), three consecutive positions, one per box.
    ''' </summary>
    Friend WithEvents SwitchPosition1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SwitchPosition3 As System.Windows.Forms.ComboBox
    Friend WithEvents SwitchPosition2 As System.Windows.Forms.ComboBox
    Friend WithEvents SetVersion As System.Windows.Forms.ComboBox
    Friend WithEvents SetVersionRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' The channel 1 band is held in a plain TextBox rather than a ComboBox, so unlike Band and
    ''' VHFOrUHF it is not limited to a list of choices.
    ''' </summary>
    Friend WithEvents CH1Band As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Ch1TextLabel As System.Windows.Forms.Label
    Friend WithEvents Ch1OffdutyLabel As System.Windows.Forms.Label
    Friend WithEvents Ch1PriorityLabel As System.Windows.Forms.Label
    Friend WithEvents Ch1CadenceLabel As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' Cadence, priority and off-duty controls for channel 1 are declared for addresses 1 to 3
    ''' only, while the position tables below reserve 15 address slots per channel, so those tables
    ''' are not a one-to-one map of the controls.
    ''' </summary>
    Friend WithEvents Ch1Address1Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch1Address1Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch1Address1OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Ch1Address3Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch1Address3Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch1Address3OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Ch1Address3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Ch1Address2Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch1Address2Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch1Address2OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Channel 5 has five Yes checkboxes, one for each of addresses 1 to 5; they are declared in
    ''' reverse order, and declaration order does not affect their behaviour.
    ''' </summary>
    Friend WithEvents Ch5Address5Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address4Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address3Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address2Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address1Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' A MaskedTextBox's Text can include the mask's literal characters, depending on its
    ''' TextMaskFormat, so code that reads this tone value as a number must allow for that format.
    ''' </summary>
    Friend WithEvents Ch1Address1Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents PushToListen As System.Windows.Forms.ComboBox
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Ch1Address2TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The long tone length chosen here pairs by name with LongToneLengthLocation (421).
    ''' </summary>
    Friend WithEvents LongToneLength As System.Windows.Forms.ComboBox
    Friend WithEvents ScanWaitingTimesecInScanLabel As System.Windows.Forms.Label
    Friend WithEvents ScanWaitingTimeInScanLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The scan waiting time pairs by name with ScanWaitingTimeLocation (401); the two labels
    ''' beside it carry its caption and its seconds unit.
    ''' </summary>
    Friend WithEvents ScanWaitingTimeInScan As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Channel 3's frequency is typed into a MaskedTextBox, so the same TextMaskFormat concern
    ''' applies to it as to the tone box above.
    ''' </summary>
    Friend WithEvents Ch3Frequency As System.Windows.Forms.MaskedTextBox
    Friend WithEvents AlertTimeLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The manual alert time pairs by name with ManualAlertTimeLocation (228), and its unit label
    ''' says seconds; AlertTimeOption and its rich text box sit beside it on the same group of
    ''' controls.
    ''' </summary>
    Friend WithEvents ManualAlertTime As System.Windows.Forms.ComboBox
    Friend WithEvents ManualAlertTimeLabel As System.Windows.Forms.Label
    Friend WithEvents AlertTimeOptionLabel As System.Windows.Forms.Label
    Friend WithEvents AlertTimeOption As System.Windows.Forms.ComboBox
    Friend WithEvents AlertTimeRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ManualAlertTimeSecLabel As System.Windows.Forms.Label
    Friend WithEvents Ch1ChannelNameLabel As System.Windows.Forms.Label
    Friend WithEvents Ch2ChannelNameLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The five channel name text boxes match Channel1NameLocation to Channel5NameLocation, each
    ''' slot ChannelNameTextLength (16) wide.
    ''' </summary>
    Friend WithEvents Channel2Name As System.Windows.Forms.TextBox
    Friend WithEvents Channel3Name As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Channel4Name As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Channel5Name As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Channel1Name As System.Windows.Forms.TextBox
    Friend WithEvents SetModelNameLabel As System.Windows.Forms.Label
    Friend WithEvents SetModelNameRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents BandLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' Band, ChannelSpacing, VHFOrUHF and ModelID are combo boxes, so their accepted values come
    ''' from item lists set outside these declarations.
    ''' </summary>
    Friend WithEvents Band As System.Windows.Forms.ComboBox
    Friend WithEvents ChannelSpacingLabel As System.Windows.Forms.Label
    Friend WithEvents ChannelSpacing As System.Windows.Forms.ComboBox
    Friend WithEvents VHFUHFLabel As System.Windows.Forms.Label
    Friend WithEvents VHFOrUHF As System.Windows.Forms.ComboBox
    Friend WithEvents ModelIDsLabel As System.Windows.Forms.Label
    Friend WithEvents ModelID As System.Windows.Forms.ComboBox
    Friend WithEvents YesButton As System.Windows.Forms.Button
    ''' <summary>
    ''' This button, its label and its rich text box form one group; the names alone do not show
    ''' what the button does.
    ''' </summary>
    Friend WithEvents ExchangeJ10J100 As System.Windows.Forms.Button
    Friend WithEvents ExchangeJ10J100Label As System.Windows.Forms.Label
    Friend WithEvents BoxExchangeJ10J100RichText As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    ''' <summary>
    ''' Priority scan has a single checkbox, for channel 1 only, while the F1 and F2 rows below each
    ''' have one checkbox for every channel from 1 to 5.
    ''' </summary>
    Friend WithEvents PriorityScanCh1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The F2 row's checkboxes are declared out of channel order (2, 3, 5, 4, 1); code that loops
    ''' over them must use the names, not declaration order.
    ''' </summary>
    Friend WithEvents F2ChannelCh2 As System.Windows.Forms.CheckBox
    Friend WithEvents F2ChannelCh3 As System.Windows.Forms.CheckBox
    Friend WithEvents F2ChannelCh5 As System.Windows.Forms.CheckBox
    Friend WithEvents F2ChannelCh4 As System.Windows.Forms.CheckBox
    Friend WithEvents F2ChannelCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Label As System.Windows.Forms.Label
    Friend WithEvents Ch5Label As System.Windows.Forms.Label
    Friend WithEvents Ch4Label As System.Windows.Forms.Label
    Friend WithEvents Ch2Label As System.Windows.Forms.Label
    Friend WithEvents Ch1Label As System.Windows.Forms.Label
    Friend WithEvents F2ChannelLabel As System.Windows.Forms.Label
    Friend WithEvents PriorityScanLabel As System.Windows.Forms.Label
    Friend WithEvents ChannelScanLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The F1 row, like F2, has one checkbox per channel; F1ChannelLocation (283) and
    ''' F2ChannelLocation (284) are each a single position, not one per channel.
    ''' </summary>
    Friend WithEvents F1ChannelCh2 As System.Windows.Forms.CheckBox
    Friend WithEvents F1ChannelCh3 As System.Windows.Forms.CheckBox
    Friend WithEvents F1ChannelCh5 As System.Windows.Forms.CheckBox
    Friend WithEvents F1ChannelCh4 As System.Windows.Forms.CheckBox
    Friend WithEvents ScanTableLabel As System.Windows.Forms.Label
    Friend WithEvents F1ChannelCh1 As System.Windows.Forms.CheckBox
    Friend WithEvents F1ChannelLabel As System.Windows.Forms.Label
    Friend WithEvents ScanTableRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox28 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents Label381 As System.Windows.Forms.Label
    Friend WithEvents Label382 As System.Windows.Forms.Label
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label386 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox37 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox38 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents Label391 As System.Windows.Forms.Label
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox39 As System.Windows.Forms.RichTextBox
    Friend WithEvents YesLabel As System.Windows.Forms.Label
    Friend WithEvents ModelIDsRichTextBox As System.Windows.Forms.RichTextBox

    ''' <summary>
    ''' Unlike the constants around it, this is a run-time Single field, so it starts at 0 until
    ''' some other member assigns it.
    ''' </summary>
    Public ToneFrequencySeparation As Single
    ''' <summary>
    ''' Tone frequencies are bounded to the inclusive-looking range 280 to 3400, a span of 3120;
    ''' both bounds are Single, so comparisons against them use floating-point values.
    ''' </summary>
    Public Const ToneFrequencyMinimum As Single = 280
    Public Const ToneFrequencyMaximum As Single = 3400
    ''' <summary>
    ''' A small Single margin of 0.001, named for the channel frequency's upper boundary; as a Const
    ''' it is folded into each expression that uses it.
    ''' </summary>
    Public Const ChannelFrequencyMaxBoundaryMinus As Single = 0.001F

    ''' <summary>
    ''' Band label strings, each written as low-high followed by MHz; the numbers in each label
    ''' match its Min/Max pair below, so changing one without the other makes the label and the
    ''' range disagree.
    ''' </summary>
    Public Const VHFA143151 As String = "143-151MHz"
    Public Const VHFB151159 As String = "151-159MHz"
    Public Const VHFC159167 As String = "159-167MHz"
    Public Const VHFD167175 As String = "167-175MHz"
    Public Const VHFE138143 As String = "138-143MHz"
    Public Const UHFK406414 As String = "406-414MHz"
    Public Const UHFL414422 As String = "414-422MHz"
    Public Const UHFM422430 As String = "422-430MHz"
    Public Const UHFN453461 As String = "453-461MHz"
    Public Const UHFB458464 As String = "458-464MHz"
    Public Const UHFA450458 As String = "450-458MHz"
    Public Const UHFC464470 As String = "464-470MHz"
    Public Const UHFD470476 As String = "470-476MHz"
    Public Const UHFE476482 As String = "476-482MHz"
    Public Const UHFF482488 As String = "482-488MHz"
    Public Const UHFG488494 As String = "488-494MHz"
    Public Const UHFH494500 As String = "494-500MHz"
    Public Const UHFI500506 As String = "500-506MHz"
    Public Const UHFJ506512 As String = "506-512MHz"

    ''' <summary>
    ''' Adjacent VHF ranges share their boundary: 151 is both VHFA's Max and VHFB's Min, and 159 and
    ''' 167 repeat the same way, so any range test must pick which band owns the shared edge value.
    ''' </summary>
    Public Const VHFA143151Min As Integer = 143
    Public Const VHFA143151Max As Integer = 151
    Public Const VHFB151159Min As Integer = 151
    Public Const VHFB151159Max As Integer = 159
    Public Const VHFC159167Min As Integer = 159
    Public Const VHFC159167Max As Integer = 167
    Public Const VHFD167175Min As Integer = 167
    Public Const VHFD167175Max As Integer = 175
    ''' <summary>
    ''' VHFE (138 to 143) sits below VHFA, and its Max of 143 equals VHFA's Min, so the five VHF
    ''' bands cover 138 to 175 without a gap.
    ''' </summary>
    Public Const VHFE138143Min As Integer = 138
    Public Const VHFE138143Max As Integer = 143
    ''' <summary>
    ''' 175 equals VHFD's Max, the highest VHF bound; every UHF Min is 406 or more, so a value above
    ''' 175 cannot fall inside any VHF range.
    ''' </summary>
    Public Const VHFFrequencyMax As Integer = 175

    ''' <summary>
    ''' UHFK, L and M chain edge to edge from 406 to 430, with shared boundaries at 414 and 422.
    ''' </summary>
    Public Const UHFK406414Min As Integer = 406
    Public Const UHFK406414Max As Integer = 414
    Public Const UHFL414422Min As Integer = 414
    Public Const UHFL414422Max As Integer = 422
    Public Const UHFM422430Min As Integer = 422
    Public Const UHFM422430Max As Integer = 430
    ''' <summary>
    ''' UHFN (453 to 461) overlaps both UHFA (450 to 458) and UHFB (458 to 464): 455, for example,
    ''' lies in both N and A, and 460 lies in both N and B, so a lookup that stops at its first
    ''' match depends on the order it checks them.
    ''' </summary>
    Public Const UHFN453461Min As Integer = 453
    Public Const UHFN453461Max As Integer = 461
    Public Const UHFB458464Min As Integer = 458
    Public Const UHFB458464Max As Integer = 464
    ''' <summary>
    ''' UHFA through UHFJ chain in steps of 6 or 8 MHz from 450 to 512, each Max equal to the next
    ''' band's Min, with UHFB's 458 to 464 listed out of letter order.
    ''' </summary>
    Public Const UHFA450458Min As Integer = 450
    Public Const UHFA450458Max As Integer = 458
    Public Const UHFC464470Min As Integer = 464
    Public Const UHFC464470Max As Integer = 470
    Public Const UHFD470476Min As Integer = 470
    Public Const UHFD470476Max As Integer = 476
    Public Const UHFE476482Min As Integer = 476
    Public Const UHFE476482Max As Integer = 482
    Public Const UHFF482488Min As Integer = 482
    Public Const UHFF482488Max As Integer = 488
    Public Const UHFG488494Min As Integer = 488
    Public Const UHFG488494Max As Integer = 494
    Public Const UHFH494500Min As Integer = 494
    Public Const UHFH494500Max As Integer = 500
    Public Const UHFI500506Min As Integer = 500
    Public Const UHFI500506Max As Integer = 506
    Public Const UHFJ506512Min As Integer = 506
    Public Const UHFJ506512Max As Integer = 512
    ''' <summary>
    ''' Holds a model name kept across calls, so later code can compare it with the current
    ''' ModelName text; it starts as Nothing until first assigned.
    ''' </summary>
    Public OldModelName As String
    ''' <summary>
    ''' Private flag, False by default, that lets the form skip one validation pass; whoever sets it
    ''' must clear it again or later validations stay skipped.
    ''' </summary>
    Private IgnoreValidatingOnce As Boolean
    ''' <summary>
    ''' String copy of the middle band value, paired by name with MiddleFrequencyBandLocation (210);
    ''' it is Nothing until assigned.
    ''' </summary>
    Public MiddleFrequencyBand As String

    ''' <summary>
    ''' SerialNumberLocation plus SerialNumberLength is 144, exactly PowerUpMessageLocation, so the
    ''' two fields sit back to back; making either longer would make them overlap.
    ''' </summary>
    Public Const SerialNumberLocation As Integer = 128
    Public Const PowerUpMessageLocation As Integer = 144
    ''' <summary>
    ''' ModelNameLocation plus ModelNameLength is 208, exactly LowEndFrequencyBandLocation, so the
    ''' model name slot also ends where the next field starts.
    ''' </summary>
    Public Const ModelNameLocation As Integer = 192
    ''' <summary>
    ''' Low, middle and high band sit at 208, 210 and 212, two positions apart and declared out of
    ''' numeric order, and the next slot, 214, is taken by ID3Location.
    ''' </summary>
    Public Const LowEndFrequencyBandLocation As Integer = 208
    Public Const HighEndFrequencyBandLocation As Integer = 212
    Public Const MiddleFrequencyBandLocation As Integer = 210
    ''' <summary>
    ''' Positions 220 to 225 run consecutively, then 226 is skipped before BackLightHoldTime at 227
    ''' and ManualAlertTime at 228.
    ''' </summary>
    Public Const FunctionSet1Location As Integer = 220
    Public Const NumberOfPowerUpBeepLocation As Integer = 221
    Public Const NumberOfPowerUpVibrateLocation As Integer = 222
    Public Const BatteryPowerOnTimeLocation As Integer = 223
    Public Const BatteryPowerOffTimeLocation As Integer = 224
    Public Const LcdHoldTimeLocation As Integer = 225
    Public Const BackLightHoldTimeLocation As Integer = 227
    Public Const ManualAlertTimeLocation As Integer = 228
    ''' <summary>
    ''' 240 plus StandbyScreenSpecialTextLength (16) is 256, exactly SetVersionLocation, so the
    ''' standby text fills the whole gap up to it.
    ''' </summary>
    Public Const StandbyScreenSpecialTextLocation As Integer = 240
    ''' <summary>
    ''' SetVersion and the three switch positions occupy 256 to 259, followed by
    ''' TwoToneAddressSpecialText at 260 and TotalRecordNumberForVoiceDisable at 261.
    ''' </summary>
    Public Const SetVersionLocation As Integer = 256
    Public Const SwitchPosition1Location As Integer = 257
    Public Const SwitchPosition2Location As Integer = 258
    Public Const SwitchPosition3Location As Integer = 259
    Public Const TwoToneAddressSpecialTextLocation As Integer = 260
    Public Const TotalRecordNumberForVoiceDisableLocation As Integer = 261
    ''' <summary>
    ''' Four position groups share one pattern: functions at 262 to 265, alerts at 267 to 270,
    ''' off-duty at 271 to 274 and PTL at 275 to 278, with 266 left between functions and alerts.
    ''' </summary>
    Public Const position1FunctionLocation As Integer = 262
    Public Const position2FunctionLocation As Integer = 263
    Public Const position3FunctionLocation As Integer = 264
    Public Const position4FunctionLocation As Integer = 265
    Public Const position1AlertLocation As Integer = 267
    Public Const position2AlertLocation As Integer = 268
    Public Const position3AlertLocation As Integer = 269
    Public Const position4AlertLocation As Integer = 270
    Public Const position1OffdutyLocation As Integer = 271
    Public Const position2OffdutyLocation As Integer = 272
    Public Const position3OffdutyLocation As Integer = 273
    Public Const position4OffdutyLocation As Integer = 274
    Public Const position1PTLLocation As Integer = 275
    Public Const position2PTLLocation As Integer = 276
    Public Const position3PTLLocation As Integer = 277
    Public Const position4PTLLocation As Integer = 278
    ''' <summary>
    ''' Positions 279 to 286 are single consecutive slots; each setting named here takes exactly
    ''' one.
    ''' </summary>
    Public Const ClockselectionLocation As Integer = 279
    Public Const SimulcastYesLocation As Integer = 280
    Public Const ChannelPriorityScanBSOffTimeLocation As Integer = 281
    Public Const SelectiveScanBSOffTimeLocation As Integer = 282
    Public Const F1ChannelLocation As Integer = 283
    Public Const F2ChannelLocation As Integer = 284
    Public Const PriorityScanChannelLocation As Integer = 285
    Public Const ChannelScanChannelLocation As Integer = 286
    ''' <summary>
    ''' A second block starts at 400; after ScanWaitingTime at 401 the next used position is 417,
    ''' leaving 402 to 416 unnamed.
    ''' </summary>
    Public Const ToneFrequencyResolutionLocation As Integer = 400
    Public Const ScanWaitingTimeLocation As Integer = 401
    ''' <summary>
    ''' 417 to 431 are consecutive single slots; 432 is skipped and ScanTimeForScan follows at 433.
    ''' </summary>
    Public Const FunctionSet2Location As Integer = 417
    Public Const DurationOfInterToneGapLocation As Integer = 418
    Public Const Tone1DetectingTimeLocation As Integer = 419
    Public Const Tone2DetectingTimeLocation As Integer = 420
    Public Const LongToneLengthLocation As Integer = 421
    Public Const LongToneIgnoreErrorTonePeriodLocation As Integer = 422
    Public Const ModeOfResetLocation As Integer = 423
    Public Const NFactorSettingLocation As Integer = 424
    Public Const TimeOutTimerLocation As Integer = 425
    Public Const ScanBackTimeForPriorityScanLocation As Integer = 426
    Public Const StayingTimeOnF2ForPriorityScanLocation As Integer = 427
    Public Const FunctionSet3Location As Integer = 428
    Public Const MLowToLowLocation As Integer = 429
    Public Const MHighToMLowLocation As Integer = 430
    Public Const HighToMHighLocation As Integer = 431
    Public Const ScanTimeForScanLocation As Integer = 433
    ''' <summary>
    ''' Channel frequency slots start at 512 and step by 32 per channel (512, 544, 576, 608, 640);
    ''' each Yes slot lies 16 after its channel's frequency slot, and channel 1 has no Yes position.
    ''' </summary>
    Public Const Ch1FrequencyLocation As Integer = 512
    Public Const Ch2FrequencyLocation As Integer = 544
    Public Const Ch2YesLocation As Integer = 560
    Public Const Ch3FrequencyLocation As Integer = 576
    Public Const Ch3YesLocation As Integer = 592
    Public Const Ch4FrequencyLocation As Integer = 608
    Public Const Ch4YesLocation As Integer = 624
    Public Const Ch5FrequencyLocation As Integer = 640
    Public Const Ch5YesLocation As Integer = 656
    ''' <summary>
    ''' Tone slots step by 5 per address, 15 addresses per channel, so a channel's addresses fill 75
    ''' positions; channel blocks start 80 apart, leaving 5 unused positions before the next
    ''' channel.
    ''' </summary>
    Public Const Ch1Address1Tone1MaskedTextBoxLocation As Integer = 768
    Public Const Ch1Address2Tone1MaskedTextBoxLocation As Integer = 773
    Public Const Ch1Address3Tone1MaskedTextBoxLocation As Integer = 778
    Public Const Ch1Address4Tone1MaskedTextBoxLocation As Integer = 783
    Public Const Ch1Address5Tone1MaskedTextBoxLocation As Integer = 788
    Public Const Ch1Address6Tone1MaskedTextBoxLocation As Integer = 793
    Public Const Ch1Address7Tone1MaskedTextBoxLocation As Integer = 798
    Public Const Ch1Address8Tone1MaskedTextBoxLocation As Integer = 803
    Public Const Ch1Address9Tone1MaskedTextBoxLocation As Integer = 808
    Public Const Ch1Address10Tone1MaskedTextBoxLocation As Integer = 813
    Public Const Ch1Address11Tone1MaskedTextBoxLocation As Integer = 818
    Public Const Ch1Address12Tone1MaskedTextBoxLocation As Integer = 823
    Public Const Ch1Address13Tone1MaskedTextBoxLocation As Integer = 828
    Public Const Ch1Address14Tone1MaskedTextBoxLocation As Integer = 833
    Public Const Ch1Address15Tone1MaskedTextBoxLocation As Integer = 838
    ''' <summary>
    ''' Channel 2's tone block begins at 848, which is 768 plus 80; for channel c and address a the
    ''' value is 768 + 80 * (c - 1) + 5 * (a - 1), so channel 2 address 3 is 768 + 80 + 10 = 858.
    ''' </summary>
    Public Const Ch2Address1Tone1MaskedTextBoxLocation As Integer = 848
    Public Const Ch2Address2Tone1MaskedTextBoxLocation As Integer = 853
    Public Const Ch2Address3Tone1MaskedTextBoxLocation As Integer = 858
    Public Const Ch2Address4Tone1MaskedTextBoxLocation As Integer = 863
    Public Const Ch2Address5Tone1MaskedTextBoxLocation As Integer = 868
    Public Const Ch2Address6Tone1MaskedTextBoxLocation As Integer = 873
    Public Const Ch2Address7Tone1MaskedTextBoxLocation As Integer = 878
    Public Const Ch2Address8Tone1MaskedTextBoxLocation As Integer = 883
    Public Const Ch2Address9Tone1MaskedTextBoxLocation As Integer = 888
    Public Const Ch2Address10Tone1MaskedTextBoxLocation As Integer = 893
    Public Const Ch2Address11Tone1MaskedTextBoxLocation As Integer = 898
    Public Const Ch2Address12Tone1MaskedTextBoxLocation As Integer = 903
    Public Const Ch2Address13Tone1MaskedTextBoxLocation As Integer = 908
    Public Const Ch2Address14Tone1MaskedTextBoxLocation As Integer = 913
    Public Const Ch2Address15Tone1MaskedTextBoxLocation As Integer = 918
    Public Const Ch3Address1Tone1MaskedTextBoxLocation As Integer = 928
    Public Const Ch3Address2Tone1MaskedTextBoxLocation As Integer = 933
    Public Const Ch3Address3Tone1MaskedTextBoxLocation As Integer = 938
    Public Const Ch3Address4Tone1MaskedTextBoxLocation As Integer = 943
    Public Const Ch3Address5Tone1MaskedTextBoxLocation As Integer = 948
    Public Const Ch3Address6Tone1MaskedTextBoxLocation As Integer = 953
    Public Const Ch3Address7Tone1MaskedTextBoxLocation As Integer = 958
    Public Const Ch3Address8Tone1MaskedTextBoxLocation As Integer = 963
    Public Const Ch3Address9Tone1MaskedTextBoxLocation As Integer = 968
    Public Const Ch3Address10Tone1MaskedTextBoxLocation As Integer = 973
    Public Const Ch3Address11Tone1MaskedTextBoxLocation As Integer = 978
    Public Const Ch3Address12Tone1MaskedTextBoxLocation As Integer = 983
    Public Const Ch3Address13Tone1MaskedTextBoxLocation As Integer = 988
    Public Const Ch3Address14Tone1MaskedTextBoxLocation As Integer = 993
    Public Const Ch3Address15Tone1MaskedTextBoxLocation As Integer = 998
    Public Const Ch4Address1Tone1MaskedTextBoxLocation As Integer = 1008
    Public Const Ch4Address2Tone1MaskedTextBoxLocation As Integer = 1013
    Public Const Ch4Address3Tone1MaskedTextBoxLocation As Integer = 1018
    Public Const Ch4Address4Tone1MaskedTextBoxLocation As Integer = 1023
    Public Const Ch4Address5Tone1MaskedTextBoxLocation As Integer = 1028
    Public Const Ch4Address6Tone1MaskedTextBoxLocation As Integer = 1033
    Public Const Ch4Address7Tone1MaskedTextBoxLocation As Integer = 1038
    Public Const Ch4Address8Tone1MaskedTextBoxLocation As Integer = 1043
    Public Const Ch4Address9Tone1MaskedTextBoxLocation As Integer = 1048
    Public Const Ch4Address10Tone1MaskedTextBoxLocation As Integer = 1053
    Public Const Ch4Address11Tone1MaskedTextBoxLocation As Integer = 1058
    Public Const Ch4Address12Tone1MaskedTextBoxLocation As Integer = 1063
    Public Const Ch4Address13Tone1MaskedTextBoxLocation As Integer = 1068
    Public Const Ch4Address14Tone1MaskedTextBoxLocation As Integer = 1073
    Public Const Ch4Address15Tone1MaskedTextBoxLocation As Integer = 1078
    ''' <summary>
    ''' The last tone slot, channel 5 address 15, starts at 1158, and 1158 plus 5 is 1163, which
    ''' stays below Channel1NameLocation at 1200.
    ''' </summary>
    Public Const Ch5Address1Tone1MaskedTextBoxLocation As Integer = 1088
    Public Const Ch5Address2Tone1MaskedTextBoxLocation As Integer = 1093
    Public Const Ch5Address3Tone1MaskedTextBoxLocation As Integer = 1098
    Public Const Ch5Address4Tone1MaskedTextBoxLocation As Integer = 1103
    Public Const Ch5Address5Tone1MaskedTextBoxLocation As Integer = 1108
    Public Const Ch5Address6Tone1MaskedTextBoxLocation As Integer = 1113
    Public Const Ch5Address7Tone1MaskedTextBoxLocation As Integer = 1118
    Public Const Ch5Address8Tone1MaskedTextBoxLocation As Integer = 1123
    Public Const Ch5Address9Tone1MaskedTextBoxLocation As Integer = 1128
    Public Const Ch5Address10Tone1MaskedTextBoxLocation As Integer = 1133
    Public Const Ch5Address11Tone1MaskedTextBoxLocation As Integer = 1138
    Public Const Ch5Address12Tone1MaskedTextBoxLocation As Integer = 1143
    Public Const Ch5Address13Tone1MaskedTextBoxLocation As Integer = 1148
    Public Const Ch5Address14Tone1MaskedTextBoxLocation As Integer = 1153
    Public Const Ch5Address15Tone1MaskedTextBoxLocation As Integer = 1158
    ''' <summary>
    ''' Name slots step by 16, equal to ChannelNameTextLength, so the five names fill 1200 to 1279
    ''' with no gap and end just before Ch1Address1TextBoxLocation (1280).
    ''' </summary>
    Public Const Channel1NameLocation As Integer = 1200
    Public Const Channel2NameLocation As Integer = 1216
    Public Const Channel3NameLocation As Integer = 1232
    Public Const Channel4NameLocation As Integer = 1248
    Public Const Channel5NameLocation As Integer = 1264
    ''' <summary>
    ''' Address text slots step by 16 while ChannelAddressTextLength is 14, leaving 2 spare
    ''' positions after each address text.
    ''' </summary>
    Public Const Ch1Address1TextBoxLocation As Integer = 1280
    Public Const Ch1Address2TextBoxLocation As Integer = 1296
    Public Const Ch1Address3TextBoxLocation As Integer = 1312
    Public Const Ch1Address4TextBoxLocation As Integer = 1328
    Public Const Ch1Address5TextBoxLocation As Integer = 1344
    Public Const Ch1Address6TextBoxLocation As Integer = 1360
    Public Const Ch1Address7TextBoxLocation As Integer = 1376
    Public Const Ch1Address8TextBoxLocation As Integer = 1392
    Public Const Ch1Address9TextBoxLocation As Integer = 1408
    Public Const Ch1Address10TextBoxLocation As Integer = 1424
    Public Const Ch1Address11TextBoxLocation As Integer = 1440
    Public Const Ch1Address12TextBoxLocation As Integer = 1456
    Public Const Ch1Address13TextBoxLocation As Integer = 1472
    Public Const Ch1Address14TextBoxLocation As Integer = 1488
    Public Const Ch1Address15TextBoxLocation As Integer = 1504
    ''' <summary>
    ''' Address text blocks start 256 apart (1280, 1536, 1792, 2048, 2304); fifteen 16-wide slots
    ''' take 240, so 16 positions separate the end of one channel from the next. Worked: channel 2
    ''' address 3 is 1280 + 256 + 32 = 1568.
    ''' </summary>
    Public Const Ch2Address1TextBoxLocation As Integer = 1536
    Public Const Ch2Address2TextBoxLocation As Integer = 1552
    Public Const Ch2Address3TextBoxLocation As Integer = 1568
    Public Const Ch2Address4TextBoxLocation As Integer = 1584
    Public Const Ch2Address5TextBoxLocation As Integer = 1600
    Public Const Ch2Address6TextBoxLocation As Integer = 1616
    Public Const Ch2Address7TextBoxLocation As Integer = 1632
    Public Const Ch2Address8TextBoxLocation As Integer = 1648
    Public Const Ch2Address9TextBoxLocation As Integer = 1664
    Public Const Ch2Address10TextBoxLocation As Integer = 1680
    Public Const Ch2Address11TextBoxLocation As Integer = 1696
    Public Const Ch2Address12TextBoxLocation As Integer = 1712
    Public Const Ch2Address13TextBoxLocation As Integer = 1728
    Public Const Ch2Address14TextBoxLocation As Integer = 1744
    Public Const Ch2Address15TextBoxLocation As Integer = 1760
    Public Const Ch3Address1TextBoxLocation As Integer = 1792
    Public Const Ch3Address2TextBoxLocation As Integer = 1808
    Public Const Ch3Address3TextBoxLocation As Integer = 1824
    Public Const Ch3Address4TextBoxLocation As Integer = 1840
    Public Const Ch3Address5TextBoxLocation As Integer = 1856
    Public Const Ch3Address6TextBoxLocation As Integer = 1872
    Public Const Ch3Address7TextBoxLocation As Integer = 1888
    Public Const Ch3Address8TextBoxLocation As Integer = 1904
    Public Const Ch3Address9TextBoxLocation As Integer = 1920
    Public Const Ch3Address10TextBoxLocation As Integer = 1936
    Public Const Ch3Address11TextBoxLocation As Integer = 1952
    Public Const Ch3Address12TextBoxLocation As Integer = 1968
    Public Const Ch3Address13TextBoxLocation As Integer = 1984
    Public Const Ch3Address14TextBoxLocation As Integer = 2000
    Public Const Ch3Address15TextBoxLocation As Integer = 2016
    Public Const Ch4Address1TextBoxLocation As Integer = 2048
    Public Const Ch4Address2TextBoxLocation As Integer = 2064
    Public Const Ch4Address3TextBoxLocation As Integer = 2080
    Public Const Ch4Address4TextBoxLocation As Integer = 2096
    Public Const Ch4Address5TextBoxLocation As Integer = 2112
    Public Const Ch4Address6TextBoxLocation As Integer = 2128
    Public Const Ch4Address7TextBoxLocation As Integer = 2144
    Public Const Ch4Address8TextBoxLocation As Integer = 2160
    Public Const Ch4Address9TextBoxLocation As Integer = 2176
    Public Const Ch4Address10TextBoxLocation As Integer = 2192
    Public Const Ch4Address11TextBoxLocation As Integer = 2208
    Public Const Ch4Address12TextBoxLocation As Integer = 2224
    Public Const Ch4Address13TextBoxLocation As Integer = 2240
    Public Const Ch4Address14TextBoxLocation As Integer = 2256
    Public Const Ch4Address15TextBoxLocation As Integer = 2272
    Public Const Ch5Address1TextBoxLocation As Integer = 2304
    Public Const Ch5Address2TextBoxLocation As Integer = 2320
    Public Const Ch5Address3TextBoxLocation As Integer = 2336
    Public Const Ch5Address4TextBoxLocation As Integer = 2352
    Public Const Ch5Address5TextBoxLocation As Integer = 2368
    Public Const Ch5Address6TextBoxLocation As Integer = 2384
    Public Const Ch5Address7TextBoxLocation As Integer = 2400
    Public Const Ch5Address8TextBoxLocation As Integer = 2416
    Public Const Ch5Address9TextBoxLocation As Integer = 2432
    Public Const Ch5Address10TextBoxLocation As Integer = 2448
    Public Const Ch5Address11TextBoxLocation As Integer = 2464
    Public Const Ch5Address12TextBoxLocation As Integer = 2480
    Public Const Ch5Address13TextBoxLocation As Integer = 2496
    Public Const Ch5Address14TextBoxLocation As Integer = 2512
    ''' <summary>
    ''' 2528 plus 16 is 2544, the end of the last address slot, and it is the highest position
    ''' declared in this table.
    ''' </summary>
    Public Const Ch5Address15TextBoxLocation As Integer = 2528
    ''' <summary>
    ''' These four positions (18, 20, 21, 22) lie far below the other named slots, between
    ''' ID2Location (1) and SerialNumberLocation (128); position 19 is not named, and
    ''' Menu2ndFrequency lacks the Location suffix but is used the same way, as an Integer position.
    ''' </summary>
    Public Const DefaultScanModeLocation As Integer = 18
    Public Const RecordingModeLocation As Integer = 20
    Public Const LcdContrastValueLocation As Integer = 21
    Public Const Menu2ndFrequency As Integer = 22


    ''' <summary>
    ''' The four ID positions are split into two pairs: 0 and 1 at the very start, and 214 and 215
    ''' right after the high-band slot at 212.
    ''' </summary>
    Public Const ID1Location As Integer = 0
    Public Const ID2Location As Integer = 1
    Public Const ID3Location As Integer = 214
    Public Const ID4Location As Integer = 215
    ''' <summary>
    ''' The four values are Byte constants, each matched by number to the ID position declared above
    ''' it.
    ''' </summary>
    Public Const ID1Value As Byte = 85   '0x55
    Public Const ID2Value As Byte = 170  '0xAA
    Public Const ID3Value As Byte = 0    '0x00
    Public Const ID4Value As Byte = 255  '0xFF
    ''' <summary>
    ''' All text lengths are Byte, and only ChannelAddressTextLength differs at 14; the others are
    ''' all 16, matching the 16-position stride of their slots.
    ''' </summary>
    Public Const SerialNumberLength As Byte = 16
    Public Const ModelNameLength As Byte = 16
    Public Const StandbyScreenSpecialTextLength As Byte = 16
    Public Const PowerUpMessageLength As Byte = 16
    Public Const ChannelAddressTextLength As Byte = 14
    Public Const ChannelNameTextLength As Byte = 16

    ''' <summary>
    ''' Public Boolean shared with the form's other members; it starts False until set.
    ''' </summary>
    Public ReadFromWrite As Boolean
    ''' <summary>
    ''' Public text buffer kept on the form; it is Nothing until assigned, so appending to it with
    ''' &amp; still works, since VB treats Nothing as an empty string there.
    ''' </summary>
    Public PrintText As String
    ''' <summary>
    ''' Holds one character, which other members can set from key input; as a Char it starts as
    ''' Chr(0) until assigned.
    ''' </summary>
    Public KeyInChar As Char

End Class
