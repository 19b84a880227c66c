Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGeneral5Page()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Ch4Address2Tone1MaskedTextBox.Name = "Ch4Address2Tone1MaskedTextBox"
        Me.Ch4Address2Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch4Address1Tone2MaskedTextBox
        '
        Me.Ch4Address1Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address1Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address1Tone2MaskedTextBox, "Ch4Address1Tone2MaskedTextBox")
        Me.Ch4Address1Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address1Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address1Tone2MaskedTextBox.Name = "Ch4Address1Tone2MaskedTextBox"
        Me.Ch4Address1Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch4Address1Tone1MaskedTextBox
        '
        Me.Ch4Address1Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch4Address1Tone1MaskedTextBox.AsciiOnly = True
        Me.Ch4Address1Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch4Address1Tone1MaskedTextBox, "Ch4Address1Tone1MaskedTextBox")
        Me.Ch4Address1Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch4Address1Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch4Address1Tone1MaskedTextBox.Name = "Ch4Address1Tone1MaskedTextBox"
        Me.Ch4Address1Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch4Address15Cadence
        '
        Me.Ch4Address15Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address15Cadence, "Ch4Address15Cadence")
        Me.Ch4Address15Cadence.FormattingEnabled = True
        Me.Ch4Address15Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address15Cadence.Items"), resources.GetString("Ch4Address15Cadence.Items1"), resources.GetString("Ch4Address15Cadence.Items2"), resources.GetString("Ch4Address15Cadence.Items3"), resources.GetString("Ch4Address15Cadence.Items4"), resources.GetString("Ch4Address15Cadence.Items5"), resources.GetString("Ch4Address15Cadence.Items6")})
        Me.Ch4Address15Cadence.Name = "Ch4Address15Cadence"
        '
        'Ch4Address15Priority
        '
        resources.ApplyResources(Me.Ch4Address15Priority, "Ch4Address15Priority")
        Me.Ch4Address15Priority.Name = "Ch4Address15Priority"
        Me.Ch4Address15Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address15OffDuty
        '
        resources.ApplyResources(Me.Ch4Address15OffDuty, "Ch4Address15OffDuty")
        Me.Ch4Address15OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address15OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address15OffDuty.Name = "Ch4Address15OffDuty"
        Me.Ch4Address15OffDuty.UseVisualStyleBackColor = False
        '
        'Ch4Address15TextBox
        '
        resources.ApplyResources(Me.Ch4Address15TextBox, "Ch4Address15TextBox")
        Me.Ch4Address15TextBox.Name = "Ch4Address15TextBox"
        Me.Ch4Address15TextBox.TabStop = False
        '
        'Label269
        '
        resources.ApplyResources(Me.Label269, "Label269")
        Me.Label269.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label269.Name = "Label269"
        '
        'Ch4Address14Cadence
        '
        Me.Ch4Address14Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address14Cadence, "Ch4Address14Cadence")
        Me.Ch4Address14Cadence.FormattingEnabled = True
        Me.Ch4Address14Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address14Cadence.Items"), resources.GetString("Ch4Address14Cadence.Items1"), resources.GetString("Ch4Address14Cadence.Items2"), resources.GetString("Ch4Address14Cadence.Items3"), resources.GetString("Ch4Address14Cadence.Items4"), resources.GetString("Ch4Address14Cadence.Items5"), resources.GetString("Ch4Address14Cadence.Items6")})
        Me.Ch4Address14Cadence.Name = "Ch4Address14Cadence"
        '
        'Ch4Address14Priority
        '
        resources.ApplyResources(Me.Ch4Address14Priority, "Ch4Address14Priority")
        Me.Ch4Address14Priority.Name = "Ch4Address14Priority"
        Me.Ch4Address14Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address14OffDuty
        '
        resources.ApplyResources(Me.Ch4Address14OffDuty, "Ch4Address14OffDuty")
        Me.Ch4Address14OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address14OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address14OffDuty.Name = "Ch4Address14OffDuty"
        Me.Ch4Address14OffDuty.UseVisualStyleBackColor = False
        '
        'Ch4Address14TextBox
        '
        resources.ApplyResources(Me.Ch4Address14TextBox, "Ch4Address14TextBox")
        Me.Ch4Address14TextBox.Name = "Ch4Address14TextBox"
        Me.Ch4Address14TextBox.TabStop = False
        '
        'Label270
        '
        resources.ApplyResources(Me.Label270, "Label270")
        Me.Label270.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label270.Name = "Label270"
        '
        'Ch4Address13Cadence
        '
        Me.Ch4Address13Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address13Cadence, "Ch4Address13Cadence")
        Me.Ch4Address13Cadence.FormattingEnabled = True
        Me.Ch4Address13Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address13Cadence.Items"), resources.GetString("Ch4Address13Cadence.Items1"), resources.GetString("Ch4Address13Cadence.Items2"), resources.GetString("Ch4Address13Cadence.Items3"), resources.GetString("Ch4Address13Cadence.Items4"), resources.GetString("Ch4Address13Cadence.Items5"), resources.GetString("Ch4Address13Cadence.Items6")})
        Me.Ch4Address13Cadence.Name = "Ch4Address13Cadence"
        '
        'Ch4Address13Priority
        '
        resources.ApplyResources(Me.Ch4Address13Priority, "Ch4Address13Priority")
        Me.Ch4Address13Priority.Name = "Ch4Address13Priority"
        Me.Ch4Address13Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address13OffDuty
        '
        resources.ApplyResources(Me.Ch4Address13OffDuty, "Ch4Address13OffDuty")
        Me.Ch4Address13OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address13OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address13OffDuty.Name = "Ch4Address13OffDuty"
        Me.Ch4Address13OffDuty.UseVisualStyleBackColor = False
        '
        'Ch4Address13TextBox
        '
        resources.ApplyResources(Me.Ch4Address13TextBox, "Ch4Address13TextBox")
        Me.Ch4Address13TextBox.Name = "Ch4Address13TextBox"
        Me.Ch4Address13TextBox.TabStop = False
        '
        'Label271
        '
        resources.ApplyResources(Me.Label271, "Label271")
        Me.Label271.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label271.Name = "Label271"
        '
        'Ch4Address12Cadence
        '
        Me.Ch4Address12Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address12Cadence, "Ch4Address12Cadence")
        Me.Ch4Address12Cadence.FormattingEnabled = True
        Me.Ch4Address12Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address12Cadence.Items"), resources.GetString("Ch4Address12Cadence.Items1"), resources.GetString("Ch4Address12Cadence.Items2"), resources.GetString("Ch4Address12Cadence.Items3"), resources.GetString("Ch4Address12Cadence.Items4"), resources.GetString("Ch4Address12Cadence.Items5"), resources.GetString("Ch4Address12Cadence.Items6")})
        Me.Ch4Address12Cadence.Name = "Ch4Address12Cadence"
        '
        'Ch4Address12Priority
        '
        resources.ApplyResources(Me.Ch4Address12Priority, "Ch4Address12Priority")
        Me.Ch4Address12Priority.Name = "Ch4Address12Priority"
        Me.Ch4Address12Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address12OffDuty
        '
        resources.ApplyResources(Me.Ch4Address12OffDuty, "Ch4Address12OffDuty")
        Me.Ch4Address12OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address12OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address12OffDuty.Name = "Ch4Address12OffDuty"
        Me.Ch4Address12OffDuty.UseVisualStyleBackColor = False
        '
        'Ch4Address12TextBox
        '
        resources.ApplyResources(Me.Ch4Address12TextBox, "Ch4Address12TextBox")
        Me.Ch4Address12TextBox.Name = "Ch4Address12TextBox"
        Me.Ch4Address12TextBox.TabStop = False
        '
        'Label272
        '
        resources.ApplyResources(Me.Label272, "Label272")
        Me.Label272.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label272.Name = "Label272"
        '
        'Ch4Address11Cadence
        '
        Me.Ch4Address11Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address11Cadence, "Ch4Address11Cadence")
        Me.Ch4Address11Cadence.FormattingEnabled = True
        Me.Ch4Address11Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address11Cadence.Items"), resources.GetString("Ch4Address11Cadence.Items1"), resources.GetString("Ch4Address11Cadence.Items2"), resources.GetString("Ch4Address11Cadence.Items3"), resources.GetString("Ch4Address11Cadence.Items4"), resources.GetString("Ch4Address11Cadence.Items5"), resources.GetString("Ch4Address11Cadence.Items6")})
        Me.Ch4Address11Cadence.Name = "Ch4Address11Cadence"
        '
        'Ch4Address11Priority
        '
        resources.ApplyResources(Me.Ch4Address11Priority, "Ch4Address11Priority")
        Me.Ch4Address11Priority.Name = "Ch4Address11Priority"
        Me.Ch4Address11Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address11OffDuty
        '
        resources.ApplyResources(Me.Ch4Address11OffDuty, "Ch4Address11OffDuty")
        Me.Ch4Address11OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address11OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address11OffDuty.Name = "Ch4Address11OffDuty"
        Me.Ch4Address11OffDuty.UseVisualStyleBackColor = False
        '
        'Ch4Address11TextBox
        '
        resources.ApplyResources(Me.Ch4Address11TextBox, "Ch4Address11TextBox")
        Me.Ch4Address11TextBox.Name = "Ch4Address11TextBox"
        Me.Ch4Address11TextBox.TabStop = False
        '
        'Label273
        '
        resources.ApplyResources(Me.Label273, "Label273")
        Me.Label273.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label273.Name = "Label273"
        '
        'Ch4Address10Cadence
        '
        Me.Ch4Address10Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address10Cadence, "Ch4Address10Cadence")
        Me.Ch4Address10Cadence.FormattingEnabled = True
        Me.Ch4Address10Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address10Cadence.Items"), resources.GetString("Ch4Address10Cadence.Items1"), resources.GetString("Ch4Address10Cadence.Items2"), resources.GetString("Ch4Address10Cadence.Items3"), resources.GetString("Ch4Address10Cadence.Items4"), resources.GetString("Ch4Address10Cadence.Items5"), resources.GetString("Ch4Address10Cadence.Items6")})
        Me.Ch4Address10Cadence.Name = "Ch4Address10Cadence"
        '
        'Ch4Address10Priority
        '
        resources.ApplyResources(Me.Ch4Address10Priority, "Ch4Address10Priority")
        Me.Ch4Address10Priority.Name = "Ch4Address10Priority"
        Me.Ch4Address10Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address10OffDuty
        '
        resources.ApplyResources(Me.Ch4Address10OffDuty, "Ch4Address10OffDuty")
        Me.Ch4Address10OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address10OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address10OffDuty.Name = "Ch4Address10OffDuty"
        Me.Ch4Address10OffDuty.UseVisualStyleBackColor = False
        '
        'Label274
        '
        resources.ApplyResources(Me.Label274, "Label274")
        Me.Label274.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label274.Name = "Label274"
        '
        'Ch4Address10TextBox
        '
        resources.ApplyResources(Me.Ch4Address10TextBox, "Ch4Address10TextBox")
        Me.Ch4Address10TextBox.Name = "Ch4Address10TextBox"
        Me.Ch4Address10TextBox.TabStop = False
        '
        'Label275
        '
        resources.ApplyResources(Me.Label275, "Label275")
        Me.Label275.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label275.Name = "Label275"
        '
        'Ch4Address9Cadence
        '
        Me.Ch4Address9Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address9Cadence, "Ch4Address9Cadence")
        Me.Ch4Address9Cadence.FormattingEnabled = True
        Me.Ch4Address9Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address9Cadence.Items"), resources.GetString("Ch4Address9Cadence.Items1"), resources.GetString("Ch4Address9Cadence.Items2"), resources.GetString("Ch4Address9Cadence.Items3"), resources.GetString("Ch4Address9Cadence.Items4"), resources.GetString("Ch4Address9Cadence.Items5"), resources.GetString("Ch4Address9Cadence.Items6")})
        Me.Ch4Address9Cadence.Name = "Ch4Address9Cadence"
        '
        'Ch4Address9Priority
        '
        resources.ApplyResources(Me.Ch4Address9Priority, "Ch4Address9Priority")
        Me.Ch4Address9Priority.Checked = True
        Me.Ch4Address9Priority.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch4Address9Priority.Name = "Ch4Address9Priority"
        Me.Ch4Address9Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address9OffDuty
        '
        resources.ApplyResources(Me.Ch4Address9OffDuty, "Ch4Address9OffDuty")
        Me.Ch4Address9OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address9OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address9OffDuty.Name = "Ch4Address9OffDuty"
        Me.Ch4Address9OffDuty.UseVisualStyleBackColor = False
        '
        'Label276
        '
        resources.ApplyResources(Me.Label276, "Label276")
        Me.Label276.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label276.Name = "Label276"
        '
        'Ch4Address9TextBox
        '
        resources.ApplyResources(Me.Ch4Address9TextBox, "Ch4Address9TextBox")
        Me.Ch4Address9TextBox.Name = "Ch4Address9TextBox"
        Me.Ch4Address9TextBox.TabStop = False
        '
        'Label277
        '
        resources.ApplyResources(Me.Label277, "Label277")
        Me.Label277.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label277.Name = "Label277"
        '
        'Ch4Address8Cadence
        '
        Me.Ch4Address8Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address8Cadence, "Ch4Address8Cadence")
        Me.Ch4Address8Cadence.FormattingEnabled = True
        Me.Ch4Address8Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address8Cadence.Items"), resources.GetString("Ch4Address8Cadence.Items1"), resources.GetString("Ch4Address8Cadence.Items2"), resources.GetString("Ch4Address8Cadence.Items3"), resources.GetString("Ch4Address8Cadence.Items4"), resources.GetString("Ch4Address8Cadence.Items5"), resources.GetString("Ch4Address8Cadence.Items6")})
        Me.Ch4Address8Cadence.Name = "Ch4Address8Cadence"
        '
        'Ch4Address8Priority
        '
        resources.ApplyResources(Me.Ch4Address8Priority, "Ch4Address8Priority")
        Me.Ch4Address8Priority.Name = "Ch4Address8Priority"
        Me.Ch4Address8Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address8OffDuty
        '
        resources.ApplyResources(Me.Ch4Address8OffDuty, "Ch4Address8OffDuty")
        Me.Ch4Address8OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address8OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address8OffDuty.Name = "Ch4Address8OffDuty"
        Me.Ch4Address8OffDuty.UseVisualStyleBackColor = False
        '
        'Label278
        '
        resources.ApplyResources(Me.Label278, "Label278")
        Me.Label278.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label278.Name = "Label278"
        '
        'Ch4Address8TextBox
        '
        resources.ApplyResources(Me.Ch4Address8TextBox, "Ch4Address8TextBox")
        Me.Ch4Address8TextBox.Name = "Ch4Address8TextBox"
        Me.Ch4Address8TextBox.TabStop = False
        '
        'Label279
        '
        resources.ApplyResources(Me.Label279, "Label279")
        Me.Label279.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label279.Name = "Label279"
        '
        'Ch4Address7Cadence
        '
        Me.Ch4Address7Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address7Cadence, "Ch4Address7Cadence")
        Me.Ch4Address7Cadence.FormattingEnabled = True
        Me.Ch4Address7Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address7Cadence.Items"), resources.GetString("Ch4Address7Cadence.Items1"), resources.GetString("Ch4Address7Cadence.Items2"), resources.GetString("Ch4Address7Cadence.Items3"), resources.GetString("Ch4Address7Cadence.Items4"), resources.GetString("Ch4Address7Cadence.Items5"), resources.GetString("Ch4Address7Cadence.Items6")})
        Me.Ch4Address7Cadence.Name = "Ch4Address7Cadence"
        '
        'Ch4Address7Priority
        '
        resources.ApplyResources(Me.Ch4Address7Priority, "Ch4Address7Priority")
        Me.Ch4Address7Priority.Name = "Ch4Address7Priority"
        Me.Ch4Address7Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address7OffDuty
        '
        resources.ApplyResources(Me.Ch4Address7OffDuty, "Ch4Address7OffDuty")
        Me.Ch4Address7OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address7OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address7OffDuty.Name = "Ch4Address7OffDuty"
        Me.Ch4Address7OffDuty.UseVisualStyleBackColor = False
        '
        'Label280
        '
        resources.ApplyResources(Me.Label280, "Label280")
        Me.Label280.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label280.Name = "Label280"
        '
        'Ch4Address7TextBox
        '
        resources.ApplyResources(Me.Ch4Address7TextBox, "Ch4Address7TextBox")
        Me.Ch4Address7TextBox.Name = "Ch4Address7TextBox"
        Me.Ch4Address7TextBox.TabStop = False
        '
        'Label281
        '
        resources.ApplyResources(Me.Label281, "Label281")
        Me.Label281.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label281.Name = "Label281"
        '
        'Ch4Address6Cadence
        '
        Me.Ch4Address6Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address6Cadence, "Ch4Address6Cadence")
        Me.Ch4Address6Cadence.FormattingEnabled = True
        Me.Ch4Address6Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address6Cadence.Items"), resources.GetString("Ch4Address6Cadence.Items1"), resources.GetString("Ch4Address6Cadence.Items2"), resources.GetString("Ch4Address6Cadence.Items3"), resources.GetString("Ch4Address6Cadence.Items4"), resources.GetString("Ch4Address6Cadence.Items5"), resources.GetString("Ch4Address6Cadence.Items6")})
        Me.Ch4Address6Cadence.Name = "Ch4Address6Cadence"
        '
        'Ch4Address6Priority
        '
        resources.ApplyResources(Me.Ch4Address6Priority, "Ch4Address6Priority")
        Me.Ch4Address6Priority.Name = "Ch4Address6Priority"
        Me.Ch4Address6Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address6OffDuty
        '
        resources.ApplyResources(Me.Ch4Address6OffDuty, "Ch4Address6OffDuty")
        Me.Ch4Address6OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address6OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address6OffDuty.Name = "Ch4Address6OffDuty"
        Me.Ch4Address6OffDuty.UseVisualStyleBackColor = False
        '
        'Label282
        '
        resources.ApplyResources(Me.Label282, "Label282")
        Me.Label282.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label282.Name = "Label282"
        '
        'Ch4Address6TextBox
        '
        resources.ApplyResources(Me.Ch4Address6TextBox, "Ch4Address6TextBox")
        Me.Ch4Address6TextBox.Name = "Ch4Address6TextBox"
        Me.Ch4Address6TextBox.TabStop = False
        '
        'Label283
        '
        resources.ApplyResources(Me.Label283, "Label283")
        Me.Label283.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label283.Name = "Label283"
        '
        'Ch4Address5Cadence
        '
        Me.Ch4Address5Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address5Cadence, "Ch4Address5Cadence")
        Me.Ch4Address5Cadence.FormattingEnabled = True
        Me.Ch4Address5Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address5Cadence.Items"), resources.GetString("Ch4Address5Cadence.Items1"), resources.GetString("Ch4Address5Cadence.Items2"), resources.GetString("Ch4Address5Cadence.Items3"), resources.GetString("Ch4Address5Cadence.Items4"), resources.GetString("Ch4Address5Cadence.Items5"), resources.GetString("Ch4Address5Cadence.Items6")})
        Me.Ch4Address5Cadence.Name = "Ch4Address5Cadence"
        '
        'Ch4Address5Priority
        '
        resources.ApplyResources(Me.Ch4Address5Priority, "Ch4Address5Priority")
        Me.Ch4Address5Priority.Name = "Ch4Address5Priority"
        Me.Ch4Address5Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address5OffDuty
        '
        resources.ApplyResources(Me.Ch4Address5OffDuty, "Ch4Address5OffDuty")
        Me.Ch4Address5OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address5OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address5OffDuty.Name = "Ch4Address5OffDuty"
        Me.Ch4Address5OffDuty.UseVisualStyleBackColor = False
        '
        'Label284
        '
        resources.ApplyResources(Me.Label284, "Label284")
        Me.Label284.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label284.Name = "Label284"
        '
        'Ch4Address5TextBox
        '
        resources.ApplyResources(Me.Ch4Address5TextBox, "Ch4Address5TextBox")
        Me.Ch4Address5TextBox.Name = "Ch4Address5TextBox"
        Me.Ch4Address5TextBox.TabStop = False
        '
        'Label285
        '
        resources.ApplyResources(Me.Label285, "Label285")
        Me.Label285.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label285.Name = "Label285"
        '
        'Ch4Address4Cadence
        '
        Me.Ch4Address4Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address4Cadence, "Ch4Address4Cadence")
        Me.Ch4Address4Cadence.FormattingEnabled = True
        Me.Ch4Address4Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address4Cadence.Items"), resources.GetString("Ch4Address4Cadence.Items1"), resources.GetString("Ch4Address4Cadence.Items2"), resources.GetString("Ch4Address4Cadence.Items3"), resources.GetString("Ch4Address4Cadence.Items4"), resources.GetString("Ch4Address4Cadence.Items5"), resources.GetString("Ch4Address4Cadence.Items6")})
        Me.Ch4Address4Cadence.Name = "Ch4Address4Cadence"
        '
        'Ch4Address4Priority
        '
        resources.ApplyResources(Me.Ch4Address4Priority, "Ch4Address4Priority")
        Me.Ch4Address4Priority.Name = "Ch4Address4Priority"
        Me.Ch4Address4Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address4OffDuty
        '
        resources.ApplyResources(Me.Ch4Address4OffDuty, "Ch4Address4OffDuty")
        Me.Ch4Address4OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address4OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address4OffDuty.Name = "Ch4Address4OffDuty"
        Me.Ch4Address4OffDuty.UseVisualStyleBackColor = False
        '
        'Label286
        '
        resources.ApplyResources(Me.Label286, "Label286")
        Me.Label286.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label286.Name = "Label286"
        '
        'Ch4Address4TextBox
        '
        resources.ApplyResources(Me.Ch4Address4TextBox, "Ch4Address4TextBox")
        Me.Ch4Address4TextBox.Name = "Ch4Address4TextBox"
        Me.Ch4Address4TextBox.TabStop = False
        '
        'Label287
        '
        resources.ApplyResources(Me.Label287, "Label287")
        Me.Label287.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label287.Name = "Label287"
        '
        'Ch4Address3Cadence
        '
        Me.Ch4Address3Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address3Cadence, "Ch4Address3Cadence")
        Me.Ch4Address3Cadence.FormattingEnabled = True
        Me.Ch4Address3Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address3Cadence.Items"), resources.GetString("Ch4Address3Cadence.Items1"), resources.GetString("Ch4Address3Cadence.Items2"), resources.GetString("Ch4Address3Cadence.Items3"), resources.GetString("Ch4Address3Cadence.Items4"), resources.GetString("Ch4Address3Cadence.Items5"), resources.GetString("Ch4Address3Cadence.Items6")})
        Me.Ch4Address3Cadence.Name = "Ch4Address3Cadence"
        '
        'Ch4Address3Priority
        '
        resources.ApplyResources(Me.Ch4Address3Priority, "Ch4Address3Priority")
        Me.Ch4Address3Priority.Name = "Ch4Address3Priority"
        Me.Ch4Address3Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address3OffDuty
        '
        resources.ApplyResources(Me.Ch4Address3OffDuty, "Ch4Address3OffDuty")
        Me.Ch4Address3OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address3OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address3OffDuty.Name = "Ch4Address3OffDuty"
        Me.Ch4Address3OffDuty.UseVisualStyleBackColor = False
        '
        'Label288
        '
        resources.ApplyResources(Me.Label288, "Label288")
        Me.Label288.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label288.Name = "Label288"
        '
        'Ch4Address3TextBox
        '
        resources.ApplyResources(Me.Ch4Address3TextBox, "Ch4Address3TextBox")
        Me.Ch4Address3TextBox.Name = "Ch4Address3TextBox"
        Me.Ch4Address3TextBox.TabStop = False
        '
        'Label289
        '
        resources.ApplyResources(Me.Label289, "Label289")
        Me.Label289.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label289.Name = "Label289"
        '
        'Ch4Address2Cadence
        '
        Me.Ch4Address2Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address2Cadence, "Ch4Address2Cadence")
        Me.Ch4Address2Cadence.FormattingEnabled = True
        Me.Ch4Address2Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address2Cadence.Items"), resources.GetString("Ch4Address2Cadence.Items1"), resources.GetString("Ch4Address2Cadence.Items2"), resources.GetString("Ch4Address2Cadence.Items3"), resources.GetString("Ch4Address2Cadence.Items4"), resources.GetString("Ch4Address2Cadence.Items5"), resources.GetString("Ch4Address2Cadence.Items6")})
        Me.Ch4Address2Cadence.Name = "Ch4Address2Cadence"
        '
        'Ch4Address2Priority
        '
        resources.ApplyResources(Me.Ch4Address2Priority, "Ch4Address2Priority")
        Me.Ch4Address2Priority.Name = "Ch4Address2Priority"
        Me.Ch4Address2Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address2OffDuty
        '
        resources.ApplyResources(Me.Ch4Address2OffDuty, "Ch4Address2OffDuty")
        Me.Ch4Address2OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address2OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address2OffDuty.Name = "Ch4Address2OffDuty"
        Me.Ch4Address2OffDuty.UseVisualStyleBackColor = False
        '
        'Label290
        '
        resources.ApplyResources(Me.Label290, "Label290")
        Me.Label290.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label290.Name = "Label290"
        '
        'Ch4Address2TextBox
        '
        resources.ApplyResources(Me.Ch4Address2TextBox, "Ch4Address2TextBox")
        Me.Ch4Address2TextBox.Name = "Ch4Address2TextBox"
        Me.Ch4Address2TextBox.TabStop = False
        '
        'Label291
        '
        resources.ApplyResources(Me.Label291, "Label291")
        Me.Label291.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label291.Name = "Label291"
        '
        'Ch4Address1Cadence
        '
        Me.Ch4Address1Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch4Address1Cadence, "Ch4Address1Cadence")
        Me.Ch4Address1Cadence.FormattingEnabled = True
        Me.Ch4Address1Cadence.Items.AddRange(New Object() {resources.GetString("Ch4Address1Cadence.Items"), resources.GetString("Ch4Address1Cadence.Items1"), resources.GetString("Ch4Address1Cadence.Items2"), resources.GetString("Ch4Address1Cadence.Items3"), resources.GetString("Ch4Address1Cadence.Items4"), resources.GetString("Ch4Address1Cadence.Items5"), resources.GetString("Ch4Address1Cadence.Items6")})
        Me.Ch4Address1Cadence.Name = "Ch4Address1Cadence"
        '
        'Ch4Address1Priority
        '
        resources.ApplyResources(Me.Ch4Address1Priority, "Ch4Address1Priority")
        Me.Ch4Address1Priority.Name = "Ch4Address1Priority"
        Me.Ch4Address1Priority.UseVisualStyleBackColor = True
        '
        'Ch4Address1OffDuty
        '
        resources.ApplyResources(Me.Ch4Address1OffDuty, "Ch4Address1OffDuty")
        Me.Ch4Address1OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch4Address1OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch4Address1OffDuty.Name = "Ch4Address1OffDuty"
        Me.Ch4Address1OffDuty.UseVisualStyleBackColor = False
        '
        'Label292
        '
        resources.ApplyResources(Me.Label292, "Label292")
        Me.Label292.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label292.Name = "Label292"
        '
        'Label293
        '
        resources.ApplyResources(Me.Label293, "Label293")
        Me.Label293.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label293.Name = "Label293"
        '
        'Label294
        '
        resources.ApplyResources(Me.Label294, "Label294")
        Me.Label294.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label294.Name = "Label294"
        '
        'Label295
        '
        resources.ApplyResources(Me.Label295, "Label295")
        Me.Label295.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label295.Name = "Label295"
        '
        'Label296
        '
        resources.ApplyResources(Me.Label296, "Label296")
        Me.Label296.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label296.Name = "Label296"
        '
        'Label297
        '
        resources.ApplyResources(Me.Label297, "Label297")
        Me.Label297.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label297.Name = "Label297"
        '
        'Label298
        '
        resources.ApplyResources(Me.Label298, "Label298")
        Me.Label298.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label298.Name = "Label298"
        '
        'Label299
        '
        resources.ApplyResources(Me.Label299, "Label299")
        Me.Label299.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label299.Name = "Label299"
        '
        'Label300
        '
        resources.ApplyResources(Me.Label300, "Label300")
        Me.Label300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label300.Name = "Label300"
        '
        'Label301
        '
        resources.ApplyResources(Me.Label301, "Label301")
        Me.Label301.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label301.Name = "Label301"
        '
        'Label302
        '
        resources.ApplyResources(Me.Label302, "Label302")
        Me.Label302.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label302.Name = "Label302"
        '
        'Label303
        '
        resources.ApplyResources(Me.Label303, "Label303")
        Me.Label303.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label303.Name = "Label303"
        '
        'Label304
        '
        resources.ApplyResources(Me.Label304, "Label304")
        Me.Label304.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label304.Name = "Label304"
        '
        'Label305
        '
        resources.ApplyResources(Me.Label305, "Label305")
        Me.Label305.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label305.Name = "Label305"
        '
        'Label306
        '
        resources.ApplyResources(Me.Label306, "Label306")
        Me.Label306.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label306.Name = "Label306"
        '
        'Ch4Address1TextBox
        '
        resources.ApplyResources(Me.Ch4Address1TextBox, "Ch4Address1TextBox")
        Me.Ch4Address1TextBox.Name = "Ch4Address1TextBox"
        Me.Ch4Address1TextBox.TabStop = False
        '
        'Label307
        '
        resources.ApplyResources(Me.Label307, "Label307")
        Me.Label307.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label307.Name = "Label307"
        '
        'Label308
        '
        resources.ApplyResources(Me.Label308, "Label308")
        Me.Label308.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label308.Name = "Label308"
        '
        'Label309
        '
        resources.ApplyResources(Me.Label309, "Label309")
        Me.Label309.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label309.Name = "Label309"
        '
        'Label310
        '
        resources.ApplyResources(Me.Label310, "Label310")
        Me.Label310.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label310.Name = "Label310"
        '
        'Label311
        '
        resources.ApplyResources(Me.Label311, "Label311")
        Me.Label311.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label311.Name = "Label311"
        '
        'Label312
        '
        resources.ApplyResources(Me.Label312, "Label312")
        Me.Label312.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label312.Name = "Label312"
        '
        'Label313
        '
        resources.ApplyResources(Me.Label313, "Label313")
        Me.Label313.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label313.Name = "Label313"
        '
        'Label314
        '
        resources.ApplyResources(Me.Label314, "Label314")
        Me.Label314.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label314.Name = "Label314"
        '
        'Label315
        '
        resources.ApplyResources(Me.Label315, "Label315")
        Me.Label315.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label315.Name = "Label315"
        '
        'Ch4Band
        '
        Me.Ch4Band.BackColor = System.Drawing.Color.White
        Me.Ch4Band.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Ch4Band, "Ch4Band")
        Me.Ch4Band.Name = "Ch4Band"
        Me.Ch4Band.ReadOnly = True
        Me.Ch4Band.TabStop = False
        '
        'Label316
        '
        resources.ApplyResources(Me.Label316, "Label316")
        Me.Label316.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label316.Name = "Label316"
        '
        'Label317
        '
        resources.ApplyResources(Me.Label317, "Label317")
        Me.Label317.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label317.Name = "Label317"
        '
        'Label318
        '
        resources.ApplyResources(Me.Label318, "Label318")
        Me.Label318.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label318.Name = "Label318"
        '
        'RichTextBox30
        '
        Me.RichTextBox30.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox30.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox30, "RichTextBox30")
        Me.RichTextBox30.Name = "RichTextBox30"
        Me.RichTextBox30.ReadOnly = True
        Me.RichTextBox30.TabStop = False
        '
        'RichTextBox35
        '
        Me.RichTextBox35.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox35.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox35, "RichTextBox35")
        Me.RichTextBox35.Name = "RichTextBox35"
        Me.RichTextBox35.ReadOnly = True
        Me.RichTextBox35.TabStop = False
        '
        'General5TabPage
        '
        resources.ApplyResources(Me.General5TabPage, "General5TabPage")
        Me.General5TabPage.BackColor = System.Drawing.Color.LightGray
        Me.General5TabPage.Controls.Add(Me.Channel5Name)
        Me.General5TabPage.Controls.Add(Me.Label91)
        Me.General5TabPage.Controls.Add(Me.Ch5Address15Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address14Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address13Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address12Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address11Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address10Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address9Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address8Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address7Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address6Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address5Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address4Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address3Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address2Yes)
        Me.General5TabPage.Controls.Add(Me.Ch5Address1Yes)
        Me.General5TabPage.Controls.Add(Me.Label372)
        Me.General5TabPage.Controls.Add(Me.Label156)
        Me.General5TabPage.Controls.Add(Me.Label155)
        Me.General5TabPage.Controls.Add(Me.Ch5Yes)
        Me.General5TabPage.Controls.Add(Me.Label319)
        Me.General5TabPage.Controls.Add(Me.Ch5Frequency)
        Me.General5TabPage.Controls.Add(Me.Ch5Address15Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address14Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address13Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address12Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address11Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address10Tone2MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address10Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address9Tone2MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address9Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address8Tone2MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address8Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address7Tone2MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address7Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address6Tone2MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address6Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address5Tone2MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address5Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address4Tone2MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address4Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address3Tone2MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address3Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address2Tone2MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address2Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address1Tone2MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address1Tone1MaskedTextBox)
        Me.General5TabPage.Controls.Add(Me.Ch5Address15Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address15Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address15OffDuty)
        Me.General5TabPage.Controls.Add(Me.Ch5Address15TextBox)
        Me.General5TabPage.Controls.Add(Me.Label320)
        Me.General5TabPage.Controls.Add(Me.Ch5Address14Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address14Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address14OffDuty)
        Me.General5TabPage.Controls.Add(Me.Ch5Address14TextBox)
        Me.General5TabPage.Controls.Add(Me.Label321)
        Me.General5TabPage.Controls.Add(Me.Ch5Address13Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address13Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address13OffDuty)
        Me.General5TabPage.Controls.Add(Me.Ch5Address13TextBox)
        Me.General5TabPage.Controls.Add(Me.Label322)
        Me.General5TabPage.Controls.Add(Me.Ch5Address12Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address12Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address12OffDuty)
        Me.General5TabPage.Controls.Add(Me.Ch5Address12TextBox)
        Me.General5TabPage.Controls.Add(Me.Label323)
        Me.General5TabPage.Controls.Add(Me.Ch5Address11Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address11Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address11OffDuty)
        Me.General5TabPage.Controls.Add(Me.Ch5Address11TextBox)
        Me.General5TabPage.Controls.Add(Me.Label324)
        Me.General5TabPage.Controls.Add(Me.Ch5Address10Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address10Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address10OffDuty)
        Me.General5TabPage.Controls.Add(Me.Label325)
        Me.General5TabPage.Controls.Add(Me.Ch5Address10TextBox)
        Me.General5TabPage.Controls.Add(Me.Label326)
        Me.General5TabPage.Controls.Add(Me.Ch5Address9Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address9Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address9OffDuty)
        Me.General5TabPage.Controls.Add(Me.Label327)
        Me.General5TabPage.Controls.Add(Me.Ch5Address9TextBox)
        Me.General5TabPage.Controls.Add(Me.Label328)
        Me.General5TabPage.Controls.Add(Me.Ch5Address8Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address8Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address8OffDuty)
        Me.General5TabPage.Controls.Add(Me.Label329)
        Me.General5TabPage.Controls.Add(Me.Ch5Address8TextBox)
        Me.General5TabPage.Controls.Add(Me.Label330)
        Me.General5TabPage.Controls.Add(Me.Ch5Address7Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address7Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address7OffDuty)
        Me.General5TabPage.Controls.Add(Me.Label331)
        Me.General5TabPage.Controls.Add(Me.Ch5Address7TextBox)
        Me.General5TabPage.Controls.Add(Me.Label332)
        Me.General5TabPage.Controls.Add(Me.Ch5Address6Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address6Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address6OffDuty)
        Me.General5TabPage.Controls.Add(Me.Label333)
        Me.General5TabPage.Controls.Add(Me.Ch5Address6TextBox)
        Me.General5TabPage.Controls.Add(Me.Label334)
        Me.General5TabPage.Controls.Add(Me.Ch5Address5Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address5Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address5OffDuty)
        Me.General5TabPage.Controls.Add(Me.Label335)
        Me.General5TabPage.Controls.Add(Me.Ch5Address5TextBox)
        Me.General5TabPage.Controls.Add(Me.Label336)
        Me.General5TabPage.Controls.Add(Me.Ch5Address4Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address4Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address4OffDuty)
        Me.General5TabPage.Controls.Add(Me.Label337)
        Me.General5TabPage.Controls.Add(Me.Ch5Address4TextBox)
        Me.General5TabPage.Controls.Add(Me.Label338)
        Me.General5TabPage.Controls.Add(Me.Ch5Address3Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address3Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address3OffDuty)
        Me.General5TabPage.Controls.Add(Me.Label339)
        Me.General5TabPage.Controls.Add(Me.Ch5Address3TextBox)
        Me.General5TabPage.Controls.Add(Me.Label340)
        Me.General5TabPage.Controls.Add(Me.Ch5Address2Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address2Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address2OffDuty)
        Me.General5TabPage.Controls.Add(Me.Label341)
        Me.General5TabPage.Controls.Add(Me.Ch5Address2TextBox)
        Me.General5TabPage.Controls.Add(Me.Label342)
        Me.General5TabPage.Controls.Add(Me.Ch5Address1Cadence)
        Me.General5TabPage.Controls.Add(Me.Ch5Address1Priority)
        Me.General5TabPage.Controls.Add(Me.Ch5Address1OffDuty)
        Me.General5TabPage.Controls.Add(Me.Label343)
        Me.General5TabPage.Controls.Add(Me.Label344)
        Me.General5TabPage.Controls.Add(Me.Label345)
        Me.General5TabPage.Controls.Add(Me.Label346)
        Me.General5TabPage.Controls.Add(Me.Label347)
        Me.General5TabPage.Controls.Add(Me.Label348)
        Me.General5TabPage.Controls.Add(Me.Label349)
        Me.General5TabPage.Controls.Add(Me.Label350)
        Me.General5TabPage.Controls.Add(Me.Label351)
        Me.General5TabPage.Controls.Add(Me.Label352)
        Me.General5TabPage.Controls.Add(Me.Label353)
        Me.General5TabPage.Controls.Add(Me.Label354)
        Me.General5TabPage.Controls.Add(Me.Label355)
        Me.General5TabPage.Controls.Add(Me.Label356)
        Me.General5TabPage.Controls.Add(Me.Label357)
        Me.General5TabPage.Controls.Add(Me.Ch5Address1TextBox)
        Me.General5TabPage.Controls.Add(Me.Label358)
        Me.General5TabPage.Controls.Add(Me.Label359)
        Me.General5TabPage.Controls.Add(Me.Label360)
        Me.General5TabPage.Controls.Add(Me.Label361)
        Me.General5TabPage.Controls.Add(Me.Label362)
        Me.General5TabPage.Controls.Add(Me.Label363)
        Me.General5TabPage.Controls.Add(Me.Label364)
        Me.General5TabPage.Controls.Add(Me.Label365)
        Me.General5TabPage.Controls.Add(Me.Label366)
        Me.General5TabPage.Controls.Add(Me.Ch5Band)
        Me.General5TabPage.Controls.Add(Me.Label367)
        Me.General5TabPage.Controls.Add(Me.Label368)
        Me.General5TabPage.Controls.Add(Me.Label369)
        Me.General5TabPage.Controls.Add(Me.RichTextBox31)
        Me.General5TabPage.Controls.Add(Me.RichTextBox36)
        Me.General5TabPage.Name = "General5TabPage"
        '
        'Channel5Name
        '
        Me.Channel5Name.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        resources.ApplyResources(Me.Channel5Name, "Channel5Name")
        Me.Channel5Name.Name = "Channel5Name"
        Me.Channel5Name.TabStop = False
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Name = "Label91"
        '
        'Ch5Address15Yes
        '
        resources.ApplyResources(Me.Ch5Address15Yes, "Ch5Address15Yes")
        Me.Ch5Address15Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address15Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address15Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address15Yes.Name = "Ch5Address15Yes"
        Me.Ch5Address15Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address14Yes
        '
        resources.ApplyResources(Me.Ch5Address14Yes, "Ch5Address14Yes")
        Me.Ch5Address14Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address14Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address14Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address14Yes.Name = "Ch5Address14Yes"
        Me.Ch5Address14Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address13Yes
        '
        resources.ApplyResources(Me.Ch5Address13Yes, "Ch5Address13Yes")
        Me.Ch5Address13Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address13Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address13Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address13Yes.Name = "Ch5Address13Yes"
        Me.Ch5Address13Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address12Yes
        '
        resources.ApplyResources(Me.Ch5Address12Yes, "Ch5Address12Yes")
        Me.Ch5Address12Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address12Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address12Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address12Yes.Name = "Ch5Address12Yes"
        Me.Ch5Address12Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address11Yes
        '
        resources.ApplyResources(Me.Ch5Address11Yes, "Ch5Address11Yes")
        Me.Ch5Address11Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address11Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address11Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address11Yes.Name = "Ch5Address11Yes"
        Me.Ch5Address11Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address10Yes
        '
        resources.ApplyResources(Me.Ch5Address10Yes, "Ch5Address10Yes")
        Me.Ch5Address10Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address10Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address10Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address10Yes.Name = "Ch5Address10Yes"
        Me.Ch5Address10Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address9Yes
        '
        resources.ApplyResources(Me.Ch5Address9Yes, "Ch5Address9Yes")
        Me.Ch5Address9Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address9Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address9Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address9Yes.Name = "Ch5Address9Yes"
        Me.Ch5Address9Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address8Yes
        '
        resources.ApplyResources(Me.Ch5Address8Yes, "Ch5Address8Yes")
        Me.Ch5Address8Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address8Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address8Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address8Yes.Name = "Ch5Address8Yes"
        Me.Ch5Address8Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address7Yes
        '
        resources.ApplyResources(Me.Ch5Address7Yes, "Ch5Address7Yes")
        Me.Ch5Address7Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address7Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address7Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address7Yes.Name = "Ch5Address7Yes"
        Me.Ch5Address7Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address6Yes
        '
        resources.ApplyResources(Me.Ch5Address6Yes, "Ch5Address6Yes")
        Me.Ch5Address6Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address6Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address6Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address6Yes.Name = "Ch5Address6Yes"
        Me.Ch5Address6Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address5Yes
        '
        resources.ApplyResources(Me.Ch5Address5Yes, "Ch5Address5Yes")
        Me.Ch5Address5Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address5Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address5Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address5Yes.Name = "Ch5Address5Yes"
        Me.Ch5Address5Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address4Yes
        '
        resources.ApplyResources(Me.Ch5Address4Yes, "Ch5Address4Yes")
        Me.Ch5Address4Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address4Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address4Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address4Yes.Name = "Ch5Address4Yes"
        Me.Ch5Address4Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address3Yes
        '
        resources.ApplyResources(Me.Ch5Address3Yes, "Ch5Address3Yes")
        Me.Ch5Address3Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address3Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address3Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address3Yes.Name = "Ch5Address3Yes"
        Me.Ch5Address3Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address2Yes
        '
        resources.ApplyResources(Me.Ch5Address2Yes, "Ch5Address2Yes")
        Me.Ch5Address2Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address2Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address2Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address2Yes.Name = "Ch5Address2Yes"
        Me.Ch5Address2Yes.UseVisualStyleBackColor = False
        '
        'Ch5Address1Yes
        '
        resources.ApplyResources(Me.Ch5Address1Yes, "Ch5Address1Yes")
        Me.Ch5Address1Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address1Yes.Checked = True
        Me.Ch5Address1Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch5Address1Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address1Yes.ForeColor = System.Drawing.Color.Black
        Me.Ch5Address1Yes.Name = "Ch5Address1Yes"
        Me.Ch5Address1Yes.UseVisualStyleBackColor = False
        '
        'Label372
        '
        resources.ApplyResources(Me.Label372, "Label372")
        Me.Label372.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label372.Name = "Label372"
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.ForeColor = System.Drawing.Color.Black
        Me.Label156.Name = "Label156"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Name = "Label155"
        '
        'Ch5Yes
        '
        resources.ApplyResources(Me.Ch5Yes, "Ch5Yes")
        Me.Ch5Yes.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Yes.Checked = True
        Me.Ch5Yes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch5Yes.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Yes.Name = "Ch5Yes"
        Me.Ch5Yes.UseVisualStyleBackColor = False
        '
        'Label319
        '
        resources.ApplyResources(Me.Label319, "Label319")
        Me.Label319.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label319.Name = "Label319"
        '
        'Ch5Frequency
        '
        Me.Ch5Frequency.AllowPromptAsInput = False
        Me.Ch5Frequency.BeepOnError = True
        Me.Ch5Frequency.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Frequency, "Ch5Frequency")
        Me.Ch5Frequency.HidePromptOnLeave = True
        Me.Ch5Frequency.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Frequency.Name = "Ch5Frequency"
        Me.Ch5Frequency.RejectInputOnFirstFailure = True
        '
        'Ch5Address15Tone1MaskedTextBox
        '
        Me.Ch5Address15Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address15Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address15Tone1MaskedTextBox, "Ch5Address15Tone1MaskedTextBox")
        Me.Ch5Address15Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address15Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address15Tone1MaskedTextBox.Name = "Ch5Address15Tone1MaskedTextBox"
        Me.Ch5Address15Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch5Address14Tone1MaskedTextBox
        '
        Me.Ch5Address14Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address14Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address14Tone1MaskedTextBox, "Ch5Address14Tone1MaskedTextBox")
        Me.Ch5Address14Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address14Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address14Tone1MaskedTextBox.Name = "Ch5Address14Tone1MaskedTextBox"
        Me.Ch5Address14Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch5Address13Tone1MaskedTextBox
        '
        Me.Ch5Address13Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address13Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address13Tone1MaskedTextBox, "Ch5Address13Tone1MaskedTextBox")
        Me.Ch5Address13Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address13Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address13Tone1MaskedTextBox.Name = "Ch5Address13Tone1MaskedTextBox"
        Me.Ch5Address13Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch5Address12Tone1MaskedTextBox
        '
        Me.Ch5Address12Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address12Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address12Tone1MaskedTextBox, "Ch5Address12Tone1MaskedTextBox")
        Me.Ch5Address12Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address12Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address12Tone1MaskedTextBox.Name = "Ch5Address12Tone1MaskedTextBox"
        Me.Ch5Address12Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch5Address11Tone1MaskedTextBox
        '
        Me.Ch5Address11Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address11Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address11Tone1MaskedTextBox, "Ch5Address11Tone1MaskedTextBox")
        Me.Ch5Address11Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address11Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address11Tone1MaskedTextBox.Name = "Ch5Address11Tone1MaskedTextBox"
        Me.Ch5Address11Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        '
        'Ch5Address10Tone2MaskedTextBox
        '
        Me.Ch5Address10Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address10Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address10Tone2MaskedTextBox, "Ch5Address10Tone2MaskedTextBox")
        Me.Ch5Address10Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address10Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address10Tone2MaskedTextBox.Name = "Ch5Address10Tone2MaskedTextBox"
        Me.Ch5Address10Tone2MaskedTextBox.RejectInputOnFirstFailure = True
    End Sub

End Class
