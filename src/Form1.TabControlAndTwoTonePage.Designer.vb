Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTabControlAndTwoTonePage()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DisplayTabPage.Controls.Add(Me.StandbyScreenSpecialText)
        Me.DisplayTabPage.Controls.Add(Me.PowerUpMessage)
        Me.DisplayTabPage.Controls.Add(Me.Label125)
        Me.DisplayTabPage.Controls.Add(Me.TwoToneAddressOrSpecialTextComboBox)
        Me.DisplayTabPage.Controls.Add(Me.StandbyScreen)
        Me.DisplayTabPage.Controls.Add(Me.Label126)
        Me.DisplayTabPage.Controls.Add(Me.Label127)
        Me.DisplayTabPage.Controls.Add(Me.Label128)
        Me.DisplayTabPage.Controls.Add(Me.RichTextBox18)
        Me.DisplayTabPage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisplayTabPage.Name = "DisplayTabPage"
        '
        'Label373
        '
        resources.ApplyResources(Me.Label373, "Label373")
        Me.Label373.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label373.Name = "Label373"
        '
        'PushToListen
        '
        Me.PushToListen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PushToListen.FormattingEnabled = True
        Me.PushToListen.Items.AddRange(New Object() {resources.GetString("PushToListen.Items"), resources.GetString("PushToListen.Items1")})
        resources.ApplyResources(Me.PushToListen, "PushToListen")
        Me.PushToListen.Name = "PushToListen"
        '
        'Label374
        '
        resources.ApplyResources(Me.Label374, "Label374")
        Me.Label374.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label374.Name = "Label374"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox4.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox4, "RichTextBox4")
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.TabStop = False
        '
        'Label161
        '
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label161.Name = "Label161"
        '
        'Label160
        '
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label160.Name = "Label160"
        '
        'Label159
        '
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label159.Name = "Label159"
        '
        'LcdHoldTime
        '
        Me.LcdHoldTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LcdHoldTime.FormattingEnabled = True
        Me.LcdHoldTime.Items.AddRange(New Object() {resources.GetString("LcdHoldTime.Items"), resources.GetString("LcdHoldTime.Items1"), resources.GetString("LcdHoldTime.Items2"), resources.GetString("LcdHoldTime.Items3"), resources.GetString("LcdHoldTime.Items4"), resources.GetString("LcdHoldTime.Items5"), resources.GetString("LcdHoldTime.Items6"), resources.GetString("LcdHoldTime.Items7"), resources.GetString("LcdHoldTime.Items8"), resources.GetString("LcdHoldTime.Items9"), resources.GetString("LcdHoldTime.Items10"), resources.GetString("LcdHoldTime.Items11"), resources.GetString("LcdHoldTime.Items12"), resources.GetString("LcdHoldTime.Items13"), resources.GetString("LcdHoldTime.Items14"), resources.GetString("LcdHoldTime.Items15"), resources.GetString("LcdHoldTime.Items16"), resources.GetString("LcdHoldTime.Items17"), resources.GetString("LcdHoldTime.Items18"), resources.GetString("LcdHoldTime.Items19"), resources.GetString("LcdHoldTime.Items20"), resources.GetString("LcdHoldTime.Items21"), resources.GetString("LcdHoldTime.Items22"), resources.GetString("LcdHoldTime.Items23"), resources.GetString("LcdHoldTime.Items24"), resources.GetString("LcdHoldTime.Items25"), resources.GetString("LcdHoldTime.Items26"), resources.GetString("LcdHoldTime.Items27"), resources.GetString("LcdHoldTime.Items28"), resources.GetString("LcdHoldTime.Items29"), resources.GetString("LcdHoldTime.Items30")})
        resources.ApplyResources(Me.LcdHoldTime, "LcdHoldTime")
        Me.LcdHoldTime.Name = "LcdHoldTime"
        '
        'BacklightOnOption
        '
        Me.BacklightOnOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BacklightOnOption.FormattingEnabled = True
        Me.BacklightOnOption.Items.AddRange(New Object() {resources.GetString("BacklightOnOption.Items"), resources.GetString("BacklightOnOption.Items1")})
        resources.ApplyResources(Me.BacklightOnOption, "BacklightOnOption")
        Me.BacklightOnOption.Name = "BacklightOnOption"
        '
        'BacklightHoldTime
        '
        Me.BacklightHoldTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BacklightHoldTime.FormattingEnabled = True
        Me.BacklightHoldTime.Items.AddRange(New Object() {resources.GetString("BacklightHoldTime.Items"), resources.GetString("BacklightHoldTime.Items1"), resources.GetString("BacklightHoldTime.Items2"), resources.GetString("BacklightHoldTime.Items3"), resources.GetString("BacklightHoldTime.Items4"), resources.GetString("BacklightHoldTime.Items5"), resources.GetString("BacklightHoldTime.Items6"), resources.GetString("BacklightHoldTime.Items7"), resources.GetString("BacklightHoldTime.Items8"), resources.GetString("BacklightHoldTime.Items9"), resources.GetString("BacklightHoldTime.Items10"), resources.GetString("BacklightHoldTime.Items11"), resources.GetString("BacklightHoldTime.Items12"), resources.GetString("BacklightHoldTime.Items13"), resources.GetString("BacklightHoldTime.Items14"), resources.GetString("BacklightHoldTime.Items15"), resources.GetString("BacklightHoldTime.Items16"), resources.GetString("BacklightHoldTime.Items17"), resources.GetString("BacklightHoldTime.Items18"), resources.GetString("BacklightHoldTime.Items19"), resources.GetString("BacklightHoldTime.Items20"), resources.GetString("BacklightHoldTime.Items21"), resources.GetString("BacklightHoldTime.Items22"), resources.GetString("BacklightHoldTime.Items23"), resources.GetString("BacklightHoldTime.Items24"), resources.GetString("BacklightHoldTime.Items25"), resources.GetString("BacklightHoldTime.Items26"), resources.GetString("BacklightHoldTime.Items27"), resources.GetString("BacklightHoldTime.Items28"), resources.GetString("BacklightHoldTime.Items29"), resources.GetString("BacklightHoldTime.Items30")})
        resources.ApplyResources(Me.BacklightHoldTime, "BacklightHoldTime")
        Me.BacklightHoldTime.Name = "BacklightHoldTime"
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Name = "Label130"
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label131.Name = "Label131"
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label132.Name = "Label132"
        '
        'RichTextBox20
        '
        Me.RichTextBox20.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox20.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox20, "RichTextBox20")
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.ReadOnly = True
        Me.RichTextBox20.TabStop = False
        '
        'DateFormat
        '
        Me.DateFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DateFormat.FormattingEnabled = True
        Me.DateFormat.Items.AddRange(New Object() {resources.GetString("DateFormat.Items"), resources.GetString("DateFormat.Items1")})
        resources.ApplyResources(Me.DateFormat, "DateFormat")
        Me.DateFormat.Name = "DateFormat"
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Name = "Label129"
        '
        'RichTextBox19
        '
        Me.RichTextBox19.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox19.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox19, "RichTextBox19")
        Me.RichTextBox19.Name = "RichTextBox19"
        Me.RichTextBox19.ReadOnly = True
        Me.RichTextBox19.TabStop = False
        '
        'StandbyScreenSpecialText
        '
        resources.ApplyResources(Me.StandbyScreenSpecialText, "StandbyScreenSpecialText")
        Me.StandbyScreenSpecialText.Name = "StandbyScreenSpecialText"
        Me.StandbyScreenSpecialText.TabStop = False
        '
        'PowerUpMessage
        '
        resources.ApplyResources(Me.PowerUpMessage, "PowerUpMessage")
        Me.PowerUpMessage.Name = "PowerUpMessage"
        Me.PowerUpMessage.TabStop = False
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label125.Name = "Label125"
        '
        'TwoToneAddressOrSpecialTextComboBox
        '
        Me.TwoToneAddressOrSpecialTextComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TwoToneAddressOrSpecialTextComboBox.FormattingEnabled = True
        Me.TwoToneAddressOrSpecialTextComboBox.Items.AddRange(New Object() {resources.GetString("TwoToneAddressOrSpecialTextComboBox.Items"), resources.GetString("TwoToneAddressOrSpecialTextComboBox.Items1")})
        resources.ApplyResources(Me.TwoToneAddressOrSpecialTextComboBox, "TwoToneAddressOrSpecialTextComboBox")
        Me.TwoToneAddressOrSpecialTextComboBox.Name = "TwoToneAddressOrSpecialTextComboBox"
        '
        'StandbyScreen
        '
        Me.StandbyScreen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StandbyScreen.FormattingEnabled = True
        Me.StandbyScreen.Items.AddRange(New Object() {resources.GetString("StandbyScreen.Items"), resources.GetString("StandbyScreen.Items1"), resources.GetString("StandbyScreen.Items2")})
        resources.ApplyResources(Me.StandbyScreen, "StandbyScreen")
        Me.StandbyScreen.Name = "StandbyScreen"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Name = "Label126"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Name = "Label127"
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Name = "Label128"
        '
        'RichTextBox18
        '
        Me.RichTextBox18.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox18.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox18, "RichTextBox18")
        Me.RichTextBox18.Name = "RichTextBox18"
        Me.RichTextBox18.ReadOnly = True
        Me.RichTextBox18.TabStop = False
        '
        'TwoToneTabPage
        '
        resources.ApplyResources(Me.TwoToneTabPage, "TwoToneTabPage")
        Me.TwoToneTabPage.BackColor = System.Drawing.Color.LightGray
        Me.TwoToneTabPage.Controls.Add(Me.SimulastLabel)
        Me.TwoToneTabPage.Controls.Add(Me.SimulcastYes)
        Me.TwoToneTabPage.Controls.Add(Me.SimulcastYesLabel)
        Me.TwoToneTabPage.Controls.Add(Me.BoxSimulcast)
        Me.TwoToneTabPage.Controls.Add(Me.ManualAlertTimeSecLabel)
        Me.TwoToneTabPage.Controls.Add(Me.AlertTimeLabel)
        Me.TwoToneTabPage.Controls.Add(Me.ManualAlertTime)
        Me.TwoToneTabPage.Controls.Add(Me.ManualAlertTimeLabel)
        Me.TwoToneTabPage.Controls.Add(Me.AlertTimeOptionLabel)
        Me.TwoToneTabPage.Controls.Add(Me.AlertTimeOption)
        Me.TwoToneTabPage.Controls.Add(Me.AlertTimeRichTextBox)
        Me.TwoToneTabPage.Controls.Add(Me.ResetLabel)
        Me.TwoToneTabPage.Controls.Add(Me.Label157)
        Me.TwoToneTabPage.Controls.Add(Me.TimeOutTimersecLabel)
        Me.TwoToneTabPage.Controls.Add(Me.NFactorSettingsecLabel)
        Me.TwoToneTabPage.Controls.Add(Me.TimeOutTimer)
        Me.TwoToneTabPage.Controls.Add(Me.NFactorSetting)
        Me.TwoToneTabPage.Controls.Add(Me.TimeOutTimerLabel)
        Me.TwoToneTabPage.Controls.Add(Me.NFactorSettingLabel)
        Me.TwoToneTabPage.Controls.Add(Me.ModeOfResetLabel)
        Me.TwoToneTabPage.Controls.Add(Me.ModeOfReset)
        Me.TwoToneTabPage.Controls.Add(Me.ResetRichTextBox)
        Me.TwoToneTabPage.Controls.Add(Me.ScanWaitingTimesecLabel)
        Me.TwoToneTabPage.Controls.Add(Me.ScanWaitingTimeLabel)
        Me.TwoToneTabPage.Controls.Add(Me.ScanWaitingTime)
        Me.TwoToneTabPage.Controls.Add(Me.TwoToneFrequencyResolutionPercentLabel)
        Me.TwoToneTabPage.Controls.Add(Me.LongToneIgnoreErrorTonePeriodmsecLabel)
        Me.TwoToneTabPage.Controls.Add(Me.LongToneLengthsecLabel)
        Me.TwoToneTabPage.Controls.Add(Me.ToneFrequencyResolution)
        Me.TwoToneTabPage.Controls.Add(Me.LongToneIgnoreErrorTonePeriod)
        Me.TwoToneTabPage.Controls.Add(Me.TwoToneFrequencyResolutionLabel)
        Me.TwoToneTabPage.Controls.Add(Me.LongToneIgnoreErrorTonePeriodLabel)
        Me.TwoToneTabPage.Controls.Add(Me.LongToneLengthLabel)
        Me.TwoToneTabPage.Controls.Add(Me.LongToneLength)
        Me.TwoToneTabPage.Controls.Add(Me.SecondToneDetectingTimemsecLabel)
        Me.TwoToneTabPage.Controls.Add(Me.FirstToneDetectingTimemsecLabel)
        Me.TwoToneTabPage.Controls.Add(Me.DurationOfInterToneGapmsecLabel)
        Me.TwoToneTabPage.Controls.Add(Me.Tone2DetectingTime)
        Me.TwoToneTabPage.Controls.Add(Me.Tone1DetectingTime)
        Me.TwoToneTabPage.Controls.Add(Me.SecondToneDetectingTimeLabel)
        Me.TwoToneTabPage.Controls.Add(Me.FirstToneDetectingTimeLabel)
        Me.TwoToneTabPage.Controls.Add(Me.DurationOfInterToneGapLabel)
        Me.TwoToneTabPage.Controls.Add(Me.DurationOfInterToneGap)
        Me.TwoToneTabPage.Controls.Add(Me.TwoToneFrequencyRichTextBox)
        Me.TwoToneTabPage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TwoToneTabPage.Name = "TwoToneTabPage"
        '
        'SimulastLabel
        '
        resources.ApplyResources(Me.SimulastLabel, "SimulastLabel")
        Me.SimulastLabel.ForeColor = System.Drawing.Color.Black
        Me.SimulastLabel.Name = "SimulastLabel"
        '
        'SimulcastYes
        '
        resources.ApplyResources(Me.SimulcastYes, "SimulcastYes")
        Me.SimulcastYes.BackColor = System.Drawing.Color.LightGray
        Me.SimulcastYes.Checked = True
        Me.SimulcastYes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SimulcastYes.Name = "SimulcastYes"
        Me.SimulcastYes.UseVisualStyleBackColor = False
        '
        'SimulcastYesLabel
        '
        resources.ApplyResources(Me.SimulcastYesLabel, "SimulcastYesLabel")
        Me.SimulcastYesLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SimulcastYesLabel.Name = "SimulcastYesLabel"
        '
        'BoxSimulcast
        '
        Me.BoxSimulcast.BackColor = System.Drawing.Color.LightGray
        Me.BoxSimulcast.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.BoxSimulcast, "BoxSimulcast")
        Me.BoxSimulcast.Name = "BoxSimulcast"
        Me.BoxSimulcast.ReadOnly = True
        Me.BoxSimulcast.TabStop = False
        '
        'ManualAlertTimeSecLabel
        '
        resources.ApplyResources(Me.ManualAlertTimeSecLabel, "ManualAlertTimeSecLabel")
        Me.ManualAlertTimeSecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualAlertTimeSecLabel.Name = "ManualAlertTimeSecLabel"
        '
        'AlertTimeLabel
        '
        resources.ApplyResources(Me.AlertTimeLabel, "AlertTimeLabel")
        Me.AlertTimeLabel.ForeColor = System.Drawing.Color.Black
        Me.AlertTimeLabel.Name = "AlertTimeLabel"
        '
        'ManualAlertTime
        '
        Me.ManualAlertTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ManualAlertTime.FormattingEnabled = True
        Me.ManualAlertTime.Items.AddRange(New Object() {resources.GetString("ManualAlertTime.Items"), resources.GetString("ManualAlertTime.Items1"), resources.GetString("ManualAlertTime.Items2"), resources.GetString("ManualAlertTime.Items3"), resources.GetString("ManualAlertTime.Items4"), resources.GetString("ManualAlertTime.Items5"), resources.GetString("ManualAlertTime.Items6"), resources.GetString("ManualAlertTime.Items7"), resources.GetString("ManualAlertTime.Items8"), resources.GetString("ManualAlertTime.Items9"), resources.GetString("ManualAlertTime.Items10"), resources.GetString("ManualAlertTime.Items11"), resources.GetString("ManualAlertTime.Items12"), resources.GetString("ManualAlertTime.Items13"), resources.GetString("ManualAlertTime.Items14"), resources.GetString("ManualAlertTime.Items15"), resources.GetString("ManualAlertTime.Items16"), resources.GetString("ManualAlertTime.Items17"), resources.GetString("ManualAlertTime.Items18"), resources.GetString("ManualAlertTime.Items19")})
        resources.ApplyResources(Me.ManualAlertTime, "ManualAlertTime")
        Me.ManualAlertTime.Name = "ManualAlertTime"
        '
        'ManualAlertTimeLabel
        '
        resources.ApplyResources(Me.ManualAlertTimeLabel, "ManualAlertTimeLabel")
        Me.ManualAlertTimeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ManualAlertTimeLabel.Name = "ManualAlertTimeLabel"
        '
        'AlertTimeOptionLabel
        '
        resources.ApplyResources(Me.AlertTimeOptionLabel, "AlertTimeOptionLabel")
        Me.AlertTimeOptionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AlertTimeOptionLabel.Name = "AlertTimeOptionLabel"
        '
        'AlertTimeOption
        '
        Me.AlertTimeOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AlertTimeOption.FormattingEnabled = True
        Me.AlertTimeOption.Items.AddRange(New Object() {resources.GetString("AlertTimeOption.Items"), resources.GetString("AlertTimeOption.Items1")})
        resources.ApplyResources(Me.AlertTimeOption, "AlertTimeOption")
        Me.AlertTimeOption.Name = "AlertTimeOption"
        '
        'AlertTimeRichTextBox
        '
        Me.AlertTimeRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.AlertTimeRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.AlertTimeRichTextBox, "AlertTimeRichTextBox")
        Me.AlertTimeRichTextBox.Name = "AlertTimeRichTextBox"
        Me.AlertTimeRichTextBox.ReadOnly = True
        Me.AlertTimeRichTextBox.TabStop = False
        '
        'ResetLabel
        '
        resources.ApplyResources(Me.ResetLabel, "ResetLabel")
        Me.ResetLabel.ForeColor = System.Drawing.Color.Black
        Me.ResetLabel.Name = "ResetLabel"
        '
        'Label157
        '
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label157.Name = "Label157"
        '
        'TimeOutTimersecLabel
        '
        resources.ApplyResources(Me.TimeOutTimersecLabel, "TimeOutTimersecLabel")
        Me.TimeOutTimersecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeOutTimersecLabel.Name = "TimeOutTimersecLabel"
        '
        'NFactorSettingsecLabel
        '
        resources.ApplyResources(Me.NFactorSettingsecLabel, "NFactorSettingsecLabel")
        Me.NFactorSettingsecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NFactorSettingsecLabel.Name = "NFactorSettingsecLabel"
        '
        'TimeOutTimer
        '
        Me.TimeOutTimer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TimeOutTimer.FormattingEnabled = True
        Me.TimeOutTimer.Items.AddRange(New Object() {resources.GetString("TimeOutTimer.Items"), resources.GetString("TimeOutTimer.Items1"), resources.GetString("TimeOutTimer.Items2"), resources.GetString("TimeOutTimer.Items3"), resources.GetString("TimeOutTimer.Items4"), resources.GetString("TimeOutTimer.Items5"), resources.GetString("TimeOutTimer.Items6"), resources.GetString("TimeOutTimer.Items7"), resources.GetString("TimeOutTimer.Items8"), resources.GetString("TimeOutTimer.Items9"), resources.GetString("TimeOutTimer.Items10"), resources.GetString("TimeOutTimer.Items11"), resources.GetString("TimeOutTimer.Items12"), resources.GetString("TimeOutTimer.Items13"), resources.GetString("TimeOutTimer.Items14"), resources.GetString("TimeOutTimer.Items15"), resources.GetString("TimeOutTimer.Items16"), resources.GetString("TimeOutTimer.Items17"), resources.GetString("TimeOutTimer.Items18"), resources.GetString("TimeOutTimer.Items19"), resources.GetString("TimeOutTimer.Items20"), resources.GetString("TimeOutTimer.Items21"), resources.GetString("TimeOutTimer.Items22"), resources.GetString("TimeOutTimer.Items23"), resources.GetString("TimeOutTimer.Items24"), resources.GetString("TimeOutTimer.Items25"), resources.GetString("TimeOutTimer.Items26"), resources.GetString("TimeOutTimer.Items27"), resources.GetString("TimeOutTimer.Items28"), resources.GetString("TimeOutTimer.Items29"), resources.GetString("TimeOutTimer.Items30"), resources.GetString("TimeOutTimer.Items31"), resources.GetString("TimeOutTimer.Items32"), resources.GetString("TimeOutTimer.Items33"), resources.GetString("TimeOutTimer.Items34"), resources.GetString("TimeOutTimer.Items35"), resources.GetString("TimeOutTimer.Items36"), resources.GetString("TimeOutTimer.Items37"), resources.GetString("TimeOutTimer.Items38"), resources.GetString("TimeOutTimer.Items39"), resources.GetString("TimeOutTimer.Items40"), resources.GetString("TimeOutTimer.Items41"), resources.GetString("TimeOutTimer.Items42"), resources.GetString("TimeOutTimer.Items43"), resources.GetString("TimeOutTimer.Items44"), resources.GetString("TimeOutTimer.Items45"), resources.GetString("TimeOutTimer.Items46"), resources.GetString("TimeOutTimer.Items47"), resources.GetString("TimeOutTimer.Items48"), resources.GetString("TimeOutTimer.Items49"), resources.GetString("TimeOutTimer.Items50"), resources.GetString("TimeOutTimer.Items51"), resources.GetString("TimeOutTimer.Items52"), resources.GetString("TimeOutTimer.Items53"), resources.GetString("TimeOutTimer.Items54"), resources.GetString("TimeOutTimer.Items55"), resources.GetString("TimeOutTimer.Items56"), resources.GetString("TimeOutTimer.Items57"), resources.GetString("TimeOutTimer.Items58"), resources.GetString("TimeOutTimer.Items59"), resources.GetString("TimeOutTimer.Items60"), resources.GetString("TimeOutTimer.Items61"), resources.GetString("TimeOutTimer.Items62"), resources.GetString("TimeOutTimer.Items63"), resources.GetString("TimeOutTimer.Items64"), resources.GetString("TimeOutTimer.Items65"), resources.GetString("TimeOutTimer.Items66"), resources.GetString("TimeOutTimer.Items67"), resources.GetString("TimeOutTimer.Items68"), resources.GetString("TimeOutTimer.Items69"), resources.GetString("TimeOutTimer.Items70"), resources.GetString("TimeOutTimer.Items71"), resources.GetString("TimeOutTimer.Items72"), resources.GetString("TimeOutTimer.Items73"), resources.GetString("TimeOutTimer.Items74"), resources.GetString("TimeOutTimer.Items75"), resources.GetString("TimeOutTimer.Items76"), resources.GetString("TimeOutTimer.Items77"), resources.GetString("TimeOutTimer.Items78"), resources.GetString("TimeOutTimer.Items79"), resources.GetString("TimeOutTimer.Items80"), resources.GetString("TimeOutTimer.Items81"), resources.GetString("TimeOutTimer.Items82"), resources.GetString("TimeOutTimer.Items83"), resources.GetString("TimeOutTimer.Items84"), resources.GetString("TimeOutTimer.Items85"), resources.GetString("TimeOutTimer.Items86"), resources.GetString("TimeOutTimer.Items87"), resources.GetString("TimeOutTimer.Items88"), resources.GetString("TimeOutTimer.Items89"), resources.GetString("TimeOutTimer.Items90"), resources.GetString("TimeOutTimer.Items91"), resources.GetString("TimeOutTimer.Items92"), resources.GetString("TimeOutTimer.Items93"), resources.GetString("TimeOutTimer.Items94"), resources.GetString("TimeOutTimer.Items95"), resources.GetString("TimeOutTimer.Items96"), resources.GetString("TimeOutTimer.Items97"), resources.GetString("TimeOutTimer.Items98"), resources.GetString("TimeOutTimer.Items99"), resources.GetString("TimeOutTimer.Items100"), resources.GetString("TimeOutTimer.Items101"), resources.GetString("TimeOutTimer.Items102"), resources.GetString("TimeOutTimer.Items103"), resources.GetString("TimeOutTimer.Items104"), resources.GetString("TimeOutTimer.Items105"), resources.GetString("TimeOutTimer.Items106"), resources.GetString("TimeOutTimer.Items107"), resources.GetString("TimeOutTimer.Items108"), resources.GetString("TimeOutTimer.Items109"), resources.GetString("TimeOutTimer.Items110"), resources.GetString("TimeOutTimer.Items111"), resources.GetString("TimeOutTimer.Items112"), resources.GetString("TimeOutTimer.Items113"), resources.GetString("TimeOutTimer.Items114"), resources.GetString("TimeOutTimer.Items115"), resources.GetString("TimeOutTimer.Items116"), resources.GetString("TimeOutTimer.Items117"), resources.GetString("TimeOutTimer.Items118"), resources.GetString("TimeOutTimer.Items119"), resources.GetString("TimeOutTimer.Items120"), resources.GetString("TimeOutTimer.Items121"), resources.GetString("TimeOutTimer.Items122"), resources.GetString("TimeOutTimer.Items123"), resources.GetString("TimeOutTimer.Items124"), resources.GetString("TimeOutTimer.Items125"), resources.GetString("TimeOutTimer.Items126"), resources.GetString("TimeOutTimer.Items127"), resources.GetString("TimeOutTimer.Items128"), resources.GetString("TimeOutTimer.Items129"), resources.GetString("TimeOutTimer.Items130"), resources.GetString("TimeOutTimer.Items131"), resources.GetString("TimeOutTimer.Items132"), resources.GetString("TimeOutTimer.Items133"), resources.GetString("TimeOutTimer.Items134"), resources.GetString("TimeOutTimer.Items135"), resources.GetString("TimeOutTimer.Items136"), resources.GetString("TimeOutTimer.Items137"), resources.GetString("TimeOutTimer.Items138"), resources.GetString("TimeOutTimer.Items139"), resources.GetString("TimeOutTimer.Items140"), resources.GetString("TimeOutTimer.Items141"), resources.GetString("TimeOutTimer.Items142"), resources.GetString("TimeOutTimer.Items143"), resources.GetString("TimeOutTimer.Items144"), resources.GetString("TimeOutTimer.Items145"), resources.GetString("TimeOutTimer.Items146"), resources.GetString("TimeOutTimer.Items147"), resources.GetString("TimeOutTimer.Items148"), resources.GetString("TimeOutTimer.Items149"), resources.GetString("TimeOutTimer.Items150"), resources.GetString("TimeOutTimer.Items151"), resources.GetString("TimeOutTimer.Items152"), resources.GetString("TimeOutTimer.Items153"), resources.GetString("TimeOutTimer.Items154"), resources.GetString("TimeOutTimer.Items155"), resources.GetString("TimeOutTimer.Items156"), resources.GetString("TimeOutTimer.Items157"), resources.GetString("TimeOutTimer.Items158"), resources.GetString("TimeOutTimer.Items159"), resources.GetString("TimeOutTimer.Items160"), resources.GetString("TimeOutTimer.Items161"), resources.GetString("TimeOutTimer.Items162"), resources.GetString("TimeOutTimer.Items163"), resources.GetString("TimeOutTimer.Items164"), resources.GetString("TimeOutTimer.Items165"), resources.GetString("TimeOutTimer.Items166"), resources.GetString("TimeOutTimer.Items167"), resources.GetString("TimeOutTimer.Items168"), resources.GetString("TimeOutTimer.Items169"), resources.GetString("TimeOutTimer.Items170"), resources.GetString("TimeOutTimer.Items171"), resources.GetString("TimeOutTimer.Items172"), resources.GetString("TimeOutTimer.Items173"), resources.GetString("TimeOutTimer.Items174"), resources.GetString("TimeOutTimer.Items175"), resources.GetString("TimeOutTimer.Items176"), resources.GetString("TimeOutTimer.Items177"), resources.GetString("TimeOutTimer.Items178"), resources.GetString("TimeOutTimer.Items179"), resources.GetString("TimeOutTimer.Items180"), resources.GetString("TimeOutTimer.Items181"), resources.GetString("TimeOutTimer.Items182"), resources.GetString("TimeOutTimer.Items183"), resources.GetString("TimeOutTimer.Items184"), resources.GetString("TimeOutTimer.Items185"), resources.GetString("TimeOutTimer.Items186"), resources.GetString("TimeOutTimer.Items187"), resources.GetString("TimeOutTimer.Items188"), resources.GetString("TimeOutTimer.Items189"), resources.GetString("TimeOutTimer.Items190"), resources.GetString("TimeOutTimer.Items191"), resources.GetString("TimeOutTimer.Items192"), resources.GetString("TimeOutTimer.Items193"), resources.GetString("TimeOutTimer.Items194"), resources.GetString("TimeOutTimer.Items195"), resources.GetString("TimeOutTimer.Items196"), resources.GetString("TimeOutTimer.Items197"), resources.GetString("TimeOutTimer.Items198"), resources.GetString("TimeOutTimer.Items199"), resources.GetString("TimeOutTimer.Items200"), resources.GetString("TimeOutTimer.Items201"), resources.GetString("TimeOutTimer.Items202"), resources.GetString("TimeOutTimer.Items203"), resources.GetString("TimeOutTimer.Items204"), resources.GetString("TimeOutTimer.Items205"), resources.GetString("TimeOutTimer.Items206"), resources.GetString("TimeOutTimer.Items207"), resources.GetString("TimeOutTimer.Items208"), resources.GetString("TimeOutTimer.Items209"), resources.GetString("TimeOutTimer.Items210"), resources.GetString("TimeOutTimer.Items211"), resources.GetString("TimeOutTimer.Items212"), resources.GetString("TimeOutTimer.Items213"), resources.GetString("TimeOutTimer.Items214"), resources.GetString("TimeOutTimer.Items215"), resources.GetString("TimeOutTimer.Items216"), resources.GetString("TimeOutTimer.Items217"), resources.GetString("TimeOutTimer.Items218"), resources.GetString("TimeOutTimer.Items219"), resources.GetString("TimeOutTimer.Items220"), resources.GetString("TimeOutTimer.Items221"), resources.GetString("TimeOutTimer.Items222"), resources.GetString("TimeOutTimer.Items223"), resources.GetString("TimeOutTimer.Items224"), resources.GetString("TimeOutTimer.Items225"), resources.GetString("TimeOutTimer.Items226"), resources.GetString("TimeOutTimer.Items227"), resources.GetString("TimeOutTimer.Items228"), resources.GetString("TimeOutTimer.Items229"), resources.GetString("TimeOutTimer.Items230"), resources.GetString("TimeOutTimer.Items231"), resources.GetString("TimeOutTimer.Items232"), resources.GetString("TimeOutTimer.Items233"), resources.GetString("TimeOutTimer.Items234"), resources.GetString("TimeOutTimer.Items235"), resources.GetString("TimeOutTimer.Items236"), resources.GetString("TimeOutTimer.Items237"), resources.GetString("TimeOutTimer.Items238"), resources.GetString("TimeOutTimer.Items239")})
        resources.ApplyResources(Me.TimeOutTimer, "TimeOutTimer")
        Me.TimeOutTimer.Name = "TimeOutTimer"
        '
        'NFactorSetting
        '
        Me.NFactorSetting.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NFactorSetting.FormattingEnabled = True
        Me.NFactorSetting.Items.AddRange(New Object() {resources.GetString("NFactorSetting.Items"), resources.GetString("NFactorSetting.Items1"), resources.GetString("NFactorSetting.Items2"), resources.GetString("NFactorSetting.Items3"), resources.GetString("NFactorSetting.Items4"), resources.GetString("NFactorSetting.Items5"), resources.GetString("NFactorSetting.Items6"), resources.GetString("NFactorSetting.Items7"), resources.GetString("NFactorSetting.Items8"), resources.GetString("NFactorSetting.Items9"), resources.GetString("NFactorSetting.Items10"), resources.GetString("NFactorSetting.Items11"), resources.GetString("NFactorSetting.Items12"), resources.GetString("NFactorSetting.Items13"), resources.GetString("NFactorSetting.Items14"), resources.GetString("NFactorSetting.Items15"), resources.GetString("NFactorSetting.Items16"), resources.GetString("NFactorSetting.Items17"), resources.GetString("NFactorSetting.Items18"), resources.GetString("NFactorSetting.Items19")})
        resources.ApplyResources(Me.NFactorSetting, "NFactorSetting")
        Me.NFactorSetting.Name = "NFactorSetting"
        '
        'TimeOutTimerLabel
        '
        resources.ApplyResources(Me.TimeOutTimerLabel, "TimeOutTimerLabel")
        Me.TimeOutTimerLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeOutTimerLabel.Name = "TimeOutTimerLabel"
        '
        'NFactorSettingLabel
        '
        resources.ApplyResources(Me.NFactorSettingLabel, "NFactorSettingLabel")
        Me.NFactorSettingLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NFactorSettingLabel.Name = "NFactorSettingLabel"
        '
        'ModeOfResetLabel
        '
        resources.ApplyResources(Me.ModeOfResetLabel, "ModeOfResetLabel")
        Me.ModeOfResetLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ModeOfResetLabel.Name = "ModeOfResetLabel"
        '
        'ModeOfReset
        '
        Me.ModeOfReset.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ModeOfReset.FormattingEnabled = True
        Me.ModeOfReset.Items.AddRange(New Object() {resources.GetString("ModeOfReset.Items"), resources.GetString("ModeOfReset.Items1"), resources.GetString("ModeOfReset.Items2"), resources.GetString("ModeOfReset.Items3"), resources.GetString("ModeOfReset.Items4"), resources.GetString("ModeOfReset.Items5")})
        resources.ApplyResources(Me.ModeOfReset, "ModeOfReset")
        Me.ModeOfReset.Name = "ModeOfReset"
        '
        'ResetRichTextBox
        '
        Me.ResetRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.ResetRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ResetRichTextBox, "ResetRichTextBox")
        Me.ResetRichTextBox.Name = "ResetRichTextBox"
        Me.ResetRichTextBox.ReadOnly = True
        Me.ResetRichTextBox.TabStop = False
        '
        'ScanWaitingTimesecLabel
        '
        resources.ApplyResources(Me.ScanWaitingTimesecLabel, "ScanWaitingTimesecLabel")
        Me.ScanWaitingTimesecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScanWaitingTimesecLabel.Name = "ScanWaitingTimesecLabel"
        '
        'ScanWaitingTimeLabel
        '
        resources.ApplyResources(Me.ScanWaitingTimeLabel, "ScanWaitingTimeLabel")
        Me.ScanWaitingTimeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScanWaitingTimeLabel.Name = "ScanWaitingTimeLabel"
        '
        'ScanWaitingTime
        '
        Me.ScanWaitingTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ScanWaitingTime.FormattingEnabled = True
        Me.ScanWaitingTime.Items.AddRange(New Object() {resources.GetString("ScanWaitingTime.Items"), resources.GetString("ScanWaitingTime.Items1"), resources.GetString("ScanWaitingTime.Items2"), resources.GetString("ScanWaitingTime.Items3"), resources.GetString("ScanWaitingTime.Items4"), resources.GetString("ScanWaitingTime.Items5"), resources.GetString("ScanWaitingTime.Items6"), resources.GetString("ScanWaitingTime.Items7"), resources.GetString("ScanWaitingTime.Items8"), resources.GetString("ScanWaitingTime.Items9"), resources.GetString("ScanWaitingTime.Items10")})
        resources.ApplyResources(Me.ScanWaitingTime, "ScanWaitingTime")
        Me.ScanWaitingTime.Name = "ScanWaitingTime"
        '
        'TwoToneFrequencyResolutionPercentLabel
        '
        resources.ApplyResources(Me.TwoToneFrequencyResolutionPercentLabel, "TwoToneFrequencyResolutionPercentLabel")
        Me.TwoToneFrequencyResolutionPercentLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TwoToneFrequencyResolutionPercentLabel.Name = "TwoToneFrequencyResolutionPercentLabel"
        '
        'LongToneIgnoreErrorTonePeriodmsecLabel
        '
        resources.ApplyResources(Me.LongToneIgnoreErrorTonePeriodmsecLabel, "LongToneIgnoreErrorTonePeriodmsecLabel")
        Me.LongToneIgnoreErrorTonePeriodmsecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LongToneIgnoreErrorTonePeriodmsecLabel.Name = "LongToneIgnoreErrorTonePeriodmsecLabel"
        '
        'LongToneLengthsecLabel
        '
        resources.ApplyResources(Me.LongToneLengthsecLabel, "LongToneLengthsecLabel")
        Me.LongToneLengthsecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LongToneLengthsecLabel.Name = "LongToneLengthsecLabel"
        '
        'ToneFrequencyResolution
        '
        Me.ToneFrequencyResolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToneFrequencyResolution.FormattingEnabled = True
        Me.ToneFrequencyResolution.Items.AddRange(New Object() {resources.GetString("ToneFrequencyResolution.Items"), resources.GetString("ToneFrequencyResolution.Items1"), resources.GetString("ToneFrequencyResolution.Items2"), resources.GetString("ToneFrequencyResolution.Items3"), resources.GetString("ToneFrequencyResolution.Items4"), resources.GetString("ToneFrequencyResolution.Items5"), resources.GetString("ToneFrequencyResolution.Items6"), resources.GetString("ToneFrequencyResolution.Items7"), resources.GetString("ToneFrequencyResolution.Items8"), resources.GetString("ToneFrequencyResolution.Items9")})
        resources.ApplyResources(Me.ToneFrequencyResolution, "ToneFrequencyResolution")
        Me.ToneFrequencyResolution.Name = "ToneFrequencyResolution"
        '
        'LongToneIgnoreErrorTonePeriod
        '
        Me.LongToneIgnoreErrorTonePeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LongToneIgnoreErrorTonePeriod.FormattingEnabled = True
        Me.LongToneIgnoreErrorTonePeriod.Items.AddRange(New Object() {resources.GetString("LongToneIgnoreErrorTonePeriod.Items"), resources.GetString("LongToneIgnoreErrorTonePeriod.Items1"), resources.GetString("LongToneIgnoreErrorTonePeriod.Items2"), resources.GetString("LongToneIgnoreErrorTonePeriod.Items3"), resources.GetString("LongToneIgnoreErrorTonePeriod.Items4")})
        resources.ApplyResources(Me.LongToneIgnoreErrorTonePeriod, "LongToneIgnoreErrorTonePeriod")
        Me.LongToneIgnoreErrorTonePeriod.Name = "LongToneIgnoreErrorTonePeriod"
        '
        'TwoToneFrequencyResolutionLabel
        '
        resources.ApplyResources(Me.TwoToneFrequencyResolutionLabel, "TwoToneFrequencyResolutionLabel")
        Me.TwoToneFrequencyResolutionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TwoToneFrequencyResolutionLabel.Name = "TwoToneFrequencyResolutionLabel"
        '
        'LongToneIgnoreErrorTonePeriodLabel
        '
        resources.ApplyResources(Me.LongToneIgnoreErrorTonePeriodLabel, "LongToneIgnoreErrorTonePeriodLabel")
        Me.LongToneIgnoreErrorTonePeriodLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LongToneIgnoreErrorTonePeriodLabel.Name = "LongToneIgnoreErrorTonePeriodLabel"
        '
        'LongToneLengthLabel
        '
        resources.ApplyResources(Me.LongToneLengthLabel, "LongToneLengthLabel")
        Me.LongToneLengthLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LongToneLengthLabel.Name = "LongToneLengthLabel"
        '
        'LongToneLength
        '
        Me.LongToneLength.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LongToneLength.FormattingEnabled = True
        Me.LongToneLength.Items.AddRange(New Object() {resources.GetString("LongToneLength.Items"), resources.GetString("LongToneLength.Items1"), resources.GetString("LongToneLength.Items2"), resources.GetString("LongToneLength.Items3"), resources.GetString("LongToneLength.Items4"), resources.GetString("LongToneLength.Items5"), resources.GetString("LongToneLength.Items6"), resources.GetString("LongToneLength.Items7"), resources.GetString("LongToneLength.Items8"), resources.GetString("LongToneLength.Items9"), resources.GetString("LongToneLength.Items10"), resources.GetString("LongToneLength.Items11"), resources.GetString("LongToneLength.Items12"), resources.GetString("LongToneLength.Items13"), resources.GetString("LongToneLength.Items14"), resources.GetString("LongToneLength.Items15"), resources.GetString("LongToneLength.Items16"), resources.GetString("LongToneLength.Items17"), resources.GetString("LongToneLength.Items18"), resources.GetString("LongToneLength.Items19"), resources.GetString("LongToneLength.Items20"), resources.GetString("LongToneLength.Items21"), resources.GetString("LongToneLength.Items22"), resources.GetString("LongToneLength.Items23"), resources.GetString("LongToneLength.Items24"), resources.GetString("LongToneLength.Items25"), resources.GetString("LongToneLength.Items26"), resources.GetString("LongToneLength.Items27"), resources.GetString("LongToneLength.Items28")})
        resources.ApplyResources(Me.LongToneLength, "LongToneLength")
        Me.LongToneLength.Name = "LongToneLength"
        '
        'SecondToneDetectingTimemsecLabel
        '
        resources.ApplyResources(Me.SecondToneDetectingTimemsecLabel, "SecondToneDetectingTimemsecLabel")
        Me.SecondToneDetectingTimemsecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondToneDetectingTimemsecLabel.Name = "SecondToneDetectingTimemsecLabel"
        '
        'FirstToneDetectingTimemsecLabel
        '
        resources.ApplyResources(Me.FirstToneDetectingTimemsecLabel, "FirstToneDetectingTimemsecLabel")
        Me.FirstToneDetectingTimemsecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstToneDetectingTimemsecLabel.Name = "FirstToneDetectingTimemsecLabel"
        '
        'DurationOfInterToneGapmsecLabel
        '
        resources.ApplyResources(Me.DurationOfInterToneGapmsecLabel, "DurationOfInterToneGapmsecLabel")
        Me.DurationOfInterToneGapmsecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DurationOfInterToneGapmsecLabel.Name = "DurationOfInterToneGapmsecLabel"
        '
        'Tone2DetectingTime
        '
        Me.Tone2DetectingTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tone2DetectingTime.FormattingEnabled = True
        Me.Tone2DetectingTime.Items.AddRange(New Object() {resources.GetString("Tone2DetectingTime.Items"), resources.GetString("Tone2DetectingTime.Items1"), resources.GetString("Tone2DetectingTime.Items2"), resources.GetString("Tone2DetectingTime.Items3"), resources.GetString("Tone2DetectingTime.Items4"), resources.GetString("Tone2DetectingTime.Items5"), resources.GetString("Tone2DetectingTime.Items6"), resources.GetString("Tone2DetectingTime.Items7"), resources.GetString("Tone2DetectingTime.Items8"), resources.GetString("Tone2DetectingTime.Items9"), resources.GetString("Tone2DetectingTime.Items10"), resources.GetString("Tone2DetectingTime.Items11"), resources.GetString("Tone2DetectingTime.Items12"), resources.GetString("Tone2DetectingTime.Items13"), resources.GetString("Tone2DetectingTime.Items14"), resources.GetString("Tone2DetectingTime.Items15"), resources.GetString("Tone2DetectingTime.Items16"), resources.GetString("Tone2DetectingTime.Items17"), resources.GetString("Tone2DetectingTime.Items18"), resources.GetString("Tone2DetectingTime.Items19"), resources.GetString("Tone2DetectingTime.Items20"), resources.GetString("Tone2DetectingTime.Items21"), resources.GetString("Tone2DetectingTime.Items22"), resources.GetString("Tone2DetectingTime.Items23"), resources.GetString("Tone2DetectingTime.Items24"), resources.GetString("Tone2DetectingTime.Items25"), resources.GetString("Tone2DetectingTime.Items26"), resources.GetString("Tone2DetectingTime.Items27"), resources.GetString("Tone2DetectingTime.Items28"), resources.GetString("Tone2DetectingTime.Items29"), resources.GetString("Tone2DetectingTime.Items30"), resources.GetString("Tone2DetectingTime.Items31"), resources.GetString("Tone2DetectingTime.Items32"), resources.GetString("Tone2DetectingTime.Items33"), resources.GetString("Tone2DetectingTime.Items34"), resources.GetString("Tone2DetectingTime.Items35"), resources.GetString("Tone2DetectingTime.Items36"), resources.GetString("Tone2DetectingTime.Items37"), resources.GetString("Tone2DetectingTime.Items38"), resources.GetString("Tone2DetectingTime.Items39"), resources.GetString("Tone2DetectingTime.Items40"), resources.GetString("Tone2DetectingTime.Items41"), resources.GetString("Tone2DetectingTime.Items42"), resources.GetString("Tone2DetectingTime.Items43"), resources.GetString("Tone2DetectingTime.Items44"), resources.GetString("Tone2DetectingTime.Items45"), resources.GetString("Tone2DetectingTime.Items46"), resources.GetString("Tone2DetectingTime.Items47"), resources.GetString("Tone2DetectingTime.Items48"), resources.GetString("Tone2DetectingTime.Items49")})
        resources.ApplyResources(Me.Tone2DetectingTime, "Tone2DetectingTime")
        Me.Tone2DetectingTime.Name = "Tone2DetectingTime"
        '
        'Tone1DetectingTime
        '
        Me.Tone1DetectingTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tone1DetectingTime.FormattingEnabled = True
        Me.Tone1DetectingTime.Items.AddRange(New Object() {resources.GetString("Tone1DetectingTime.Items"), resources.GetString("Tone1DetectingTime.Items1"), resources.GetString("Tone1DetectingTime.Items2"), resources.GetString("Tone1DetectingTime.Items3"), resources.GetString("Tone1DetectingTime.Items4"), resources.GetString("Tone1DetectingTime.Items5"), resources.GetString("Tone1DetectingTime.Items6"), resources.GetString("Tone1DetectingTime.Items7"), resources.GetString("Tone1DetectingTime.Items8"), resources.GetString("Tone1DetectingTime.Items9"), resources.GetString("Tone1DetectingTime.Items10"), resources.GetString("Tone1DetectingTime.Items11"), resources.GetString("Tone1DetectingTime.Items12"), resources.GetString("Tone1DetectingTime.Items13"), resources.GetString("Tone1DetectingTime.Items14"), resources.GetString("Tone1DetectingTime.Items15"), resources.GetString("Tone1DetectingTime.Items16"), resources.GetString("Tone1DetectingTime.Items17"), resources.GetString("Tone1DetectingTime.Items18"), resources.GetString("Tone1DetectingTime.Items19"), resources.GetString("Tone1DetectingTime.Items20"), resources.GetString("Tone1DetectingTime.Items21"), resources.GetString("Tone1DetectingTime.Items22"), resources.GetString("Tone1DetectingTime.Items23"), resources.GetString("Tone1DetectingTime.Items24"), resources.GetString("Tone1DetectingTime.Items25"), resources.GetString("Tone1DetectingTime.Items26"), resources.GetString("Tone1DetectingTime.Items27"), resources.GetString("Tone1DetectingTime.Items28"), resources.GetString("Tone1DetectingTime.Items29"), resources.GetString("Tone1DetectingTime.Items30"), resources.GetString("Tone1DetectingTime.Items31"), resources.GetString("Tone1DetectingTime.Items32"), resources.GetString("Tone1DetectingTime.Items33"), resources.GetString("Tone1DetectingTime.Items34"), resources.GetString("Tone1DetectingTime.Items35"), resources.GetString("Tone1DetectingTime.Items36"), resources.GetString("Tone1DetectingTime.Items37"), resources.GetString("Tone1DetectingTime.Items38"), resources.GetString("Tone1DetectingTime.Items39"), resources.GetString("Tone1DetectingTime.Items40"), resources.GetString("Tone1DetectingTime.Items41"), resources.GetString("Tone1DetectingTime.Items42"), resources.GetString("Tone1DetectingTime.Items43"), resources.GetString("Tone1DetectingTime.Items44"), resources.GetString("Tone1DetectingTime.Items45"), resources.GetString("Tone1DetectingTime.Items46"), resources.GetString("Tone1DetectingTime.Items47"), resources.GetString("Tone1DetectingTime.Items48"), resources.GetString("Tone1DetectingTime.Items49")})
        resources.ApplyResources(Me.Tone1DetectingTime, "Tone1DetectingTime")
        Me.Tone1DetectingTime.Name = "Tone1DetectingTime"
        '
        'SecondToneDetectingTimeLabel
        '
        resources.ApplyResources(Me.SecondToneDetectingTimeLabel, "SecondToneDetectingTimeLabel")
        Me.SecondToneDetectingTimeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SecondToneDetectingTimeLabel.Name = "SecondToneDetectingTimeLabel"
        '
        'FirstToneDetectingTimeLabel
        '
        resources.ApplyResources(Me.FirstToneDetectingTimeLabel, "FirstToneDetectingTimeLabel")
        Me.FirstToneDetectingTimeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FirstToneDetectingTimeLabel.Name = "FirstToneDetectingTimeLabel"
        '
        'DurationOfInterToneGapLabel
        '
        resources.ApplyResources(Me.DurationOfInterToneGapLabel, "DurationOfInterToneGapLabel")
        Me.DurationOfInterToneGapLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DurationOfInterToneGapLabel.Name = "DurationOfInterToneGapLabel"
        '
        'DurationOfInterToneGap
        '
        Me.DurationOfInterToneGap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DurationOfInterToneGap.FormattingEnabled = True
        Me.DurationOfInterToneGap.Items.AddRange(New Object() {resources.GetString("DurationOfInterToneGap.Items"), resources.GetString("DurationOfInterToneGap.Items1"), resources.GetString("DurationOfInterToneGap.Items2"), resources.GetString("DurationOfInterToneGap.Items3"), resources.GetString("DurationOfInterToneGap.Items4")})
        resources.ApplyResources(Me.DurationOfInterToneGap, "DurationOfInterToneGap")
        Me.DurationOfInterToneGap.Name = "DurationOfInterToneGap"
        '
        'TwoToneFrequencyRichTextBox
        '
        Me.TwoToneFrequencyRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.TwoToneFrequencyRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TwoToneFrequencyRichTextBox, "TwoToneFrequencyRichTextBox")
        Me.TwoToneFrequencyRichTextBox.Name = "TwoToneFrequencyRichTextBox"
        Me.TwoToneFrequencyRichTextBox.ReadOnly = True
        Me.TwoToneFrequencyRichTextBox.TabStop = False
        '
        'TabControl2
        '
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Controls.Add(Me.Configuration)
        Me.TabControl2.Controls.Add(Me.General1TabPage)
        Me.TabControl2.Controls.Add(Me.General2TabPage)
        Me.TabControl2.Controls.Add(Me.General3TabPage)
        Me.TabControl2.Controls.Add(Me.General4TabPage)
        Me.TabControl2.Controls.Add(Me.General5TabPage)
        Me.TabControl2.Controls.Add(Me.TwoToneTabPage)
        Me.TabControl2.Controls.Add(Me.DisplayTabPage)
        Me.TabControl2.Controls.Add(Me.VoiceRecordTabPage)
        Me.TabControl2.Controls.Add(Me.ScanOthersTabPage)
        Me.TabControl2.Controls.Add(Me.FactorySettingTabPage)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'General1TabPage
        '
        resources.ApplyResources(Me.General1TabPage, "General1TabPage")
        Me.General1TabPage.BackColor = System.Drawing.Color.LightGray
        Me.General1TabPage.Controls.Add(Me.Channel1Name)
        Me.General1TabPage.Controls.Add(Me.Ch1ChannelNameLabel)
        Me.General1TabPage.Controls.Add(Me.Ch1Address15Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address14Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address13Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address12Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address11Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address10Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address9Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address8Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address7Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address6Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address5Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address4Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address3Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address2Yes)
        Me.General1TabPage.Controls.Add(Me.Ch1Address1Yes)
        Me.General1TabPage.Controls.Add(Me.Label141)
        Me.General1TabPage.Controls.Add(Me.Label143)
        Me.General1TabPage.Controls.Add(Me.Label142)
        Me.General1TabPage.Controls.Add(Me.CH1Frequency)
        Me.General1TabPage.Controls.Add(Me.Ch1Address15Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address14Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address13Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address12Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address11Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address10Tone2MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address10Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address9Tone2MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address9Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address8Tone2MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address8Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address7Tone2MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address7Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address6Tone2MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address6Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address5Tone2MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address5Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address4Tone2MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address4Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address3Tone2MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address3Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address2Tone2MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address2Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address1Tone2MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address1Tone1MaskedTextBox)
        Me.General1TabPage.Controls.Add(Me.Ch1Address15Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address15Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address15OffDuty)
        Me.General1TabPage.Controls.Add(Me.Ch1Address15TextBox)
        Me.General1TabPage.Controls.Add(Me.Label83)
        Me.General1TabPage.Controls.Add(Me.Ch1Address14Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address14Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address14OffDuty)
        Me.General1TabPage.Controls.Add(Me.Ch1Address14TextBox)
        Me.General1TabPage.Controls.Add(Me.Label82)
        Me.General1TabPage.Controls.Add(Me.Ch1Address13Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address13Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address13OffDuty)
        Me.General1TabPage.Controls.Add(Me.Ch1Address13TextBox)
        Me.General1TabPage.Controls.Add(Me.Label81)
        Me.General1TabPage.Controls.Add(Me.Ch1Address12Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address12Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address12OffDuty)
        Me.General1TabPage.Controls.Add(Me.Ch1Address12TextBox)
        Me.General1TabPage.Controls.Add(Me.Label80)
        Me.General1TabPage.Controls.Add(Me.Ch1Address11Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address11Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address11OffDuty)
        Me.General1TabPage.Controls.Add(Me.Ch1Address11TextBox)
        Me.General1TabPage.Controls.Add(Me.Label79)
        Me.General1TabPage.Controls.Add(Me.Ch1Address10Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address10Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address10OffDuty)
        Me.General1TabPage.Controls.Add(Me.Label77)
        Me.General1TabPage.Controls.Add(Me.Ch1Address10TextBox)
        Me.General1TabPage.Controls.Add(Me.Label78)
        Me.General1TabPage.Controls.Add(Me.Ch1Address9Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address9Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address9OffDuty)
        Me.General1TabPage.Controls.Add(Me.Label75)
        Me.General1TabPage.Controls.Add(Me.Ch1Address9TextBox)
        Me.General1TabPage.Controls.Add(Me.Label76)
        Me.General1TabPage.Controls.Add(Me.Ch1Address8Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address8Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address8OffDuty)
        Me.General1TabPage.Controls.Add(Me.Label73)
        Me.General1TabPage.Controls.Add(Me.Ch1Address8TextBox)
        Me.General1TabPage.Controls.Add(Me.Label74)
        Me.General1TabPage.Controls.Add(Me.Ch1Address7Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address7Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address7OffDuty)
        Me.General1TabPage.Controls.Add(Me.Label71)
        Me.General1TabPage.Controls.Add(Me.Ch1Address7TextBox)
        Me.General1TabPage.Controls.Add(Me.Label72)
        Me.General1TabPage.Controls.Add(Me.Ch1Address6Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address6Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address6OffDuty)
        Me.General1TabPage.Controls.Add(Me.Label69)
        Me.General1TabPage.Controls.Add(Me.Ch1Address6TextBox)
        Me.General1TabPage.Controls.Add(Me.Label70)
        Me.General1TabPage.Controls.Add(Me.Ch1Address5Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address5Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address5OffDuty)
        Me.General1TabPage.Controls.Add(Me.Label67)
        Me.General1TabPage.Controls.Add(Me.Ch1Address5TextBox)
        Me.General1TabPage.Controls.Add(Me.Label68)
        Me.General1TabPage.Controls.Add(Me.Ch1Address4Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address4Priority)
    End Sub

End Class
