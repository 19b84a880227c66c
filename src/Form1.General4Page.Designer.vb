Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGeneral4Page()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Ch3Address11TextBox.Name = "Ch3Address11TextBox"
        Me.Ch3Address11TextBox.TabStop = False
        resources.ApplyResources(Me.Label222, "Label222")
        Me.Label222.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label222.Name = "Label222"
        Me.Ch3Address10Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address10Cadence, "Ch3Address10Cadence")
        Me.Ch3Address10Cadence.FormattingEnabled = True
        Me.Ch3Address10Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address10Cadence.Items"), resources.GetString("Ch3Address10Cadence.Items1"), resources.GetString("Ch3Address10Cadence.Items2"), resources.GetString("Ch3Address10Cadence.Items3"), resources.GetString("Ch3Address10Cadence.Items4"), resources.GetString("Ch3Address10Cadence.Items5"), resources.GetString("Ch3Address10Cadence.Items6")})
        Me.Ch3Address10Cadence.Name = "Ch3Address10Cadence"
        resources.ApplyResources(Me.Ch3Address10Priority, "Ch3Address10Priority")
        Me.Ch3Address10Priority.Name = "Ch3Address10Priority"
        Me.Ch3Address10Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address10OffDuty, "Ch3Address10OffDuty")
        Me.Ch3Address10OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address10OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address10OffDuty.Name = "Ch3Address10OffDuty"
        Me.Ch3Address10OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label223, "Label223")
        Me.Label223.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label223.Name = "Label223"
        resources.ApplyResources(Me.Ch3Address10TextBox, "Ch3Address10TextBox")
        Me.Ch3Address10TextBox.Name = "Ch3Address10TextBox"
        Me.Ch3Address10TextBox.TabStop = False
        resources.ApplyResources(Me.Label224, "Label224")
        Me.Label224.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label224.Name = "Label224"
        Me.Ch3Address9Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address9Cadence, "Ch3Address9Cadence")
        Me.Ch3Address9Cadence.FormattingEnabled = True
        Me.Ch3Address9Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address9Cadence.Items"), resources.GetString("Ch3Address9Cadence.Items1"), resources.GetString("Ch3Address9Cadence.Items2"), resources.GetString("Ch3Address9Cadence.Items3"), resources.GetString("Ch3Address9Cadence.Items4"), resources.GetString("Ch3Address9Cadence.Items5"), resources.GetString("Ch3Address9Cadence.Items6")})
        Me.Ch3Address9Cadence.Name = "Ch3Address9Cadence"
        resources.ApplyResources(Me.Ch3Address9Priority, "Ch3Address9Priority")
        Me.Ch3Address9Priority.Checked = True
        Me.Ch3Address9Priority.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch3Address9Priority.Name = "Ch3Address9Priority"
        Me.Ch3Address9Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address9OffDuty, "Ch3Address9OffDuty")
        Me.Ch3Address9OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address9OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address9OffDuty.Name = "Ch3Address9OffDuty"
        Me.Ch3Address9OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label225, "Label225")
        Me.Label225.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label225.Name = "Label225"
        resources.ApplyResources(Me.Ch3Address9TextBox, "Ch3Address9TextBox")
        Me.Ch3Address9TextBox.Name = "Ch3Address9TextBox"
        Me.Ch3Address9TextBox.TabStop = False
        resources.ApplyResources(Me.Label226, "Label226")
        Me.Label226.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label226.Name = "Label226"
        Me.Ch3Address8Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address8Cadence, "Ch3Address8Cadence")
        Me.Ch3Address8Cadence.FormattingEnabled = True
        Me.Ch3Address8Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address8Cadence.Items"), resources.GetString("Ch3Address8Cadence.Items1"), resources.GetString("Ch3Address8Cadence.Items2"), resources.GetString("Ch3Address8Cadence.Items3"), resources.GetString("Ch3Address8Cadence.Items4"), resources.GetString("Ch3Address8Cadence.Items5"), resources.GetString("Ch3Address8Cadence.Items6")})
        Me.Ch3Address8Cadence.Name = "Ch3Address8Cadence"
        resources.ApplyResources(Me.Ch3Address8Priority, "Ch3Address8Priority")
        Me.Ch3Address8Priority.Name = "Ch3Address8Priority"
        Me.Ch3Address8Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address8OffDuty, "Ch3Address8OffDuty")
        Me.Ch3Address8OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address8OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address8OffDuty.Name = "Ch3Address8OffDuty"
        Me.Ch3Address8OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label227, "Label227")
        Me.Label227.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label227.Name = "Label227"
        resources.ApplyResources(Me.Ch3Address8TextBox, "Ch3Address8TextBox")
        Me.Ch3Address8TextBox.Name = "Ch3Address8TextBox"
        Me.Ch3Address8TextBox.TabStop = False
        resources.ApplyResources(Me.Label228, "Label228")
        Me.Label228.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label228.Name = "Label228"
        Me.Ch3Address7Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address7Cadence, "Ch3Address7Cadence")
        Me.Ch3Address7Cadence.FormattingEnabled = True
        Me.Ch3Address7Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address7Cadence.Items"), resources.GetString("Ch3Address7Cadence.Items1"), resources.GetString("Ch3Address7Cadence.Items2"), resources.GetString("Ch3Address7Cadence.Items3"), resources.GetString("Ch3Address7Cadence.Items4"), resources.GetString("Ch3Address7Cadence.Items5"), resources.GetString("Ch3Address7Cadence.Items6")})
        Me.Ch3Address7Cadence.Name = "Ch3Address7Cadence"
        resources.ApplyResources(Me.Ch3Address7Priority, "Ch3Address7Priority")
        Me.Ch3Address7Priority.Name = "Ch3Address7Priority"
        Me.Ch3Address7Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address7OffDuty, "Ch3Address7OffDuty")
        Me.Ch3Address7OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address7OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address7OffDuty.Name = "Ch3Address7OffDuty"
        Me.Ch3Address7OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label229, "Label229")
        Me.Label229.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label229.Name = "Label229"
        resources.ApplyResources(Me.Ch3Address7TextBox, "Ch3Address7TextBox")
        Me.Ch3Address7TextBox.Name = "Ch3Address7TextBox"
        Me.Ch3Address7TextBox.TabStop = False
        resources.ApplyResources(Me.Label230, "Label230")
        Me.Label230.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label230.Name = "Label230"
        Me.Ch3Address6Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address6Cadence, "Ch3Address6Cadence")
        Me.Ch3Address6Cadence.FormattingEnabled = True
        Me.Ch3Address6Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address6Cadence.Items"), resources.GetString("Ch3Address6Cadence.Items1"), resources.GetString("Ch3Address6Cadence.Items2"), resources.GetString("Ch3Address6Cadence.Items3"), resources.GetString("Ch3Address6Cadence.Items4"), resources.GetString("Ch3Address6Cadence.Items5"), resources.GetString("Ch3Address6Cadence.Items6")})
        Me.Ch3Address6Cadence.Name = "Ch3Address6Cadence"
        resources.ApplyResources(Me.Ch3Address6Priority, "Ch3Address6Priority")
        Me.Ch3Address6Priority.Name = "Ch3Address6Priority"
        Me.Ch3Address6Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address6OffDuty, "Ch3Address6OffDuty")
        Me.Ch3Address6OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address6OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address6OffDuty.Name = "Ch3Address6OffDuty"
        Me.Ch3Address6OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label231, "Label231")
        Me.Label231.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label231.Name = "Label231"
        resources.ApplyResources(Me.Ch3Address6TextBox, "Ch3Address6TextBox")
        Me.Ch3Address6TextBox.Name = "Ch3Address6TextBox"
        Me.Ch3Address6TextBox.TabStop = False
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label232.Name = "Label232"
        Me.Ch3Address5Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address5Cadence, "Ch3Address5Cadence")
        Me.Ch3Address5Cadence.FormattingEnabled = True
        Me.Ch3Address5Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address5Cadence.Items"), resources.GetString("Ch3Address5Cadence.Items1"), resources.GetString("Ch3Address5Cadence.Items2"), resources.GetString("Ch3Address5Cadence.Items3"), resources.GetString("Ch3Address5Cadence.Items4"), resources.GetString("Ch3Address5Cadence.Items5"), resources.GetString("Ch3Address5Cadence.Items6")})
        Me.Ch3Address5Cadence.Name = "Ch3Address5Cadence"
        resources.ApplyResources(Me.Ch3Address5Priority, "Ch3Address5Priority")
        Me.Ch3Address5Priority.Name = "Ch3Address5Priority"
        Me.Ch3Address5Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address5OffDuty, "Ch3Address5OffDuty")
        Me.Ch3Address5OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address5OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address5OffDuty.Name = "Ch3Address5OffDuty"
        Me.Ch3Address5OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label233.Name = "Label233"
        resources.ApplyResources(Me.Ch3Address5TextBox, "Ch3Address5TextBox")
        Me.Ch3Address5TextBox.Name = "Ch3Address5TextBox"
        Me.Ch3Address5TextBox.TabStop = False
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label234.Name = "Label234"
        Me.Ch3Address4Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address4Cadence, "Ch3Address4Cadence")
        Me.Ch3Address4Cadence.FormattingEnabled = True
        Me.Ch3Address4Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address4Cadence.Items"), resources.GetString("Ch3Address4Cadence.Items1"), resources.GetString("Ch3Address4Cadence.Items2"), resources.GetString("Ch3Address4Cadence.Items3"), resources.GetString("Ch3Address4Cadence.Items4"), resources.GetString("Ch3Address4Cadence.Items5"), resources.GetString("Ch3Address4Cadence.Items6")})
        Me.Ch3Address4Cadence.Name = "Ch3Address4Cadence"
        resources.ApplyResources(Me.Ch3Address4Priority, "Ch3Address4Priority")
        Me.Ch3Address4Priority.Name = "Ch3Address4Priority"
        Me.Ch3Address4Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address4OffDuty, "Ch3Address4OffDuty")
        Me.Ch3Address4OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address4OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address4OffDuty.Name = "Ch3Address4OffDuty"
        Me.Ch3Address4OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label235, "Label235")
        Me.Label235.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label235.Name = "Label235"
        resources.ApplyResources(Me.Ch3Address4TextBox, "Ch3Address4TextBox")
        Me.Ch3Address4TextBox.Name = "Ch3Address4TextBox"
        Me.Ch3Address4TextBox.TabStop = False
        resources.ApplyResources(Me.Label236, "Label236")
        Me.Label236.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label236.Name = "Label236"
        Me.Ch3Address3Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address3Cadence, "Ch3Address3Cadence")
        Me.Ch3Address3Cadence.FormattingEnabled = True
        Me.Ch3Address3Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address3Cadence.Items"), resources.GetString("Ch3Address3Cadence.Items1"), resources.GetString("Ch3Address3Cadence.Items2"), resources.GetString("Ch3Address3Cadence.Items3"), resources.GetString("Ch3Address3Cadence.Items4"), resources.GetString("Ch3Address3Cadence.Items5"), resources.GetString("Ch3Address3Cadence.Items6")})
        Me.Ch3Address3Cadence.Name = "Ch3Address3Cadence"
        resources.ApplyResources(Me.Ch3Address3Priority, "Ch3Address3Priority")
        Me.Ch3Address3Priority.Name = "Ch3Address3Priority"
        Me.Ch3Address3Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch3Address3OffDuty, "Ch3Address3OffDuty")
        Me.Ch3Address3OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address3OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address3OffDuty.Name = "Ch3Address3OffDuty"
        Me.Ch3Address3OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label237, "Label237")
        Me.Label237.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label237.Name = "Label237"
        resources.ApplyResources(Me.Ch3Address3TextBox, "Ch3Address3TextBox")
        Me.Ch3Address3TextBox.Name = "Ch3Address3TextBox"
        Me.Ch3Address3TextBox.TabStop = False
        resources.ApplyResources(Me.Label238, "Label238")
        Me.Label238.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label238.Name = "Label238"
        Me.Ch3Address2Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address2Cadence, "Ch3Address2Cadence")
        Me.Ch3Address2Cadence.FormattingEnabled = True
        Me.Ch3Address2Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address2Cadence.Items"), resources.GetString("Ch3Address2Cadence.Items1"), resources.GetString("Ch3Address2Cadence.Items2"), resources.GetString("Ch3Address2Cadence.Items3"), resources.GetString("Ch3Address2Cadence.Items4"), resources.GetString("Ch3Address2Cadence.Items5"), resources.GetString("Ch3Address2Cadence.Items6")})
        Me.Ch3Address2Cadence.Name = "Ch3Address2Cadence"
        resources.ApplyResources(Me.Ch3Address2Priority, "Ch3Address2Priority")
        Me.Ch3Address2Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address2Priority.Name = "Ch3Address2Priority"
        Me.Ch3Address2Priority.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address2OffDuty, "Ch3Address2OffDuty")
        Me.Ch3Address2OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address2OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address2OffDuty.Name = "Ch3Address2OffDuty"
        Me.Ch3Address2OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label239, "Label239")
        Me.Label239.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label239.Name = "Label239"
        resources.ApplyResources(Me.Ch3Address2TextBox, "Ch3Address2TextBox")
        Me.Ch3Address2TextBox.Name = "Ch3Address2TextBox"
        Me.Ch3Address2TextBox.TabStop = False
        resources.ApplyResources(Me.Label240, "Label240")
        Me.Label240.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label240.Name = "Label240"
        Me.Ch3Address1Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch3Address1Cadence, "Ch3Address1Cadence")
        Me.Ch3Address1Cadence.FormattingEnabled = True
        Me.Ch3Address1Cadence.Items.AddRange(New Object() {resources.GetString("Ch3Address1Cadence.Items"), resources.GetString("Ch3Address1Cadence.Items1"), resources.GetString("Ch3Address1Cadence.Items2"), resources.GetString("Ch3Address1Cadence.Items3"), resources.GetString("Ch3Address1Cadence.Items4"), resources.GetString("Ch3Address1Cadence.Items5"), resources.GetString("Ch3Address1Cadence.Items6")})
        Me.Ch3Address1Cadence.Name = "Ch3Address1Cadence"
        resources.ApplyResources(Me.Ch3Address1Priority, "Ch3Address1Priority")
        Me.Ch3Address1Priority.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address1Priority.ForeColor = System.Drawing.Color.Black
        Me.Ch3Address1Priority.Name = "Ch3Address1Priority"
        Me.Ch3Address1Priority.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch3Address1OffDuty, "Ch3Address1OffDuty")
        Me.Ch3Address1OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch3Address1OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch3Address1OffDuty.Name = "Ch3Address1OffDuty"
        Me.Ch3Address1OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label241, "Label241")
        Me.Label241.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label241.Name = "Label241"
        resources.ApplyResources(Me.Label242, "Label242")
        Me.Label242.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label242.Name = "Label242"
        resources.ApplyResources(Me.Label243, "Label243")
        Me.Label243.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label243.Name = "Label243"
        resources.ApplyResources(Me.Label244, "Label244")
        Me.Label244.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label244.Name = "Label244"
        resources.ApplyResources(Me.Label245, "Label245")
        Me.Label245.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label245.Name = "Label245"
        resources.ApplyResources(Me.Label246, "Label246")
        Me.Label246.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label246.Name = "Label246"
        resources.ApplyResources(Me.Label247, "Label247")
        Me.Label247.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label247.Name = "Label247"
        resources.ApplyResources(Me.Label248, "Label248")
        Me.Label248.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label248.Name = "Label248"
        resources.ApplyResources(Me.Label249, "Label249")
        Me.Label249.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label249.Name = "Label249"
        resources.ApplyResources(Me.Label250, "Label250")
        Me.Label250.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label250.Name = "Label250"
        resources.ApplyResources(Me.Label251, "Label251")
        Me.Label251.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label251.Name = "Label251"
        resources.ApplyResources(Me.Label252, "Label252")
        Me.Label252.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label252.Name = "Label252"
        resources.ApplyResources(Me.Label253, "Label253")
        Me.Label253.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label253.Name = "Label253"
        resources.ApplyResources(Me.Label254, "Label254")
        Me.Label254.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label254.Name = "Label254"
        resources.ApplyResources(Me.Label255, "Label255")
        Me.Label255.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label255.Name = "Label255"
        resources.ApplyResources(Me.Ch3Address1TextBox, "Ch3Address1TextBox")
        Me.Ch3Address1TextBox.Name = "Ch3Address1TextBox"
        Me.Ch3Address1TextBox.TabStop = False
        resources.ApplyResources(Me.Label256, "Label256")
        Me.Label256.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label256.Name = "Label256"
        resources.ApplyResources(Me.Label257, "Label257")
        Me.Label257.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label257.Name = "Label257"
        resources.ApplyResources(Me.Label258, "Label258")
        Me.Label258.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label258.Name = "Label258"
        resources.ApplyResources(Me.Label259, "Label259")
        Me.Label259.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label259.Name = "Label259"
        resources.ApplyResources(Me.Label260, "Label260")
        Me.Label260.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label260.Name = "Label260"
        resources.ApplyResources(Me.Label261, "Label261")
        Me.Label261.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label261.Name = "Label261"
        resources.ApplyResources(Me.Label262, "Label262")
        Me.Label262.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label262.Name = "Label262"
        resources.ApplyResources(Me.Label263, "Label263")
        Me.Label263.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label263.Name = "Label263"
        resources.ApplyResources(Me.Label264, "Label264")
        Me.Label264.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label264.Name = "Label264"
        Me.Ch3Band.BackColor = System.Drawing.Color.White
        Me.Ch3Band.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Ch3Band, "Ch3Band")
        Me.Ch3Band.Name = "Ch3Band"
        Me.Ch3Band.ReadOnly = True
        Me.Ch3Band.TabStop = False
        resources.ApplyResources(Me.Label265, "Label265")
        Me.Label265.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label265.Name = "Label265"
        resources.ApplyResources(Me.Label266, "Label266")
        Me.Label266.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label266.Name = "Label266"
        resources.ApplyResources(Me.Label267, "Label267")
        Me.Label267.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label267.Name = "Label267"
        Me.RichTextBox29.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox29.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox29, "RichTextBox29")
        Me.RichTextBox29.Name = "RichTextBox29"
        Me.RichTextBox29.ReadOnly = True
        Me.RichTextBox29.TabStop = False
        Me.RichTextBox34.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox34.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox34, "RichTextBox34")
        Me.RichTextBox34.Name = "RichTextBox34"
        Me.RichTextBox34.ReadOnly = True
        Me.RichTextBox34.TabStop = False
        resources.ApplyResources(Me.General4TabPage, "General4TabPage")
        Me.General4TabPage.BackColor = System.Drawing.Color.LightGray
        Me.General4TabPage.Controls.Add(Me.Channel4Name)
        Me.General4TabPage.Controls.Add(Me.Label90)
        Me.General4TabPage.Controls.Add(Me.Ch4Address15Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address14Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address13Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address12Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address11Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address10Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address9Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address8Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address7Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address6Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address5Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address4Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address3Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address2Yes)
        Me.General4TabPage.Controls.Add(Me.Ch4Address1Yes)
        Me.General4TabPage.Controls.Add(Me.Label165)
        Me.General4TabPage.Controls.Add(Me.Label154)
        Me.General4TabPage.Controls.Add(Me.Label153)
        Me.General4TabPage.Controls.Add(Me.Ch4Yes)
        Me.General4TabPage.Controls.Add(Me.Label268)
        Me.General4TabPage.Controls.Add(Me.Ch4Frequency)
        Me.General4TabPage.Controls.Add(Me.Ch4Address15Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address14Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address13Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address12Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address11Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address10Tone2MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address10Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address9Tone2MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address9Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address8Tone2MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address8Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address7Tone2MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address7Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address6Tone2MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address6Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address5Tone2MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address5Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address4Tone2MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address4Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address3Tone2MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address3Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address2Tone2MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address2Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address1Tone2MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address1Tone1MaskedTextBox)
        Me.General4TabPage.Controls.Add(Me.Ch4Address15Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address15Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address15OffDuty)
        Me.General4TabPage.Controls.Add(Me.Ch4Address15TextBox)
        Me.General4TabPage.Controls.Add(Me.Label269)
        Me.General4TabPage.Controls.Add(Me.Ch4Address14Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address14Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address14OffDuty)
        Me.General4TabPage.Controls.Add(Me.Ch4Address14TextBox)
        Me.General4TabPage.Controls.Add(Me.Label270)
        Me.General4TabPage.Controls.Add(Me.Ch4Address13Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address13Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address13OffDuty)
        Me.General4TabPage.Controls.Add(Me.Ch4Address13TextBox)
        Me.General4TabPage.Controls.Add(Me.Label271)
        Me.General4TabPage.Controls.Add(Me.Ch4Address12Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address12Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address12OffDuty)
        Me.General4TabPage.Controls.Add(Me.Ch4Address12TextBox)
        Me.General4TabPage.Controls.Add(Me.Label272)
        Me.General4TabPage.Controls.Add(Me.Ch4Address11Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address11Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address11OffDuty)
        Me.General4TabPage.Controls.Add(Me.Ch4Address11TextBox)
        Me.General4TabPage.Controls.Add(Me.Label273)
        Me.General4TabPage.Controls.Add(Me.Ch4Address10Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address10Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address10OffDuty)
        Me.General4TabPage.Controls.Add(Me.Label274)
        Me.General4TabPage.Controls.Add(Me.Ch4Address10TextBox)
        Me.General4TabPage.Controls.Add(Me.Label275)
        Me.General4TabPage.Controls.Add(Me.Ch4Address9Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address9Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address9OffDuty)
        Me.General4TabPage.Controls.Add(Me.Label276)
        Me.General4TabPage.Controls.Add(Me.Ch4Address9TextBox)
        Me.General4TabPage.Controls.Add(Me.Label277)
        Me.General4TabPage.Controls.Add(Me.Ch4Address8Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address8Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address8OffDuty)
        Me.General4TabPage.Controls.Add(Me.Label278)
        Me.General4TabPage.Controls.Add(Me.Ch4Address8TextBox)
        Me.General4TabPage.Controls.Add(Me.Label279)
        Me.General4TabPage.Controls.Add(Me.Ch4Address7Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address7Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address7OffDuty)
        Me.General4TabPage.Controls.Add(Me.Label280)
        Me.General4TabPage.Controls.Add(Me.Ch4Address7TextBox)
        Me.General4TabPage.Controls.Add(Me.Label281)
        Me.General4TabPage.Controls.Add(Me.Ch4Address6Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address6Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address6OffDuty)
        Me.General4TabPage.Controls.Add(Me.Label282)
        Me.General4TabPage.Controls.Add(Me.Ch4Address6TextBox)
        Me.General4TabPage.Controls.Add(Me.Label283)
        Me.General4TabPage.Controls.Add(Me.Ch4Address5Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address5Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address5OffDuty)
        Me.General4TabPage.Controls.Add(Me.Label284)
        Me.General4TabPage.Controls.Add(Me.Ch4Address5TextBox)
        Me.General4TabPage.Controls.Add(Me.Label285)
        Me.General4TabPage.Controls.Add(Me.Ch4Address4Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address4Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address4OffDuty)
        Me.General4TabPage.Controls.Add(Me.Label286)
        Me.General4TabPage.Controls.Add(Me.Ch4Address4TextBox)
        Me.General4TabPage.Controls.Add(Me.Label287)
        Me.General4TabPage.Controls.Add(Me.Ch4Address3Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address3Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address3OffDuty)
        Me.General4TabPage.Controls.Add(Me.Label288)
        Me.General4TabPage.Controls.Add(Me.Ch4Address3TextBox)
        Me.General4TabPage.Controls.Add(Me.Label289)
        Me.General4TabPage.Controls.Add(Me.Ch4Address2Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address2Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address2OffDuty)
        Me.General4TabPage.Controls.Add(Me.Label290)
        Me.General4TabPage.Controls.Add(Me.Ch4Address2TextBox)
        Me.General4TabPage.Controls.Add(Me.Label291)
        Me.General4TabPage.Controls.Add(Me.Ch4Address1Cadence)
        Me.General4TabPage.Controls.Add(Me.Ch4Address1Priority)
        Me.General4TabPage.Controls.Add(Me.Ch4Address1OffDuty)
        Me.General4TabPage.Controls.Add(Me.Label292)
        Me.General4TabPage.Controls.Add(Me.Label293)
        Me.General4TabPage.Controls.Add(Me.Label294)
        Me.General4TabPage.Controls.Add(Me.Label295)
        Me.General4TabPage.Controls.Add(Me.Label296)
        Me.General4TabPage.Controls.Add(Me.Label297)
        Me.General4TabPage.Controls.Add(Me.Label298)
        Me.General4TabPage.Controls.Add(Me.Label299)
        Me.General4TabPage.Controls.Add(Me.Label300)
        Me.General4TabPage.Controls.Add(Me.Label301)
        Me.General4TabPage.Controls.Add(Me.Label302)
        Me.General4TabPage.Controls.Add(Me.Label303)
        Me.General4TabPage.Controls.Add(Me.Label304)
        Me.General4TabPage.Controls.Add(Me.Label305)
        Me.General4TabPage.Controls.Add(Me.Label306)
        Me.General4TabPage.Controls.Add(Me.Ch4Address1TextBox)
        Me.General4TabPage.Controls.Add(Me.Label307)
        Me.General4TabPage.Controls.Add(Me.Label308)
        Me.General4TabPage.Controls.Add(Me.Label309)
        Me.General4TabPage.Controls.Add(Me.Label310)
        Me.General4TabPage.Controls.Add(Me.Label311)
        Me.General4TabPage.Controls.Add(Me.Label312)
        Me.General4TabPage.Controls.Add(Me.Label313)
        Me.General4TabPage.Controls.Add(Me.Label314)
        Me.General4TabPage.Controls.Add(Me.Label315)
        Me.General4TabPage.Controls.Add(Me.Ch4Band)
        Me.General4TabPage.Controls.Add(Me.Label316)
        Me.General4TabPage.Controls.Add(Me.Label317)
        Me.General4TabPage.Controls.Add(Me.Label318)
        Me.General4TabPage.Controls.Add(Me.RichTextBox30)
        Me.General4TabPage.Controls.Add(Me.RichTextBox35)
        Me.General4TabPage.Name = "General4TabPage"
        'Channel4Name
        Me.Channel4Name.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        resources.ApplyResources(Me.Channel4Name, "Channel4Name")
        Me.Channel4Name.Name = "Channel4Name"
        Me.Channel4Name.TabStop = False
        'Label90
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Name = "Label90"
        'Ch4Address15Yes
        resources.ApplyResources(Me.Ch4Address15Yes, "Ch4Address15Yes")
        Me.Ch4Address15Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address15Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address15Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address15Yes.Name = "Ch4Address15Yes"
        Me.Ch4Address15Yes.UseVisualStyleBackColor = False
        'Ch4Address14Yes
        resources.ApplyResources(Me.Ch4Address14Yes, "Ch4Address14Yes")
        Me.Ch4Address14Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address14Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address14Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address14Yes.Name = "Ch4Address14Yes"
        Me.Ch4Address14Yes.UseVisualStyleBackColor = False
        'Ch4Address13Yes
        resources.ApplyResources(Me.Ch4Address13Yes, "Ch4Address13Yes")
        Me.Ch4Address13Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address13Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address13Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address13Yes.Name = "Ch4Address13Yes"
        Me.Ch4Address13Yes.UseVisualStyleBackColor = False
        'Ch4Address12Yes
        resources.ApplyResources(Me.Ch4Address12Yes, "Ch4Address12Yes")
        Me.Ch4Address12Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address12Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address12Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address12Yes.Name = "Ch4Address12Yes"
        Me.Ch4Address12Yes.UseVisualStyleBackColor = False
        'Ch4Address11Yes
        resources.ApplyResources(Me.Ch4Address11Yes, "Ch4Address11Yes")
        Me.Ch4Address11Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address11Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address11Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address11Yes.Name = "Ch4Address11Yes"
        Me.Ch4Address11Yes.UseVisualStyleBackColor = False
        'Ch4Address10Yes
        resources.ApplyResources(Me.Ch4Address10Yes, "Ch4Address10Yes")
        Me.Ch4Address10Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address10Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address10Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address10Yes.Name = "Ch4Address10Yes"
        Me.Ch4Address10Yes.UseVisualStyleBackColor = False
        'Ch4Address9Yes
        resources.ApplyResources(Me.Ch4Address9Yes, "Ch4Address9Yes")
        Me.Ch4Address9Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address9Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address9Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address9Yes.Name = "Ch4Address9Yes"
        Me.Ch4Address9Yes.UseVisualStyleBackColor = False
        'Ch4Address8Yes
        resources.ApplyResources(Me.Ch4Address8Yes, "Ch4Address8Yes")
        Me.Ch4Address8Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address8Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address8Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address8Yes.Name = "Ch4Address8Yes"
        Me.Ch4Address8Yes.UseVisualStyleBackColor = False
        'Ch4Address7Yes
        resources.ApplyResources(Me.Ch4Address7Yes, "Ch4Address7Yes")
        Me.Ch4Address7Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address7Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address7Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address7Yes.Name = "Ch4Address7Yes"
        Me.Ch4Address7Yes.UseVisualStyleBackColor = False
        'Ch4Address6Yes
        resources.ApplyResources(Me.Ch4Address6Yes, "Ch4Address6Yes")
        Me.Ch4Address6Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address6Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address6Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address6Yes.Name = "Ch4Address6Yes"
        Me.Ch4Address6Yes.UseVisualStyleBackColor = False
        'Ch4Address5Yes
        resources.ApplyResources(Me.Ch4Address5Yes, "Ch4Address5Yes")
        Me.Ch4Address5Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address5Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address5Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address5Yes.Name = "Ch4Address5Yes"
        Me.Ch4Address5Yes.UseVisualStyleBackColor = False
        'Ch4Address4Yes
        resources.ApplyResources(Me.Ch4Address4Yes, "Ch4Address4Yes")
        Me.Ch4Address4Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address4Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address4Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address4Yes.Name = "Ch4Address4Yes"
        Me.Ch4Address4Yes.UseVisualStyleBackColor = False
        'Ch4Address3Yes
        resources.ApplyResources(Me.Ch4Address3Yes, "Ch4Address3Yes")
        Me.Ch4Address3Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address3Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address3Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address3Yes.Name = "Ch4Address3Yes"
        Me.Ch4Address3Yes.UseVisualStyleBackColor = False
        'Ch4Address2Yes
        resources.ApplyResources(Me.Ch4Address2Yes, "Ch4Address2Yes")
        Me.Ch4Address2Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address2Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address2Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address2Yes.Name = "Ch4Address2Yes"
        Me.Ch4Address2Yes.UseVisualStyleBackColor = False
        'Ch4Address1Yes
        resources.ApplyResources(Me.Ch4Address1Yes, "Ch4Address1Yes")
        Me.Ch4Address1Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address1Yes.Checked = True
        Me.Ch4Address1Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch4Address1Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address1Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch4Address1Yes.Name = "Ch4Address1Yes"
        Me.Ch4Address1Yes.UseVisualStyleBackColor = False
        'Label165
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label165.Name = "Label165"
        'Label154
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.Black
        Me.Label154.Name = "Label154"
        'Label153
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Name = "Label153"
        'Ch4Yes
        resources.ApplyResources(Me.Ch4Yes, "Ch4Yes")
        Me.Ch4Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Yes.Checked = True
        Me.Ch4Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch4Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Yes.Name = "Ch4Yes"
        Me.Ch4Yes.UseVisualStyleBackColor = False
        'Label268
        resources.ApplyResources(Me.Label268, "Label268")
        Me.Label268.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label268.Name = "Label268"
        'Ch4Frequency
        Me.Ch4Frequency.AllowPromptAsInput = False
        Me.Ch4Frequency.BeepOnError = True
        Me.Ch4Frequency.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Frequency, "Ch4Frequency")
        Me.Ch4Frequency.HidePromptOnLeave = True
        Me.Ch4Frequency.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Frequency.Name = "Ch4Frequency"
        Me.Ch4Frequency.RejectInputOnFirstFailure = True
        'Ch4Address15Tone1MaskedTextBox
        Me.Ch4Address15Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address15Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address15Tone1MaskedTextBox, "Ch4Address15Tone1MaskedTextBox")
        Me.Ch4Address15Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address15Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address15Tone1MaskedTextBox.Name = "Ch4Address15Tone1MaskedTextBox"
        Me.Ch4Address15Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address14Tone1MaskedTextBox
        Me.Ch4Address14Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address14Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address14Tone1MaskedTextBox, "Ch4Address14Tone1MaskedTextBox")
        Me.Ch4Address14Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address14Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address14Tone1MaskedTextBox.Name = "Ch4Address14Tone1MaskedTextBox"
        Me.Ch4Address14Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address13Tone1MaskedTextBox
        Me.Ch4Address13Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address13Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address13Tone1MaskedTextBox, "Ch4Address13Tone1MaskedTextBox")
        Me.Ch4Address13Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address13Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address13Tone1MaskedTextBox.Name = "Ch4Address13Tone1MaskedTextBox"
        Me.Ch4Address13Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address12Tone1MaskedTextBox
        Me.Ch4Address12Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address12Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address12Tone1MaskedTextBox, "Ch4Address12Tone1MaskedTextBox")
        Me.Ch4Address12Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address12Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address12Tone1MaskedTextBox.Name = "Ch4Address12Tone1MaskedTextBox"
        Me.Ch4Address12Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address11Tone1MaskedTextBox
        Me.Ch4Address11Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address11Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address11Tone1MaskedTextBox, "Ch4Address11Tone1MaskedTextBox")
        Me.Ch4Address11Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address11Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address11Tone1MaskedTextBox.Name = "Ch4Address11Tone1MaskedTextBox"
        Me.Ch4Address11Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address10Tone2MaskedTextBox
        Me.Ch4Address10Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address10Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address10Tone2MaskedTextBox, "Ch4Address10Tone2MaskedTextBox")
        Me.Ch4Address10Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address10Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address10Tone2MaskedTextBox.Name = "Ch4Address10Tone2MaskedTextBox"
        Me.Ch4Address10Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address10Tone1MaskedTextBox
        Me.Ch4Address10Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address10Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address10Tone1MaskedTextBox, "Ch4Address10Tone1MaskedTextBox")
        Me.Ch4Address10Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address10Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address10Tone1MaskedTextBox.Name = "Ch4Address10Tone1MaskedTextBox"
        Me.Ch4Address10Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address9Tone2MaskedTextBox
        Me.Ch4Address9Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address9Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address9Tone2MaskedTextBox, "Ch4Address9Tone2MaskedTextBox")
        Me.Ch4Address9Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address9Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address9Tone2MaskedTextBox.Name = "Ch4Address9Tone2MaskedTextBox"
        Me.Ch4Address9Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address9Tone1MaskedTextBox
        Me.Ch4Address9Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address9Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address9Tone1MaskedTextBox, "Ch4Address9Tone1MaskedTextBox")
        Me.Ch4Address9Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address9Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address9Tone1MaskedTextBox.Name = "Ch4Address9Tone1MaskedTextBox"
        Me.Ch4Address9Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address8Tone2MaskedTextBox
        Me.Ch4Address8Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address8Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address8Tone2MaskedTextBox, "Ch4Address8Tone2MaskedTextBox")
        Me.Ch4Address8Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address8Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address8Tone2MaskedTextBox.Name = "Ch4Address8Tone2MaskedTextBox"
        Me.Ch4Address8Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address8Tone1MaskedTextBox
        Me.Ch4Address8Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address8Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address8Tone1MaskedTextBox, "Ch4Address8Tone1MaskedTextBox")
        Me.Ch4Address8Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address8Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address8Tone1MaskedTextBox.Name = "Ch4Address8Tone1MaskedTextBox"
        Me.Ch4Address8Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address7Tone2MaskedTextBox
        Me.Ch4Address7Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address7Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address7Tone2MaskedTextBox, "Ch4Address7Tone2MaskedTextBox")
        Me.Ch4Address7Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address7Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address7Tone2MaskedTextBox.Name = "Ch4Address7Tone2MaskedTextBox"
        Me.Ch4Address7Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address7Tone1MaskedTextBox
        Me.Ch4Address7Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address7Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address7Tone1MaskedTextBox, "Ch4Address7Tone1MaskedTextBox")
        Me.Ch4Address7Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address7Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address7Tone1MaskedTextBox.Name = "Ch4Address7Tone1MaskedTextBox"
        Me.Ch4Address7Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address6Tone2MaskedTextBox
        Me.Ch4Address6Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address6Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address6Tone2MaskedTextBox, "Ch4Address6Tone2MaskedTextBox")
        Me.Ch4Address6Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address6Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address6Tone2MaskedTextBox.Name = "Ch4Address6Tone2MaskedTextBox"
        Me.Ch4Address6Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address6Tone1MaskedTextBox
        Me.Ch4Address6Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address6Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address6Tone1MaskedTextBox, "Ch4Address6Tone1MaskedTextBox")
        Me.Ch4Address6Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address6Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address6Tone1MaskedTextBox.Name = "Ch4Address6Tone1MaskedTextBox"
        Me.Ch4Address6Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address5Tone2MaskedTextBox
        Me.Ch4Address5Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address5Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address5Tone2MaskedTextBox, "Ch4Address5Tone2MaskedTextBox")
        Me.Ch4Address5Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address5Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address5Tone2MaskedTextBox.Name = "Ch4Address5Tone2MaskedTextBox"
        Me.Ch4Address5Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address5Tone1MaskedTextBox
        Me.Ch4Address5Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address5Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address5Tone1MaskedTextBox, "Ch4Address5Tone1MaskedTextBox")
        Me.Ch4Address5Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address5Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address5Tone1MaskedTextBox.Name = "Ch4Address5Tone1MaskedTextBox"
        Me.Ch4Address5Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address4Tone2MaskedTextBox
        Me.Ch4Address4Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address4Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address4Tone2MaskedTextBox, "Ch4Address4Tone2MaskedTextBox")
        Me.Ch4Address4Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address4Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address4Tone2MaskedTextBox.Name = "Ch4Address4Tone2MaskedTextBox"
        Me.Ch4Address4Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address4Tone1MaskedTextBox
        Me.Ch4Address4Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address4Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address4Tone1MaskedTextBox, "Ch4Address4Tone1MaskedTextBox")
        Me.Ch4Address4Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address4Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address4Tone1MaskedTextBox.Name = "Ch4Address4Tone1MaskedTextBox"
        Me.Ch4Address4Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address3Tone2MaskedTextBox
        Me.Ch4Address3Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address3Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address3Tone2MaskedTextBox, "Ch4Address3Tone2MaskedTextBox")
        Me.Ch4Address3Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address3Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address3Tone2MaskedTextBox.Name = "Ch4Address3Tone2MaskedTextBox"
        Me.Ch4Address3Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address3Tone1MaskedTextBox
        Me.Ch4Address3Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address3Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address3Tone1MaskedTextBox, "Ch4Address3Tone1MaskedTextBox")
        Me.Ch4Address3Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address3Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address3Tone1MaskedTextBox.Name = "Ch4Address3Tone1MaskedTextBox"
        Me.Ch4Address3Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address2Tone2MaskedTextBox
        Me.Ch4Address2Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address2Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address2Tone2MaskedTextBox, "Ch4Address2Tone2MaskedTextBox")
        Me.Ch4Address2Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address2Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address2Tone2MaskedTextBox.Name = "Ch4Address2Tone2MaskedTextBox"
        Me.Ch4Address2Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        'Ch4Address2Tone1MaskedTextBox
        Me.Ch4Address2Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address2Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address2Tone1MaskedTextBox, "Ch4Address2Tone1MaskedTextBox")
        Me.Ch4Address2Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address2Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
    End Sub

End Class
