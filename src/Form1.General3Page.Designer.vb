Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGeneral3Page()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Ch2Address5Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address5Cadence.Items"), resources.GetString("Ch2Address5Cadence.Items1"), resources.GetString("Ch2Address5Cadence.Items2"), resources.GetString("Ch2Address5Cadence.Items3"), resources.GetString("Ch2Address5Cadence.Items4"), resources.GetString("Ch2Address5Cadence.Items5"), resources.GetString("Ch2Address5Cadence.Items6")})
        Me.Ch2Address5Cadence.Name = "Ch2Address5Cadence"
        resources.ApplyResources(Me.Ch2Address5Priority, "Ch2Address5Priority")
        Me.Ch2Address5Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address5Priority.Name = "Ch2Address5Priority"
        Me.Ch2Address5Priority.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch2Address5OffDuty, "Ch2Address5OffDuty")
        Me.Ch2Address5OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address5OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address5OffDuty.Name = "Ch2Address5OffDuty"
        Me.Ch2Address5OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label181.Name = "Label181"
        resources.ApplyResources(Me.Ch2Address5TextBox, "Ch2Address5TextBox")
        Me.Ch2Address5TextBox.Name = "Ch2Address5TextBox"
        Me.Ch2Address5TextBox.TabStop = False
        resources.ApplyResources(Me.Label182, "Label182")
        Me.Label182.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label182.Name = "Label182"
        Me.Ch2Address4Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address4Cadence, "Ch2Address4Cadence")
        Me.Ch2Address4Cadence.FormattingEnabled = True
        Me.Ch2Address4Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address4Cadence.Items"), resources.GetString("Ch2Address4Cadence.Items1"), resources.GetString("Ch2Address4Cadence.Items2"), resources.GetString("Ch2Address4Cadence.Items3"), resources.GetString("Ch2Address4Cadence.Items4"), resources.GetString("Ch2Address4Cadence.Items5"), resources.GetString("Ch2Address4Cadence.Items6")})
        Me.Ch2Address4Cadence.Name = "Ch2Address4Cadence"
        resources.ApplyResources(Me.Ch2Address4Priority, "Ch2Address4Priority")
        Me.Ch2Address4Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address4Priority.Name = "Ch2Address4Priority"
        Me.Ch2Address4Priority.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch2Address4OffDuty, "Ch2Address4OffDuty")
        Me.Ch2Address4OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address4OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address4OffDuty.Name = "Ch2Address4OffDuty"
        Me.Ch2Address4OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label183, "Label183")
        Me.Label183.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label183.Name = "Label183"
        resources.ApplyResources(Me.Ch2Address4TextBox, "Ch2Address4TextBox")
        Me.Ch2Address4TextBox.Name = "Ch2Address4TextBox"
        Me.Ch2Address4TextBox.TabStop = False
        resources.ApplyResources(Me.Label184, "Label184")
        Me.Label184.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label184.Name = "Label184"
        Me.Ch2Address3Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address3Cadence, "Ch2Address3Cadence")
        Me.Ch2Address3Cadence.FormattingEnabled = True
        Me.Ch2Address3Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address3Cadence.Items"), resources.GetString("Ch2Address3Cadence.Items1"), resources.GetString("Ch2Address3Cadence.Items2"), resources.GetString("Ch2Address3Cadence.Items3"), resources.GetString("Ch2Address3Cadence.Items4"), resources.GetString("Ch2Address3Cadence.Items5"), resources.GetString("Ch2Address3Cadence.Items6")})
        Me.Ch2Address3Cadence.Name = "Ch2Address3Cadence"
        resources.ApplyResources(Me.Ch2Address3Priority, "Ch2Address3Priority")
        Me.Ch2Address3Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address3Priority.Name = "Ch2Address3Priority"
        Me.Ch2Address3Priority.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch2Address3OffDuty, "Ch2Address3OffDuty")
        Me.Ch2Address3OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address3OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address3OffDuty.Name = "Ch2Address3OffDuty"
        Me.Ch2Address3OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label185, "Label185")
        Me.Label185.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label185.Name = "Label185"
        resources.ApplyResources(Me.Ch2Address3TextBox, "Ch2Address3TextBox")
        Me.Ch2Address3TextBox.Name = "Ch2Address3TextBox"
        Me.Ch2Address3TextBox.TabStop = False
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label186.Name = "Label186"
        Me.Ch2Address2Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address2Cadence, "Ch2Address2Cadence")
        Me.Ch2Address2Cadence.FormattingEnabled = True
        Me.Ch2Address2Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address2Cadence.Items"), resources.GetString("Ch2Address2Cadence.Items1"), resources.GetString("Ch2Address2Cadence.Items2"), resources.GetString("Ch2Address2Cadence.Items3"), resources.GetString("Ch2Address2Cadence.Items4"), resources.GetString("Ch2Address2Cadence.Items5"), resources.GetString("Ch2Address2Cadence.Items6")})
        Me.Ch2Address2Cadence.Name = "Ch2Address2Cadence"
        resources.ApplyResources(Me.Ch2Address2Priority, "Ch2Address2Priority")
        Me.Ch2Address2Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address2Priority.Name = "Ch2Address2Priority"
        Me.Ch2Address2Priority.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch2Address2OffDuty, "Ch2Address2OffDuty")
        Me.Ch2Address2OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address2OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address2OffDuty.Name = "Ch2Address2OffDuty"
        Me.Ch2Address2OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label187, "Label187")
        Me.Label187.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label187.Name = "Label187"
        resources.ApplyResources(Me.Ch2Address2TextBox, "Ch2Address2TextBox")
        Me.Ch2Address2TextBox.Name = "Ch2Address2TextBox"
        Me.Ch2Address2TextBox.TabStop = False
        resources.ApplyResources(Me.Label188, "Label188")
        Me.Label188.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label188.Name = "Label188"
        Me.Ch2Address1Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch2Address1Cadence, "Ch2Address1Cadence")
        Me.Ch2Address1Cadence.FormattingEnabled = True
        Me.Ch2Address1Cadence.Items.AddRange(New Object() {resources.GetString("Ch2Address1Cadence.Items"), resources.GetString("Ch2Address1Cadence.Items1"), resources.GetString("Ch2Address1Cadence.Items2"), resources.GetString("Ch2Address1Cadence.Items3"), resources.GetString("Ch2Address1Cadence.Items4"), resources.GetString("Ch2Address1Cadence.Items5"), resources.GetString("Ch2Address1Cadence.Items6")})
        Me.Ch2Address1Cadence.Name = "Ch2Address1Cadence"
        resources.ApplyResources(Me.Ch2Address1Priority, "Ch2Address1Priority")
        Me.Ch2Address1Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address1Priority.Name = "Ch2Address1Priority"
        Me.Ch2Address1Priority.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch2Address1OffDuty, "Ch2Address1OffDuty")
        Me.Ch2Address1OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch2Address1OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch2Address1OffDuty.Name = "Ch2Address1OffDuty"
        Me.Ch2Address1OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label189.Name = "Label189"
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label190.Name = "Label190"
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label191.Name = "Label191"
        resources.ApplyResources(Me.Label192, "Label192")
        Me.Label192.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label192.Name = "Label192"
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label193.Name = "Label193"
        resources.ApplyResources(Me.Label194, "Label194")
        Me.Label194.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label194.Name = "Label194"
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label195.Name = "Label195"
        resources.ApplyResources(Me.Label196, "Label196")
        Me.Label196.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label196.Name = "Label196"
        resources.ApplyResources(Me.Label197, "Label197")
        Me.Label197.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label197.Name = "Label197"
        resources.ApplyResources(Me.Label198, "Label198")
        Me.Label198.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label198.Name = "Label198"
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label199.Name = "Label199"
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label200.Name = "Label200"
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label201.Name = "Label201"
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label202.Name = "Label202"
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label203.Name = "Label203"
        resources.ApplyResources(Me.Ch2Address1TextBox, "Ch2Address1TextBox")
        Me.Ch2Address1TextBox.Name = "Ch2Address1TextBox"
        Me.Ch2Address1TextBox.TabStop = False
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label204.Name = "Label204"
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label205.Name = "Label205"
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label206.Name = "Label206"
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label207.Name = "Label207"
        resources.ApplyResources(Me.Ch2TextLabel, "Ch2TextLabel")
        Me.Ch2TextLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch2TextLabel.Name = "Ch2TextLabel"
        resources.ApplyResources(Me.Ch2OffdutyLabel, "Ch2OffdutyLabel")
        Me.Ch2OffdutyLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch2OffdutyLabel.Name = "Ch2OffdutyLabel"
        resources.ApplyResources(Me.Ch2PriorityLabel, "Ch2PriorityLabel")
        Me.Ch2PriorityLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch2PriorityLabel.Name = "Ch2PriorityLabel"
        resources.ApplyResources(Me.Ch2CadenceLabel, "Ch2CadenceLabel")
        Me.Ch2CadenceLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Ch2CadenceLabel.Name = "Ch2CadenceLabel"
        resources.ApplyResources(Me.Label212, "Label212")
        Me.Label212.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label212.Name = "Label212"
        Me.Ch2Band.BackColor = System.Drawing.Color.White
        Me.Ch2Band.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Ch2Band, "Ch2Band")
        Me.Ch2Band.Name = "Ch2Band"
        Me.Ch2Band.ReadOnly = True
        Me.Ch2Band.TabStop = False
        resources.ApplyResources(Me.Label213, "Label213")
        Me.Label213.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label213.Name = "Label213"
        resources.ApplyResources(Me.Label214, "Label214")
        Me.Label214.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label214.Name = "Label214"
        resources.ApplyResources(Me.Label215, "Label215")
        Me.Label215.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label215.Name = "Label215"
        Me.RichTextBox6.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox6.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox6, "RichTextBox6")
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.ReadOnly = True
        Me.RichTextBox6.TabStop = False
        Me.RichTextBox33.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox33.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox33, "RichTextBox33")
        Me.RichTextBox33.Name = "RichTextBox33"
        Me.RichTextBox33.ReadOnly = True
        Me.RichTextBox33.TabStop = False
        resources.ApplyResources(Me.General3TabPage, "General3TabPage")
        Me.General3TabPage.BackColor = System.Drawing.Color.LightGray
        Me.General3TabPage.Controls.Add(Me.Channel3Name)
        Me.General3TabPage.Controls.Add(Me.Label86)
        Me.General3TabPage.Controls.Add(Me.Ch3Address15Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address14Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address13Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address12Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address11Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address10Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address9Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address8Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address7Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address6Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address5Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address4Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address3Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address2Yes)
        Me.General3TabPage.Controls.Add(Me.Ch3Address1Yes)
        Me.General3TabPage.Controls.Add(Me.Label164)
        Me.General3TabPage.Controls.Add(Me.Label152)
        Me.General3TabPage.Controls.Add(Me.Label151)
        Me.General3TabPage.Controls.Add(Me.Ch3Yes)
        Me.General3TabPage.Controls.Add(Me.Label217)
        Me.General3TabPage.Controls.Add(Me.Ch3Frequency)
        Me.General3TabPage.Controls.Add(Me.Ch3Address15Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address14Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address13Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address12Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address11Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address10Tone2MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address10Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address9Tone2MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address9Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address8Tone2MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address8Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address7Tone2MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address7Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address6Tone2MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address6Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address5Tone2MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address5Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address4Tone2MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address4Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address3Tone2MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address3Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address2Tone2MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address2Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address1Tone2MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address1Tone1MaskedTextBox)
        Me.General3TabPage.Controls.Add(Me.Ch3Address15Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address15Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address15OffDuty)
        Me.General3TabPage.Controls.Add(Me.Ch3Address15TextBox)
        Me.General3TabPage.Controls.Add(Me.Label218)
        Me.General3TabPage.Controls.Add(Me.Ch3Address14Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address14Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address14OffDuty)
        Me.General3TabPage.Controls.Add(Me.Ch3Address14TextBox)
        Me.General3TabPage.Controls.Add(Me.Label219)
        Me.General3TabPage.Controls.Add(Me.Ch3Address13Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address13Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address13OffDuty)
        Me.General3TabPage.Controls.Add(Me.Ch3Address13TextBox)
        Me.General3TabPage.Controls.Add(Me.Label220)
        Me.General3TabPage.Controls.Add(Me.Ch3Address12Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address12Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address12OffDuty)
        Me.General3TabPage.Controls.Add(Me.Ch3Address12TextBox)
        Me.General3TabPage.Controls.Add(Me.Label221)
        Me.General3TabPage.Controls.Add(Me.Ch3Address11Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address11Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address11OffDuty)
        Me.General3TabPage.Controls.Add(Me.Ch3Address11TextBox)
        Me.General3TabPage.Controls.Add(Me.Label222)
        Me.General3TabPage.Controls.Add(Me.Ch3Address10Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address10Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address10OffDuty)
        Me.General3TabPage.Controls.Add(Me.Label223)
        Me.General3TabPage.Controls.Add(Me.Ch3Address10TextBox)
        Me.General3TabPage.Controls.Add(Me.Label224)
        Me.General3TabPage.Controls.Add(Me.Ch3Address9Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address9Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address9OffDuty)
        Me.General3TabPage.Controls.Add(Me.Label225)
        Me.General3TabPage.Controls.Add(Me.Ch3Address9TextBox)
        Me.General3TabPage.Controls.Add(Me.Label226)
        Me.General3TabPage.Controls.Add(Me.Ch3Address8Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address8Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address8OffDuty)
        Me.General3TabPage.Controls.Add(Me.Label227)
        Me.General3TabPage.Controls.Add(Me.Ch3Address8TextBox)
        Me.General3TabPage.Controls.Add(Me.Label228)
        Me.General3TabPage.Controls.Add(Me.Ch3Address7Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address7Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address7OffDuty)
        Me.General3TabPage.Controls.Add(Me.Label229)
        Me.General3TabPage.Controls.Add(Me.Ch3Address7TextBox)
        Me.General3TabPage.Controls.Add(Me.Label230)
        Me.General3TabPage.Controls.Add(Me.Ch3Address6Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address6Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address6OffDuty)
        Me.General3TabPage.Controls.Add(Me.Label231)
        Me.General3TabPage.Controls.Add(Me.Ch3Address6TextBox)
        Me.General3TabPage.Controls.Add(Me.Label232)
        Me.General3TabPage.Controls.Add(Me.Ch3Address5Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address5Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address5OffDuty)
        Me.General3TabPage.Controls.Add(Me.Label233)
        Me.General3TabPage.Controls.Add(Me.Ch3Address5TextBox)
        Me.General3TabPage.Controls.Add(Me.Label234)
        Me.General3TabPage.Controls.Add(Me.Ch3Address4Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address4Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address4OffDuty)
        Me.General3TabPage.Controls.Add(Me.Label235)
        Me.General3TabPage.Controls.Add(Me.Ch3Address4TextBox)
        Me.General3TabPage.Controls.Add(Me.Label236)
        Me.General3TabPage.Controls.Add(Me.Ch3Address3Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address3Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address3OffDuty)
        Me.General3TabPage.Controls.Add(Me.Label237)
        Me.General3TabPage.Controls.Add(Me.Ch3Address3TextBox)
        Me.General3TabPage.Controls.Add(Me.Label238)
        Me.General3TabPage.Controls.Add(Me.Ch3Address2Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address2Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address2OffDuty)
        Me.General3TabPage.Controls.Add(Me.Label239)
        Me.General3TabPage.Controls.Add(Me.Ch3Address2TextBox)
        Me.General3TabPage.Controls.Add(Me.Label240)
        Me.General3TabPage.Controls.Add(Me.Ch3Address1Cadence)
        Me.General3TabPage.Controls.Add(Me.Ch3Address1Priority)
        Me.General3TabPage.Controls.Add(Me.Ch3Address1OffDuty)
        Me.General3TabPage.Controls.Add(Me.Label241)
        Me.General3TabPage.Controls.Add(Me.Label242)
        Me.General3TabPage.Controls.Add(Me.Label243)
        Me.General3TabPage.Controls.Add(Me.Label244)
        Me.General3TabPage.Controls.Add(Me.Label245)
        Me.General3TabPage.Controls.Add(Me.Label246)
        Me.General3TabPage.Controls.Add(Me.Label247)
        Me.General3TabPage.Controls.Add(Me.Label248)
        Me.General3TabPage.Controls.Add(Me.Label249)
        Me.General3TabPage.Controls.Add(Me.Label250)
        Me.General3TabPage.Controls.Add(Me.Label251)
        Me.General3TabPage.Controls.Add(Me.Label252)
        Me.General3TabPage.Controls.Add(Me.Label253)
        Me.General3TabPage.Controls.Add(Me.Label254)
        Me.General3TabPage.Controls.Add(Me.Label255)
        Me.General3TabPage.Controls.Add(Me.Ch3Address1TextBox)
        Me.General3TabPage.Controls.Add(Me.Label256)
        Me.General3TabPage.Controls.Add(Me.Label257)
        Me.General3TabPage.Controls.Add(Me.Label258)
        Me.General3TabPage.Controls.Add(Me.Label259)
        Me.General3TabPage.Controls.Add(Me.Label260)
        Me.General3TabPage.Controls.Add(Me.Label261)
        Me.General3TabPage.Controls.Add(Me.Label262)
        Me.General3TabPage.Controls.Add(Me.Label263)
        Me.General3TabPage.Controls.Add(Me.Label264)
        Me.General3TabPage.Controls.Add(Me.Ch3Band)
        Me.General3TabPage.Controls.Add(Me.Label265)
        Me.General3TabPage.Controls.Add(Me.Label266)
        Me.General3TabPage.Controls.Add(Me.Label267)
        Me.General3TabPage.Controls.Add(Me.RichTextBox29)
        Me.General3TabPage.Controls.Add(Me.RichTextBox34)
        Me.General3TabPage.Name = "General3TabPage"
        Me.Channel3Name.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        resources.ApplyResources(Me.Channel3Name, "Channel3Name")
        Me.Channel3Name.Name = "Channel3Name"
        Me.Channel3Name.TabStop = False
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Name = "Label86"
        resources.ApplyResources(Me.Ch3Address15Yes, "Ch3Address15Yes")
        Me.Ch3Address15Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address15Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address15Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address15Yes.Name = "Ch3Address15Yes"
        Me.Ch3Address15Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address14Yes, "Ch3Address14Yes")
        Me.Ch3Address14Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address14Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address14Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address14Yes.Name = "Ch3Address14Yes"
        Me.Ch3Address14Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address13Yes, "Ch3Address13Yes")
        Me.Ch3Address13Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address13Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address13Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address13Yes.Name = "Ch3Address13Yes"
        Me.Ch3Address13Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address12Yes, "Ch3Address12Yes")
        Me.Ch3Address12Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address12Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address12Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address12Yes.Name = "Ch3Address12Yes"
        Me.Ch3Address12Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address11Yes, "Ch3Address11Yes")
        Me.Ch3Address11Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address11Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address11Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address11Yes.Name = "Ch3Address11Yes"
        Me.Ch3Address11Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address10Yes, "Ch3Address10Yes")
        Me.Ch3Address10Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address10Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address10Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address10Yes.Name = "Ch3Address10Yes"
        Me.Ch3Address10Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address9Yes, "Ch3Address9Yes")
        Me.Ch3Address9Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address9Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address9Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address9Yes.Name = "Ch3Address9Yes"
        Me.Ch3Address9Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address8Yes, "Ch3Address8Yes")
        Me.Ch3Address8Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address8Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address8Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address8Yes.Name = "Ch3Address8Yes"
        Me.Ch3Address8Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address7Yes, "Ch3Address7Yes")
        Me.Ch3Address7Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address7Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address7Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address7Yes.Name = "Ch3Address7Yes"
        Me.Ch3Address7Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address6Yes, "Ch3Address6Yes")
        Me.Ch3Address6Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address6Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address6Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address6Yes.Name = "Ch3Address6Yes"
        Me.Ch3Address6Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address5Yes, "Ch3Address5Yes")
        Me.Ch3Address5Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address5Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address5Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address5Yes.Name = "Ch3Address5Yes"
        Me.Ch3Address5Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address4Yes, "Ch3Address4Yes")
        Me.Ch3Address4Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address4Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address4Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address4Yes.Name = "Ch3Address4Yes"
        Me.Ch3Address4Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address3Yes, "Ch3Address3Yes")
        Me.Ch3Address3Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address3Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address3Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address3Yes.Name = "Ch3Address3Yes"
        Me.Ch3Address3Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address2Yes, "Ch3Address2Yes")
        Me.Ch3Address2Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address2Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address2Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address2Yes.Name = "Ch3Address2Yes"
        Me.Ch3Address2Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address1Yes, "Ch3Address1Yes")
        Me.Ch3Address1Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address1Yes.Checked = True
        Me.Ch3Address1Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch3Address1Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address1Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address1Yes.Name = "Ch3Address1Yes"
        Me.Ch3Address1Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label164.Name = "Label164"
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Name = "Label152"
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.Name = "Label151"
        resources.ApplyResources(Me.Ch3Yes, "Ch3Yes")
        Me.Ch3Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Yes.Checked = True
        Me.Ch3Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch3Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Yes.Name = "Ch3Yes"
        Me.Ch3Yes.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label217, "Label217")
        Me.Label217.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label217.Name = "Label217"
        Me.Ch3Frequency.AllowPromptAsInput = False
        Me.Ch3Frequency.BeepOnError = True
        Me.Ch3Frequency.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Frequency, "Ch3Frequency")
        Me.Ch3Frequency.HidePromptOnLeave = True
        Me.Ch3Frequency.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Frequency.Name = "Ch3Frequency"
        Me.Ch3Frequency.RejectInputOnFirstFailure = True
        Me.Ch3Address15Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address15Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address15Tone1MaskedTextBox, "Ch3Address15Tone1MaskedTextBox")
        Me.Ch3Address15Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address15Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address15Tone1MaskedTextBox.Name = "Ch3Address15Tone1MaskedTextBox"
        Me.Ch3Address15Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address14Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address14Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address14Tone1MaskedTextBox, "Ch3Address14Tone1MaskedTextBox")
        Me.Ch3Address14Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address14Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address14Tone1MaskedTextBox.Name = "Ch3Address14Tone1MaskedTextBox"
        Me.Ch3Address14Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address13Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address13Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address13Tone1MaskedTextBox, "Ch3Address13Tone1MaskedTextBox")
        Me.Ch3Address13Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address13Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address13Tone1MaskedTextBox.Name = "Ch3Address13Tone1MaskedTextBox"
        Me.Ch3Address13Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address12Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address12Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address12Tone1MaskedTextBox, "Ch3Address12Tone1MaskedTextBox")
        Me.Ch3Address12Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address12Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address12Tone1MaskedTextBox.Name = "Ch3Address12Tone1MaskedTextBox"
        Me.Ch3Address12Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address11Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address11Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address11Tone1MaskedTextBox, "Ch3Address11Tone1MaskedTextBox")
        Me.Ch3Address11Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address11Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address11Tone1MaskedTextBox.Name = "Ch3Address11Tone1MaskedTextBox"
        Me.Ch3Address11Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address10Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address10Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address10Tone2MaskedTextBox, "Ch3Address10Tone2MaskedTextBox")
        Me.Ch3Address10Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address10Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address10Tone2MaskedTextBox.Name = "Ch3Address10Tone2MaskedTextBox"
        Me.Ch3Address10Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address10Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address10Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address10Tone1MaskedTextBox, "Ch3Address10Tone1MaskedTextBox")
        Me.Ch3Address10Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address10Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address10Tone1MaskedTextBox.Name = "Ch3Address10Tone1MaskedTextBox"
        Me.Ch3Address10Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address9Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address9Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address9Tone2MaskedTextBox, "Ch3Address9Tone2MaskedTextBox")
        Me.Ch3Address9Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address9Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address9Tone2MaskedTextBox.Name = "Ch3Address9Tone2MaskedTextBox"
        Me.Ch3Address9Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address9Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address9Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address9Tone1MaskedTextBox, "Ch3Address9Tone1MaskedTextBox")
        Me.Ch3Address9Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address9Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address9Tone1MaskedTextBox.Name = "Ch3Address9Tone1MaskedTextBox"
        Me.Ch3Address9Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address8Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address8Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address8Tone2MaskedTextBox, "Ch3Address8Tone2MaskedTextBox")
        Me.Ch3Address8Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address8Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address8Tone2MaskedTextBox.Name = "Ch3Address8Tone2MaskedTextBox"
        Me.Ch3Address8Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address8Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address8Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address8Tone1MaskedTextBox, "Ch3Address8Tone1MaskedTextBox")
        Me.Ch3Address8Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address8Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address8Tone1MaskedTextBox.Name = "Ch3Address8Tone1MaskedTextBox"
        Me.Ch3Address8Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address7Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address7Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address7Tone2MaskedTextBox, "Ch3Address7Tone2MaskedTextBox")
        Me.Ch3Address7Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address7Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address7Tone2MaskedTextBox.Name = "Ch3Address7Tone2MaskedTextBox"
        Me.Ch3Address7Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address7Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address7Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address7Tone1MaskedTextBox, "Ch3Address7Tone1MaskedTextBox")
        Me.Ch3Address7Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address7Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address7Tone1MaskedTextBox.Name = "Ch3Address7Tone1MaskedTextBox"
        Me.Ch3Address7Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address6Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address6Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address6Tone2MaskedTextBox, "Ch3Address6Tone2MaskedTextBox")
        Me.Ch3Address6Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address6Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address6Tone2MaskedTextBox.Name = "Ch3Address6Tone2MaskedTextBox"
        Me.Ch3Address6Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address6Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address6Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address6Tone1MaskedTextBox, "Ch3Address6Tone1MaskedTextBox")
        Me.Ch3Address6Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address6Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address6Tone1MaskedTextBox.Name = "Ch3Address6Tone1MaskedTextBox"
        Me.Ch3Address6Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address5Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address5Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address5Tone2MaskedTextBox, "Ch3Address5Tone2MaskedTextBox")
        Me.Ch3Address5Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address5Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address5Tone2MaskedTextBox.Name = "Ch3Address5Tone2MaskedTextBox"
        Me.Ch3Address5Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address5Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address5Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address5Tone1MaskedTextBox, "Ch3Address5Tone1MaskedTextBox")
        Me.Ch3Address5Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address5Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address5Tone1MaskedTextBox.Name = "Ch3Address5Tone1MaskedTextBox"
        Me.Ch3Address5Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address4Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address4Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address4Tone2MaskedTextBox, "Ch3Address4Tone2MaskedTextBox")
        Me.Ch3Address4Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address4Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address4Tone2MaskedTextBox.Name = "Ch3Address4Tone2MaskedTextBox"
        Me.Ch3Address4Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address4Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address4Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address4Tone1MaskedTextBox, "Ch3Address4Tone1MaskedTextBox")
        Me.Ch3Address4Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address4Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address4Tone1MaskedTextBox.Name = "Ch3Address4Tone1MaskedTextBox"
        Me.Ch3Address4Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address3Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address3Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address3Tone2MaskedTextBox, "Ch3Address3Tone2MaskedTextBox")
        Me.Ch3Address3Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address3Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address3Tone2MaskedTextBox.Name = "Ch3Address3Tone2MaskedTextBox"
        Me.Ch3Address3Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address3Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address3Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address3Tone1MaskedTextBox, "Ch3Address3Tone1MaskedTextBox")
        Me.Ch3Address3Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address3Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address3Tone1MaskedTextBox.Name = "Ch3Address3Tone1MaskedTextBox"
        Me.Ch3Address3Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address2Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address2Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address2Tone2MaskedTextBox, "Ch3Address2Tone2MaskedTextBox")
        Me.Ch3Address2Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address2Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address2Tone2MaskedTextBox.Name = "Ch3Address2Tone2MaskedTextBox"
        Me.Ch3Address2Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address2Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address2Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address2Tone1MaskedTextBox, "Ch3Address2Tone1MaskedTextBox")
        Me.Ch3Address2Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address2Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address2Tone1MaskedTextBox.Name = "Ch3Address2Tone1MaskedTextBox"
        Me.Ch3Address2Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address1Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address1Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address1Tone2MaskedTextBox, "Ch3Address1Tone2MaskedTextBox")
        Me.Ch3Address1Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address1Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address1Tone2MaskedTextBox.Name = "Ch3Address1Tone2MaskedTextBox"
        Me.Ch3Address1Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address1Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch3Address1Tone1MaskedTextBox.AsciiOnly = True
        Me.Ch3Address1Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch3Address1Tone1MaskedTextBox, "Ch3Address1Tone1MaskedTextBox")
        Me.Ch3Address1Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch3Address1Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch3Address1Tone1MaskedTextBox.Name = "Ch3Address1Tone1MaskedTextBox"
        Me.Ch3Address1Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch3Address15Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address15Cadence, "Ch3Address15Cadence")
        Me.Ch3Address15Cadence.FormattingEnabled = True
        Me.Ch3Address15Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address15Cadence.Items"), resources.GetString("Ch3Address15Cadence.Items1"), resources.GetString("Ch3Address15Cadence.Items2"), resources.GetString("Ch3Address15Cadence.Items3"), resources.GetString("Ch3Address15Cadence.Items4"), resources.GetString("Ch3Address15Cadence.Items5"), resources.GetString("Ch3Address15Cadence.Items6")})
        Me.Ch3Address15Cadence.Name = "Ch3Address15Cadence"
        resources.ApplyResources(Me.Ch3Address15Priority, "Ch3Address15Priority")
        Me.Ch3Address15Priority.Name = "Ch3Address15Priority"
        Me.Ch3Address15Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address15OffDuty, "Ch3Address15OffDuty")
        Me.Ch3Address15OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address15OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address15OffDuty.Name = "Ch3Address15OffDuty"
        Me.Ch3Address15OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address15TextBox, "Ch3Address15TextBox")
        Me.Ch3Address15TextBox.Name = "Ch3Address15TextBox"
        Me.Ch3Address15TextBox.TabStop = False
        resources.ApplyResources(Me.Label218, "Label218")
        Me.Label218.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label218.Name = "Label218"
        Me.Ch3Address14Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address14Cadence, "Ch3Address14Cadence")
        Me.Ch3Address14Cadence.FormattingEnabled = True
        Me.Ch3Address14Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address14Cadence.Items"), resources.GetString("Ch3Address14Cadence.Items1"), resources.GetString("Ch3Address14Cadence.Items2"), resources.GetString("Ch3Address14Cadence.Items3"), resources.GetString("Ch3Address14Cadence.Items4"), resources.GetString("Ch3Address14Cadence.Items5"), resources.GetString("Ch3Address14Cadence.Items6")})
        Me.Ch3Address14Cadence.Name = "Ch3Address14Cadence"
        resources.ApplyResources(Me.Ch3Address14Priority, "Ch3Address14Priority")
        Me.Ch3Address14Priority.Name = "Ch3Address14Priority"
        Me.Ch3Address14Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address14OffDuty, "Ch3Address14OffDuty")
        Me.Ch3Address14OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address14OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address14OffDuty.Name = "Ch3Address14OffDuty"
        Me.Ch3Address14OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address14TextBox, "Ch3Address14TextBox")
        Me.Ch3Address14TextBox.Name = "Ch3Address14TextBox"
        Me.Ch3Address14TextBox.TabStop = False
        resources.ApplyResources(Me.Label219, "Label219")
        Me.Label219.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label219.Name = "Label219"
        Me.Ch3Address13Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address13Cadence, "Ch3Address13Cadence")
        Me.Ch3Address13Cadence.FormattingEnabled = True
        Me.Ch3Address13Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address13Cadence.Items"), resources.GetString("Ch3Address13Cadence.Items1"), resources.GetString("Ch3Address13Cadence.Items2"), resources.GetString("Ch3Address13Cadence.Items3"), resources.GetString("Ch3Address13Cadence.Items4"), resources.GetString("Ch3Address13Cadence.Items5"), resources.GetString("Ch3Address13Cadence.Items6")})
        Me.Ch3Address13Cadence.Name = "Ch3Address13Cadence"
        resources.ApplyResources(Me.Ch3Address13Priority, "Ch3Address13Priority")
        Me.Ch3Address13Priority.Name = "Ch3Address13Priority"
        Me.Ch3Address13Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address13OffDuty, "Ch3Address13OffDuty")
        Me.Ch3Address13OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address13OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address13OffDuty.Name = "Ch3Address13OffDuty"
        Me.Ch3Address13OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address13TextBox, "Ch3Address13TextBox")
        Me.Ch3Address13TextBox.Name = "Ch3Address13TextBox"
        Me.Ch3Address13TextBox.TabStop = False
        resources.ApplyResources(Me.Label220, "Label220")
        Me.Label220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label220.Name = "Label220"
        Me.Ch3Address12Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address12Cadence, "Ch3Address12Cadence")
        Me.Ch3Address12Cadence.FormattingEnabled = True
        Me.Ch3Address12Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address12Cadence.Items"), resources.GetString("Ch3Address12Cadence.Items1"), resources.GetString("Ch3Address12Cadence.Items2"), resources.GetString("Ch3Address12Cadence.Items3"), resources.GetString("Ch3Address12Cadence.Items4"), resources.GetString("Ch3Address12Cadence.Items5"), resources.GetString("Ch3Address12Cadence.Items6")})
        Me.Ch3Address12Cadence.Name = "Ch3Address12Cadence"
        resources.ApplyResources(Me.Ch3Address12Priority, "Ch3Address12Priority")
        Me.Ch3Address12Priority.Name = "Ch3Address12Priority"
        Me.Ch3Address12Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address12OffDuty, "Ch3Address12OffDuty")
        Me.Ch3Address12OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address12OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address12OffDuty.Name = "Ch3Address12OffDuty"
        Me.Ch3Address12OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address12TextBox, "Ch3Address12TextBox")
        Me.Ch3Address12TextBox.Name = "Ch3Address12TextBox"
        Me.Ch3Address12TextBox.TabStop = False
        resources.ApplyResources(Me.Label221, "Label221")
        Me.Label221.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label221.Name = "Label221"
        Me.Ch3Address11Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address11Cadence, "Ch3Address11Cadence")
        Me.Ch3Address11Cadence.FormattingEnabled = True
        Me.Ch3Address11Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address11Cadence.Items"), resources.GetString("Ch3Address11Cadence.Items1"), resources.GetString("Ch3Address11Cadence.Items2"), resources.GetString("Ch3Address11Cadence.Items3"), resources.GetString("Ch3Address11Cadence.Items4"), resources.GetString("Ch3Address11Cadence.Items5"), resources.GetString("Ch3Address11Cadence.Items6")})
        Me.Ch3Address11Cadence.Name = "Ch3Address11Cadence"
        resources.ApplyResources(Me.Ch3Address11Priority, "Ch3Address11Priority")
        Me.Ch3Address11Priority.Name = "Ch3Address11Priority"
        Me.Ch3Address11Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address11OffDuty, "Ch3Address11OffDuty")
        Me.Ch3Address11OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address11OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address11OffDuty.Name = "Ch3Address11OffDuty"
        Me.Ch3Address11OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address11TextBox, "Ch3Address11TextBox")
    End Sub

End Class
