Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: the Windows Form Designer requires the following procedure
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeConfigurationAndFactoryPages()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Ch5Yes = New System.Windows.Forms.CheckBox
        Me.Label319 = New System.Windows.Forms.Label
        Me.Ch5Frequency = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address15Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address14Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address13Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address12Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address11Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address10Tone2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address10Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address9Tone2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address9Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address8Tone2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address8Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address7Tone2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address7Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address6Tone2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address6Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address5Tone2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address5Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address4Tone2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address4Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address3Tone2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address3Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address2Tone2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address2Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address1Tone2MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address1Tone1MaskedTextBox = New System.Windows.Forms.MaskedTextBox
        Me.Ch5Address15Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address15Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address15OffDuty = New System.Windows.Forms.CheckBox
        Me.Ch5Address15TextBox = New System.Windows.Forms.TextBox
        Me.Label320 = New System.Windows.Forms.Label
        Me.Ch5Address14Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address14Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address14OffDuty = New System.Windows.Forms.CheckBox
        Me.Ch5Address14TextBox = New System.Windows.Forms.TextBox
        Me.Label321 = New System.Windows.Forms.Label
        Me.Ch5Address13Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address13Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address13OffDuty = New System.Windows.Forms.CheckBox
        Me.Ch5Address13TextBox = New System.Windows.Forms.TextBox
        Me.Label322 = New System.Windows.Forms.Label
        Me.Ch5Address12Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address12Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address12OffDuty = New System.Windows.Forms.CheckBox
        Me.Ch5Address12TextBox = New System.Windows.Forms.TextBox
        Me.Label323 = New System.Windows.Forms.Label
        Me.Ch5Address11Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address11Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address11OffDuty = New System.Windows.Forms.CheckBox
        Me.Ch5Address11TextBox = New System.Windows.Forms.TextBox
        Me.Label324 = New System.Windows.Forms.Label
        Me.Ch5Address10Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address10Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address10OffDuty = New System.Windows.Forms.CheckBox
        Me.Label325 = New System.Windows.Forms.Label
        Me.Ch5Address10TextBox = New System.Windows.Forms.TextBox
        Me.Label326 = New System.Windows.Forms.Label
        Me.Ch5Address9Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address9Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address9OffDuty = New System.Windows.Forms.CheckBox
        Me.Label327 = New System.Windows.Forms.Label
        Me.Ch5Address9TextBox = New System.Windows.Forms.TextBox
        Me.Label328 = New System.Windows.Forms.Label
        Me.Ch5Address8Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address8Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address8OffDuty = New System.Windows.Forms.CheckBox
        Me.Label329 = New System.Windows.Forms.Label
        Me.Ch5Address8TextBox = New System.Windows.Forms.TextBox
        Me.Label330 = New System.Windows.Forms.Label
        Me.Ch5Address7Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address7Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address7OffDuty = New System.Windows.Forms.CheckBox
        Me.Label331 = New System.Windows.Forms.Label
        Me.Ch5Address7TextBox = New System.Windows.Forms.TextBox
        Me.Label332 = New System.Windows.Forms.Label
        Me.Ch5Address6Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address6Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address6OffDuty = New System.Windows.Forms.CheckBox
        Me.Label333 = New System.Windows.Forms.Label
        Me.Ch5Address6TextBox = New System.Windows.Forms.TextBox
        Me.Label334 = New System.Windows.Forms.Label
        Me.Ch5Address5Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address5Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address5OffDuty = New System.Windows.Forms.CheckBox
        Me.Label335 = New System.Windows.Forms.Label
        Me.Ch5Address5TextBox = New System.Windows.Forms.TextBox
        Me.Label336 = New System.Windows.Forms.Label
        Me.Ch5Address4Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address4Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address4OffDuty = New System.Windows.Forms.CheckBox
        Me.Label337 = New System.Windows.Forms.Label
        Me.Ch5Address4TextBox = New System.Windows.Forms.TextBox
        Me.Label338 = New System.Windows.Forms.Label
        Me.Ch5Address3Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address3Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address3OffDuty = New System.Windows.Forms.CheckBox
        Me.Label339 = New System.Windows.Forms.Label
        Me.Ch5Address3TextBox = New System.Windows.Forms.TextBox
        Me.Label340 = New System.Windows.Forms.Label
        Me.Ch5Address2Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address2Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address2OffDuty = New System.Windows.Forms.CheckBox
        Me.Label341 = New System.Windows.Forms.Label
        Me.Ch5Address2TextBox = New System.Windows.Forms.TextBox
        Me.Label342 = New System.Windows.Forms.Label
        Me.Ch5Address1Cadence = New System.Windows.Forms.ComboBox
        Me.Ch5Address1Priority = New System.Windows.Forms.CheckBox
        Me.Ch5Address1OffDuty = New System.Windows.Forms.CheckBox
        Me.Label343 = New System.Windows.Forms.Label
        Me.Label344 = New System.Windows.Forms.Label
        Me.Label345 = New System.Windows.Forms.Label
        Me.Label346 = New System.Windows.Forms.Label
        Me.Label347 = New System.Windows.Forms.Label
        Me.Label348 = New System.Windows.Forms.Label
        Me.Label349 = New System.Windows.Forms.Label
        Me.Label350 = New System.Windows.Forms.Label
        Me.Label351 = New System.Windows.Forms.Label
        Me.Label352 = New System.Windows.Forms.Label
        Me.Label353 = New System.Windows.Forms.Label
        Me.Label354 = New System.Windows.Forms.Label
        Me.Label355 = New System.Windows.Forms.Label
        Me.Label356 = New System.Windows.Forms.Label
        Me.Label357 = New System.Windows.Forms.Label
        Me.Ch5Address1TextBox = New System.Windows.Forms.TextBox
        Me.Label358 = New System.Windows.Forms.Label
        Me.Label359 = New System.Windows.Forms.Label
        Me.Label360 = New System.Windows.Forms.Label
        Me.Label361 = New System.Windows.Forms.Label
        Me.Label362 = New System.Windows.Forms.Label
        Me.Label363 = New System.Windows.Forms.Label
        Me.Label364 = New System.Windows.Forms.Label
        Me.Label365 = New System.Windows.Forms.Label
        Me.Label366 = New System.Windows.Forms.Label
        Me.Ch5Band = New System.Windows.Forms.TextBox
        Me.Label367 = New System.Windows.Forms.Label
        Me.Label368 = New System.Windows.Forms.Label
        Me.Label369 = New System.Windows.Forms.Label
        Me.RichTextBox31 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox36 = New System.Windows.Forms.RichTextBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.ComboBox44 = New System.Windows.Forms.ComboBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.ComboBox45 = New System.Windows.Forms.ComboBox
        Me.ComboBox46 = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.ComboBox47 = New System.Windows.Forms.ComboBox
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox
        Me.SaveButton = New System.Windows.Forms.Button
        Me.ReadButton = New System.Windows.Forms.Button
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.Notice = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label92 = New System.Windows.Forms.Label
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.RichTextBox22 = New System.Windows.Forms.RichTextBox
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.RichTextBox23 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox24 = New System.Windows.Forms.RichTextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label370 = New System.Windows.Forms.Label
        Me.Label371 = New System.Windows.Forms.Label
        Me.Label375 = New System.Windows.Forms.Label
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Label376 = New System.Windows.Forms.Label
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.Label377 = New System.Windows.Forms.Label
        Me.RichTextBox28 = New System.Windows.Forms.RichTextBox
        Me.Label378 = New System.Windows.Forms.Label
        Me.Label379 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.Label380 = New System.Windows.Forms.Label
        Me.Label381 = New System.Windows.Forms.Label
        Me.Label382 = New System.Windows.Forms.Label
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.Label383 = New System.Windows.Forms.Label
        Me.Label384 = New System.Windows.Forms.Label
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.Label385 = New System.Windows.Forms.Label
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.Label386 = New System.Windows.Forms.Label
        Me.RichTextBox37 = New System.Windows.Forms.RichTextBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.Label387 = New System.Windows.Forms.Label
        Me.Label388 = New System.Windows.Forms.Label
        Me.Label389 = New System.Windows.Forms.Label
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox
        Me.Label390 = New System.Windows.Forms.Label
        Me.Label391 = New System.Windows.Forms.Label
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.Label392 = New System.Windows.Forms.Label
        Me.Label393 = New System.Windows.Forms.Label
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox
        Me.Configuration.SuspendLayout()
        Me.FactorySettingTabPage.SuspendLayout()
        Me.ScanOthersTabPage.SuspendLayout()
        Me.VoiceRecordTabPage.SuspendLayout()
        Me.DisplayTabPage.SuspendLayout()
        Me.TwoToneTabPage.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.General1TabPage.SuspendLayout()
        Me.General2TabPage.SuspendLayout()
        Me.General3TabPage.SuspendLayout()
        Me.General4TabPage.SuspendLayout()
        Me.General5TabPage.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.SuspendLayout()
        '
        'Configuration
        '
        resources.ApplyResources(Me.Configuration, "Configuration")
        Me.Configuration.BackColor = System.Drawing.Color.LightGray
        Me.Configuration.Controls.Add(Me.J100ModelID)
        Me.Configuration.Controls.Add(Me.position4PTL)
        Me.Configuration.Controls.Add(Me.position4Offduty)
        Me.Configuration.Controls.Add(Me.position4Alert)
        Me.Configuration.Controls.Add(Me.position4Function)
        Me.Configuration.Controls.Add(Me.position4Label)
        Me.Configuration.Controls.Add(Me.position3PTL)
        Me.Configuration.Controls.Add(Me.position3Offduty)
        Me.Configuration.Controls.Add(Me.position3Alert)
        Me.Configuration.Controls.Add(Me.position3Function)
        Me.Configuration.Controls.Add(Me.position2PTL)
        Me.Configuration.Controls.Add(Me.position2Offduty)
        Me.Configuration.Controls.Add(Me.position2Alert)
        Me.Configuration.Controls.Add(Me.position2Function)
        Me.Configuration.Controls.Add(Me.position1PTL)
        Me.Configuration.Controls.Add(Me.position1Offduty)
        Me.Configuration.Controls.Add(Me.OffdutyLabel)
        Me.Configuration.Controls.Add(Me.PTLLabel)
        Me.Configuration.Controls.Add(Me.SwitchAlertLabel)
        Me.Configuration.Controls.Add(Me.position1Alert)
        Me.Configuration.Controls.Add(Me.FunctionLabel)
        Me.Configuration.Controls.Add(Me.SwitchPositionLabel)
        Me.Configuration.Controls.Add(Me.position3Label)
        Me.Configuration.Controls.Add(Me.position2Label)
        Me.Configuration.Controls.Add(Me.position1Label)
        Me.Configuration.Controls.Add(Me.position1Function)
        Me.Configuration.Controls.Add(Me.SwitchPositionRichTextBox)
        Me.Configuration.Controls.Add(Me.ExchangeJ10J100)
        Me.Configuration.Controls.Add(Me.ExchangeJ10J100Label)
        Me.Configuration.Controls.Add(Me.BoxExchangeJ10J100RichText)
        Me.Configuration.Controls.Add(Me.YesButton)
        Me.Configuration.Controls.Add(Me.YesLabel)
        Me.Configuration.Controls.Add(Me.ModelIDsLabel)
        Me.Configuration.Controls.Add(Me.ModelID)
        Me.Configuration.Controls.Add(Me.BandLabel)
        Me.Configuration.Controls.Add(Me.Band)
        Me.Configuration.Controls.Add(Me.ChannelSpacingLabel)
        Me.Configuration.Controls.Add(Me.ChannelSpacing)
        Me.Configuration.Controls.Add(Me.VHFUHFLabel)
        Me.Configuration.Controls.Add(Me.VHFOrUHF)
        Me.Configuration.Controls.Add(Me.SetModelNameLabel)
        Me.Configuration.Controls.Add(Me.SetVersionLabel)
        Me.Configuration.Controls.Add(Me.Label140)
        Me.Configuration.Controls.Add(Me.Label139)
        Me.Configuration.Controls.Add(Me.Label138)
        Me.Configuration.Controls.Add(Me.SerialNumber)
        Me.Configuration.Controls.Add(Me.SetVersion)
        Me.Configuration.Controls.Add(Me.SetVersionRichTextBox)
        Me.Configuration.Controls.Add(Me.SwitchPosition3)
        Me.Configuration.Controls.Add(Me.SwitchPosition2)
        Me.Configuration.Controls.Add(Me.Label3)
        Me.Configuration.Controls.Add(Me.Label2)
        Me.Configuration.Controls.Add(Me.Label1)
        Me.Configuration.Controls.Add(Me.SwitchPosition1)
        Me.Configuration.Controls.Add(Me.RichTextBox3)
        Me.Configuration.Controls.Add(Me.RichTextBox2)
        Me.Configuration.Controls.Add(Me.ModelName)
        Me.Configuration.Controls.Add(Me.RichTextBox1)
        Me.Configuration.Controls.Add(Me.ModelIDsRichTextBox)
        Me.Configuration.Controls.Add(Me.SetModelNameRichTextBox)
        Me.Configuration.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Configuration.Name = "Configuration"
        '
        'J100ModelID
        '
        Me.J100ModelID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.J100ModelID, "J100ModelID")
        Me.J100ModelID.FormattingEnabled = True
        Me.J100ModelID.Items.AddRange(New Object() {resources.GetString("J100ModelID.Items"), resources.GetString("J100ModelID.Items1"), resources.GetString("J100ModelID.Items2"), resources.GetString("J100ModelID.Items3")})
        Me.J100ModelID.Name = "J100ModelID"
        '
        'position4PTL
        '
        resources.ApplyResources(Me.position4PTL, "position4PTL")
        Me.position4PTL.BackColor = System.Drawing.Color.LightGray
        Me.position4PTL.ForeColor = System.Drawing.Color.Black
        Me.position4PTL.Name = "position4PTL"
        Me.position4PTL.UseVisualStyleBackColor = False
        '
        'position4Offduty
        '
        resources.ApplyResources(Me.position4Offduty, "position4Offduty")
        Me.position4Offduty.BackColor = System.Drawing.Color.LightGray
        Me.position4Offduty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.position4Offduty.ForeColor = System.Drawing.Color.Black
        Me.position4Offduty.Name = "position4Offduty"
        Me.position4Offduty.UseVisualStyleBackColor = False
        '
        'position4Alert
        '
        Me.position4Alert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.position4Alert, "position4Alert")
        Me.position4Alert.FormattingEnabled = True
        Me.position4Alert.Items.AddRange(New Object() {resources.GetString("position4Alert.Items"), resources.GetString("position4Alert.Items1"), resources.GetString("position4Alert.Items2")})
        Me.position4Alert.Name = "position4Alert"
        '
        'position4Function
        '
        Me.position4Function.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.position4Function, "position4Function")
        Me.position4Function.FormattingEnabled = True
        Me.position4Function.Items.AddRange(New Object() {resources.GetString("position4Function.Items"), resources.GetString("position4Function.Items1"), resources.GetString("position4Function.Items2"), resources.GetString("position4Function.Items3"), resources.GetString("position4Function.Items4"), resources.GetString("position4Function.Items5"), resources.GetString("position4Function.Items6")})
        Me.position4Function.Name = "position4Function"
        '
        'position4Label
        '
        resources.ApplyResources(Me.position4Label, "position4Label")
        Me.position4Label.Name = "position4Label"
        '
        'position3PTL
        '
        resources.ApplyResources(Me.position3PTL, "position3PTL")
        Me.position3PTL.BackColor = System.Drawing.Color.LightGray
        Me.position3PTL.ForeColor = System.Drawing.Color.Black
        Me.position3PTL.Name = "position3PTL"
        Me.position3PTL.UseVisualStyleBackColor = False
        '
        'position3Offduty
        '
        resources.ApplyResources(Me.position3Offduty, "position3Offduty")
        Me.position3Offduty.BackColor = System.Drawing.Color.LightGray
        Me.position3Offduty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.position3Offduty.ForeColor = System.Drawing.Color.Black
        Me.position3Offduty.Name = "position3Offduty"
        Me.position3Offduty.UseVisualStyleBackColor = False
        '
        'position3Alert
        '
        Me.position3Alert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.position3Alert, "position3Alert")
        Me.position3Alert.FormattingEnabled = True
        Me.position3Alert.Items.AddRange(New Object() {resources.GetString("position3Alert.Items"), resources.GetString("position3Alert.Items1"), resources.GetString("position3Alert.Items2")})
        Me.position3Alert.Name = "position3Alert"
        '
        'position3Function
        '
        Me.position3Function.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.position3Function, "position3Function")
        Me.position3Function.FormattingEnabled = True
        Me.position3Function.Items.AddRange(New Object() {resources.GetString("position3Function.Items"), resources.GetString("position3Function.Items1"), resources.GetString("position3Function.Items2"), resources.GetString("position3Function.Items3"), resources.GetString("position3Function.Items4"), resources.GetString("position3Function.Items5"), resources.GetString("position3Function.Items6")})
        Me.position3Function.Name = "position3Function"
        '
        'position2PTL
        '
        resources.ApplyResources(Me.position2PTL, "position2PTL")
        Me.position2PTL.BackColor = System.Drawing.Color.LightGray
        Me.position2PTL.ForeColor = System.Drawing.Color.Black
        Me.position2PTL.Name = "position2PTL"
        Me.position2PTL.UseVisualStyleBackColor = False
        '
        'position2Offduty
        '
        resources.ApplyResources(Me.position2Offduty, "position2Offduty")
        Me.position2Offduty.BackColor = System.Drawing.Color.LightGray
        Me.position2Offduty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.position2Offduty.ForeColor = System.Drawing.Color.Black
        Me.position2Offduty.Name = "position2Offduty"
        Me.position2Offduty.UseVisualStyleBackColor = False
        '
        'position2Alert
        '
        Me.position2Alert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.position2Alert, "position2Alert")
        Me.position2Alert.FormattingEnabled = True
        Me.position2Alert.Items.AddRange(New Object() {resources.GetString("position2Alert.Items"), resources.GetString("position2Alert.Items1"), resources.GetString("position2Alert.Items2")})
        Me.position2Alert.Name = "position2Alert"
        '
        'position2Function
        '
        Me.position2Function.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.position2Function, "position2Function")
        Me.position2Function.FormattingEnabled = True
        Me.position2Function.Items.AddRange(New Object() {resources.GetString("position2Function.Items"), resources.GetString("position2Function.Items1"), resources.GetString("position2Function.Items2"), resources.GetString("position2Function.Items3"), resources.GetString("position2Function.Items4"), resources.GetString("position2Function.Items5"), resources.GetString("position2Function.Items6")})
        Me.position2Function.Name = "position2Function"
        '
        'position1PTL
        '
        resources.ApplyResources(Me.position1PTL, "position1PTL")
        Me.position1PTL.BackColor = System.Drawing.Color.LightGray
        Me.position1PTL.ForeColor = System.Drawing.Color.Black
        Me.position1PTL.Name = "position1PTL"
        Me.position1PTL.UseVisualStyleBackColor = False
        '
        'position1Offduty
        '
        resources.ApplyResources(Me.position1Offduty, "position1Offduty")
        Me.position1Offduty.BackColor = System.Drawing.Color.LightGray
        Me.position1Offduty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.position1Offduty.ForeColor = System.Drawing.Color.Black
        Me.position1Offduty.Name = "position1Offduty"
        Me.position1Offduty.UseVisualStyleBackColor = False
        '
        'OffdutyLabel
        '
        resources.ApplyResources(Me.OffdutyLabel, "OffdutyLabel")
        Me.OffdutyLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OffdutyLabel.Name = "OffdutyLabel"
        '
        'PTLLabel
        '
        resources.ApplyResources(Me.PTLLabel, "PTLLabel")
        Me.PTLLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PTLLabel.Name = "PTLLabel"
        '
        'SwitchAlertLabel
        '
        resources.ApplyResources(Me.SwitchAlertLabel, "SwitchAlertLabel")
        Me.SwitchAlertLabel.Name = "SwitchAlertLabel"
        '
        'position1Alert
        '
        Me.position1Alert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.position1Alert, "position1Alert")
        Me.position1Alert.FormattingEnabled = True
        Me.position1Alert.Items.AddRange(New Object() {resources.GetString("position1Alert.Items"), resources.GetString("position1Alert.Items1"), resources.GetString("position1Alert.Items2")})
        Me.position1Alert.Name = "position1Alert"
        '
        'FunctionLabel
        '
        resources.ApplyResources(Me.FunctionLabel, "FunctionLabel")
        Me.FunctionLabel.Name = "FunctionLabel"
        '
        'SwitchPositionLabel
        '
        resources.ApplyResources(Me.SwitchPositionLabel, "SwitchPositionLabel")
        Me.SwitchPositionLabel.Name = "SwitchPositionLabel"
        '
        'position3Label
        '
        resources.ApplyResources(Me.position3Label, "position3Label")
        Me.position3Label.Name = "position3Label"
        '
        'position2Label
        '
        resources.ApplyResources(Me.position2Label, "position2Label")
        Me.position2Label.Name = "position2Label"
        '
        'position1Label
        '
        resources.ApplyResources(Me.position1Label, "position1Label")
        Me.position1Label.Name = "position1Label"
        '
        'position1Function
        '
        Me.position1Function.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.position1Function, "position1Function")
        Me.position1Function.FormattingEnabled = True
        Me.position1Function.Items.AddRange(New Object() {resources.GetString("position1Function.Items"), resources.GetString("position1Function.Items1"), resources.GetString("position1Function.Items2"), resources.GetString("position1Function.Items3"), resources.GetString("position1Function.Items4"), resources.GetString("position1Function.Items5"), resources.GetString("position1Function.Items6")})
        Me.position1Function.Name = "position1Function"
        '
        'SwitchPositionRichTextBox
        '
        Me.SwitchPositionRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.SwitchPositionRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.SwitchPositionRichTextBox, "SwitchPositionRichTextBox")
        Me.SwitchPositionRichTextBox.Name = "SwitchPositionRichTextBox"
        Me.SwitchPositionRichTextBox.ReadOnly = True
        Me.SwitchPositionRichTextBox.TabStop = False
        '
        'ExchangeJ10J100
        '
        resources.ApplyResources(Me.ExchangeJ10J100, "ExchangeJ10J100")
        Me.ExchangeJ10J100.Name = "ExchangeJ10J100"
        Me.ExchangeJ10J100.TabStop = False
        Me.ExchangeJ10J100.UseVisualStyleBackColor = True
        '
        'ExchangeJ10J100Label
        '
        resources.ApplyResources(Me.ExchangeJ10J100Label, "ExchangeJ10J100Label")
        Me.ExchangeJ10J100Label.Name = "ExchangeJ10J100Label"
        '
        'BoxExchangeJ10J100RichText
        '
        Me.BoxExchangeJ10J100RichText.BackColor = System.Drawing.Color.LightGray
        Me.BoxExchangeJ10J100RichText.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BoxExchangeJ10J100RichText, "BoxExchangeJ10J100RichText")
        Me.BoxExchangeJ10J100RichText.Name = "BoxExchangeJ10J100RichText"
        Me.BoxExchangeJ10J100RichText.ReadOnly = True
        Me.BoxExchangeJ10J100RichText.TabStop = False
        '
        'YesButton
        '
        resources.ApplyResources(Me.YesButton, "YesButton")
        Me.YesButton.Name = "YesButton"
        Me.YesButton.UseVisualStyleBackColor = True
        '
        'YesLabel
        '
        resources.ApplyResources(Me.YesLabel, "YesLabel")
        Me.YesLabel.Name = "YesLabel"
        '
        'ModelIDsLabel
        '
        resources.ApplyResources(Me.ModelIDsLabel, "ModelIDsLabel")
        Me.ModelIDsLabel.Name = "ModelIDsLabel"
        '
        'ModelID
        '
        Me.ModelID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ModelID, "ModelID")
        Me.ModelID.FormattingEnabled = True
        Me.ModelID.Items.AddRange(New Object() {resources.GetString("ModelID.Items"), resources.GetString("ModelID.Items1"), resources.GetString("ModelID.Items2"), resources.GetString("ModelID.Items3"), resources.GetString("ModelID.Items4"), resources.GetString("ModelID.Items5")})
        Me.ModelID.Name = "ModelID"
        '
        'BandLabel
        '
        resources.ApplyResources(Me.BandLabel, "BandLabel")
        Me.BandLabel.Name = "BandLabel"
        '
        'Band
        '
        Me.Band.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Band, "Band")
        Me.Band.FormattingEnabled = True
        Me.Band.Items.AddRange(New Object() {resources.GetString("Band.Items"), resources.GetString("Band.Items1"), resources.GetString("Band.Items2"), resources.GetString("Band.Items3"), resources.GetString("Band.Items4"), resources.GetString("Band.Items5"), resources.GetString("Band.Items6"), resources.GetString("Band.Items7"), resources.GetString("Band.Items8"), resources.GetString("Band.Items9"), resources.GetString("Band.Items10"), resources.GetString("Band.Items11"), resources.GetString("Band.Items12"), resources.GetString("Band.Items13"), resources.GetString("Band.Items14"), resources.GetString("Band.Items15"), resources.GetString("Band.Items16"), resources.GetString("Band.Items17"), resources.GetString("Band.Items18")})
        Me.Band.Name = "Band"
        '
        'ChannelSpacingLabel
        '
        resources.ApplyResources(Me.ChannelSpacingLabel, "ChannelSpacingLabel")
        Me.ChannelSpacingLabel.Name = "ChannelSpacingLabel"
        '
        'ChannelSpacing
        '
        Me.ChannelSpacing.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ChannelSpacing, "ChannelSpacing")
        Me.ChannelSpacing.FormattingEnabled = True
        Me.ChannelSpacing.Items.AddRange(New Object() {resources.GetString("ChannelSpacing.Items"), resources.GetString("ChannelSpacing.Items1")})
        Me.ChannelSpacing.Name = "ChannelSpacing"
        '
        'VHFUHFLabel
        '
        resources.ApplyResources(Me.VHFUHFLabel, "VHFUHFLabel")
        Me.VHFUHFLabel.Name = "VHFUHFLabel"
        '
        'VHFOrUHF
        '
        Me.VHFOrUHF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.VHFOrUHF, "VHFOrUHF")
        Me.VHFOrUHF.FormattingEnabled = True
        Me.VHFOrUHF.Items.AddRange(New Object() {resources.GetString("VHFOrUHF.Items"), resources.GetString("VHFOrUHF.Items1")})
        Me.VHFOrUHF.Name = "VHFOrUHF"
        '
        'SetModelNameLabel
        '
        resources.ApplyResources(Me.SetModelNameLabel, "SetModelNameLabel")
        Me.SetModelNameLabel.Name = "SetModelNameLabel"
        '
        'SetVersionLabel
        '
        resources.ApplyResources(Me.SetVersionLabel, "SetVersionLabel")
        Me.SetVersionLabel.Name = "SetVersionLabel"
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.Name = "Label140"
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.Name = "Label139"
        '
        'Label138
        '
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.Name = "Label138"
        '
        'SerialNumber
        '
        Me.SerialNumber.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        resources.ApplyResources(Me.SerialNumber, "SerialNumber")
        Me.SerialNumber.Name = "SerialNumber"
        Me.SerialNumber.TabStop = False
        '
        'SetVersion
        '
        Me.SetVersion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.SetVersion, "SetVersion")
        Me.SetVersion.FormattingEnabled = True
        Me.SetVersion.Items.AddRange(New Object() {resources.GetString("SetVersion.Items"), resources.GetString("SetVersion.Items1"), resources.GetString("SetVersion.Items2"), resources.GetString("SetVersion.Items3"), resources.GetString("SetVersion.Items4"), resources.GetString("SetVersion.Items5"), resources.GetString("SetVersion.Items6"), resources.GetString("SetVersion.Items7"), resources.GetString("SetVersion.Items8"), resources.GetString("SetVersion.Items9"), resources.GetString("SetVersion.Items10"), resources.GetString("SetVersion.Items11"), resources.GetString("SetVersion.Items12"), resources.GetString("SetVersion.Items13"), resources.GetString("SetVersion.Items14"), resources.GetString("SetVersion.Items15"), resources.GetString("SetVersion.Items16"), resources.GetString("SetVersion.Items17"), resources.GetString("SetVersion.Items18"), resources.GetString("SetVersion.Items19"), resources.GetString("SetVersion.Items20"), resources.GetString("SetVersion.Items21"), resources.GetString("SetVersion.Items22"), resources.GetString("SetVersion.Items23"), resources.GetString("SetVersion.Items24"), resources.GetString("SetVersion.Items25"), resources.GetString("SetVersion.Items26"), resources.GetString("SetVersion.Items27"), resources.GetString("SetVersion.Items28"), resources.GetString("SetVersion.Items29"), resources.GetString("SetVersion.Items30"), resources.GetString("SetVersion.Items31"), resources.GetString("SetVersion.Items32"), resources.GetString("SetVersion.Items33"), resources.GetString("SetVersion.Items34"), resources.GetString("SetVersion.Items35"), resources.GetString("SetVersion.Items36"), resources.GetString("SetVersion.Items37"), resources.GetString("SetVersion.Items38"), resources.GetString("SetVersion.Items39"), resources.GetString("SetVersion.Items40"), resources.GetString("SetVersion.Items41"), resources.GetString("SetVersion.Items42"), resources.GetString("SetVersion.Items43"), resources.GetString("SetVersion.Items44"), resources.GetString("SetVersion.Items45"), resources.GetString("SetVersion.Items46"), resources.GetString("SetVersion.Items47"), resources.GetString("SetVersion.Items48"), resources.GetString("SetVersion.Items49"), resources.GetString("SetVersion.Items50"), resources.GetString("SetVersion.Items51"), resources.GetString("SetVersion.Items52"), resources.GetString("SetVersion.Items53"), resources.GetString("SetVersion.Items54"), resources.GetString("SetVersion.Items55"), resources.GetString("SetVersion.Items56"), resources.GetString("SetVersion.Items57"), resources.GetString("SetVersion.Items58"), resources.GetString("SetVersion.Items59"), resources.GetString("SetVersion.Items60"), resources.GetString("SetVersion.Items61"), resources.GetString("SetVersion.Items62"), resources.GetString("SetVersion.Items63"), resources.GetString("SetVersion.Items64"), resources.GetString("SetVersion.Items65"), resources.GetString("SetVersion.Items66"), resources.GetString("SetVersion.Items67"), resources.GetString("SetVersion.Items68"), resources.GetString("SetVersion.Items69"), resources.GetString("SetVersion.Items70"), resources.GetString("SetVersion.Items71"), resources.GetString("SetVersion.Items72"), resources.GetString("SetVersion.Items73"), resources.GetString("SetVersion.Items74"), resources.GetString("SetVersion.Items75"), resources.GetString("SetVersion.Items76"), resources.GetString("SetVersion.Items77"), resources.GetString("SetVersion.Items78"), resources.GetString("SetVersion.Items79"), resources.GetString("SetVersion.Items80"), resources.GetString("SetVersion.Items81"), resources.GetString("SetVersion.Items82"), resources.GetString("SetVersion.Items83"), resources.GetString("SetVersion.Items84"), resources.GetString("SetVersion.Items85"), resources.GetString("SetVersion.Items86"), resources.GetString("SetVersion.Items87"), resources.GetString("SetVersion.Items88"), resources.GetString("SetVersion.Items89")})
        Me.SetVersion.Name = "SetVersion"
        '
        'SetVersionRichTextBox
        '
        Me.SetVersionRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.SetVersionRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.SetVersionRichTextBox, "SetVersionRichTextBox")
        Me.SetVersionRichTextBox.Name = "SetVersionRichTextBox"
        Me.SetVersionRichTextBox.ReadOnly = True
        Me.SetVersionRichTextBox.TabStop = False
        '
        'SwitchPosition3
        '
        Me.SwitchPosition3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.SwitchPosition3, "SwitchPosition3")
        Me.SwitchPosition3.FormattingEnabled = True
        Me.SwitchPosition3.Items.AddRange(New Object() {resources.GetString("SwitchPosition3.Items"), resources.GetString("SwitchPosition3.Items1"), resources.GetString("SwitchPosition3.Items2"), resources.GetString("SwitchPosition3.Items3"), resources.GetString("SwitchPosition3.Items4"), resources.GetString("SwitchPosition3.Items5"), resources.GetString("SwitchPosition3.Items6"), resources.GetString("SwitchPosition3.Items7"), resources.GetString("SwitchPosition3.Items8"), resources.GetString("SwitchPosition3.Items9"), resources.GetString("SwitchPosition3.Items10"), resources.GetString("SwitchPosition3.Items11")})
        Me.SwitchPosition3.Name = "SwitchPosition3"
        '
        'SwitchPosition2
        '
        Me.SwitchPosition2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.SwitchPosition2, "SwitchPosition2")
        Me.SwitchPosition2.FormattingEnabled = True
        Me.SwitchPosition2.Items.AddRange(New Object() {resources.GetString("SwitchPosition2.Items"), resources.GetString("SwitchPosition2.Items1"), resources.GetString("SwitchPosition2.Items2"), resources.GetString("SwitchPosition2.Items3"), resources.GetString("SwitchPosition2.Items4"), resources.GetString("SwitchPosition2.Items5"), resources.GetString("SwitchPosition2.Items6"), resources.GetString("SwitchPosition2.Items7"), resources.GetString("SwitchPosition2.Items8"), resources.GetString("SwitchPosition2.Items9"), resources.GetString("SwitchPosition2.Items10"), resources.GetString("SwitchPosition2.Items11"), resources.GetString("SwitchPosition2.Items12")})
        Me.SwitchPosition2.Name = "SwitchPosition2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'SwitchPosition1
        '
        Me.SwitchPosition1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.SwitchPosition1, "SwitchPosition1")
        Me.SwitchPosition1.FormattingEnabled = True
        Me.SwitchPosition1.Items.AddRange(New Object() {resources.GetString("SwitchPosition1.Items"), resources.GetString("SwitchPosition1.Items1"), resources.GetString("SwitchPosition1.Items2"), resources.GetString("SwitchPosition1.Items3"), resources.GetString("SwitchPosition1.Items4"), resources.GetString("SwitchPosition1.Items5"), resources.GetString("SwitchPosition1.Items6"), resources.GetString("SwitchPosition1.Items7"), resources.GetString("SwitchPosition1.Items8"), resources.GetString("SwitchPosition1.Items9"), resources.GetString("SwitchPosition1.Items10"), resources.GetString("SwitchPosition1.Items11")})
        Me.SwitchPosition1.Name = "SwitchPosition1"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox3.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox3, "RichTextBox3")
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.TabStop = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox2, "RichTextBox2")
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.TabStop = False
        '
        'ModelName
        '
        Me.ModelName.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ModelName.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ModelName, "ModelName")
        Me.ModelName.Name = "ModelName"
        Me.ModelName.ReadOnly = True
        Me.ModelName.TabStop = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.TabStop = False
        '
        'ModelIDsRichTextBox
        '
        Me.ModelIDsRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.ModelIDsRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ModelIDsRichTextBox, "ModelIDsRichTextBox")
        Me.ModelIDsRichTextBox.Name = "ModelIDsRichTextBox"
        Me.ModelIDsRichTextBox.ReadOnly = True
        Me.ModelIDsRichTextBox.TabStop = False
        '
        'SetModelNameRichTextBox
        '
        Me.SetModelNameRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.SetModelNameRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.SetModelNameRichTextBox, "SetModelNameRichTextBox")
        Me.SetModelNameRichTextBox.Name = "SetModelNameRichTextBox"
        Me.SetModelNameRichTextBox.ReadOnly = True
        Me.SetModelNameRichTextBox.TabStop = False
        '
        'WriteButton
        '
        Me.WriteButton.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.WriteButton, "WriteButton")
        Me.WriteButton.ForeColor = System.Drawing.Color.Gray
        Me.WriteButton.Name = "WriteButton"
        Me.WriteButton.UseVisualStyleBackColor = False
        '
        'LoadButton
        '
        Me.LoadButton.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.LoadButton, "LoadButton")
        Me.LoadButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LoadButton.Name = "LoadButton"
        Me.LoadButton.UseVisualStyleBackColor = False
        '
        'PrintButton
        '
        Me.PrintButton.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.PrintButton, "PrintButton")
        Me.PrintButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.UseVisualStyleBackColor = False
        '
        'FactorySettingTabPage
        '
        resources.ApplyResources(Me.FactorySettingTabPage, "FactorySettingTabPage")
        Me.FactorySettingTabPage.BackColor = System.Drawing.Color.LightGray
        Me.FactorySettingTabPage.Controls.Add(Me.SelectiveCallScanLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.ChannelPriorityScanLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.StandbyLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.ChannelPriorityScanBSOffTime)
        Me.FactorySettingTabPage.Controls.Add(Me.SelectiveScanBSOffTime)
        Me.FactorySettingTabPage.Controls.Add(Me.ClockselectionLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.Clockselection)
        Me.FactorySettingTabPage.Controls.Add(Me.ClockselectionRichTextBox)
        Me.FactorySettingTabPage.Controls.Add(Me.TestFrequencyLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.LcdContrastLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.LowBatteryLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.BatterySavingLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.HighEndFrequencyBand)
        Me.FactorySettingTabPage.Controls.Add(Me.LowEndFrequencyBand)
        Me.FactorySettingTabPage.Controls.Add(Me.HighEndFrequencyBandMHzLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.HighEndFrequencyBandLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.LowEndFrequencyBandMHzLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.LowEndFrequencyBandLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.TestFrequencyRichTextBox)
        Me.FactorySettingTabPage.Controls.Add(Me.LcdContrast)
        Me.FactorySettingTabPage.Controls.Add(Me.LcdContrastValueLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.LcdContrastRichTextBox)
        Me.FactorySettingTabPage.Controls.Add(Me.EnableLowBatteryAlarm)
        Me.FactorySettingTabPage.Controls.Add(Me.EnableLowBatteryDisplay)
        Me.FactorySettingTabPage.Controls.Add(Me.MLowToLowVLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.MHighToMLowVLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.MLowToLowVoltage)
        Me.FactorySettingTabPage.Controls.Add(Me.MLowToLowLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.MHighToMLowLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.MHighToMLowVoltage)
        Me.FactorySettingTabPage.Controls.Add(Me.HighToMHighVLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.HighToMHighVoltage)
        Me.FactorySettingTabPage.Controls.Add(Me.HighToMHighLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.EnableLOWBATTERYAlarmLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.EnableLOWBATTERYDisplayLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.LowBatteryRichTextBox)
        Me.FactorySettingTabPage.Controls.Add(Me.EnableBatterySaving)
        Me.FactorySettingTabPage.Controls.Add(Me.BatteryPowerOffmsecLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.BatteryPowerOnTimemsecLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.BatteryPowerOffTime)
        Me.FactorySettingTabPage.Controls.Add(Me.BatteryPowerOnTime)
        Me.FactorySettingTabPage.Controls.Add(Me.BatteryPowerOffTimeLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.BatteryPowerOnTimeLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.EnableBatterySavingLabel)
        Me.FactorySettingTabPage.Controls.Add(Me.BatterySavingRichTextBox)
        Me.FactorySettingTabPage.Name = "FactorySettingTabPage"
        '
        'SelectiveCallScanLabel
        '
        resources.ApplyResources(Me.SelectiveCallScanLabel, "SelectiveCallScanLabel")
        Me.SelectiveCallScanLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SelectiveCallScanLabel.Name = "SelectiveCallScanLabel"
        '
        'ChannelPriorityScanLabel
        '
        resources.ApplyResources(Me.ChannelPriorityScanLabel, "ChannelPriorityScanLabel")
        Me.ChannelPriorityScanLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChannelPriorityScanLabel.Name = "ChannelPriorityScanLabel"
        '
        'StandbyLabel
        '
        resources.ApplyResources(Me.StandbyLabel, "StandbyLabel")
        Me.StandbyLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StandbyLabel.Name = "StandbyLabel"
        '
        'ChannelPriorityScanBSOffTime
        '
        Me.ChannelPriorityScanBSOffTime.BackColor = System.Drawing.SystemColors.Window
        Me.ChannelPriorityScanBSOffTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ChannelPriorityScanBSOffTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChannelPriorityScanBSOffTime.FormattingEnabled = True
    End Sub

End Class
