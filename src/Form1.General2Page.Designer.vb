Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGeneral2Page()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Label13
        '
        Me.Label13.Name = "Label13"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Name = "Label11"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Name = "Label10"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Name = "Label9"
        '
        'Ch1Address1TextBox
        '
        resources.ApplyResources(Me.Ch1Address1TextBox, "Ch1Address1TextBox")
        Me.Ch1Address1TextBox.Name = "Ch1Address1TextBox"
        Me.Ch1Address1TextBox.TabStop = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Name = "Label7"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Name = "Label19"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Name = "Label18"
        '
        'Ch1TextLabel
        '
        resources.ApplyResources(Me.Ch1TextLabel, "Ch1TextLabel")
        Me.Ch1TextLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1TextLabel.Name = "Ch1TextLabel"
        '
        'Ch1OffdutyLabel
        '
        resources.ApplyResources(Me.Ch1OffdutyLabel, "Ch1OffdutyLabel")
        Me.Ch1OffdutyLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1OffdutyLabel.Name = "Ch1OffdutyLabel"
        '
        'Ch1PriorityLabel
        '
        resources.ApplyResources(Me.Ch1PriorityLabel, "Ch1PriorityLabel")
        Me.Ch1PriorityLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1PriorityLabel.Name = "Ch1PriorityLabel"
        '
        'Ch1CadenceLabel
        '
        resources.ApplyResources(Me.Ch1CadenceLabel, "Ch1CadenceLabel")
        Me.Ch1CadenceLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1CadenceLabel.Name = "Ch1CadenceLabel"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Name = "Label12"
        '
        'CH1Band
        '
        Me.CH1Band.BackColor = System.Drawing.Color.White
        Me.CH1Band.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.CH1Band, "CH1Band")
        Me.CH1Band.Name = "CH1Band"
        Me.CH1Band.ReadOnly = True
        Me.CH1Band.TabStop = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Name = "Label4"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Name = "Label6"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox5.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox5, "RichTextBox5")
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.ReadOnly = True
        Me.RichTextBox5.TabStop = False
        '
        'RichTextBox32
        '
        Me.RichTextBox32.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox32.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox32, "RichTextBox32")
        Me.RichTextBox32.Name = "RichTextBox32"
        Me.RichTextBox32.ReadOnly = True
        Me.RichTextBox32.TabStop = False
        '
        'General2TabPage
        '
        resources.ApplyResources(Me.General2TabPage, "General2TabPage")
        Me.General2TabPage.BackColor = System.Drawing.Color.LightGray
        Me.General2TabPage.Controls.Add(Me.Channel2Name)
        Me.General2TabPage.Controls.Add(Me.Ch2ChannelNameLabel)
        Me.General2TabPage.Controls.Add(Me.Ch2Address15Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address14Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address13Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address12Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address11Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address10Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address9Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address8Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address7Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address6Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address5Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address4Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address3Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address2Yes)
        Me.General2TabPage.Controls.Add(Me.Ch2Address1Yes)
        Me.General2TabPage.Controls.Add(Me.Label163)
        Me.General2TabPage.Controls.Add(Me.Label145)
        Me.General2TabPage.Controls.Add(Me.Label144)
        Me.General2TabPage.Controls.Add(Me.Ch2Yes)
        Me.General2TabPage.Controls.Add(Me.Label216)
        Me.General2TabPage.Controls.Add(Me.Ch2Frequency)
        Me.General2TabPage.Controls.Add(Me.Ch2Address15Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address14Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address13Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address12Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address11Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address10Tone2MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address10Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address9Tone2MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address9Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address8Tone2MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address8Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address7Tone2MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address7Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address6Tone2MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address6Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address5Tone2MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address5Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address4Tone2MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address4Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address3Tone2MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address3Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address2Tone2MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address2Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address1Tone2MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address1Tone1MaskedTextBox)
        Me.General2TabPage.Controls.Add(Me.Ch2Address15Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address15Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address15OffDuty)
        Me.General2TabPage.Controls.Add(Me.Ch2Address15TextBox)
        Me.General2TabPage.Controls.Add(Me.Label166)
        Me.General2TabPage.Controls.Add(Me.Ch2Address14Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address14Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address14OffDuty)
        Me.General2TabPage.Controls.Add(Me.Ch2Address14TextBox)
        Me.General2TabPage.Controls.Add(Me.Label167)
        Me.General2TabPage.Controls.Add(Me.Ch2Address13Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address13Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address13OffDuty)
        Me.General2TabPage.Controls.Add(Me.Ch2Address13TextBox)
        Me.General2TabPage.Controls.Add(Me.Label168)
        Me.General2TabPage.Controls.Add(Me.Ch2Address12Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address12Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address12OffDuty)
        Me.General2TabPage.Controls.Add(Me.Ch2Address12TextBox)
        Me.General2TabPage.Controls.Add(Me.Label169)
        Me.General2TabPage.Controls.Add(Me.Ch2Address11Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address11Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address11OffDuty)
        Me.General2TabPage.Controls.Add(Me.Ch2Address11TextBox)
        Me.General2TabPage.Controls.Add(Me.Label170)
        Me.General2TabPage.Controls.Add(Me.Ch2Address10Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address10Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address10OffDuty)
        Me.General2TabPage.Controls.Add(Me.Label171)
        Me.General2TabPage.Controls.Add(Me.Ch2Address10TextBox)
        Me.General2TabPage.Controls.Add(Me.Label172)
        Me.General2TabPage.Controls.Add(Me.Ch2Address9Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address9Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address9OffDuty)
        Me.General2TabPage.Controls.Add(Me.Label173)
        Me.General2TabPage.Controls.Add(Me.Ch2Address9TextBox)
        Me.General2TabPage.Controls.Add(Me.Label174)
        Me.General2TabPage.Controls.Add(Me.Ch2Address8Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address8Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address8OffDuty)
        Me.General2TabPage.Controls.Add(Me.Label175)
        Me.General2TabPage.Controls.Add(Me.Ch2Address8TextBox)
        Me.General2TabPage.Controls.Add(Me.Label176)
        Me.General2TabPage.Controls.Add(Me.Ch2Address7Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address7Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address7OffDuty)
        Me.General2TabPage.Controls.Add(Me.Label177)
        Me.General2TabPage.Controls.Add(Me.Ch2Address7TextBox)
        Me.General2TabPage.Controls.Add(Me.Label178)
        Me.General2TabPage.Controls.Add(Me.Ch2Address6Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address6Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address6OffDuty)
        Me.General2TabPage.Controls.Add(Me.Label179)
        Me.General2TabPage.Controls.Add(Me.Ch2Address6TextBox)
        Me.General2TabPage.Controls.Add(Me.Label180)
        Me.General2TabPage.Controls.Add(Me.Ch2Address5Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address5Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address5OffDuty)
        Me.General2TabPage.Controls.Add(Me.Label181)
        Me.General2TabPage.Controls.Add(Me.Ch2Address5TextBox)
        Me.General2TabPage.Controls.Add(Me.Label182)
        Me.General2TabPage.Controls.Add(Me.Ch2Address4Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address4Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address4OffDuty)
        Me.General2TabPage.Controls.Add(Me.Label183)
        Me.General2TabPage.Controls.Add(Me.Ch2Address4TextBox)
        Me.General2TabPage.Controls.Add(Me.Label184)
        Me.General2TabPage.Controls.Add(Me.Ch2Address3Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address3Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address3OffDuty)
        Me.General2TabPage.Controls.Add(Me.Label185)
        Me.General2TabPage.Controls.Add(Me.Ch2Address3TextBox)
        Me.General2TabPage.Controls.Add(Me.Label186)
        Me.General2TabPage.Controls.Add(Me.Ch2Address2Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address2Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address2OffDuty)
        Me.General2TabPage.Controls.Add(Me.Label187)
        Me.General2TabPage.Controls.Add(Me.Ch2Address2TextBox)
        Me.General2TabPage.Controls.Add(Me.Label188)
        Me.General2TabPage.Controls.Add(Me.Ch2Address1Cadence)
        Me.General2TabPage.Controls.Add(Me.Ch2Address1Priority)
        Me.General2TabPage.Controls.Add(Me.Ch2Address1OffDuty)
        Me.General2TabPage.Controls.Add(Me.Label189)
        Me.General2TabPage.Controls.Add(Me.Label190)
        Me.General2TabPage.Controls.Add(Me.Label191)
        Me.General2TabPage.Controls.Add(Me.Label192)
        Me.General2TabPage.Controls.Add(Me.Label193)
        Me.General2TabPage.Controls.Add(Me.Label194)
        Me.General2TabPage.Controls.Add(Me.Label195)
        Me.General2TabPage.Controls.Add(Me.Label196)
        Me.General2TabPage.Controls.Add(Me.Label197)
        Me.General2TabPage.Controls.Add(Me.Label198)
        Me.General2TabPage.Controls.Add(Me.Label199)
        Me.General2TabPage.Controls.Add(Me.Label200)
        Me.General2TabPage.Controls.Add(Me.Label201)
        Me.General2TabPage.Controls.Add(Me.Label202)
        Me.General2TabPage.Controls.Add(Me.Label203)
        Me.General2TabPage.Controls.Add(Me.Ch2Address1TextBox)
        Me.General2TabPage.Controls.Add(Me.Label204)
        Me.General2TabPage.Controls.Add(Me.Label205)
        Me.General2TabPage.Controls.Add(Me.Label206)
        Me.General2TabPage.Controls.Add(Me.Label207)
        Me.General2TabPage.Controls.Add(Me.Ch2TextLabel)
        Me.General2TabPage.Controls.Add(Me.Ch2OffdutyLabel)
        Me.General2TabPage.Controls.Add(Me.Ch2PriorityLabel)
        Me.General2TabPage.Controls.Add(Me.Ch2CadenceLabel)
        Me.General2TabPage.Controls.Add(Me.Label212)
        Me.General2TabPage.Controls.Add(Me.Ch2Band)
        Me.General2TabPage.Controls.Add(Me.Label213)
        Me.General2TabPage.Controls.Add(Me.Label214)
        Me.General2TabPage.Controls.Add(Me.Label215)
        Me.General2TabPage.Controls.Add(Me.RichTextBox6)
        Me.General2TabPage.Controls.Add(Me.RichTextBox33)
        Me.General2TabPage.Name = "General2TabPage"
        '
        'Channel2Name
        '
        Me.Channel2Name.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        resources.ApplyResources(Me.Channel2Name, "Channel2Name")
        Me.Channel2Name.Name = "Channel2Name"
        Me.Channel2Name.TabStop = False
        '
        'Ch2ChannelNameLabel
        '
        resources.ApplyResources(Me.Ch2ChannelNameLabel, "Ch2ChannelNameLabel")
        Me.Ch2ChannelNameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch2ChannelNameLabel.Name = "Ch2ChannelNameLabel"
        '
        'Ch2Address15Yes
        '
        resources.ApplyResources(Me.Ch2Address15Yes, "Ch2Address15Yes")
        Me.Ch2Address15Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address15Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address15Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address15Yes.Name = "Ch2Address15Yes"
        Me.Ch2Address15Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address14Yes
        '
        resources.ApplyResources(Me.Ch2Address14Yes, "Ch2Address14Yes")
        Me.Ch2Address14Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address14Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address14Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address14Yes.Name = "Ch2Address14Yes"
        Me.Ch2Address14Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address13Yes
        '
        resources.ApplyResources(Me.Ch2Address13Yes, "Ch2Address13Yes")
        Me.Ch2Address13Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address13Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address13Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address13Yes.Name = "Ch2Address13Yes"
        Me.Ch2Address13Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address12Yes
        '
        resources.ApplyResources(Me.Ch2Address12Yes, "Ch2Address12Yes")
        Me.Ch2Address12Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address12Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address12Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address12Yes.Name = "Ch2Address12Yes"
        Me.Ch2Address12Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address11Yes
        '
        resources.ApplyResources(Me.Ch2Address11Yes, "Ch2Address11Yes")
        Me.Ch2Address11Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address11Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address11Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address11Yes.Name = "Ch2Address11Yes"
        Me.Ch2Address11Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address10Yes
        '
        resources.ApplyResources(Me.Ch2Address10Yes, "Ch2Address10Yes")
        Me.Ch2Address10Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address10Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address10Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address10Yes.Name = "Ch2Address10Yes"
        Me.Ch2Address10Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address9Yes
        '
        resources.ApplyResources(Me.Ch2Address9Yes, "Ch2Address9Yes")
        Me.Ch2Address9Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address9Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address9Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address9Yes.Name = "Ch2Address9Yes"
        Me.Ch2Address9Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address8Yes
        '
        resources.ApplyResources(Me.Ch2Address8Yes, "Ch2Address8Yes")
        Me.Ch2Address8Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address8Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address8Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address8Yes.Name = "Ch2Address8Yes"
        Me.Ch2Address8Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address7Yes
        '
        resources.ApplyResources(Me.Ch2Address7Yes, "Ch2Address7Yes")
        Me.Ch2Address7Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address7Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address7Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address7Yes.Name = "Ch2Address7Yes"
        Me.Ch2Address7Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address6Yes
        '
        resources.ApplyResources(Me.Ch2Address6Yes, "Ch2Address6Yes")
        Me.Ch2Address6Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address6Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address6Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address6Yes.Name = "Ch2Address6Yes"
        Me.Ch2Address6Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address5Yes
        '
        resources.ApplyResources(Me.Ch2Address5Yes, "Ch2Address5Yes")
        Me.Ch2Address5Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address5Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address5Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address5Yes.Name = "Ch2Address5Yes"
        Me.Ch2Address5Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address4Yes
        '
        resources.ApplyResources(Me.Ch2Address4Yes, "Ch2Address4Yes")
        Me.Ch2Address4Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address4Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address4Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address4Yes.Name = "Ch2Address4Yes"
        Me.Ch2Address4Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address3Yes
        '
        resources.ApplyResources(Me.Ch2Address3Yes, "Ch2Address3Yes")
        Me.Ch2Address3Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address3Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address3Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address3Yes.Name = "Ch2Address3Yes"
        Me.Ch2Address3Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address2Yes
        '
        resources.ApplyResources(Me.Ch2Address2Yes, "Ch2Address2Yes")
        Me.Ch2Address2Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address2Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address2Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address2Yes.Name = "Ch2Address2Yes"
        Me.Ch2Address2Yes.UseVisualStyleBackColor = False
        '
        'Ch2Address1Yes
        '
        resources.ApplyResources(Me.Ch2Address1Yes, "Ch2Address1Yes")
        Me.Ch2Address1Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address1Yes.Checked = True
        Me.Ch2Address1Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch2Address1Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address1Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch2Address1Yes.Name = "Ch2Address1Yes"
        Me.Ch2Address1Yes.UseVisualStyleBackColor = False
        '
        'Label163
        '
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label163.Name = "Label163"
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.ForeColor = System.Drawing.Color.Black
        Me.Label145.Name = "Label145"
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.Name = "Label144"
        '
        'Ch2Yes
        '
        resources.ApplyResources(Me.Ch2Yes, "Ch2Yes")
        Me.Ch2Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Yes.Checked = True
        Me.Ch2Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch2Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Yes.Name = "Ch2Yes"
        Me.Ch2Yes.UseVisualStyleBackColor = False
        '
        'Label216
        '
        resources.ApplyResources(Me.Label216, "Label216")
        Me.Label216.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label216.Name = "Label216"
        '
        'Ch2Frequency
        '
        Me.Ch2Frequency.AllowPromptAsInput = False
        Me.Ch2Frequency.BeepOnError = True
        Me.Ch2Frequency.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Frequency, "Ch2Frequency")
        Me.Ch2Frequency.HidePromptOnLeave = True
        Me.Ch2Frequency.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Frequency.Name = "Ch2Frequency"
        Me.Ch2Frequency.RejectInputOnFirstFailure = True
        '
        'Ch2Address15Tone1MaskedTextBox
        '
        Me.Ch2Address15Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address15Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address15Tone1MaskedTextBox, "Ch2Address15Tone1MaskedTextBox")
        Me.Ch2Address15Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address15Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address15Tone1MaskedTextBox.Name = "Ch2Address15Tone1MaskedTextBox"
        Me.Ch2Address15Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address14Tone1MaskedTextBox
        '
        Me.Ch2Address14Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address14Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address14Tone1MaskedTextBox, "Ch2Address14Tone1MaskedTextBox")
        Me.Ch2Address14Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address14Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address14Tone1MaskedTextBox.Name = "Ch2Address14Tone1MaskedTextBox"
        Me.Ch2Address14Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address13Tone1MaskedTextBox
        '
        Me.Ch2Address13Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address13Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address13Tone1MaskedTextBox, "Ch2Address13Tone1MaskedTextBox")
        Me.Ch2Address13Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address13Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address13Tone1MaskedTextBox.Name = "Ch2Address13Tone1MaskedTextBox"
        Me.Ch2Address13Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address12Tone1MaskedTextBox
        '
        Me.Ch2Address12Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address12Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address12Tone1MaskedTextBox, "Ch2Address12Tone1MaskedTextBox")
        Me.Ch2Address12Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address12Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address12Tone1MaskedTextBox.Name = "Ch2Address12Tone1MaskedTextBox"
        Me.Ch2Address12Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address11Tone1MaskedTextBox
        '
        Me.Ch2Address11Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address11Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address11Tone1MaskedTextBox, "Ch2Address11Tone1MaskedTextBox")
        Me.Ch2Address11Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address11Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address11Tone1MaskedTextBox.Name = "Ch2Address11Tone1MaskedTextBox"
        Me.Ch2Address11Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address10Tone2MaskedTextBox
        '
        Me.Ch2Address10Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address10Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address10Tone2MaskedTextBox, "Ch2Address10Tone2MaskedTextBox")
        Me.Ch2Address10Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address10Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address10Tone2MaskedTextBox.Name = "Ch2Address10Tone2MaskedTextBox"
        Me.Ch2Address10Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address10Tone1MaskedTextBox
        '
        Me.Ch2Address10Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address10Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address10Tone1MaskedTextBox, "Ch2Address10Tone1MaskedTextBox")
        Me.Ch2Address10Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address10Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address10Tone1MaskedTextBox.Name = "Ch2Address10Tone1MaskedTextBox"
        Me.Ch2Address10Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address9Tone2MaskedTextBox
        '
        Me.Ch2Address9Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address9Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address9Tone2MaskedTextBox, "Ch2Address9Tone2MaskedTextBox")
        Me.Ch2Address9Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address9Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address9Tone2MaskedTextBox.Name = "Ch2Address9Tone2MaskedTextBox"
        Me.Ch2Address9Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address9Tone1MaskedTextBox
        '
        Me.Ch2Address9Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address9Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address9Tone1MaskedTextBox, "Ch2Address9Tone1MaskedTextBox")
        Me.Ch2Address9Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address9Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address9Tone1MaskedTextBox.Name = "Ch2Address9Tone1MaskedTextBox"
        Me.Ch2Address9Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address8Tone2MaskedTextBox
        '
        Me.Ch2Address8Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address8Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address8Tone2MaskedTextBox, "Ch2Address8Tone2MaskedTextBox")
        Me.Ch2Address8Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address8Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address8Tone2MaskedTextBox.Name = "Ch2Address8Tone2MaskedTextBox"
        Me.Ch2Address8Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address8Tone1MaskedTextBox
        '
        Me.Ch2Address8Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address8Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address8Tone1MaskedTextBox, "Ch2Address8Tone1MaskedTextBox")
        Me.Ch2Address8Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address8Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address8Tone1MaskedTextBox.Name = "Ch2Address8Tone1MaskedTextBox"
        Me.Ch2Address8Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address7Tone2MaskedTextBox
        '
        Me.Ch2Address7Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address7Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address7Tone2MaskedTextBox, "Ch2Address7Tone2MaskedTextBox")
        Me.Ch2Address7Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address7Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address7Tone2MaskedTextBox.Name = "Ch2Address7Tone2MaskedTextBox"
        Me.Ch2Address7Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address7Tone1MaskedTextBox
        '
        Me.Ch2Address7Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address7Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address7Tone1MaskedTextBox, "Ch2Address7Tone1MaskedTextBox")
        Me.Ch2Address7Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address7Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address7Tone1MaskedTextBox.Name = "Ch2Address7Tone1MaskedTextBox"
        Me.Ch2Address7Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address6Tone2MaskedTextBox
        '
        Me.Ch2Address6Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address6Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address6Tone2MaskedTextBox, "Ch2Address6Tone2MaskedTextBox")
        Me.Ch2Address6Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address6Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address6Tone2MaskedTextBox.Name = "Ch2Address6Tone2MaskedTextBox"
        Me.Ch2Address6Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address6Tone1MaskedTextBox
        '
        Me.Ch2Address6Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address6Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address6Tone1MaskedTextBox, "Ch2Address6Tone1MaskedTextBox")
        Me.Ch2Address6Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address6Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address6Tone1MaskedTextBox.Name = "Ch2Address6Tone1MaskedTextBox"
        Me.Ch2Address6Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address5Tone2MaskedTextBox
        '
        Me.Ch2Address5Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address5Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address5Tone2MaskedTextBox, "Ch2Address5Tone2MaskedTextBox")
        Me.Ch2Address5Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address5Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address5Tone2MaskedTextBox.Name = "Ch2Address5Tone2MaskedTextBox"
        Me.Ch2Address5Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address5Tone1MaskedTextBox
        '
        Me.Ch2Address5Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address5Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address5Tone1MaskedTextBox, "Ch2Address5Tone1MaskedTextBox")
        Me.Ch2Address5Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address5Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address5Tone1MaskedTextBox.Name = "Ch2Address5Tone1MaskedTextBox"
        Me.Ch2Address5Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address4Tone2MaskedTextBox
        '
        Me.Ch2Address4Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address4Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address4Tone2MaskedTextBox, "Ch2Address4Tone2MaskedTextBox")
        Me.Ch2Address4Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address4Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address4Tone2MaskedTextBox.Name = "Ch2Address4Tone2MaskedTextBox"
        Me.Ch2Address4Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address4Tone1MaskedTextBox
        '
        Me.Ch2Address4Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address4Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address4Tone1MaskedTextBox, "Ch2Address4Tone1MaskedTextBox")
        Me.Ch2Address4Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address4Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address4Tone1MaskedTextBox.Name = "Ch2Address4Tone1MaskedTextBox"
        Me.Ch2Address4Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address3Tone2MaskedTextBox
        '
        Me.Ch2Address3Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address3Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address3Tone2MaskedTextBox, "Ch2Address3Tone2MaskedTextBox")
        Me.Ch2Address3Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address3Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address3Tone2MaskedTextBox.Name = "Ch2Address3Tone2MaskedTextBox"
        Me.Ch2Address3Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address3Tone1MaskedTextBox
        '
        Me.Ch2Address3Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address3Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address3Tone1MaskedTextBox, "Ch2Address3Tone1MaskedTextBox")
        Me.Ch2Address3Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address3Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address3Tone1MaskedTextBox.Name = "Ch2Address3Tone1MaskedTextBox"
        Me.Ch2Address3Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address2Tone2MaskedTextBox
        '
        Me.Ch2Address2Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address2Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address2Tone2MaskedTextBox, "Ch2Address2Tone2MaskedTextBox")
        Me.Ch2Address2Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address2Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address2Tone2MaskedTextBox.Name = "Ch2Address2Tone2MaskedTextBox"
        Me.Ch2Address2Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address2Tone1MaskedTextBox
        '
        Me.Ch2Address2Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address2Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address2Tone1MaskedTextBox, "Ch2Address2Tone1MaskedTextBox")
        Me.Ch2Address2Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address2Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address2Tone1MaskedTextBox.Name = "Ch2Address2Tone1MaskedTextBox"
        Me.Ch2Address2Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address1Tone2MaskedTextBox
        '
        Me.Ch2Address1Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address1Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address1Tone2MaskedTextBox, "Ch2Address1Tone2MaskedTextBox")
        Me.Ch2Address1Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address1Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address1Tone2MaskedTextBox.Name = "Ch2Address1Tone2MaskedTextBox"
        Me.Ch2Address1Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address1Tone1MaskedTextBox
        '
        Me.Ch2Address1Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch2Address1Tone1MaskedTextBox.AsciiOnly = True
        Me.Ch2Address1Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch2Address1Tone1MaskedTextBox, "Ch2Address1Tone1MaskedTextBox")
        Me.Ch2Address1Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch2Address1Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch2Address1Tone1MaskedTextBox.Name = "Ch2Address1Tone1MaskedTextBox"
        Me.Ch2Address1Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch2Address15Cadence
        '
        Me.Ch2Address15Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address15Cadence, "Ch2Address15Cadence")
        Me.Ch2Address15Cadence.FormattingEnabled = True
        Me.Ch2Address15Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address15Cadence.Items"), resources.GetString("Ch2Address15Cadence.Items1"), resources.GetString("Ch2Address15Cadence.Items2"), resources.GetString("Ch2Address15Cadence.Items3"), resources.GetString("Ch2Address15Cadence.Items4"), resources.GetString("Ch2Address15Cadence.Items5"), resources.GetString("Ch2Address15Cadence.Items6")})
        Me.Ch2Address15Cadence.Name = "Ch2Address15Cadence"
        '
        'Ch2Address15Priority
        '
        resources.ApplyResources(Me.Ch2Address15Priority, "Ch2Address15Priority")
        Me.Ch2Address15Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address15Priority.Name = "Ch2Address15Priority"
        Me.Ch2Address15Priority.UseVisualStyleBackColor = False
        '
        'Ch2Address15OffDuty
        '
        resources.ApplyResources(Me.Ch2Address15OffDuty, "Ch2Address15OffDuty")
        Me.Ch2Address15OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address15OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address15OffDuty.Name = "Ch2Address15OffDuty"
        Me.Ch2Address15OffDuty.UseVisualStyleBackColor = False
        '
        'Ch2Address15TextBox
        '
        resources.ApplyResources(Me.Ch2Address15TextBox, "Ch2Address15TextBox")
        Me.Ch2Address15TextBox.Name = "Ch2Address15TextBox"
        Me.Ch2Address15TextBox.TabStop = False
        '
        'Label166
        '
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label166.Name = "Label166"
        '
        'Ch2Address14Cadence
        '
        Me.Ch2Address14Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address14Cadence, "Ch2Address14Cadence")
        Me.Ch2Address14Cadence.FormattingEnabled = True
        Me.Ch2Address14Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address14Cadence.Items"), resources.GetString("Ch2Address14Cadence.Items1"), resources.GetString("Ch2Address14Cadence.Items2"), resources.GetString("Ch2Address14Cadence.Items3"), resources.GetString("Ch2Address14Cadence.Items4"), resources.GetString("Ch2Address14Cadence.Items5"), resources.GetString("Ch2Address14Cadence.Items6")})
        Me.Ch2Address14Cadence.Name = "Ch2Address14Cadence"
        '
        'Ch2Address14Priority
        '
        resources.ApplyResources(Me.Ch2Address14Priority, "Ch2Address14Priority")
        Me.Ch2Address14Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address14Priority.Name = "Ch2Address14Priority"
        Me.Ch2Address14Priority.UseVisualStyleBackColor = False
        '
        'Ch2Address14OffDuty
        '
        resources.ApplyResources(Me.Ch2Address14OffDuty, "Ch2Address14OffDuty")
        Me.Ch2Address14OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address14OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address14OffDuty.Name = "Ch2Address14OffDuty"
        Me.Ch2Address14OffDuty.UseVisualStyleBackColor = False
        '
        'Ch2Address14TextBox
        '
        resources.ApplyResources(Me.Ch2Address14TextBox, "Ch2Address14TextBox")
        Me.Ch2Address14TextBox.Name = "Ch2Address14TextBox"
        Me.Ch2Address14TextBox.TabStop = False
        '
        'Label167
        '
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label167.Name = "Label167"
        '
        'Ch2Address13Cadence
        '
        Me.Ch2Address13Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address13Cadence, "Ch2Address13Cadence")
        Me.Ch2Address13Cadence.FormattingEnabled = True
        Me.Ch2Address13Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address13Cadence.Items"), resources.GetString("Ch2Address13Cadence.Items1"), resources.GetString("Ch2Address13Cadence.Items2"), resources.GetString("Ch2Address13Cadence.Items3"), resources.GetString("Ch2Address13Cadence.Items4"), resources.GetString("Ch2Address13Cadence.Items5"), resources.GetString("Ch2Address13Cadence.Items6")})
        Me.Ch2Address13Cadence.Name = "Ch2Address13Cadence"
        '
        'Ch2Address13Priority
        '
        resources.ApplyResources(Me.Ch2Address13Priority, "Ch2Address13Priority")
        Me.Ch2Address13Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address13Priority.Name = "Ch2Address13Priority"
        Me.Ch2Address13Priority.UseVisualStyleBackColor = False
        '
        'Ch2Address13OffDuty
        '
        resources.ApplyResources(Me.Ch2Address13OffDuty, "Ch2Address13OffDuty")
        Me.Ch2Address13OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address13OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address13OffDuty.Name = "Ch2Address13OffDuty"
        Me.Ch2Address13OffDuty.UseVisualStyleBackColor = False
        '
        'Ch2Address13TextBox
        '
        resources.ApplyResources(Me.Ch2Address13TextBox, "Ch2Address13TextBox")
        Me.Ch2Address13TextBox.Name = "Ch2Address13TextBox"
        Me.Ch2Address13TextBox.TabStop = False
        '
        'Label168
        '
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label168.Name = "Label168"
        '
        'Ch2Address12Cadence
        '
        Me.Ch2Address12Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address12Cadence, "Ch2Address12Cadence")
        Me.Ch2Address12Cadence.FormattingEnabled = True
        Me.Ch2Address12Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address12Cadence.Items"), resources.GetString("Ch2Address12Cadence.Items1"), resources.GetString("Ch2Address12Cadence.Items2"), resources.GetString("Ch2Address12Cadence.Items3"), resources.GetString("Ch2Address12Cadence.Items4"), resources.GetString("Ch2Address12Cadence.Items5"), resources.GetString("Ch2Address12Cadence.Items6")})
        Me.Ch2Address12Cadence.Name = "Ch2Address12Cadence"
        '
        'Ch2Address12Priority
        '
        resources.ApplyResources(Me.Ch2Address12Priority, "Ch2Address12Priority")
        Me.Ch2Address12Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address12Priority.Name = "Ch2Address12Priority"
        Me.Ch2Address12Priority.UseVisualStyleBackColor = False
        '
        'Ch2Address12OffDuty
        '
        resources.ApplyResources(Me.Ch2Address12OffDuty, "Ch2Address12OffDuty")
        Me.Ch2Address12OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address12OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address12OffDuty.Name = "Ch2Address12OffDuty"
        Me.Ch2Address12OffDuty.UseVisualStyleBackColor = False
        '
        'Ch2Address12TextBox
        '
        resources.ApplyResources(Me.Ch2Address12TextBox, "Ch2Address12TextBox")
        Me.Ch2Address12TextBox.Name = "Ch2Address12TextBox"
        Me.Ch2Address12TextBox.TabStop = False
        '
        'Label169
        '
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label169.Name = "Label169"
        '
        'Ch2Address11Cadence
        '
        Me.Ch2Address11Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address11Cadence, "Ch2Address11Cadence")
        Me.Ch2Address11Cadence.FormattingEnabled = True
        Me.Ch2Address11Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address11Cadence.Items"), resources.GetString("Ch2Address11Cadence.Items1"), resources.GetString("Ch2Address11Cadence.Items2"), resources.GetString("Ch2Address11Cadence.Items3"), resources.GetString("Ch2Address11Cadence.Items4"), resources.GetString("Ch2Address11Cadence.Items5"), resources.GetString("Ch2Address11Cadence.Items6")})
        Me.Ch2Address11Cadence.Name = "Ch2Address11Cadence"
        '
        'Ch2Address11Priority
        '
        resources.ApplyResources(Me.Ch2Address11Priority, "Ch2Address11Priority")
        Me.Ch2Address11Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address11Priority.Name = "Ch2Address11Priority"
        Me.Ch2Address11Priority.UseVisualStyleBackColor = False
        '
        'Ch2Address11OffDuty
        '
        resources.ApplyResources(Me.Ch2Address11OffDuty, "Ch2Address11OffDuty")
        Me.Ch2Address11OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address11OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address11OffDuty.Name = "Ch2Address11OffDuty"
        Me.Ch2Address11OffDuty.UseVisualStyleBackColor = False
        '
        'Ch2Address11TextBox
        '
        resources.ApplyResources(Me.Ch2Address11TextBox, "Ch2Address11TextBox")
        Me.Ch2Address11TextBox.Name = "Ch2Address11TextBox"
        Me.Ch2Address11TextBox.TabStop = False
        '
        'Label170
        '
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label170.Name = "Label170"
        '
        'Ch2Address10Cadence
        '
        Me.Ch2Address10Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address10Cadence, "Ch2Address10Cadence")
        Me.Ch2Address10Cadence.FormattingEnabled = True
        Me.Ch2Address10Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address10Cadence.Items"), resources.GetString("Ch2Address10Cadence.Items1"), resources.GetString("Ch2Address10Cadence.Items2"), resources.GetString("Ch2Address10Cadence.Items3"), resources.GetString("Ch2Address10Cadence.Items4"), resources.GetString("Ch2Address10Cadence.Items5"), resources.GetString("Ch2Address10Cadence.Items6")})
        Me.Ch2Address10Cadence.Name = "Ch2Address10Cadence"
        '
        'Ch2Address10Priority
        '
        resources.ApplyResources(Me.Ch2Address10Priority, "Ch2Address10Priority")
        Me.Ch2Address10Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address10Priority.Name = "Ch2Address10Priority"
        Me.Ch2Address10Priority.UseVisualStyleBackColor = False
        '
        'Ch2Address10OffDuty
        '
        resources.ApplyResources(Me.Ch2Address10OffDuty, "Ch2Address10OffDuty")
        Me.Ch2Address10OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address10OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address10OffDuty.Name = "Ch2Address10OffDuty"
        Me.Ch2Address10OffDuty.UseVisualStyleBackColor = False
        '
        'Label171
        '
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label171.Name = "Label171"
        '
        'Ch2Address10TextBox
        '
        resources.ApplyResources(Me.Ch2Address10TextBox, "Ch2Address10TextBox")
        Me.Ch2Address10TextBox.Name = "Ch2Address10TextBox"
        Me.Ch2Address10TextBox.TabStop = False
        '
        'Label172
        '
        resources.ApplyResources(Me.Label172, "Label172")
        Me.Label172.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label172.Name = "Label172"
        '
        'Ch2Address9Cadence
        '
        Me.Ch2Address9Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address9Cadence, "Ch2Address9Cadence")
        Me.Ch2Address9Cadence.FormattingEnabled = True
        Me.Ch2Address9Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address9Cadence.Items"), resources.GetString("Ch2Address9Cadence.Items1"), resources.GetString("Ch2Address9Cadence.Items2"), resources.GetString("Ch2Address9Cadence.Items3"), resources.GetString("Ch2Address9Cadence.Items4"), resources.GetString("Ch2Address9Cadence.Items5"), resources.GetString("Ch2Address9Cadence.Items6")})
        Me.Ch2Address9Cadence.Name = "Ch2Address9Cadence"
        '
        'Ch2Address9Priority
        '
        resources.ApplyResources(Me.Ch2Address9Priority, "Ch2Address9Priority")
        Me.Ch2Address9Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address9Priority.Checked = True
        Me.Ch2Address9Priority.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch2Address9Priority.Name = "Ch2Address9Priority"
        Me.Ch2Address9Priority.UseVisualStyleBackColor = False
        '
        'Ch2Address9OffDuty
        '
        resources.ApplyResources(Me.Ch2Address9OffDuty, "Ch2Address9OffDuty")
        Me.Ch2Address9OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address9OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address9OffDuty.Name = "Ch2Address9OffDuty"
        Me.Ch2Address9OffDuty.UseVisualStyleBackColor = False
        '
        'Label173
        '
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label173.Name = "Label173"
        '
        'Ch2Address9TextBox
        '
        resources.ApplyResources(Me.Ch2Address9TextBox, "Ch2Address9TextBox")
        Me.Ch2Address9TextBox.Name = "Ch2Address9TextBox"
        Me.Ch2Address9TextBox.TabStop = False
        '
        'Label174
        '
        resources.ApplyResources(Me.Label174, "Label174")
        Me.Label174.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label174.Name = "Label174"
        '
        'Ch2Address8Cadence
        '
        Me.Ch2Address8Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address8Cadence, "Ch2Address8Cadence")
        Me.Ch2Address8Cadence.FormattingEnabled = True
        Me.Ch2Address8Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address8Cadence.Items"), resources.GetString("Ch2Address8Cadence.Items1"), resources.GetString("Ch2Address8Cadence.Items2"), resources.GetString("Ch2Address8Cadence.Items3"), resources.GetString("Ch2Address8Cadence.Items4"), resources.GetString("Ch2Address8Cadence.Items5"), resources.GetString("Ch2Address8Cadence.Items6")})
        Me.Ch2Address8Cadence.Name = "Ch2Address8Cadence"
        '
        'Ch2Address8Priority
        '
        resources.ApplyResources(Me.Ch2Address8Priority, "Ch2Address8Priority")
        Me.Ch2Address8Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address8Priority.Name = "Ch2Address8Priority"
        Me.Ch2Address8Priority.UseVisualStyleBackColor = False
        '
        'Ch2Address8OffDuty
        '
        resources.ApplyResources(Me.Ch2Address8OffDuty, "Ch2Address8OffDuty")
        Me.Ch2Address8OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address8OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address8OffDuty.Name = "Ch2Address8OffDuty"
        Me.Ch2Address8OffDuty.UseVisualStyleBackColor = False
        '
        'Label175
        '
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label175.Name = "Label175"
        '
        'Ch2Address8TextBox
        '
        resources.ApplyResources(Me.Ch2Address8TextBox, "Ch2Address8TextBox")
        Me.Ch2Address8TextBox.Name = "Ch2Address8TextBox"
        Me.Ch2Address8TextBox.TabStop = False
        '
        'Label176
        '
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label176.Name = "Label176"
        '
        'Ch2Address7Cadence
        '
        Me.Ch2Address7Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address7Cadence, "Ch2Address7Cadence")
        Me.Ch2Address7Cadence.FormattingEnabled = True
        Me.Ch2Address7Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address7Cadence.Items"), resources.GetString("Ch2Address7Cadence.Items1"), resources.GetString("Ch2Address7Cadence.Items2"), resources.GetString("Ch2Address7Cadence.Items3"), resources.GetString("Ch2Address7Cadence.Items4"), resources.GetString("Ch2Address7Cadence.Items5"), resources.GetString("Ch2Address7Cadence.Items6")})
        Me.Ch2Address7Cadence.Name = "Ch2Address7Cadence"
        '
        'Ch2Address7Priority
        '
        resources.ApplyResources(Me.Ch2Address7Priority, "Ch2Address7Priority")
        Me.Ch2Address7Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address7Priority.Name = "Ch2Address7Priority"
        Me.Ch2Address7Priority.UseVisualStyleBackColor = False
        '
        'Ch2Address7OffDuty
        '
        resources.ApplyResources(Me.Ch2Address7OffDuty, "Ch2Address7OffDuty")
        Me.Ch2Address7OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address7OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address7OffDuty.Name = "Ch2Address7OffDuty"
        Me.Ch2Address7OffDuty.UseVisualStyleBackColor = False
        '
        'Label177
        '
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label177.Name = "Label177"
        '
        'Ch2Address7TextBox
        '
        resources.ApplyResources(Me.Ch2Address7TextBox, "Ch2Address7TextBox")
        Me.Ch2Address7TextBox.Name = "Ch2Address7TextBox"
        Me.Ch2Address7TextBox.TabStop = False
        '
        'Label178
        '
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label178.Name = "Label178"
        '
        'Ch2Address6Cadence
        '
        Me.Ch2Address6Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address6Cadence, "Ch2Address6Cadence")
        Me.Ch2Address6Cadence.FormattingEnabled = True
        Me.Ch2Address6Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address6Cadence.Items"), resources.GetString("Ch2Address6Cadence.Items1"), resources.GetString("Ch2Address6Cadence.Items2"), resources.GetString("Ch2Address6Cadence.Items3"), resources.GetString("Ch2Address6Cadence.Items4"), resources.GetString("Ch2Address6Cadence.Items5"), resources.GetString("Ch2Address6Cadence.Items6")})
        Me.Ch2Address6Cadence.Name = "Ch2Address6Cadence"
        '
        'Ch2Address6Priority
        '
        resources.ApplyResources(Me.Ch2Address6Priority, "Ch2Address6Priority")
        Me.Ch2Address6Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address6Priority.Name = "Ch2Address6Priority"
        Me.Ch2Address6Priority.UseVisualStyleBackColor = False
        '
        'Ch2Address6OffDuty
        '
        resources.ApplyResources(Me.Ch2Address6OffDuty, "Ch2Address6OffDuty")
        Me.Ch2Address6OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address6OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address6OffDuty.Name = "Ch2Address6OffDuty"
        Me.Ch2Address6OffDuty.UseVisualStyleBackColor = False
        '
        'Label179
        '
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label179.Name = "Label179"
        '
        'Ch2Address6TextBox
        '
        resources.ApplyResources(Me.Ch2Address6TextBox, "Ch2Address6TextBox")
        Me.Ch2Address6TextBox.Name = "Ch2Address6TextBox"
        Me.Ch2Address6TextBox.TabStop = False
        '
        'Label180
        '
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label180.Name = "Label180"
        '
        'Ch2Address5Cadence
        '
        Me.Ch2Address5Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address5Cadence, "Ch2Address5Cadence")
        Me.Ch2Address5Cadence.FormattingEnabled = True
    End Sub

End Class
