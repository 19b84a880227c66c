Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeScanDisplayAndVoicePages()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ChannelPriorityScanBSOffTime.Items.AddRange(New Object() {resources.GetString("ChannelPriorityScanBSOffTime.Items"), resources.GetString("ChannelPriorityScanBSOffTime.Items1"), resources.GetString("ChannelPriorityScanBSOffTime.Items2"), resources.GetString("ChannelPriorityScanBSOffTime.Items3"), resources.GetString("ChannelPriorityScanBSOffTime.Items4"), resources.GetString("ChannelPriorityScanBSOffTime.Items5"), resources.GetString("ChannelPriorityScanBSOffTime.Items6"), resources.GetString("ChannelPriorityScanBSOffTime.Items7"), resources.GetString("ChannelPriorityScanBSOffTime.Items8")})
        resources.ApplyResources(Me.ChannelPriorityScanBSOffTime, "ChannelPriorityScanBSOffTime")
        Me.ChannelPriorityScanBSOffTime.Name = "ChannelPriorityScanBSOffTime"
        Me.SelectiveScanBSOffTime.BackColor = System.Drawing.SystemColors.Window
        Me.SelectiveScanBSOffTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelectiveScanBSOffTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SelectiveScanBSOffTime.FormattingEnabled = True
        Me.SelectiveScanBSOffTime.Items.AddRange(New Object() {resources.GetString("SelectiveScanBSOffTime.Items"), resources.GetString("SelectiveScanBSOffTime.Items1"), resources.GetString("SelectiveScanBSOffTime.Items2"), resources.GetString("SelectiveScanBSOffTime.Items3"), resources.GetString("SelectiveScanBSOffTime.Items4"), resources.GetString("SelectiveScanBSOffTime.Items5"), resources.GetString("SelectiveScanBSOffTime.Items6"), resources.GetString("SelectiveScanBSOffTime.Items7"), resources.GetString("SelectiveScanBSOffTime.Items8")})
        resources.ApplyResources(Me.SelectiveScanBSOffTime, "SelectiveScanBSOffTime")
        Me.SelectiveScanBSOffTime.Name = "SelectiveScanBSOffTime"
        resources.ApplyResources(Me.ClockselectionLabel, "ClockselectionLabel")
        Me.ClockselectionLabel.ForeColor = System.Drawing.Color.Black
        Me.ClockselectionLabel.Name = "ClockselectionLabel"
        Me.Clockselection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Clockselection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Clockselection.FormattingEnabled = True
        Me.Clockselection.Items.AddRange(New Object() {resources.GetString("Clockselection.Items"), resources.GetString("Clockselection.Items1")})
        resources.ApplyResources(Me.Clockselection, "Clockselection")
        Me.Clockselection.Name = "Clockselection"
        Me.ClockselectionRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.ClockselectionRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.ClockselectionRichTextBox.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.ClockselectionRichTextBox, "ClockselectionRichTextBox")
        Me.ClockselectionRichTextBox.Name = "ClockselectionRichTextBox"
        Me.ClockselectionRichTextBox.ReadOnly = True
        Me.ClockselectionRichTextBox.TabStop = False
        resources.ApplyResources(Me.TestFrequencyLabel, "TestFrequencyLabel")
        Me.TestFrequencyLabel.ForeColor = System.Drawing.Color.Black
        Me.TestFrequencyLabel.Name = "TestFrequencyLabel"
        resources.ApplyResources(Me.LcdContrastLabel, "LcdContrastLabel")
        Me.LcdContrastLabel.ForeColor = System.Drawing.Color.Black
        Me.LcdContrastLabel.Name = "LcdContrastLabel"
        resources.ApplyResources(Me.LowBatteryLabel, "LowBatteryLabel")
        Me.LowBatteryLabel.ForeColor = System.Drawing.Color.Black
        Me.LowBatteryLabel.Name = "LowBatteryLabel"
        resources.ApplyResources(Me.BatterySavingLabel, "BatterySavingLabel")
        Me.BatterySavingLabel.ForeColor = System.Drawing.Color.Black
        Me.BatterySavingLabel.Name = "BatterySavingLabel"
        Me.HighEndFrequencyBand.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        resources.ApplyResources(Me.HighEndFrequencyBand, "HighEndFrequencyBand")
        Me.HighEndFrequencyBand.Name = "HighEndFrequencyBand"
        Me.LowEndFrequencyBand.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        resources.ApplyResources(Me.LowEndFrequencyBand, "LowEndFrequencyBand")
        Me.LowEndFrequencyBand.Name = "LowEndFrequencyBand"
        resources.ApplyResources(Me.HighEndFrequencyBandMHzLabel, "HighEndFrequencyBandMHzLabel")
        Me.HighEndFrequencyBandMHzLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HighEndFrequencyBandMHzLabel.Name = "HighEndFrequencyBandMHzLabel"
        resources.ApplyResources(Me.HighEndFrequencyBandLabel, "HighEndFrequencyBandLabel")
        Me.HighEndFrequencyBandLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HighEndFrequencyBandLabel.Name = "HighEndFrequencyBandLabel"
        resources.ApplyResources(Me.LowEndFrequencyBandMHzLabel, "LowEndFrequencyBandMHzLabel")
        Me.LowEndFrequencyBandMHzLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LowEndFrequencyBandMHzLabel.Name = "LowEndFrequencyBandMHzLabel"
        resources.ApplyResources(Me.LowEndFrequencyBandLabel, "LowEndFrequencyBandLabel")
        Me.LowEndFrequencyBandLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LowEndFrequencyBandLabel.Name = "LowEndFrequencyBandLabel"
        Me.TestFrequencyRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.TestFrequencyRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.TestFrequencyRichTextBox.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.TestFrequencyRichTextBox, "TestFrequencyRichTextBox")
        Me.TestFrequencyRichTextBox.Name = "TestFrequencyRichTextBox"
        Me.TestFrequencyRichTextBox.ReadOnly = True
        Me.TestFrequencyRichTextBox.TabStop = False
        Me.LcdContrast.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LcdContrast.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LcdContrast.FormattingEnabled = True
        Me.LcdContrast.Items.AddRange(New Object() {resources.GetString("LcdContrast.Items"), resources.GetString("LcdContrast.Items1"), resources.GetString("LcdContrast.Items2"), resources.GetString("LcdContrast.Items3"), resources.GetString("LcdContrast.Items4"), resources.GetString("LcdContrast.Items5"), resources.GetString("LcdContrast.Items6"), resources.GetString("LcdContrast.Items7"), resources.GetString("LcdContrast.Items8"), resources.GetString("LcdContrast.Items9"), resources.GetString("LcdContrast.Items10"), resources.GetString("LcdContrast.Items11"), resources.GetString("LcdContrast.Items12"), resources.GetString("LcdContrast.Items13"), resources.GetString("LcdContrast.Items14"), resources.GetString("LcdContrast.Items15")})
        resources.ApplyResources(Me.LcdContrast, "LcdContrast")
        Me.LcdContrast.Name = "LcdContrast"
        resources.ApplyResources(Me.LcdContrastValueLabel, "LcdContrastValueLabel")
        Me.LcdContrastValueLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LcdContrastValueLabel.Name = "LcdContrastValueLabel"
        Me.LcdContrastRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.LcdContrastRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LcdContrastRichTextBox.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.LcdContrastRichTextBox, "LcdContrastRichTextBox")
        Me.LcdContrastRichTextBox.Name = "LcdContrastRichTextBox"
        Me.LcdContrastRichTextBox.ReadOnly = True
        Me.LcdContrastRichTextBox.TabStop = False
        resources.ApplyResources(Me.EnableLowBatteryAlarm, "EnableLowBatteryAlarm")
        Me.EnableLowBatteryAlarm.Checked = True
        Me.EnableLowBatteryAlarm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableLowBatteryAlarm.Name = "EnableLowBatteryAlarm"
        Me.EnableLowBatteryAlarm.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.EnableLowBatteryDisplay, "EnableLowBatteryDisplay")
        Me.EnableLowBatteryDisplay.Checked = True
        Me.EnableLowBatteryDisplay.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableLowBatteryDisplay.Name = "EnableLowBatteryDisplay"
        Me.EnableLowBatteryDisplay.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.MLowToLowVLabel, "MLowToLowVLabel")
        Me.MLowToLowVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MLowToLowVLabel.Name = "MLowToLowVLabel"
        resources.ApplyResources(Me.MHighToMLowVLabel, "MHighToMLowVLabel")
        Me.MHighToMLowVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MHighToMLowVLabel.Name = "MHighToMLowVLabel"
        Me.MLowToLowVoltage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MLowToLowVoltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MLowToLowVoltage.FormattingEnabled = True
        Me.MLowToLowVoltage.Items.AddRange(New Object() {resources.GetString("MLowToLowVoltage.Items"), resources.GetString("MLowToLowVoltage.Items1"), resources.GetString("MLowToLowVoltage.Items2"), resources.GetString("MLowToLowVoltage.Items3"), resources.GetString("MLowToLowVoltage.Items4"), resources.GetString("MLowToLowVoltage.Items5"), resources.GetString("MLowToLowVoltage.Items6"), resources.GetString("MLowToLowVoltage.Items7"), resources.GetString("MLowToLowVoltage.Items8"), resources.GetString("MLowToLowVoltage.Items9"), resources.GetString("MLowToLowVoltage.Items10"), resources.GetString("MLowToLowVoltage.Items11"), resources.GetString("MLowToLowVoltage.Items12"), resources.GetString("MLowToLowVoltage.Items13"), resources.GetString("MLowToLowVoltage.Items14"), resources.GetString("MLowToLowVoltage.Items15"), resources.GetString("MLowToLowVoltage.Items16"), resources.GetString("MLowToLowVoltage.Items17"), resources.GetString("MLowToLowVoltage.Items18"), resources.GetString("MLowToLowVoltage.Items19"), resources.GetString("MLowToLowVoltage.Items20"), resources.GetString("MLowToLowVoltage.Items21"), resources.GetString("MLowToLowVoltage.Items22"), resources.GetString("MLowToLowVoltage.Items23"), resources.GetString("MLowToLowVoltage.Items24"), resources.GetString("MLowToLowVoltage.Items25"), resources.GetString("MLowToLowVoltage.Items26"), resources.GetString("MLowToLowVoltage.Items27"), resources.GetString("MLowToLowVoltage.Items28"), resources.GetString("MLowToLowVoltage.Items29"), resources.GetString("MLowToLowVoltage.Items30")})
        resources.ApplyResources(Me.MLowToLowVoltage, "MLowToLowVoltage")
        Me.MLowToLowVoltage.Name = "MLowToLowVoltage"
        resources.ApplyResources(Me.MLowToLowLabel, "MLowToLowLabel")
        Me.MLowToLowLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MLowToLowLabel.Name = "MLowToLowLabel"
        resources.ApplyResources(Me.MHighToMLowLabel, "MHighToMLowLabel")
        Me.MHighToMLowLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MHighToMLowLabel.Name = "MHighToMLowLabel"
        Me.MHighToMLowVoltage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MHighToMLowVoltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MHighToMLowVoltage.FormattingEnabled = True
        Me.MHighToMLowVoltage.Items.AddRange(New Object() {resources.GetString("MHighToMLowVoltage.Items"), resources.GetString("MHighToMLowVoltage.Items1"), resources.GetString("MHighToMLowVoltage.Items2"), resources.GetString("MHighToMLowVoltage.Items3"), resources.GetString("MHighToMLowVoltage.Items4"), resources.GetString("MHighToMLowVoltage.Items5"), resources.GetString("MHighToMLowVoltage.Items6"), resources.GetString("MHighToMLowVoltage.Items7"), resources.GetString("MHighToMLowVoltage.Items8"), resources.GetString("MHighToMLowVoltage.Items9"), resources.GetString("MHighToMLowVoltage.Items10"), resources.GetString("MHighToMLowVoltage.Items11"), resources.GetString("MHighToMLowVoltage.Items12"), resources.GetString("MHighToMLowVoltage.Items13"), resources.GetString("MHighToMLowVoltage.Items14"), resources.GetString("MHighToMLowVoltage.Items15"), resources.GetString("MHighToMLowVoltage.Items16"), resources.GetString("MHighToMLowVoltage.Items17"), resources.GetString("MHighToMLowVoltage.Items18"), resources.GetString("MHighToMLowVoltage.Items19"), resources.GetString("MHighToMLowVoltage.Items20"), resources.GetString("MHighToMLowVoltage.Items21"), resources.GetString("MHighToMLowVoltage.Items22"), resources.GetString("MHighToMLowVoltage.Items23"), resources.GetString("MHighToMLowVoltage.Items24"), resources.GetString("MHighToMLowVoltage.Items25"), resources.GetString("MHighToMLowVoltage.Items26"), resources.GetString("MHighToMLowVoltage.Items27"), resources.GetString("MHighToMLowVoltage.Items28"), resources.GetString("MHighToMLowVoltage.Items29"), resources.GetString("MHighToMLowVoltage.Items30")})
        resources.ApplyResources(Me.MHighToMLowVoltage, "MHighToMLowVoltage")
        Me.MHighToMLowVoltage.Name = "MHighToMLowVoltage"
        resources.ApplyResources(Me.HighToMHighVLabel, "HighToMHighVLabel")
        Me.HighToMHighVLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HighToMHighVLabel.Name = "HighToMHighVLabel"
        Me.HighToMHighVoltage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HighToMHighVoltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HighToMHighVoltage.FormattingEnabled = True
        Me.HighToMHighVoltage.Items.AddRange(New Object() {resources.GetString("HighToMHighVoltage.Items"), resources.GetString("HighToMHighVoltage.Items1"), resources.GetString("HighToMHighVoltage.Items2"), resources.GetString("HighToMHighVoltage.Items3"), resources.GetString("HighToMHighVoltage.Items4"), resources.GetString("HighToMHighVoltage.Items5"), resources.GetString("HighToMHighVoltage.Items6"), resources.GetString("HighToMHighVoltage.Items7"), resources.GetString("HighToMHighVoltage.Items8"), resources.GetString("HighToMHighVoltage.Items9"), resources.GetString("HighToMHighVoltage.Items10"), resources.GetString("HighToMHighVoltage.Items11"), resources.GetString("HighToMHighVoltage.Items12"), resources.GetString("HighToMHighVoltage.Items13"), resources.GetString("HighToMHighVoltage.Items14"), resources.GetString("HighToMHighVoltage.Items15"), resources.GetString("HighToMHighVoltage.Items16"), resources.GetString("HighToMHighVoltage.Items17"), resources.GetString("HighToMHighVoltage.Items18"), resources.GetString("HighToMHighVoltage.Items19"), resources.GetString("HighToMHighVoltage.Items20"), resources.GetString("HighToMHighVoltage.Items21"), resources.GetString("HighToMHighVoltage.Items22"), resources.GetString("HighToMHighVoltage.Items23"), resources.GetString("HighToMHighVoltage.Items24"), resources.GetString("HighToMHighVoltage.Items25"), resources.GetString("HighToMHighVoltage.Items26"), resources.GetString("HighToMHighVoltage.Items27"), resources.GetString("HighToMHighVoltage.Items28"), resources.GetString("HighToMHighVoltage.Items29"), resources.GetString("HighToMHighVoltage.Items30")})
        resources.ApplyResources(Me.HighToMHighVoltage, "HighToMHighVoltage")
        Me.HighToMHighVoltage.Name = "HighToMHighVoltage"
        resources.ApplyResources(Me.HighToMHighLabel, "HighToMHighLabel")
        Me.HighToMHighLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HighToMHighLabel.Name = "HighToMHighLabel"
        resources.ApplyResources(Me.EnableLOWBATTERYAlarmLabel, "EnableLOWBATTERYAlarmLabel")
        Me.EnableLOWBATTERYAlarmLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnableLOWBATTERYAlarmLabel.Name = "EnableLOWBATTERYAlarmLabel"
        resources.ApplyResources(Me.EnableLOWBATTERYDisplayLabel, "EnableLOWBATTERYDisplayLabel")
        Me.EnableLOWBATTERYDisplayLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnableLOWBATTERYDisplayLabel.Name = "EnableLOWBATTERYDisplayLabel"
        Me.LowBatteryRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.LowBatteryRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LowBatteryRichTextBox.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.LowBatteryRichTextBox, "LowBatteryRichTextBox")
        Me.LowBatteryRichTextBox.Name = "LowBatteryRichTextBox"
        Me.LowBatteryRichTextBox.ReadOnly = True
        Me.LowBatteryRichTextBox.TabStop = False
        resources.ApplyResources(Me.EnableBatterySaving, "EnableBatterySaving")
        Me.EnableBatterySaving.BackColor = System.Drawing.Color.LightGray
        Me.EnableBatterySaving.Checked = True
        Me.EnableBatterySaving.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBatterySaving.Name = "EnableBatterySaving"
        Me.EnableBatterySaving.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.BatteryPowerOffmsecLabel, "BatteryPowerOffmsecLabel")
        Me.BatteryPowerOffmsecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BatteryPowerOffmsecLabel.Name = "BatteryPowerOffmsecLabel"
        resources.ApplyResources(Me.BatteryPowerOnTimemsecLabel, "BatteryPowerOnTimemsecLabel")
        Me.BatteryPowerOnTimemsecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BatteryPowerOnTimemsecLabel.Name = "BatteryPowerOnTimemsecLabel"
        Me.BatteryPowerOffTime.BackColor = System.Drawing.SystemColors.Window
        Me.BatteryPowerOffTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BatteryPowerOffTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BatteryPowerOffTime.FormattingEnabled = True
        Me.BatteryPowerOffTime.Items.AddRange(New Object() {resources.GetString("BatteryPowerOffTime.Items"), resources.GetString("BatteryPowerOffTime.Items1"), resources.GetString("BatteryPowerOffTime.Items2"), resources.GetString("BatteryPowerOffTime.Items3"), resources.GetString("BatteryPowerOffTime.Items4"), resources.GetString("BatteryPowerOffTime.Items5"), resources.GetString("BatteryPowerOffTime.Items6"), resources.GetString("BatteryPowerOffTime.Items7"), resources.GetString("BatteryPowerOffTime.Items8"), resources.GetString("BatteryPowerOffTime.Items9"), resources.GetString("BatteryPowerOffTime.Items10"), resources.GetString("BatteryPowerOffTime.Items11"), resources.GetString("BatteryPowerOffTime.Items12"), resources.GetString("BatteryPowerOffTime.Items13"), resources.GetString("BatteryPowerOffTime.Items14"), resources.GetString("BatteryPowerOffTime.Items15"), resources.GetString("BatteryPowerOffTime.Items16"), resources.GetString("BatteryPowerOffTime.Items17"), resources.GetString("BatteryPowerOffTime.Items18"), resources.GetString("BatteryPowerOffTime.Items19"), resources.GetString("BatteryPowerOffTime.Items20"), resources.GetString("BatteryPowerOffTime.Items21"), resources.GetString("BatteryPowerOffTime.Items22"), resources.GetString("BatteryPowerOffTime.Items23"), resources.GetString("BatteryPowerOffTime.Items24"), resources.GetString("BatteryPowerOffTime.Items25"), resources.GetString("BatteryPowerOffTime.Items26"), resources.GetString("BatteryPowerOffTime.Items27"), resources.GetString("BatteryPowerOffTime.Items28"), resources.GetString("BatteryPowerOffTime.Items29"), resources.GetString("BatteryPowerOffTime.Items30"), resources.GetString("BatteryPowerOffTime.Items31"), resources.GetString("BatteryPowerOffTime.Items32"), resources.GetString("BatteryPowerOffTime.Items33"), resources.GetString("BatteryPowerOffTime.Items34"), resources.GetString("BatteryPowerOffTime.Items35"), resources.GetString("BatteryPowerOffTime.Items36"), resources.GetString("BatteryPowerOffTime.Items37"), resources.GetString("BatteryPowerOffTime.Items38"), resources.GetString("BatteryPowerOffTime.Items39"), resources.GetString("BatteryPowerOffTime.Items40"), resources.GetString("BatteryPowerOffTime.Items41"), resources.GetString("BatteryPowerOffTime.Items42"), resources.GetString("BatteryPowerOffTime.Items43"), resources.GetString("BatteryPowerOffTime.Items44"), resources.GetString("BatteryPowerOffTime.Items45"), resources.GetString("BatteryPowerOffTime.Items46"), resources.GetString("BatteryPowerOffTime.Items47"), resources.GetString("BatteryPowerOffTime.Items48"), resources.GetString("BatteryPowerOffTime.Items49"), resources.GetString("BatteryPowerOffTime.Items50"), resources.GetString("BatteryPowerOffTime.Items51"), resources.GetString("BatteryPowerOffTime.Items52"), resources.GetString("BatteryPowerOffTime.Items53"), resources.GetString("BatteryPowerOffTime.Items54"), resources.GetString("BatteryPowerOffTime.Items55"), resources.GetString("BatteryPowerOffTime.Items56"), resources.GetString("BatteryPowerOffTime.Items57"), resources.GetString("BatteryPowerOffTime.Items58"), resources.GetString("BatteryPowerOffTime.Items59"), resources.GetString("BatteryPowerOffTime.Items60"), resources.GetString("BatteryPowerOffTime.Items61"), resources.GetString("BatteryPowerOffTime.Items62")})
        resources.ApplyResources(Me.BatteryPowerOffTime, "BatteryPowerOffTime")
        Me.BatteryPowerOffTime.Name = "BatteryPowerOffTime"
        Me.BatteryPowerOnTime.BackColor = System.Drawing.SystemColors.Window
        Me.BatteryPowerOnTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BatteryPowerOnTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BatteryPowerOnTime.FormattingEnabled = True
        Me.BatteryPowerOnTime.Items.AddRange(New Object() {resources.GetString("BatteryPowerOnTime.Items"), resources.GetString("BatteryPowerOnTime.Items1"), resources.GetString("BatteryPowerOnTime.Items2"), resources.GetString("BatteryPowerOnTime.Items3"), resources.GetString("BatteryPowerOnTime.Items4"), resources.GetString("BatteryPowerOnTime.Items5"), resources.GetString("BatteryPowerOnTime.Items6"), resources.GetString("BatteryPowerOnTime.Items7"), resources.GetString("BatteryPowerOnTime.Items8"), resources.GetString("BatteryPowerOnTime.Items9"), resources.GetString("BatteryPowerOnTime.Items10"), resources.GetString("BatteryPowerOnTime.Items11"), resources.GetString("BatteryPowerOnTime.Items12"), resources.GetString("BatteryPowerOnTime.Items13"), resources.GetString("BatteryPowerOnTime.Items14"), resources.GetString("BatteryPowerOnTime.Items15"), resources.GetString("BatteryPowerOnTime.Items16"), resources.GetString("BatteryPowerOnTime.Items17"), resources.GetString("BatteryPowerOnTime.Items18"), resources.GetString("BatteryPowerOnTime.Items19"), resources.GetString("BatteryPowerOnTime.Items20"), resources.GetString("BatteryPowerOnTime.Items21"), resources.GetString("BatteryPowerOnTime.Items22"), resources.GetString("BatteryPowerOnTime.Items23"), resources.GetString("BatteryPowerOnTime.Items24"), resources.GetString("BatteryPowerOnTime.Items25"), resources.GetString("BatteryPowerOnTime.Items26"), resources.GetString("BatteryPowerOnTime.Items27"), resources.GetString("BatteryPowerOnTime.Items28"), resources.GetString("BatteryPowerOnTime.Items29"), resources.GetString("BatteryPowerOnTime.Items30"), resources.GetString("BatteryPowerOnTime.Items31"), resources.GetString("BatteryPowerOnTime.Items32"), resources.GetString("BatteryPowerOnTime.Items33"), resources.GetString("BatteryPowerOnTime.Items34"), resources.GetString("BatteryPowerOnTime.Items35"), resources.GetString("BatteryPowerOnTime.Items36"), resources.GetString("BatteryPowerOnTime.Items37"), resources.GetString("BatteryPowerOnTime.Items38"), resources.GetString("BatteryPowerOnTime.Items39"), resources.GetString("BatteryPowerOnTime.Items40"), resources.GetString("BatteryPowerOnTime.Items41"), resources.GetString("BatteryPowerOnTime.Items42"), resources.GetString("BatteryPowerOnTime.Items43"), resources.GetString("BatteryPowerOnTime.Items44"), resources.GetString("BatteryPowerOnTime.Items45"), resources.GetString("BatteryPowerOnTime.Items46"), resources.GetString("BatteryPowerOnTime.Items47"), resources.GetString("BatteryPowerOnTime.Items48"), resources.GetString("BatteryPowerOnTime.Items49"), resources.GetString("BatteryPowerOnTime.Items50"), resources.GetString("BatteryPowerOnTime.Items51"), resources.GetString("BatteryPowerOnTime.Items52"), resources.GetString("BatteryPowerOnTime.Items53"), resources.GetString("BatteryPowerOnTime.Items54"), resources.GetString("BatteryPowerOnTime.Items55"), resources.GetString("BatteryPowerOnTime.Items56"), resources.GetString("BatteryPowerOnTime.Items57"), resources.GetString("BatteryPowerOnTime.Items58"), resources.GetString("BatteryPowerOnTime.Items59"), resources.GetString("BatteryPowerOnTime.Items60"), resources.GetString("BatteryPowerOnTime.Items61"), resources.GetString("BatteryPowerOnTime.Items62")})
        resources.ApplyResources(Me.BatteryPowerOnTime, "BatteryPowerOnTime")
        Me.BatteryPowerOnTime.Name = "BatteryPowerOnTime"
        resources.ApplyResources(Me.BatteryPowerOffTimeLabel, "BatteryPowerOffTimeLabel")
        Me.BatteryPowerOffTimeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BatteryPowerOffTimeLabel.Name = "BatteryPowerOffTimeLabel"
        resources.ApplyResources(Me.BatteryPowerOnTimeLabel, "BatteryPowerOnTimeLabel")
        Me.BatteryPowerOnTimeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BatteryPowerOnTimeLabel.Name = "BatteryPowerOnTimeLabel"
        resources.ApplyResources(Me.EnableBatterySavingLabel, "EnableBatterySavingLabel")
        Me.EnableBatterySavingLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnableBatterySavingLabel.Name = "EnableBatterySavingLabel"
        Me.BatterySavingRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.BatterySavingRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.BatterySavingRichTextBox.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.BatterySavingRichTextBox, "BatterySavingRichTextBox")
        Me.BatterySavingRichTextBox.Name = "BatterySavingRichTextBox"
        Me.BatterySavingRichTextBox.ReadOnly = True
        Me.BatterySavingRichTextBox.TabStop = False
        resources.ApplyResources(Me.ScanOthersTabPage, "ScanOthersTabPage")
        Me.ScanOthersTabPage.BackColor = System.Drawing.Color.LightGray
        Me.ScanOthersTabPage.Controls.Add(Me.ChannelScanCh2)
        Me.ScanOthersTabPage.Controls.Add(Me.ChannelScanCh3)
        Me.ScanOthersTabPage.Controls.Add(Me.ChannelScanCh5)
        Me.ScanOthersTabPage.Controls.Add(Me.ChannelScanCh4)
        Me.ScanOthersTabPage.Controls.Add(Me.ChannelScanCh1)
        Me.ScanOthersTabPage.Controls.Add(Me.PriorityScanCh2)
        Me.ScanOthersTabPage.Controls.Add(Me.PriorityScanCh3)
        Me.ScanOthersTabPage.Controls.Add(Me.PriorityScanCh5)
        Me.ScanOthersTabPage.Controls.Add(Me.PriorityScanCh4)
        Me.ScanOthersTabPage.Controls.Add(Me.PriorityScanCh1)
        Me.ScanOthersTabPage.Controls.Add(Me.F2ChannelCh2)
        Me.ScanOthersTabPage.Controls.Add(Me.F2ChannelCh3)
        Me.ScanOthersTabPage.Controls.Add(Me.F2ChannelCh5)
        Me.ScanOthersTabPage.Controls.Add(Me.F2ChannelCh4)
        Me.ScanOthersTabPage.Controls.Add(Me.F2ChannelCh1)
        Me.ScanOthersTabPage.Controls.Add(Me.Ch3Label)
        Me.ScanOthersTabPage.Controls.Add(Me.Ch5Label)
        Me.ScanOthersTabPage.Controls.Add(Me.Ch4Label)
        Me.ScanOthersTabPage.Controls.Add(Me.Ch2Label)
        Me.ScanOthersTabPage.Controls.Add(Me.Ch1Label)
        Me.ScanOthersTabPage.Controls.Add(Me.F2ChannelLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.PriorityScanLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ChannelScanLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.F1ChannelCh2)
        Me.ScanOthersTabPage.Controls.Add(Me.F1ChannelCh3)
        Me.ScanOthersTabPage.Controls.Add(Me.F1ChannelCh5)
        Me.ScanOthersTabPage.Controls.Add(Me.F1ChannelCh4)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanTableLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.F1ChannelCh1)
        Me.ScanOthersTabPage.Controls.Add(Me.F1ChannelLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanWaitingTimesecInScanLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanWaitingTimeInScanLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanWaitingTimeInScan)
        Me.ScanOthersTabPage.Controls.Add(Me.PrivateOptionLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.AlertLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.DefaultScanMode)
        Me.ScanOthersTabPage.Controls.Add(Me.DefaultScanModeLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanTimeForScanmsecLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanTimeForScan)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanTimeForScanLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.EnablePrivateOption)
        Me.ScanOthersTabPage.Controls.Add(Me.EnablePrivateOptionLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.PrivateOptionRichTextBox)
        Me.ScanOthersTabPage.Controls.Add(Me.AlertVolumeOption)
        Me.ScanOthersTabPage.Controls.Add(Me.NumberOfPowerUpVibrate)
        Me.ScanOthersTabPage.Controls.Add(Me.NumberOfPowerUpBeep)
        Me.ScanOthersTabPage.Controls.Add(Me.NumberOfPowerUpVibrateLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.NumberOfPowerUpBeepLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.AlertVolumeOptionLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.AlertRichTextBox)
        Me.ScanOthersTabPage.Controls.Add(Me.StayingTimesecLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanBackTimemsecLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanBackTimeForPriorityScan)
        Me.ScanOthersTabPage.Controls.Add(Me.StayingTimeOnF2ForPriorityScan)
        Me.ScanOthersTabPage.Controls.Add(Me.StayingTimeLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanBackTimeLabel)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanRichTextBox)
        Me.ScanOthersTabPage.Controls.Add(Me.ScanTableRichTextBox)
        Me.ScanOthersTabPage.Name = "ScanOthersTabPage"
        Me.ChannelScanCh2.AutoCheck = False
        resources.ApplyResources(Me.ChannelScanCh2, "ChannelScanCh2")
        Me.ChannelScanCh2.Name = "ChannelScanCh2"
        Me.ChannelScanCh2.UseVisualStyleBackColor = True
        Me.ChannelScanCh3.AutoCheck = False
        resources.ApplyResources(Me.ChannelScanCh3, "ChannelScanCh3")
        Me.ChannelScanCh3.Name = "ChannelScanCh3"
        Me.ChannelScanCh3.UseVisualStyleBackColor = True
        Me.ChannelScanCh5.AutoCheck = False
        resources.ApplyResources(Me.ChannelScanCh5, "ChannelScanCh5")
        Me.ChannelScanCh5.Name = "ChannelScanCh5"
        Me.ChannelScanCh5.UseVisualStyleBackColor = True
        Me.ChannelScanCh4.AutoCheck = False
        resources.ApplyResources(Me.ChannelScanCh4, "ChannelScanCh4")
        Me.ChannelScanCh4.Name = "ChannelScanCh4"
        Me.ChannelScanCh4.UseVisualStyleBackColor = True
        Me.ChannelScanCh1.AutoCheck = False
        resources.ApplyResources(Me.ChannelScanCh1, "ChannelScanCh1")
        Me.ChannelScanCh1.Name = "ChannelScanCh1"
        Me.ChannelScanCh1.UseVisualStyleBackColor = True
        Me.PriorityScanCh2.AutoCheck = False
        resources.ApplyResources(Me.PriorityScanCh2, "PriorityScanCh2")
        Me.PriorityScanCh2.Name = "PriorityScanCh2"
        Me.PriorityScanCh2.UseVisualStyleBackColor = True
        Me.PriorityScanCh3.AutoCheck = False
        resources.ApplyResources(Me.PriorityScanCh3, "PriorityScanCh3")
        Me.PriorityScanCh3.Name = "PriorityScanCh3"
        Me.PriorityScanCh3.UseVisualStyleBackColor = True
        Me.PriorityScanCh5.AutoCheck = False
        resources.ApplyResources(Me.PriorityScanCh5, "PriorityScanCh5")
        Me.PriorityScanCh5.Name = "PriorityScanCh5"
        Me.PriorityScanCh5.UseVisualStyleBackColor = True
        Me.PriorityScanCh4.AutoCheck = False
        resources.ApplyResources(Me.PriorityScanCh4, "PriorityScanCh4")
        Me.PriorityScanCh4.Name = "PriorityScanCh4"
        Me.PriorityScanCh4.UseVisualStyleBackColor = True
        Me.PriorityScanCh1.AutoCheck = False
        resources.ApplyResources(Me.PriorityScanCh1, "PriorityScanCh1")
        Me.PriorityScanCh1.Name = "PriorityScanCh1"
        Me.PriorityScanCh1.UseVisualStyleBackColor = True
        Me.F2ChannelCh2.AutoCheck = False
        resources.ApplyResources(Me.F2ChannelCh2, "F2ChannelCh2")
        Me.F2ChannelCh2.Name = "F2ChannelCh2"
        Me.F2ChannelCh2.UseVisualStyleBackColor = True
        Me.F2ChannelCh3.AutoCheck = False
        resources.ApplyResources(Me.F2ChannelCh3, "F2ChannelCh3")
        Me.F2ChannelCh3.Name = "F2ChannelCh3"
        Me.F2ChannelCh3.UseVisualStyleBackColor = True
        Me.F2ChannelCh5.AutoCheck = False
        resources.ApplyResources(Me.F2ChannelCh5, "F2ChannelCh5")
        Me.F2ChannelCh5.Name = "F2ChannelCh5"
        Me.F2ChannelCh5.UseVisualStyleBackColor = True
        Me.F2ChannelCh4.AutoCheck = False
        resources.ApplyResources(Me.F2ChannelCh4, "F2ChannelCh4")
        Me.F2ChannelCh4.Name = "F2ChannelCh4"
        Me.F2ChannelCh4.UseVisualStyleBackColor = True
        Me.F2ChannelCh1.AutoCheck = False
        resources.ApplyResources(Me.F2ChannelCh1, "F2ChannelCh1")
        Me.F2ChannelCh1.Name = "F2ChannelCh1"
        Me.F2ChannelCh1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Label, "Ch3Label")
        Me.Ch3Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch3Label.Name = "Ch3Label"
        resources.ApplyResources(Me.Ch5Label, "Ch5Label")
        Me.Ch5Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch5Label.Name = "Ch5Label"
        resources.ApplyResources(Me.Ch4Label, "Ch4Label")
        Me.Ch4Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch4Label.Name = "Ch4Label"
        resources.ApplyResources(Me.Ch2Label, "Ch2Label")
        Me.Ch2Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch2Label.Name = "Ch2Label"
        resources.ApplyResources(Me.Ch1Label, "Ch1Label")
        Me.Ch1Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1Label.Name = "Ch1Label"
        resources.ApplyResources(Me.F2ChannelLabel, "F2ChannelLabel")
        Me.F2ChannelLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F2ChannelLabel.Name = "F2ChannelLabel"
        resources.ApplyResources(Me.PriorityScanLabel, "PriorityScanLabel")
        Me.PriorityScanLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PriorityScanLabel.Name = "PriorityScanLabel"
        resources.ApplyResources(Me.ChannelScanLabel, "ChannelScanLabel")
        Me.ChannelScanLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChannelScanLabel.Name = "ChannelScanLabel"
        Me.F1ChannelCh2.AutoCheck = False
        resources.ApplyResources(Me.F1ChannelCh2, "F1ChannelCh2")
        Me.F1ChannelCh2.Name = "F1ChannelCh2"
        Me.F1ChannelCh2.UseVisualStyleBackColor = True
        Me.F1ChannelCh3.AutoCheck = False
        resources.ApplyResources(Me.F1ChannelCh3, "F1ChannelCh3")
        Me.F1ChannelCh3.Name = "F1ChannelCh3"
        Me.F1ChannelCh3.UseVisualStyleBackColor = True
        Me.F1ChannelCh5.AutoCheck = False
        resources.ApplyResources(Me.F1ChannelCh5, "F1ChannelCh5")
        Me.F1ChannelCh5.Name = "F1ChannelCh5"
        Me.F1ChannelCh5.UseVisualStyleBackColor = True
        Me.F1ChannelCh4.AutoCheck = False
        resources.ApplyResources(Me.F1ChannelCh4, "F1ChannelCh4")
        Me.F1ChannelCh4.Name = "F1ChannelCh4"
        Me.F1ChannelCh4.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.ScanTableLabel, "ScanTableLabel")
        Me.ScanTableLabel.ForeColor = System.Drawing.Color.Black
        Me.ScanTableLabel.Name = "ScanTableLabel"
        Me.F1ChannelCh1.AutoCheck = False
        resources.ApplyResources(Me.F1ChannelCh1, "F1ChannelCh1")
        Me.F1ChannelCh1.Name = "F1ChannelCh1"
        Me.F1ChannelCh1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.F1ChannelLabel, "F1ChannelLabel")
        Me.F1ChannelLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F1ChannelLabel.Name = "F1ChannelLabel"
        resources.ApplyResources(Me.ScanWaitingTimesecInScanLabel, "ScanWaitingTimesecInScanLabel")
        Me.ScanWaitingTimesecInScanLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScanWaitingTimesecInScanLabel.Name = "ScanWaitingTimesecInScanLabel"
        resources.ApplyResources(Me.ScanWaitingTimeInScanLabel, "ScanWaitingTimeInScanLabel")
        Me.ScanWaitingTimeInScanLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScanWaitingTimeInScanLabel.Name = "ScanWaitingTimeInScanLabel"
        Me.ScanWaitingTimeInScan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ScanWaitingTimeInScan.FormattingEnabled = True
        Me.ScanWaitingTimeInScan.Items.AddRange(New Object() {resources.GetString("ScanWaitingTimeInScan.Items"), resources.GetString("ScanWaitingTimeInScan.Items1"), resources.GetString("ScanWaitingTimeInScan.Items2"), resources.GetString("ScanWaitingTimeInScan.Items3"), resources.GetString("ScanWaitingTimeInScan.Items4"), resources.GetString("ScanWaitingTimeInScan.Items5"), resources.GetString("ScanWaitingTimeInScan.Items6"), resources.GetString("ScanWaitingTimeInScan.Items7"), resources.GetString("ScanWaitingTimeInScan.Items8"), resources.GetString("ScanWaitingTimeInScan.Items9"), resources.GetString("ScanWaitingTimeInScan.Items10")})
        resources.ApplyResources(Me.ScanWaitingTimeInScan, "ScanWaitingTimeInScan")
        Me.ScanWaitingTimeInScan.Name = "ScanWaitingTimeInScan"
        resources.ApplyResources(Me.PrivateOptionLabel, "PrivateOptionLabel")
        Me.PrivateOptionLabel.ForeColor = System.Drawing.Color.Black
        Me.PrivateOptionLabel.Name = "PrivateOptionLabel"
        resources.ApplyResources(Me.AlertLabel, "AlertLabel")
        Me.AlertLabel.ForeColor = System.Drawing.Color.Black
        Me.AlertLabel.Name = "AlertLabel"
        resources.ApplyResources(Me.ScanLabel, "ScanLabel")
        Me.ScanLabel.ForeColor = System.Drawing.Color.Black
        Me.ScanLabel.Name = "ScanLabel"
        Me.DefaultScanMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DefaultScanMode.FormattingEnabled = True
        Me.DefaultScanMode.Items.AddRange(New Object() {resources.GetString("DefaultScanMode.Items"), resources.GetString("DefaultScanMode.Items1"), resources.GetString("DefaultScanMode.Items2")})
        resources.ApplyResources(Me.DefaultScanMode, "DefaultScanMode")
        Me.DefaultScanMode.Name = "DefaultScanMode"
        resources.ApplyResources(Me.DefaultScanModeLabel, "DefaultScanModeLabel")
        Me.DefaultScanModeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DefaultScanModeLabel.Name = "DefaultScanModeLabel"
        resources.ApplyResources(Me.ScanTimeForScanmsecLabel, "ScanTimeForScanmsecLabel")
        Me.ScanTimeForScanmsecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScanTimeForScanmsecLabel.Name = "ScanTimeForScanmsecLabel"
        Me.ScanTimeForScan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ScanTimeForScan.FormattingEnabled = True
        Me.ScanTimeForScan.Items.AddRange(New Object() {resources.GetString("ScanTimeForScan.Items"), resources.GetString("ScanTimeForScan.Items1"), resources.GetString("ScanTimeForScan.Items2"), resources.GetString("ScanTimeForScan.Items3"), resources.GetString("ScanTimeForScan.Items4"), resources.GetString("ScanTimeForScan.Items5"), resources.GetString("ScanTimeForScan.Items6"), resources.GetString("ScanTimeForScan.Items7"), resources.GetString("ScanTimeForScan.Items8"), resources.GetString("ScanTimeForScan.Items9"), resources.GetString("ScanTimeForScan.Items10"), resources.GetString("ScanTimeForScan.Items11"), resources.GetString("ScanTimeForScan.Items12")})
        resources.ApplyResources(Me.ScanTimeForScan, "ScanTimeForScan")
        Me.ScanTimeForScan.Name = "ScanTimeForScan"
        resources.ApplyResources(Me.ScanTimeForScanLabel, "ScanTimeForScanLabel")
        Me.ScanTimeForScanLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScanTimeForScanLabel.Name = "ScanTimeForScanLabel"
        resources.ApplyResources(Me.EnablePrivateOption, "EnablePrivateOption")
        Me.EnablePrivateOption.Name = "EnablePrivateOption"
        Me.EnablePrivateOption.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.EnablePrivateOptionLabel, "EnablePrivateOptionLabel")
        Me.EnablePrivateOptionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EnablePrivateOptionLabel.Name = "EnablePrivateOptionLabel"
        Me.PrivateOptionRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.PrivateOptionRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.PrivateOptionRichTextBox, "PrivateOptionRichTextBox")
        Me.PrivateOptionRichTextBox.Name = "PrivateOptionRichTextBox"
        Me.PrivateOptionRichTextBox.ReadOnly = True
        Me.PrivateOptionRichTextBox.TabStop = False
        Me.AlertVolumeOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AlertVolumeOption.FormattingEnabled = True
        Me.AlertVolumeOption.Items.AddRange(New Object() {resources.GetString("AlertVolumeOption.Items"), resources.GetString("AlertVolumeOption.Items1")})
        resources.ApplyResources(Me.AlertVolumeOption, "AlertVolumeOption")
        Me.AlertVolumeOption.Name = "AlertVolumeOption"
        Me.NumberOfPowerUpVibrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NumberOfPowerUpVibrate.FormattingEnabled = True
        Me.NumberOfPowerUpVibrate.Items.AddRange(New Object() {resources.GetString("NumberOfPowerUpVibrate.Items"), resources.GetString("NumberOfPowerUpVibrate.Items1"), resources.GetString("NumberOfPowerUpVibrate.Items2"), resources.GetString("NumberOfPowerUpVibrate.Items3")})
        resources.ApplyResources(Me.NumberOfPowerUpVibrate, "NumberOfPowerUpVibrate")
        Me.NumberOfPowerUpVibrate.Name = "NumberOfPowerUpVibrate"
        Me.NumberOfPowerUpBeep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NumberOfPowerUpBeep.FormattingEnabled = True
        Me.NumberOfPowerUpBeep.Items.AddRange(New Object() {resources.GetString("NumberOfPowerUpBeep.Items"), resources.GetString("NumberOfPowerUpBeep.Items1"), resources.GetString("NumberOfPowerUpBeep.Items2"), resources.GetString("NumberOfPowerUpBeep.Items3")})
        resources.ApplyResources(Me.NumberOfPowerUpBeep, "NumberOfPowerUpBeep")
        Me.NumberOfPowerUpBeep.Name = "NumberOfPowerUpBeep"
        resources.ApplyResources(Me.NumberOfPowerUpVibrateLabel, "NumberOfPowerUpVibrateLabel")
        Me.NumberOfPowerUpVibrateLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumberOfPowerUpVibrateLabel.Name = "NumberOfPowerUpVibrateLabel"
        resources.ApplyResources(Me.NumberOfPowerUpBeepLabel, "NumberOfPowerUpBeepLabel")
        Me.NumberOfPowerUpBeepLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NumberOfPowerUpBeepLabel.Name = "NumberOfPowerUpBeepLabel"
        resources.ApplyResources(Me.AlertVolumeOptionLabel, "AlertVolumeOptionLabel")
        Me.AlertVolumeOptionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AlertVolumeOptionLabel.Name = "AlertVolumeOptionLabel"
        Me.AlertRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.AlertRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.AlertRichTextBox, "AlertRichTextBox")
        Me.AlertRichTextBox.Name = "AlertRichTextBox"
        Me.AlertRichTextBox.ReadOnly = True
        Me.AlertRichTextBox.TabStop = False
        resources.ApplyResources(Me.StayingTimesecLabel, "StayingTimesecLabel")
        Me.StayingTimesecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StayingTimesecLabel.Name = "StayingTimesecLabel"
        resources.ApplyResources(Me.ScanBackTimemsecLabel, "ScanBackTimemsecLabel")
        Me.ScanBackTimemsecLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScanBackTimemsecLabel.Name = "ScanBackTimemsecLabel"
        Me.ScanBackTimeForPriorityScan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ScanBackTimeForPriorityScan.FormattingEnabled = True
        Me.ScanBackTimeForPriorityScan.Items.AddRange(New Object() {resources.GetString("ScanBackTimeForPriorityScan.Items"), resources.GetString("ScanBackTimeForPriorityScan.Items1"), resources.GetString("ScanBackTimeForPriorityScan.Items2"), resources.GetString("ScanBackTimeForPriorityScan.Items3"), resources.GetString("ScanBackTimeForPriorityScan.Items4"), resources.GetString("ScanBackTimeForPriorityScan.Items5"), resources.GetString("ScanBackTimeForPriorityScan.Items6"), resources.GetString("ScanBackTimeForPriorityScan.Items7"), resources.GetString("ScanBackTimeForPriorityScan.Items8"), resources.GetString("ScanBackTimeForPriorityScan.Items9"), resources.GetString("ScanBackTimeForPriorityScan.Items10"), resources.GetString("ScanBackTimeForPriorityScan.Items11"), resources.GetString("ScanBackTimeForPriorityScan.Items12")})
        resources.ApplyResources(Me.ScanBackTimeForPriorityScan, "ScanBackTimeForPriorityScan")
        Me.ScanBackTimeForPriorityScan.Name = "ScanBackTimeForPriorityScan"
        Me.StayingTimeOnF2ForPriorityScan.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StayingTimeOnF2ForPriorityScan.FormattingEnabled = True
        Me.StayingTimeOnF2ForPriorityScan.Items.AddRange(New Object() {resources.GetString("StayingTimeOnF2ForPriorityScan.Items"), resources.GetString("StayingTimeOnF2ForPriorityScan.Items1"), resources.GetString("StayingTimeOnF2ForPriorityScan.Items2"), resources.GetString("StayingTimeOnF2ForPriorityScan.Items3")})
        resources.ApplyResources(Me.StayingTimeOnF2ForPriorityScan, "StayingTimeOnF2ForPriorityScan")
        Me.StayingTimeOnF2ForPriorityScan.Name = "StayingTimeOnF2ForPriorityScan"
        resources.ApplyResources(Me.StayingTimeLabel, "StayingTimeLabel")
        Me.StayingTimeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StayingTimeLabel.Name = "StayingTimeLabel"
        resources.ApplyResources(Me.ScanBackTimeLabel, "ScanBackTimeLabel")
        Me.ScanBackTimeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ScanBackTimeLabel.Name = "ScanBackTimeLabel"
        Me.ScanRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.ScanRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ScanRichTextBox, "ScanRichTextBox")
        Me.ScanRichTextBox.Name = "ScanRichTextBox"
        Me.ScanRichTextBox.ReadOnly = True
        Me.ScanRichTextBox.TabStop = False
        Me.ScanTableRichTextBox.BackColor = System.Drawing.Color.LightGray
        Me.ScanTableRichTextBox.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.ScanTableRichTextBox, "ScanTableRichTextBox")
        Me.ScanTableRichTextBox.Name = "ScanTableRichTextBox"
        Me.ScanTableRichTextBox.ReadOnly = True
        Me.ScanTableRichTextBox.TabStop = False
        '
        'VoiceRecordTabPage
        '
        resources.ApplyResources(Me.VoiceRecordTabPage, "VoiceRecordTabPage")
        Me.VoiceRecordTabPage.BackColor = System.Drawing.Color.LightGray
        Me.VoiceRecordTabPage.Controls.Add(Me.Label162)
        Me.VoiceRecordTabPage.Controls.Add(Me.AbilityProtectMessage)
        Me.VoiceRecordTabPage.Controls.Add(Me.AbilityDeleteMessage)
        Me.VoiceRecordTabPage.Controls.Add(Me.EnableVoiceRecording)
        Me.VoiceRecordTabPage.Controls.Add(Me.RecordingMode)
        Me.VoiceRecordTabPage.Controls.Add(Me.RecordingModeLabel)
        Me.VoiceRecordTabPage.Controls.Add(Me.MessageNumberOrderLabel)
        Me.VoiceRecordTabPage.Controls.Add(Me.MessageNumberOrder)
        Me.VoiceRecordTabPage.Controls.Add(Me.AbilityProtectMessageLabel)
        Me.VoiceRecordTabPage.Controls.Add(Me.AbilityDeleteMessageLabel)
        Me.VoiceRecordTabPage.Controls.Add(Me.Label137)
        Me.VoiceRecordTabPage.Controls.Add(Me.RichTextBox21)
        Me.VoiceRecordTabPage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.VoiceRecordTabPage.Name = "VoiceRecordTabPage"
        '
        'Label162
        '
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Name = "Label162"
        '
        'AbilityProtectMessage
        '
        resources.ApplyResources(Me.AbilityProtectMessage, "AbilityProtectMessage")
        Me.AbilityProtectMessage.BackColor = System.Drawing.Color.LightGray
        Me.AbilityProtectMessage.Checked = True
        Me.AbilityProtectMessage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AbilityProtectMessage.Name = "AbilityProtectMessage"
        Me.AbilityProtectMessage.UseVisualStyleBackColor = False
        '
        'AbilityDeleteMessage
        '
        resources.ApplyResources(Me.AbilityDeleteMessage, "AbilityDeleteMessage")
        Me.AbilityDeleteMessage.BackColor = System.Drawing.Color.LightGray
        Me.AbilityDeleteMessage.Checked = True
        Me.AbilityDeleteMessage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AbilityDeleteMessage.Name = "AbilityDeleteMessage"
        Me.AbilityDeleteMessage.UseVisualStyleBackColor = False
        '
        'EnableVoiceRecording
        '
        resources.ApplyResources(Me.EnableVoiceRecording, "EnableVoiceRecording")
        Me.EnableVoiceRecording.BackColor = System.Drawing.Color.LightGray
        Me.EnableVoiceRecording.Checked = True
        Me.EnableVoiceRecording.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableVoiceRecording.Name = "EnableVoiceRecording"
        Me.EnableVoiceRecording.UseVisualStyleBackColor = False
        '
        'RecordingMode
        '
        Me.RecordingMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RecordingMode.FormattingEnabled = True
        Me.RecordingMode.Items.AddRange(New Object() {resources.GetString("RecordingMode.Items"), resources.GetString("RecordingMode.Items1")})
        resources.ApplyResources(Me.RecordingMode, "RecordingMode")
        Me.RecordingMode.Name = "RecordingMode"
        '
        'RecordingModeLabel
        '
        resources.ApplyResources(Me.RecordingModeLabel, "RecordingModeLabel")
        Me.RecordingModeLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RecordingModeLabel.Name = "RecordingModeLabel"
        '
        'MessageNumberOrderLabel
        '
        resources.ApplyResources(Me.MessageNumberOrderLabel, "MessageNumberOrderLabel")
        Me.MessageNumberOrderLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MessageNumberOrderLabel.Name = "MessageNumberOrderLabel"
        '
        'MessageNumberOrder
        '
        Me.MessageNumberOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MessageNumberOrder.FormattingEnabled = True
        Me.MessageNumberOrder.Items.AddRange(New Object() {resources.GetString("MessageNumberOrder.Items"), resources.GetString("MessageNumberOrder.Items1")})
        resources.ApplyResources(Me.MessageNumberOrder, "MessageNumberOrder")
        Me.MessageNumberOrder.Name = "MessageNumberOrder"
        '
        'AbilityProtectMessageLabel
        '
        resources.ApplyResources(Me.AbilityProtectMessageLabel, "AbilityProtectMessageLabel")
        Me.AbilityProtectMessageLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AbilityProtectMessageLabel.Name = "AbilityProtectMessageLabel"
        '
        'AbilityDeleteMessageLabel
        '
        resources.ApplyResources(Me.AbilityDeleteMessageLabel, "AbilityDeleteMessageLabel")
        Me.AbilityDeleteMessageLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AbilityDeleteMessageLabel.Name = "AbilityDeleteMessageLabel"
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label137.Name = "Label137"
        '
        'RichTextBox21
        '
        Me.RichTextBox21.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox21.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox21, "RichTextBox21")
        Me.RichTextBox21.Name = "RichTextBox21"
        Me.RichTextBox21.ReadOnly = True
        Me.RichTextBox21.TabStop = False
        '
        'DisplayTabPage
        '
        resources.ApplyResources(Me.DisplayTabPage, "DisplayTabPage")
        Me.DisplayTabPage.BackColor = System.Drawing.Color.LightGray
        Me.DisplayTabPage.Controls.Add(Me.Label373)
        Me.DisplayTabPage.Controls.Add(Me.PushToListen)
        Me.DisplayTabPage.Controls.Add(Me.Label374)
        Me.DisplayTabPage.Controls.Add(Me.RichTextBox4)
        Me.DisplayTabPage.Controls.Add(Me.Label161)
        Me.DisplayTabPage.Controls.Add(Me.Label160)
        Me.DisplayTabPage.Controls.Add(Me.Label159)
        Me.DisplayTabPage.Controls.Add(Me.LcdHoldTime)
        Me.DisplayTabPage.Controls.Add(Me.BacklightOnOption)
        Me.DisplayTabPage.Controls.Add(Me.BacklightHoldTime)
        Me.DisplayTabPage.Controls.Add(Me.Label130)
        Me.DisplayTabPage.Controls.Add(Me.Label131)
        Me.DisplayTabPage.Controls.Add(Me.Label132)
        Me.DisplayTabPage.Controls.Add(Me.RichTextBox20)
        Me.DisplayTabPage.Controls.Add(Me.DateFormat)
        Me.DisplayTabPage.Controls.Add(Me.Label129)
        Me.DisplayTabPage.Controls.Add(Me.RichTextBox19)
    End Sub

End Class
