Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGeneral1Page()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.General1TabPage.Controls.Add(Me.Ch1Address4OffDuty)
        Me.General1TabPage.Controls.Add(Me.Label65)
        Me.General1TabPage.Controls.Add(Me.Ch1Address4TextBox)
        Me.General1TabPage.Controls.Add(Me.Label66)
        Me.General1TabPage.Controls.Add(Me.Ch1Address3Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address3Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address3OffDuty)
        Me.General1TabPage.Controls.Add(Me.Label63)
        Me.General1TabPage.Controls.Add(Me.Ch1Address3TextBox)
        Me.General1TabPage.Controls.Add(Me.Label64)
        Me.General1TabPage.Controls.Add(Me.Ch1Address2Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address2Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address2OffDuty)
        Me.General1TabPage.Controls.Add(Me.Label61)
        Me.General1TabPage.Controls.Add(Me.Ch1Address2TextBox)
        Me.General1TabPage.Controls.Add(Me.Label62)
        Me.General1TabPage.Controls.Add(Me.Ch1Address1Cadence)
        Me.General1TabPage.Controls.Add(Me.Ch1Address1Priority)
        Me.General1TabPage.Controls.Add(Me.Ch1Address1OffDuty)
        Me.General1TabPage.Controls.Add(Me.Label30)
        Me.General1TabPage.Controls.Add(Me.Label29)
        Me.General1TabPage.Controls.Add(Me.Label28)
        Me.General1TabPage.Controls.Add(Me.Label27)
        Me.General1TabPage.Controls.Add(Me.Label26)
        Me.General1TabPage.Controls.Add(Me.Label25)
        Me.General1TabPage.Controls.Add(Me.Label24)
        Me.General1TabPage.Controls.Add(Me.Label23)
        Me.General1TabPage.Controls.Add(Me.Label22)
        Me.General1TabPage.Controls.Add(Me.Label21)
        Me.General1TabPage.Controls.Add(Me.Label20)
        Me.General1TabPage.Controls.Add(Me.Label13)
        Me.General1TabPage.Controls.Add(Me.Label11)
        Me.General1TabPage.Controls.Add(Me.Label10)
        Me.General1TabPage.Controls.Add(Me.Label9)
        Me.General1TabPage.Controls.Add(Me.Ch1Address1TextBox)
        Me.General1TabPage.Controls.Add(Me.Label8)
        Me.General1TabPage.Controls.Add(Me.Label7)
        Me.General1TabPage.Controls.Add(Me.Label19)
        Me.General1TabPage.Controls.Add(Me.Label18)
        Me.General1TabPage.Controls.Add(Me.Ch1TextLabel)
        Me.General1TabPage.Controls.Add(Me.Ch1OffdutyLabel)
        Me.General1TabPage.Controls.Add(Me.Ch1PriorityLabel)
        Me.General1TabPage.Controls.Add(Me.Ch1CadenceLabel)
        Me.General1TabPage.Controls.Add(Me.Label12)
        Me.General1TabPage.Controls.Add(Me.CH1Band)
        Me.General1TabPage.Controls.Add(Me.Label5)
        Me.General1TabPage.Controls.Add(Me.Label4)
        Me.General1TabPage.Controls.Add(Me.Label6)
        Me.General1TabPage.Controls.Add(Me.RichTextBox5)
        Me.General1TabPage.Controls.Add(Me.RichTextBox32)
        Me.General1TabPage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.General1TabPage.Name = "General1TabPage"
        '
        'Channel1Name
        '
        resources.ApplyResources(Me.Channel1Name, "Channel1Name")
        Me.Channel1Name.Name = "Channel1Name"
        Me.Channel1Name.TabStop = False
        '
        'Ch1ChannelNameLabel
        '
        resources.ApplyResources(Me.Ch1ChannelNameLabel, "Ch1ChannelNameLabel")
        Me.Ch1ChannelNameLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch1ChannelNameLabel.Name = "Ch1ChannelNameLabel"
        '
        'Ch1Address15Yes
        '
        resources.ApplyResources(Me.Ch1Address15Yes, "Ch1Address15Yes")
        Me.Ch1Address15Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address15Yes.Checked = True
        Me.Ch1Address15Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address15Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address15Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address15Yes.Name = "Ch1Address15Yes"
        Me.Ch1Address15Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address14Yes
        '
        resources.ApplyResources(Me.Ch1Address14Yes, "Ch1Address14Yes")
        Me.Ch1Address14Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address14Yes.Checked = True
        Me.Ch1Address14Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address14Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address14Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address14Yes.Name = "Ch1Address14Yes"
        Me.Ch1Address14Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address13Yes
        '
        resources.ApplyResources(Me.Ch1Address13Yes, "Ch1Address13Yes")
        Me.Ch1Address13Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address13Yes.Checked = True
        Me.Ch1Address13Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address13Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address13Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address13Yes.Name = "Ch1Address13Yes"
        Me.Ch1Address13Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address12Yes
        '
        resources.ApplyResources(Me.Ch1Address12Yes, "Ch1Address12Yes")
        Me.Ch1Address12Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address12Yes.Checked = True
        Me.Ch1Address12Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address12Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address12Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address12Yes.Name = "Ch1Address12Yes"
        Me.Ch1Address12Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address11Yes
        '
        resources.ApplyResources(Me.Ch1Address11Yes, "Ch1Address11Yes")
        Me.Ch1Address11Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address11Yes.Checked = True
        Me.Ch1Address11Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address11Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address11Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address11Yes.Name = "Ch1Address11Yes"
        Me.Ch1Address11Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address10Yes
        '
        resources.ApplyResources(Me.Ch1Address10Yes, "Ch1Address10Yes")
        Me.Ch1Address10Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address10Yes.Checked = True
        Me.Ch1Address10Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address10Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address10Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address10Yes.Name = "Ch1Address10Yes"
        Me.Ch1Address10Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address9Yes
        '
        resources.ApplyResources(Me.Ch1Address9Yes, "Ch1Address9Yes")
        Me.Ch1Address9Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address9Yes.Checked = True
        Me.Ch1Address9Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address9Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address9Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address9Yes.Name = "Ch1Address9Yes"
        Me.Ch1Address9Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address8Yes
        '
        resources.ApplyResources(Me.Ch1Address8Yes, "Ch1Address8Yes")
        Me.Ch1Address8Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address8Yes.Checked = True
        Me.Ch1Address8Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address8Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address8Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address8Yes.Name = "Ch1Address8Yes"
        Me.Ch1Address8Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address7Yes
        '
        resources.ApplyResources(Me.Ch1Address7Yes, "Ch1Address7Yes")
        Me.Ch1Address7Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address7Yes.Checked = True
        Me.Ch1Address7Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address7Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address7Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address7Yes.Name = "Ch1Address7Yes"
        Me.Ch1Address7Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address6Yes
        '
        resources.ApplyResources(Me.Ch1Address6Yes, "Ch1Address6Yes")
        Me.Ch1Address6Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address6Yes.Checked = True
        Me.Ch1Address6Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address6Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address6Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address6Yes.Name = "Ch1Address6Yes"
        Me.Ch1Address6Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address5Yes
        '
        resources.ApplyResources(Me.Ch1Address5Yes, "Ch1Address5Yes")
        Me.Ch1Address5Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address5Yes.Checked = True
        Me.Ch1Address5Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address5Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address5Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address5Yes.Name = "Ch1Address5Yes"
        Me.Ch1Address5Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address4Yes
        '
        resources.ApplyResources(Me.Ch1Address4Yes, "Ch1Address4Yes")
        Me.Ch1Address4Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address4Yes.Checked = True
        Me.Ch1Address4Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address4Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address4Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address4Yes.Name = "Ch1Address4Yes"
        Me.Ch1Address4Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address3Yes
        '
        resources.ApplyResources(Me.Ch1Address3Yes, "Ch1Address3Yes")
        Me.Ch1Address3Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address3Yes.Checked = True
        Me.Ch1Address3Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address3Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address3Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address3Yes.Name = "Ch1Address3Yes"
        Me.Ch1Address3Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address2Yes
        '
        resources.ApplyResources(Me.Ch1Address2Yes, "Ch1Address2Yes")
        Me.Ch1Address2Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address2Yes.Checked = True
        Me.Ch1Address2Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address2Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address2Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address2Yes.Name = "Ch1Address2Yes"
        Me.Ch1Address2Yes.UseVisualStyleBackColor = False
        '
        'Ch1Address1Yes
        '
        resources.ApplyResources(Me.Ch1Address1Yes, "Ch1Address1Yes")
        Me.Ch1Address1Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address1Yes.Checked = True
        Me.Ch1Address1Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch1Address1Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address1Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address1Yes.Name = "Ch1Address1Yes"
        Me.Ch1Address1Yes.UseVisualStyleBackColor = False
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label141.Name = "Label141"
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.Name = "Label143"
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.Name = "Label142"
        '
        'CH1Frequency
        '
        Me.CH1Frequency.AllowPromptAsInput = False
        Me.CH1Frequency.BeepOnError = True
        Me.CH1Frequency.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.CH1Frequency, "CH1Frequency")
        Me.CH1Frequency.HidePromptOnLeave = True
        Me.CH1Frequency.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.CH1Frequency.Name = "CH1Frequency"
        Me.CH1Frequency.RejectInputOnFirstFailure = True
        '
        'Ch1Address15Tone1MaskedTextBox
        '
        Me.Ch1Address15Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address15Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address15Tone1MaskedTextBox, "Ch1Address15Tone1MaskedTextBox")
        Me.Ch1Address15Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address15Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address15Tone1MaskedTextBox.Name = "Ch1Address15Tone1MaskedTextBox"
        Me.Ch1Address15Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address14Tone1MaskedTextBox
        '
        Me.Ch1Address14Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address14Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address14Tone1MaskedTextBox, "Ch1Address14Tone1MaskedTextBox")
        Me.Ch1Address14Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address14Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address14Tone1MaskedTextBox.Name = "Ch1Address14Tone1MaskedTextBox"
        Me.Ch1Address14Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address13Tone1MaskedTextBox
        '
        Me.Ch1Address13Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address13Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address13Tone1MaskedTextBox, "Ch1Address13Tone1MaskedTextBox")
        Me.Ch1Address13Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address13Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address13Tone1MaskedTextBox.Name = "Ch1Address13Tone1MaskedTextBox"
        Me.Ch1Address13Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address12Tone1MaskedTextBox
        '
        Me.Ch1Address12Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address12Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address12Tone1MaskedTextBox, "Ch1Address12Tone1MaskedTextBox")
        Me.Ch1Address12Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address12Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address12Tone1MaskedTextBox.Name = "Ch1Address12Tone1MaskedTextBox"
        Me.Ch1Address12Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address11Tone1MaskedTextBox
        '
        Me.Ch1Address11Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address11Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address11Tone1MaskedTextBox, "Ch1Address11Tone1MaskedTextBox")
        Me.Ch1Address11Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address11Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address11Tone1MaskedTextBox.Name = "Ch1Address11Tone1MaskedTextBox"
        Me.Ch1Address11Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address10Tone2MaskedTextBox
        '
        Me.Ch1Address10Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address10Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address10Tone2MaskedTextBox, "Ch1Address10Tone2MaskedTextBox")
        Me.Ch1Address10Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address10Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address10Tone2MaskedTextBox.Name = "Ch1Address10Tone2MaskedTextBox"
        Me.Ch1Address10Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address10Tone1MaskedTextBox
        '
        Me.Ch1Address10Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address10Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address10Tone1MaskedTextBox, "Ch1Address10Tone1MaskedTextBox")
        Me.Ch1Address10Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address10Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address10Tone1MaskedTextBox.Name = "Ch1Address10Tone1MaskedTextBox"
        Me.Ch1Address10Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address9Tone2MaskedTextBox
        '
        Me.Ch1Address9Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address9Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address9Tone2MaskedTextBox, "Ch1Address9Tone2MaskedTextBox")
        Me.Ch1Address9Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address9Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address9Tone2MaskedTextBox.Name = "Ch1Address9Tone2MaskedTextBox"
        Me.Ch1Address9Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address9Tone1MaskedTextBox
        '
        Me.Ch1Address9Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address9Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address9Tone1MaskedTextBox, "Ch1Address9Tone1MaskedTextBox")
        Me.Ch1Address9Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address9Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address9Tone1MaskedTextBox.Name = "Ch1Address9Tone1MaskedTextBox"
        Me.Ch1Address9Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address8Tone2MaskedTextBox
        '
        Me.Ch1Address8Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address8Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address8Tone2MaskedTextBox, "Ch1Address8Tone2MaskedTextBox")
        Me.Ch1Address8Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address8Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address8Tone2MaskedTextBox.Name = "Ch1Address8Tone2MaskedTextBox"
        Me.Ch1Address8Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address8Tone1MaskedTextBox
        '
        Me.Ch1Address8Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address8Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address8Tone1MaskedTextBox, "Ch1Address8Tone1MaskedTextBox")
        Me.Ch1Address8Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address8Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address8Tone1MaskedTextBox.Name = "Ch1Address8Tone1MaskedTextBox"
        Me.Ch1Address8Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address7Tone2MaskedTextBox
        '
        Me.Ch1Address7Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address7Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address7Tone2MaskedTextBox, "Ch1Address7Tone2MaskedTextBox")
        Me.Ch1Address7Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address7Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address7Tone2MaskedTextBox.Name = "Ch1Address7Tone2MaskedTextBox"
        Me.Ch1Address7Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address7Tone1MaskedTextBox
        '
        Me.Ch1Address7Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address7Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address7Tone1MaskedTextBox, "Ch1Address7Tone1MaskedTextBox")
        Me.Ch1Address7Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address7Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address7Tone1MaskedTextBox.Name = "Ch1Address7Tone1MaskedTextBox"
        Me.Ch1Address7Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address6Tone2MaskedTextBox
        '
        Me.Ch1Address6Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address6Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address6Tone2MaskedTextBox, "Ch1Address6Tone2MaskedTextBox")
        Me.Ch1Address6Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address6Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address6Tone2MaskedTextBox.Name = "Ch1Address6Tone2MaskedTextBox"
        Me.Ch1Address6Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address6Tone1MaskedTextBox
        '
        Me.Ch1Address6Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address6Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address6Tone1MaskedTextBox, "Ch1Address6Tone1MaskedTextBox")
        Me.Ch1Address6Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address6Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address6Tone1MaskedTextBox.Name = "Ch1Address6Tone1MaskedTextBox"
        Me.Ch1Address6Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address5Tone2MaskedTextBox
        '
        Me.Ch1Address5Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address5Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address5Tone2MaskedTextBox, "Ch1Address5Tone2MaskedTextBox")
        Me.Ch1Address5Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address5Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address5Tone2MaskedTextBox.Name = "Ch1Address5Tone2MaskedTextBox"
        Me.Ch1Address5Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address5Tone1MaskedTextBox
        '
        Me.Ch1Address5Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address5Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address5Tone1MaskedTextBox, "Ch1Address5Tone1MaskedTextBox")
        Me.Ch1Address5Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address5Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address5Tone1MaskedTextBox.Name = "Ch1Address5Tone1MaskedTextBox"
        Me.Ch1Address5Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address4Tone2MaskedTextBox
        '
        Me.Ch1Address4Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address4Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address4Tone2MaskedTextBox, "Ch1Address4Tone2MaskedTextBox")
        Me.Ch1Address4Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address4Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address4Tone2MaskedTextBox.Name = "Ch1Address4Tone2MaskedTextBox"
        Me.Ch1Address4Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address4Tone1MaskedTextBox
        '
        Me.Ch1Address4Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address4Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address4Tone1MaskedTextBox, "Ch1Address4Tone1MaskedTextBox")
        Me.Ch1Address4Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address4Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address4Tone1MaskedTextBox.Name = "Ch1Address4Tone1MaskedTextBox"
        Me.Ch1Address4Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address3Tone2MaskedTextBox
        '
        Me.Ch1Address3Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address3Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address3Tone2MaskedTextBox, "Ch1Address3Tone2MaskedTextBox")
        Me.Ch1Address3Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address3Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address3Tone2MaskedTextBox.Name = "Ch1Address3Tone2MaskedTextBox"
        Me.Ch1Address3Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address3Tone1MaskedTextBox
        '
        Me.Ch1Address3Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address3Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address3Tone1MaskedTextBox, "Ch1Address3Tone1MaskedTextBox")
        Me.Ch1Address3Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address3Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address3Tone1MaskedTextBox.Name = "Ch1Address3Tone1MaskedTextBox"
        Me.Ch1Address3Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address2Tone2MaskedTextBox
        '
        Me.Ch1Address2Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address2Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address2Tone2MaskedTextBox, "Ch1Address2Tone2MaskedTextBox")
        Me.Ch1Address2Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address2Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address2Tone2MaskedTextBox.Name = "Ch1Address2Tone2MaskedTextBox"
        Me.Ch1Address2Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address2Tone1MaskedTextBox
        '
        Me.Ch1Address2Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address2Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address2Tone1MaskedTextBox, "Ch1Address2Tone1MaskedTextBox")
        Me.Ch1Address2Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address2Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address2Tone1MaskedTextBox.Name = "Ch1Address2Tone1MaskedTextBox"
        Me.Ch1Address2Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address1Tone2MaskedTextBox
        '
        Me.Ch1Address1Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address1Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch1Address1Tone2MaskedTextBox, "Ch1Address1Tone2MaskedTextBox")
        Me.Ch1Address1Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address1Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address1Tone2MaskedTextBox.Name = "Ch1Address1Tone2MaskedTextBox"
        Me.Ch1Address1Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address1Tone1MaskedTextBox
        '
        Me.Ch1Address1Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch1Address1Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        Me.Ch1Address1Tone1MaskedTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Ch1Address1Tone1MaskedTextBox, "Ch1Address1Tone1MaskedTextBox")
        Me.Ch1Address1Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch1Address1Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch1Address1Tone1MaskedTextBox.Name = "Ch1Address1Tone1MaskedTextBox"
        Me.Ch1Address1Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch1Address15Cadence
        '
        Me.Ch1Address15Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address15Cadence, "Ch1Address15Cadence")
        Me.Ch1Address15Cadence.FormattingEnabled = True
        Me.Ch1Address15Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address15Cadence.Items"), resources.GetString("Ch1Address15Cadence.Items1"), resources.GetString("Ch1Address15Cadence.Items2"), resources.GetString("Ch1Address15Cadence.Items3"), resources.GetString("Ch1Address15Cadence.Items4"), resources.GetString("Ch1Address15Cadence.Items5"), resources.GetString("Ch1Address15Cadence.Items6")})
        Me.Ch1Address15Cadence.Name = "Ch1Address15Cadence"
        '
        'Ch1Address15Priority
        '
        resources.ApplyResources(Me.Ch1Address15Priority, "Ch1Address15Priority")
        Me.Ch1Address15Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address15Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address15Priority.Name = "Ch1Address15Priority"
        Me.Ch1Address15Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address15OffDuty
        '
        resources.ApplyResources(Me.Ch1Address15OffDuty, "Ch1Address15OffDuty")
        Me.Ch1Address15OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address15OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address15OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address15OffDuty.Name = "Ch1Address15OffDuty"
        Me.Ch1Address15OffDuty.UseVisualStyleBackColor = False
        '
        'Ch1Address15TextBox
        '
        resources.ApplyResources(Me.Ch1Address15TextBox, "Ch1Address15TextBox")
        Me.Ch1Address15TextBox.Name = "Ch1Address15TextBox"
        Me.Ch1Address15TextBox.TabStop = False
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Name = "Label83"
        '
        'Ch1Address14Cadence
        '
        Me.Ch1Address14Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address14Cadence, "Ch1Address14Cadence")
        Me.Ch1Address14Cadence.FormattingEnabled = True
        Me.Ch1Address14Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address14Cadence.Items"), resources.GetString("Ch1Address14Cadence.Items1"), resources.GetString("Ch1Address14Cadence.Items2"), resources.GetString("Ch1Address14Cadence.Items3"), resources.GetString("Ch1Address14Cadence.Items4"), resources.GetString("Ch1Address14Cadence.Items5"), resources.GetString("Ch1Address14Cadence.Items6")})
        Me.Ch1Address14Cadence.Name = "Ch1Address14Cadence"
        '
        'Ch1Address14Priority
        '
        resources.ApplyResources(Me.Ch1Address14Priority, "Ch1Address14Priority")
        Me.Ch1Address14Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address14Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address14Priority.Name = "Ch1Address14Priority"
        Me.Ch1Address14Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address14OffDuty
        '
        resources.ApplyResources(Me.Ch1Address14OffDuty, "Ch1Address14OffDuty")
        Me.Ch1Address14OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address14OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address14OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address14OffDuty.Name = "Ch1Address14OffDuty"
        Me.Ch1Address14OffDuty.UseVisualStyleBackColor = False
        '
        'Ch1Address14TextBox
        '
        resources.ApplyResources(Me.Ch1Address14TextBox, "Ch1Address14TextBox")
        Me.Ch1Address14TextBox.Name = "Ch1Address14TextBox"
        Me.Ch1Address14TextBox.TabStop = False
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Name = "Label82"
        '
        'Ch1Address13Cadence
        '
        Me.Ch1Address13Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address13Cadence, "Ch1Address13Cadence")
        Me.Ch1Address13Cadence.FormattingEnabled = True
        Me.Ch1Address13Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address13Cadence.Items"), resources.GetString("Ch1Address13Cadence.Items1"), resources.GetString("Ch1Address13Cadence.Items2"), resources.GetString("Ch1Address13Cadence.Items3"), resources.GetString("Ch1Address13Cadence.Items4"), resources.GetString("Ch1Address13Cadence.Items5"), resources.GetString("Ch1Address13Cadence.Items6")})
        Me.Ch1Address13Cadence.Name = "Ch1Address13Cadence"
        '
        'Ch1Address13Priority
        '
        resources.ApplyResources(Me.Ch1Address13Priority, "Ch1Address13Priority")
        Me.Ch1Address13Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address13Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address13Priority.Name = "Ch1Address13Priority"
        Me.Ch1Address13Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address13OffDuty
        '
        resources.ApplyResources(Me.Ch1Address13OffDuty, "Ch1Address13OffDuty")
        Me.Ch1Address13OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address13OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address13OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address13OffDuty.Name = "Ch1Address13OffDuty"
        Me.Ch1Address13OffDuty.UseVisualStyleBackColor = False
        '
        'Ch1Address13TextBox
        '
        resources.ApplyResources(Me.Ch1Address13TextBox, "Ch1Address13TextBox")
        Me.Ch1Address13TextBox.Name = "Ch1Address13TextBox"
        Me.Ch1Address13TextBox.TabStop = False
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Name = "Label81"
        '
        'Ch1Address12Cadence
        '
        Me.Ch1Address12Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address12Cadence, "Ch1Address12Cadence")
        Me.Ch1Address12Cadence.FormattingEnabled = True
        Me.Ch1Address12Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address12Cadence.Items"), resources.GetString("Ch1Address12Cadence.Items1"), resources.GetString("Ch1Address12Cadence.Items2"), resources.GetString("Ch1Address12Cadence.Items3"), resources.GetString("Ch1Address12Cadence.Items4"), resources.GetString("Ch1Address12Cadence.Items5"), resources.GetString("Ch1Address12Cadence.Items6")})
        Me.Ch1Address12Cadence.Name = "Ch1Address12Cadence"
        '
        'Ch1Address12Priority
        '
        resources.ApplyResources(Me.Ch1Address12Priority, "Ch1Address12Priority")
        Me.Ch1Address12Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address12Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address12Priority.Name = "Ch1Address12Priority"
        Me.Ch1Address12Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address12OffDuty
        '
        resources.ApplyResources(Me.Ch1Address12OffDuty, "Ch1Address12OffDuty")
        Me.Ch1Address12OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address12OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address12OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address12OffDuty.Name = "Ch1Address12OffDuty"
        Me.Ch1Address12OffDuty.UseVisualStyleBackColor = False
        '
        'Ch1Address12TextBox
        '
        resources.ApplyResources(Me.Ch1Address12TextBox, "Ch1Address12TextBox")
        Me.Ch1Address12TextBox.Name = "Ch1Address12TextBox"
        Me.Ch1Address12TextBox.TabStop = False
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Name = "Label80"
        '
        'Ch1Address11Cadence
        '
        Me.Ch1Address11Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address11Cadence, "Ch1Address11Cadence")
        Me.Ch1Address11Cadence.FormattingEnabled = True
        Me.Ch1Address11Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address11Cadence.Items"), resources.GetString("Ch1Address11Cadence.Items1"), resources.GetString("Ch1Address11Cadence.Items2"), resources.GetString("Ch1Address11Cadence.Items3"), resources.GetString("Ch1Address11Cadence.Items4"), resources.GetString("Ch1Address11Cadence.Items5"), resources.GetString("Ch1Address11Cadence.Items6")})
        Me.Ch1Address11Cadence.Name = "Ch1Address11Cadence"
        '
        'Ch1Address11Priority
        '
        resources.ApplyResources(Me.Ch1Address11Priority, "Ch1Address11Priority")
        Me.Ch1Address11Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address11Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address11Priority.Name = "Ch1Address11Priority"
        Me.Ch1Address11Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address11OffDuty
        '
        resources.ApplyResources(Me.Ch1Address11OffDuty, "Ch1Address11OffDuty")
        Me.Ch1Address11OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address11OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address11OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address11OffDuty.Name = "Ch1Address11OffDuty"
        Me.Ch1Address11OffDuty.UseVisualStyleBackColor = False
        '
        'Ch1Address11TextBox
        '
        resources.ApplyResources(Me.Ch1Address11TextBox, "Ch1Address11TextBox")
        Me.Ch1Address11TextBox.Name = "Ch1Address11TextBox"
        Me.Ch1Address11TextBox.TabStop = False
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Name = "Label79"
        '
        'Ch1Address10Cadence
        '
        Me.Ch1Address10Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address10Cadence, "Ch1Address10Cadence")
        Me.Ch1Address10Cadence.FormattingEnabled = True
        Me.Ch1Address10Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address10Cadence.Items"), resources.GetString("Ch1Address10Cadence.Items1"), resources.GetString("Ch1Address10Cadence.Items2"), resources.GetString("Ch1Address10Cadence.Items3"), resources.GetString("Ch1Address10Cadence.Items4"), resources.GetString("Ch1Address10Cadence.Items5"), resources.GetString("Ch1Address10Cadence.Items6")})
        Me.Ch1Address10Cadence.Name = "Ch1Address10Cadence"
        '
        'Ch1Address10Priority
        '
        resources.ApplyResources(Me.Ch1Address10Priority, "Ch1Address10Priority")
        Me.Ch1Address10Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address10Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address10Priority.Name = "Ch1Address10Priority"
        Me.Ch1Address10Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address10OffDuty
        '
        resources.ApplyResources(Me.Ch1Address10OffDuty, "Ch1Address10OffDuty")
        Me.Ch1Address10OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address10OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address10OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address10OffDuty.Name = "Ch1Address10OffDuty"
        Me.Ch1Address10OffDuty.UseVisualStyleBackColor = False
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Name = "Label77"
        '
        'Ch1Address10TextBox
        '
        resources.ApplyResources(Me.Ch1Address10TextBox, "Ch1Address10TextBox")
        Me.Ch1Address10TextBox.Name = "Ch1Address10TextBox"
        Me.Ch1Address10TextBox.TabStop = False
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Name = "Label78"
        '
        'Ch1Address9Cadence
        '
        Me.Ch1Address9Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address9Cadence, "Ch1Address9Cadence")
        Me.Ch1Address9Cadence.FormattingEnabled = True
        Me.Ch1Address9Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address9Cadence.Items"), resources.GetString("Ch1Address9Cadence.Items1"), resources.GetString("Ch1Address9Cadence.Items2"), resources.GetString("Ch1Address9Cadence.Items3"), resources.GetString("Ch1Address9Cadence.Items4"), resources.GetString("Ch1Address9Cadence.Items5"), resources.GetString("Ch1Address9Cadence.Items6")})
        Me.Ch1Address9Cadence.Name = "Ch1Address9Cadence"
        '
        'Ch1Address9Priority
        '
        resources.ApplyResources(Me.Ch1Address9Priority, "Ch1Address9Priority")
        Me.Ch1Address9Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address9Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address9Priority.Name = "Ch1Address9Priority"
        Me.Ch1Address9Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address9OffDuty
        '
        resources.ApplyResources(Me.Ch1Address9OffDuty, "Ch1Address9OffDuty")
        Me.Ch1Address9OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address9OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address9OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address9OffDuty.Name = "Ch1Address9OffDuty"
        Me.Ch1Address9OffDuty.UseVisualStyleBackColor = False
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Name = "Label75"
        '
        'Ch1Address9TextBox
        '
        resources.ApplyResources(Me.Ch1Address9TextBox, "Ch1Address9TextBox")
        Me.Ch1Address9TextBox.Name = "Ch1Address9TextBox"
        Me.Ch1Address9TextBox.TabStop = False
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Name = "Label76"
        '
        'Ch1Address8Cadence
        '
        Me.Ch1Address8Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address8Cadence, "Ch1Address8Cadence")
        Me.Ch1Address8Cadence.FormattingEnabled = True
        Me.Ch1Address8Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address8Cadence.Items"), resources.GetString("Ch1Address8Cadence.Items1"), resources.GetString("Ch1Address8Cadence.Items2"), resources.GetString("Ch1Address8Cadence.Items3"), resources.GetString("Ch1Address8Cadence.Items4"), resources.GetString("Ch1Address8Cadence.Items5"), resources.GetString("Ch1Address8Cadence.Items6")})
        Me.Ch1Address8Cadence.Name = "Ch1Address8Cadence"
        '
        'Ch1Address8Priority
        '
        resources.ApplyResources(Me.Ch1Address8Priority, "Ch1Address8Priority")
        Me.Ch1Address8Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address8Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address8Priority.Name = "Ch1Address8Priority"
        Me.Ch1Address8Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address8OffDuty
        '
        resources.ApplyResources(Me.Ch1Address8OffDuty, "Ch1Address8OffDuty")
        Me.Ch1Address8OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address8OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address8OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address8OffDuty.Name = "Ch1Address8OffDuty"
        Me.Ch1Address8OffDuty.UseVisualStyleBackColor = False
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Name = "Label73"
        '
        'Ch1Address8TextBox
        '
        resources.ApplyResources(Me.Ch1Address8TextBox, "Ch1Address8TextBox")
        Me.Ch1Address8TextBox.Name = "Ch1Address8TextBox"
        Me.Ch1Address8TextBox.TabStop = False
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Name = "Label74"
        '
        'Ch1Address7Cadence
        '
        Me.Ch1Address7Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address7Cadence, "Ch1Address7Cadence")
        Me.Ch1Address7Cadence.FormattingEnabled = True
        Me.Ch1Address7Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address7Cadence.Items"), resources.GetString("Ch1Address7Cadence.Items1"), resources.GetString("Ch1Address7Cadence.Items2"), resources.GetString("Ch1Address7Cadence.Items3"), resources.GetString("Ch1Address7Cadence.Items4"), resources.GetString("Ch1Address7Cadence.Items5"), resources.GetString("Ch1Address7Cadence.Items6")})
        Me.Ch1Address7Cadence.Name = "Ch1Address7Cadence"
        '
        'Ch1Address7Priority
        '
        resources.ApplyResources(Me.Ch1Address7Priority, "Ch1Address7Priority")
        Me.Ch1Address7Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address7Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address7Priority.Name = "Ch1Address7Priority"
        Me.Ch1Address7Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address7OffDuty
        '
        resources.ApplyResources(Me.Ch1Address7OffDuty, "Ch1Address7OffDuty")
        Me.Ch1Address7OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address7OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address7OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address7OffDuty.Name = "Ch1Address7OffDuty"
        Me.Ch1Address7OffDuty.UseVisualStyleBackColor = False
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Name = "Label71"
        '
        'Ch1Address7TextBox
        '
        resources.ApplyResources(Me.Ch1Address7TextBox, "Ch1Address7TextBox")
        Me.Ch1Address7TextBox.Name = "Ch1Address7TextBox"
        Me.Ch1Address7TextBox.TabStop = False
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Name = "Label72"
        '
        'Ch1Address6Cadence
        '
        Me.Ch1Address6Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address6Cadence, "Ch1Address6Cadence")
        Me.Ch1Address6Cadence.FormattingEnabled = True
        Me.Ch1Address6Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address6Cadence.Items"), resources.GetString("Ch1Address6Cadence.Items1"), resources.GetString("Ch1Address6Cadence.Items2"), resources.GetString("Ch1Address6Cadence.Items3"), resources.GetString("Ch1Address6Cadence.Items4"), resources.GetString("Ch1Address6Cadence.Items5"), resources.GetString("Ch1Address6Cadence.Items6")})
        Me.Ch1Address6Cadence.Name = "Ch1Address6Cadence"
        '
        'Ch1Address6Priority
        '
        resources.ApplyResources(Me.Ch1Address6Priority, "Ch1Address6Priority")
        Me.Ch1Address6Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address6Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address6Priority.Name = "Ch1Address6Priority"
        Me.Ch1Address6Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address6OffDuty
        '
        resources.ApplyResources(Me.Ch1Address6OffDuty, "Ch1Address6OffDuty")
        Me.Ch1Address6OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address6OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address6OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address6OffDuty.Name = "Ch1Address6OffDuty"
        Me.Ch1Address6OffDuty.UseVisualStyleBackColor = False
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Name = "Label69"
        '
        'Ch1Address6TextBox
        '
        resources.ApplyResources(Me.Ch1Address6TextBox, "Ch1Address6TextBox")
        Me.Ch1Address6TextBox.Name = "Ch1Address6TextBox"
        Me.Ch1Address6TextBox.TabStop = False
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Name = "Label70"
        '
        'Ch1Address5Cadence
        '
        Me.Ch1Address5Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address5Cadence, "Ch1Address5Cadence")
        Me.Ch1Address5Cadence.FormattingEnabled = True
        Me.Ch1Address5Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address5Cadence.Items"), resources.GetString("Ch1Address5Cadence.Items1"), resources.GetString("Ch1Address5Cadence.Items2"), resources.GetString("Ch1Address5Cadence.Items3"), resources.GetString("Ch1Address5Cadence.Items4"), resources.GetString("Ch1Address5Cadence.Items5"), resources.GetString("Ch1Address5Cadence.Items6")})
        Me.Ch1Address5Cadence.Name = "Ch1Address5Cadence"
        '
        'Ch1Address5Priority
        '
        resources.ApplyResources(Me.Ch1Address5Priority, "Ch1Address5Priority")
        Me.Ch1Address5Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address5Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address5Priority.Name = "Ch1Address5Priority"
        Me.Ch1Address5Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address5OffDuty
        '
        resources.ApplyResources(Me.Ch1Address5OffDuty, "Ch1Address5OffDuty")
        Me.Ch1Address5OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address5OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address5OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address5OffDuty.Name = "Ch1Address5OffDuty"
        Me.Ch1Address5OffDuty.UseVisualStyleBackColor = False
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Name = "Label67"
        '
        'Ch1Address5TextBox
        '
        resources.ApplyResources(Me.Ch1Address5TextBox, "Ch1Address5TextBox")
        Me.Ch1Address5TextBox.Name = "Ch1Address5TextBox"
        Me.Ch1Address5TextBox.TabStop = False
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Name = "Label68"
        '
        'Ch1Address4Cadence
        '
        Me.Ch1Address4Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address4Cadence, "Ch1Address4Cadence")
        Me.Ch1Address4Cadence.FormattingEnabled = True
        Me.Ch1Address4Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address4Cadence.Items"), resources.GetString("Ch1Address4Cadence.Items1"), resources.GetString("Ch1Address4Cadence.Items2"), resources.GetString("Ch1Address4Cadence.Items3"), resources.GetString("Ch1Address4Cadence.Items4"), resources.GetString("Ch1Address4Cadence.Items5"), resources.GetString("Ch1Address4Cadence.Items6")})
        Me.Ch1Address4Cadence.Name = "Ch1Address4Cadence"
        '
        'Ch1Address4Priority
        '
        resources.ApplyResources(Me.Ch1Address4Priority, "Ch1Address4Priority")
        Me.Ch1Address4Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address4Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address4Priority.Name = "Ch1Address4Priority"
        Me.Ch1Address4Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address4OffDuty
        '
        resources.ApplyResources(Me.Ch1Address4OffDuty, "Ch1Address4OffDuty")
        Me.Ch1Address4OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address4OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address4OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address4OffDuty.Name = "Ch1Address4OffDuty"
        Me.Ch1Address4OffDuty.UseVisualStyleBackColor = False
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Name = "Label65"
        '
        'Ch1Address4TextBox
        '
        resources.ApplyResources(Me.Ch1Address4TextBox, "Ch1Address4TextBox")
        Me.Ch1Address4TextBox.Name = "Ch1Address4TextBox"
        Me.Ch1Address4TextBox.TabStop = False
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Name = "Label66"
        '
        'Ch1Address3Cadence
        '
        Me.Ch1Address3Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address3Cadence, "Ch1Address3Cadence")
        Me.Ch1Address3Cadence.FormattingEnabled = True
        Me.Ch1Address3Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address3Cadence.Items"), resources.GetString("Ch1Address3Cadence.Items1"), resources.GetString("Ch1Address3Cadence.Items2"), resources.GetString("Ch1Address3Cadence.Items3"), resources.GetString("Ch1Address3Cadence.Items4"), resources.GetString("Ch1Address3Cadence.Items5"), resources.GetString("Ch1Address3Cadence.Items6")})
        Me.Ch1Address3Cadence.Name = "Ch1Address3Cadence"
        '
        'Ch1Address3Priority
        '
        resources.ApplyResources(Me.Ch1Address3Priority, "Ch1Address3Priority")
        Me.Ch1Address3Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address3Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address3Priority.Name = "Ch1Address3Priority"
        Me.Ch1Address3Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address3OffDuty
        '
        resources.ApplyResources(Me.Ch1Address3OffDuty, "Ch1Address3OffDuty")
        Me.Ch1Address3OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address3OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address3OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address3OffDuty.Name = "Ch1Address3OffDuty"
        Me.Ch1Address3OffDuty.UseVisualStyleBackColor = False
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Name = "Label63"
        '
        'Ch1Address3TextBox
        '
        resources.ApplyResources(Me.Ch1Address3TextBox, "Ch1Address3TextBox")
        Me.Ch1Address3TextBox.Name = "Ch1Address3TextBox"
        Me.Ch1Address3TextBox.TabStop = False
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Name = "Label64"
        '
        'Ch1Address2Cadence
        '
        Me.Ch1Address2Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address2Cadence, "Ch1Address2Cadence")
        Me.Ch1Address2Cadence.FormattingEnabled = True
        Me.Ch1Address2Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address2Cadence.Items"), resources.GetString("Ch1Address2Cadence.Items1"), resources.GetString("Ch1Address2Cadence.Items2"), resources.GetString("Ch1Address2Cadence.Items3"), resources.GetString("Ch1Address2Cadence.Items4"), resources.GetString("Ch1Address2Cadence.Items5"), resources.GetString("Ch1Address2Cadence.Items6")})
        Me.Ch1Address2Cadence.Name = "Ch1Address2Cadence"
        '
        'Ch1Address2Priority
        '
        resources.ApplyResources(Me.Ch1Address2Priority, "Ch1Address2Priority")
        Me.Ch1Address2Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address2Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address2Priority.Name = "Ch1Address2Priority"
        Me.Ch1Address2Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address2OffDuty
        '
        resources.ApplyResources(Me.Ch1Address2OffDuty, "Ch1Address2OffDuty")
        Me.Ch1Address2OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address2OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address2OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address2OffDuty.Name = "Ch1Address2OffDuty"
        Me.Ch1Address2OffDuty.UseVisualStyleBackColor = False
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Name = "Label61"
        '
        'Ch1Address2TextBox
        '
        resources.ApplyResources(Me.Ch1Address2TextBox, "Ch1Address2TextBox")
        Me.Ch1Address2TextBox.Name = "Ch1Address2TextBox"
        Me.Ch1Address2TextBox.TabStop = False
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Name = "Label62"
        '
        'Ch1Address1Cadence
        '
        Me.Ch1Address1Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch1Address1Cadence, "Ch1Address1Cadence")
        Me.Ch1Address1Cadence.FormattingEnabled = True
        Me.Ch1Address1Cadence.Items.AddRange(New Object() {resources.GetString("Ch1Address1Cadence.Items"), resources.GetString("Ch1Address1Cadence.Items1"), resources.GetString("Ch1Address1Cadence.Items2"), resources.GetString("Ch1Address1Cadence.Items3"), resources.GetString("Ch1Address1Cadence.Items4"), resources.GetString("Ch1Address1Cadence.Items5"), resources.GetString("Ch1Address1Cadence.Items6")})
        Me.Ch1Address1Cadence.Name = "Ch1Address1Cadence"
        '
        'Ch1Address1Priority
        '
        resources.ApplyResources(Me.Ch1Address1Priority, "Ch1Address1Priority")
        Me.Ch1Address1Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address1Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address1Priority.Name = "Ch1Address1Priority"
        Me.Ch1Address1Priority.UseVisualStyleBackColor = False
        '
        'Ch1Address1OffDuty
        '
        resources.ApplyResources(Me.Ch1Address1OffDuty, "Ch1Address1OffDuty")
        Me.Ch1Address1OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch1Address1OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch1Address1OffDuty.ForeColor = System.Drawing.Color.Black
        Me.Ch1Address1OffDuty.Name = "Ch1Address1OffDuty"
        Me.Ch1Address1OffDuty.UseVisualStyleBackColor = False
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Name = "Label30"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Name = "Label29"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Name = "Label28"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Name = "Label27"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Name = "Label26"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Name = "Label25"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Name = "Label24"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Name = "Label23"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Name = "Label22"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Name = "Label21"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Name = "Label20"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
