Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSpareTabPages()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Ch5Address10Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address10Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address10Tone1MaskedTextBox, "Ch5Address10Tone1MaskedTextBox")
        Me.Ch5Address10Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address10Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address10Tone1MaskedTextBox.Name = "Ch5Address10Tone1MaskedTextBox"
        Me.Ch5Address10Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address9Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address9Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address9Tone2MaskedTextBox, "Ch5Address9Tone2MaskedTextBox")
        Me.Ch5Address9Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address9Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address9Tone2MaskedTextBox.Name = "Ch5Address9Tone2MaskedTextBox"
        Me.Ch5Address9Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address9Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address9Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address9Tone1MaskedTextBox, "Ch5Address9Tone1MaskedTextBox")
        Me.Ch5Address9Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address9Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address9Tone1MaskedTextBox.Name = "Ch5Address9Tone1MaskedTextBox"
        Me.Ch5Address9Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address8Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address8Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address8Tone2MaskedTextBox, "Ch5Address8Tone2MaskedTextBox")
        Me.Ch5Address8Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address8Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address8Tone2MaskedTextBox.Name = "Ch5Address8Tone2MaskedTextBox"
        Me.Ch5Address8Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address8Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address8Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address8Tone1MaskedTextBox, "Ch5Address8Tone1MaskedTextBox")
        Me.Ch5Address8Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address8Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address8Tone1MaskedTextBox.Name = "Ch5Address8Tone1MaskedTextBox"
        Me.Ch5Address8Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address7Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address7Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address7Tone2MaskedTextBox, "Ch5Address7Tone2MaskedTextBox")
        Me.Ch5Address7Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address7Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address7Tone2MaskedTextBox.Name = "Ch5Address7Tone2MaskedTextBox"
        Me.Ch5Address7Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address7Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address7Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address7Tone1MaskedTextBox, "Ch5Address7Tone1MaskedTextBox")
        Me.Ch5Address7Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address7Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address7Tone1MaskedTextBox.Name = "Ch5Address7Tone1MaskedTextBox"
        Me.Ch5Address7Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address6Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address6Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address6Tone2MaskedTextBox, "Ch5Address6Tone2MaskedTextBox")
        Me.Ch5Address6Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address6Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address6Tone2MaskedTextBox.Name = "Ch5Address6Tone2MaskedTextBox"
        Me.Ch5Address6Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address6Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address6Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address6Tone1MaskedTextBox, "Ch5Address6Tone1MaskedTextBox")
        Me.Ch5Address6Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address6Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address6Tone1MaskedTextBox.Name = "Ch5Address6Tone1MaskedTextBox"
        Me.Ch5Address6Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address5Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address5Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address5Tone2MaskedTextBox, "Ch5Address5Tone2MaskedTextBox")
        Me.Ch5Address5Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address5Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address5Tone2MaskedTextBox.Name = "Ch5Address5Tone2MaskedTextBox"
        Me.Ch5Address5Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address5Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address5Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address5Tone1MaskedTextBox, "Ch5Address5Tone1MaskedTextBox")
        Me.Ch5Address5Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address5Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address5Tone1MaskedTextBox.Name = "Ch5Address5Tone1MaskedTextBox"
        Me.Ch5Address5Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address4Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address4Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address4Tone2MaskedTextBox, "Ch5Address4Tone2MaskedTextBox")
        Me.Ch5Address4Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address4Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address4Tone2MaskedTextBox.Name = "Ch5Address4Tone2MaskedTextBox"
        Me.Ch5Address4Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address4Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address4Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address4Tone1MaskedTextBox, "Ch5Address4Tone1MaskedTextBox")
        Me.Ch5Address4Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address4Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address4Tone1MaskedTextBox.Name = "Ch5Address4Tone1MaskedTextBox"
        Me.Ch5Address4Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address3Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address3Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address3Tone2MaskedTextBox, "Ch5Address3Tone2MaskedTextBox")
        Me.Ch5Address3Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address3Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address3Tone2MaskedTextBox.Name = "Ch5Address3Tone2MaskedTextBox"
        Me.Ch5Address3Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address3Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address3Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address3Tone1MaskedTextBox, "Ch5Address3Tone1MaskedTextBox")
        Me.Ch5Address3Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address3Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address3Tone1MaskedTextBox.Name = "Ch5Address3Tone1MaskedTextBox"
        Me.Ch5Address3Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address2Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address2Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address2Tone2MaskedTextBox, "Ch5Address2Tone2MaskedTextBox")
        Me.Ch5Address2Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address2Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address2Tone2MaskedTextBox.Name = "Ch5Address2Tone2MaskedTextBox"
        Me.Ch5Address2Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address2Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address2Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address2Tone1MaskedTextBox, "Ch5Address2Tone1MaskedTextBox")
        Me.Ch5Address2Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address2Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address2Tone1MaskedTextBox.Name = "Ch5Address2Tone1MaskedTextBox"
        Me.Ch5Address2Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address1Tone2MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address1Tone2MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address1Tone2MaskedTextBox, "Ch5Address1Tone2MaskedTextBox")
        Me.Ch5Address1Tone2MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address1Tone2MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address1Tone2MaskedTextBox.Name = "Ch5Address1Tone2MaskedTextBox"
        Me.Ch5Address1Tone2MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address1Tone1MaskedTextBox.AllowPromptAsInput = False
        Me.Ch5Address1Tone1MaskedTextBox.AsciiOnly = True
        Me.Ch5Address1Tone1MaskedTextBox.Culture = New System.Globalization.CultureInfo("en-US")
        resources.ApplyResources(Me.Ch5Address1Tone1MaskedTextBox, "Ch5Address1Tone1MaskedTextBox")
        Me.Ch5Address1Tone1MaskedTextBox.HidePromptOnLeave = True
        Me.Ch5Address1Tone1MaskedTextBox.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.Ch5Address1Tone1MaskedTextBox.Name = "Ch5Address1Tone1MaskedTextBox"
        Me.Ch5Address1Tone1MaskedTextBox.RejectInputOnFirstFailure = True
        Me.Ch5Address15Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address15Cadence, "Ch5Address15Cadence")
        Me.Ch5Address15Cadence.FormattingEnabled = True
        Me.Ch5Address15Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address15Cadence.Items"), resources.GetString("Ch5Address15Cadence.Items1"), resources.GetString("Ch5Address15Cadence.Items2"), resources.GetString("Ch5Address15Cadence.Items3"), resources.GetString("Ch5Address15Cadence.Items4"), resources.GetString("Ch5Address15Cadence.Items5"), resources.GetString("Ch5Address15Cadence.Items6")})
        Me.Ch5Address15Cadence.Name = "Ch5Address15Cadence"
        resources.ApplyResources(Me.Ch5Address15Priority, "Ch5Address15Priority")
        Me.Ch5Address15Priority.Name = "Ch5Address15Priority"
        Me.Ch5Address15Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address15OffDuty, "Ch5Address15OffDuty")
        Me.Ch5Address15OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address15OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address15OffDuty.Name = "Ch5Address15OffDuty"
        Me.Ch5Address15OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch5Address15TextBox, "Ch5Address15TextBox")
        Me.Ch5Address15TextBox.Name = "Ch5Address15TextBox"
        Me.Ch5Address15TextBox.TabStop = False
        resources.ApplyResources(Me.Label320, "Label320")
        Me.Label320.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label320.Name = "Label320"
        Me.Ch5Address14Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address14Cadence, "Ch5Address14Cadence")
        Me.Ch5Address14Cadence.FormattingEnabled = True
        Me.Ch5Address14Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address14Cadence.Items"), resources.GetString("Ch5Address14Cadence.Items1"), resources.GetString("Ch5Address14Cadence.Items2"), resources.GetString("Ch5Address14Cadence.Items3"), resources.GetString("Ch5Address14Cadence.Items4"), resources.GetString("Ch5Address14Cadence.Items5"), resources.GetString("Ch5Address14Cadence.Items6")})
        Me.Ch5Address14Cadence.Name = "Ch5Address14Cadence"
        resources.ApplyResources(Me.Ch5Address14Priority, "Ch5Address14Priority")
        Me.Ch5Address14Priority.Name = "Ch5Address14Priority"
        Me.Ch5Address14Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address14OffDuty, "Ch5Address14OffDuty")
        Me.Ch5Address14OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address14OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address14OffDuty.Name = "Ch5Address14OffDuty"
        Me.Ch5Address14OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch5Address14TextBox, "Ch5Address14TextBox")
        Me.Ch5Address14TextBox.Name = "Ch5Address14TextBox"
        Me.Ch5Address14TextBox.TabStop = False
        resources.ApplyResources(Me.Label321, "Label321")
        Me.Label321.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label321.Name = "Label321"
        Me.Ch5Address13Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address13Cadence, "Ch5Address13Cadence")
        Me.Ch5Address13Cadence.FormattingEnabled = True
        Me.Ch5Address13Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address13Cadence.Items"), resources.GetString("Ch5Address13Cadence.Items1"), resources.GetString("Ch5Address13Cadence.Items2"), resources.GetString("Ch5Address13Cadence.Items3"), resources.GetString("Ch5Address13Cadence.Items4"), resources.GetString("Ch5Address13Cadence.Items5"), resources.GetString("Ch5Address13Cadence.Items6")})
        Me.Ch5Address13Cadence.Name = "Ch5Address13Cadence"
        resources.ApplyResources(Me.Ch5Address13Priority, "Ch5Address13Priority")
        Me.Ch5Address13Priority.Name = "Ch5Address13Priority"
        Me.Ch5Address13Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address13OffDuty, "Ch5Address13OffDuty")
        Me.Ch5Address13OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address13OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address13OffDuty.Name = "Ch5Address13OffDuty"
        Me.Ch5Address13OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch5Address13TextBox, "Ch5Address13TextBox")
        Me.Ch5Address13TextBox.Name = "Ch5Address13TextBox"
        Me.Ch5Address13TextBox.TabStop = False
        resources.ApplyResources(Me.Label322, "Label322")
        Me.Label322.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label322.Name = "Label322"
        Me.Ch5Address12Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address12Cadence, "Ch5Address12Cadence")
        Me.Ch5Address12Cadence.FormattingEnabled = True
        Me.Ch5Address12Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address12Cadence.Items"), resources.GetString("Ch5Address12Cadence.Items1"), resources.GetString("Ch5Address12Cadence.Items2"), resources.GetString("Ch5Address12Cadence.Items3"), resources.GetString("Ch5Address12Cadence.Items4"), resources.GetString("Ch5Address12Cadence.Items5"), resources.GetString("Ch5Address12Cadence.Items6")})
        Me.Ch5Address12Cadence.Name = "Ch5Address12Cadence"
        resources.ApplyResources(Me.Ch5Address12Priority, "Ch5Address12Priority")
        Me.Ch5Address12Priority.Name = "Ch5Address12Priority"
        Me.Ch5Address12Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address12OffDuty, "Ch5Address12OffDuty")
        Me.Ch5Address12OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address12OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address12OffDuty.Name = "Ch5Address12OffDuty"
        Me.Ch5Address12OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch5Address12TextBox, "Ch5Address12TextBox")
        Me.Ch5Address12TextBox.Name = "Ch5Address12TextBox"
        Me.Ch5Address12TextBox.TabStop = False
        resources.ApplyResources(Me.Label323, "Label323")
        Me.Label323.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label323.Name = "Label323"
        Me.Ch5Address11Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address11Cadence, "Ch5Address11Cadence")
        Me.Ch5Address11Cadence.FormattingEnabled = True
        Me.Ch5Address11Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address11Cadence.Items"), resources.GetString("Ch5Address11Cadence.Items1"), resources.GetString("Ch5Address11Cadence.Items2"), resources.GetString("Ch5Address11Cadence.Items3"), resources.GetString("Ch5Address11Cadence.Items4"), resources.GetString("Ch5Address11Cadence.Items5"), resources.GetString("Ch5Address11Cadence.Items6")})
        Me.Ch5Address11Cadence.Name = "Ch5Address11Cadence"
        resources.ApplyResources(Me.Ch5Address11Priority, "Ch5Address11Priority")
        Me.Ch5Address11Priority.Name = "Ch5Address11Priority"
        Me.Ch5Address11Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address11OffDuty, "Ch5Address11OffDuty")
        Me.Ch5Address11OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address11OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address11OffDuty.Name = "Ch5Address11OffDuty"
        Me.Ch5Address11OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Ch5Address11TextBox, "Ch5Address11TextBox")
        Me.Ch5Address11TextBox.Name = "Ch5Address11TextBox"
        Me.Ch5Address11TextBox.TabStop = False
        resources.ApplyResources(Me.Label324, "Label324")
        Me.Label324.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label324.Name = "Label324"
        Me.Ch5Address10Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address10Cadence, "Ch5Address10Cadence")
        Me.Ch5Address10Cadence.FormattingEnabled = True
        Me.Ch5Address10Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address10Cadence.Items"), resources.GetString("Ch5Address10Cadence.Items1"), resources.GetString("Ch5Address10Cadence.Items2"), resources.GetString("Ch5Address10Cadence.Items3"), resources.GetString("Ch5Address10Cadence.Items4"), resources.GetString("Ch5Address10Cadence.Items5"), resources.GetString("Ch5Address10Cadence.Items6")})
        Me.Ch5Address10Cadence.Name = "Ch5Address10Cadence"
        resources.ApplyResources(Me.Ch5Address10Priority, "Ch5Address10Priority")
        Me.Ch5Address10Priority.Name = "Ch5Address10Priority"
        Me.Ch5Address10Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address10OffDuty, "Ch5Address10OffDuty")
        Me.Ch5Address10OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address10OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address10OffDuty.Name = "Ch5Address10OffDuty"
        Me.Ch5Address10OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label325, "Label325")
        Me.Label325.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label325.Name = "Label325"
        resources.ApplyResources(Me.Ch5Address10TextBox, "Ch5Address10TextBox")
        Me.Ch5Address10TextBox.Name = "Ch5Address10TextBox"
        Me.Ch5Address10TextBox.TabStop = False
        resources.ApplyResources(Me.Label326, "Label326")
        Me.Label326.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label326.Name = "Label326"
        Me.Ch5Address9Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address9Cadence, "Ch5Address9Cadence")
        Me.Ch5Address9Cadence.FormattingEnabled = True
        Me.Ch5Address9Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address9Cadence.Items"), resources.GetString("Ch5Address9Cadence.Items1"), resources.GetString("Ch5Address9Cadence.Items2"), resources.GetString("Ch5Address9Cadence.Items3"), resources.GetString("Ch5Address9Cadence.Items4"), resources.GetString("Ch5Address9Cadence.Items5"), resources.GetString("Ch5Address9Cadence.Items6")})
        Me.Ch5Address9Cadence.Name = "Ch5Address9Cadence"
        resources.ApplyResources(Me.Ch5Address9Priority, "Ch5Address9Priority")
        Me.Ch5Address9Priority.Checked = True
        Me.Ch5Address9Priority.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ch5Address9Priority.Name = "Ch5Address9Priority"
        Me.Ch5Address9Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address9OffDuty, "Ch5Address9OffDuty")
        Me.Ch5Address9OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address9OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address9OffDuty.Name = "Ch5Address9OffDuty"
        Me.Ch5Address9OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label327, "Label327")
        Me.Label327.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label327.Name = "Label327"
        resources.ApplyResources(Me.Ch5Address9TextBox, "Ch5Address9TextBox")
        Me.Ch5Address9TextBox.Name = "Ch5Address9TextBox"
        Me.Ch5Address9TextBox.TabStop = False
        resources.ApplyResources(Me.Label328, "Label328")
        Me.Label328.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label328.Name = "Label328"
        Me.Ch5Address8Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address8Cadence, "Ch5Address8Cadence")
        Me.Ch5Address8Cadence.FormattingEnabled = True
        Me.Ch5Address8Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address8Cadence.Items"), resources.GetString("Ch5Address8Cadence.Items1"), resources.GetString("Ch5Address8Cadence.Items2"), resources.GetString("Ch5Address8Cadence.Items3"), resources.GetString("Ch5Address8Cadence.Items4"), resources.GetString("Ch5Address8Cadence.Items5"), resources.GetString("Ch5Address8Cadence.Items6")})
        Me.Ch5Address8Cadence.Name = "Ch5Address8Cadence"
        resources.ApplyResources(Me.Ch5Address8Priority, "Ch5Address8Priority")
        Me.Ch5Address8Priority.Name = "Ch5Address8Priority"
        Me.Ch5Address8Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address8OffDuty, "Ch5Address8OffDuty")
        Me.Ch5Address8OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address8OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address8OffDuty.Name = "Ch5Address8OffDuty"
        Me.Ch5Address8OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label329, "Label329")
        Me.Label329.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label329.Name = "Label329"
        resources.ApplyResources(Me.Ch5Address8TextBox, "Ch5Address8TextBox")
        Me.Ch5Address8TextBox.Name = "Ch5Address8TextBox"
        Me.Ch5Address8TextBox.TabStop = False
        resources.ApplyResources(Me.Label330, "Label330")
        Me.Label330.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label330.Name = "Label330"
        Me.Ch5Address7Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address7Cadence, "Ch5Address7Cadence")
        Me.Ch5Address7Cadence.FormattingEnabled = True
        Me.Ch5Address7Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address7Cadence.Items"), resources.GetString("Ch5Address7Cadence.Items1"), resources.GetString("Ch5Address7Cadence.Items2"), resources.GetString("Ch5Address7Cadence.Items3"), resources.GetString("Ch5Address7Cadence.Items4"), resources.GetString("Ch5Address7Cadence.Items5"), resources.GetString("Ch5Address7Cadence.Items6")})
        Me.Ch5Address7Cadence.Name = "Ch5Address7Cadence"
        resources.ApplyResources(Me.Ch5Address7Priority, "Ch5Address7Priority")
        Me.Ch5Address7Priority.Name = "Ch5Address7Priority"
        Me.Ch5Address7Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address7OffDuty, "Ch5Address7OffDuty")
        Me.Ch5Address7OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address7OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address7OffDuty.Name = "Ch5Address7OffDuty"
        Me.Ch5Address7OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label331, "Label331")
        Me.Label331.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label331.Name = "Label331"
        resources.ApplyResources(Me.Ch5Address7TextBox, "Ch5Address7TextBox")
        Me.Ch5Address7TextBox.Name = "Ch5Address7TextBox"
        Me.Ch5Address7TextBox.TabStop = False
        resources.ApplyResources(Me.Label332, "Label332")
        Me.Label332.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label332.Name = "Label332"
        Me.Ch5Address6Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address6Cadence, "Ch5Address6Cadence")
        Me.Ch5Address6Cadence.FormattingEnabled = True
        Me.Ch5Address6Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address6Cadence.Items"), resources.GetString("Ch5Address6Cadence.Items1"), resources.GetString("Ch5Address6Cadence.Items2"), resources.GetString("Ch5Address6Cadence.Items3"), resources.GetString("Ch5Address6Cadence.Items4"), resources.GetString("Ch5Address6Cadence.Items5"), resources.GetString("Ch5Address6Cadence.Items6")})
        Me.Ch5Address6Cadence.Name = "Ch5Address6Cadence"
        resources.ApplyResources(Me.Ch5Address6Priority, "Ch5Address6Priority")
        Me.Ch5Address6Priority.Name = "Ch5Address6Priority"
        Me.Ch5Address6Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address6OffDuty, "Ch5Address6OffDuty")
        Me.Ch5Address6OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address6OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address6OffDuty.Name = "Ch5Address6OffDuty"
        Me.Ch5Address6OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label333, "Label333")
        Me.Label333.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label333.Name = "Label333"
        resources.ApplyResources(Me.Ch5Address6TextBox, "Ch5Address6TextBox")
        Me.Ch5Address6TextBox.Name = "Ch5Address6TextBox"
        Me.Ch5Address6TextBox.TabStop = False
        resources.ApplyResources(Me.Label334, "Label334")
        Me.Label334.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label334.Name = "Label334"
        Me.Ch5Address5Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address5Cadence, "Ch5Address5Cadence")
        Me.Ch5Address5Cadence.FormattingEnabled = True
        Me.Ch5Address5Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address5Cadence.Items"), resources.GetString("Ch5Address5Cadence.Items1"), resources.GetString("Ch5Address5Cadence.Items2"), resources.GetString("Ch5Address5Cadence.Items3"), resources.GetString("Ch5Address5Cadence.Items4"), resources.GetString("Ch5Address5Cadence.Items5"), resources.GetString("Ch5Address5Cadence.Items6")})
        Me.Ch5Address5Cadence.Name = "Ch5Address5Cadence"
        resources.ApplyResources(Me.Ch5Address5Priority, "Ch5Address5Priority")
        Me.Ch5Address5Priority.Name = "Ch5Address5Priority"
        Me.Ch5Address5Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address5OffDuty, "Ch5Address5OffDuty")
        Me.Ch5Address5OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address5OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address5OffDuty.Name = "Ch5Address5OffDuty"
        Me.Ch5Address5OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label335, "Label335")
        Me.Label335.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label335.Name = "Label335"
        resources.ApplyResources(Me.Ch5Address5TextBox, "Ch5Address5TextBox")
        Me.Ch5Address5TextBox.Name = "Ch5Address5TextBox"
        Me.Ch5Address5TextBox.TabStop = False
        resources.ApplyResources(Me.Label336, "Label336")
        Me.Label336.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label336.Name = "Label336"
        Me.Ch5Address4Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address4Cadence, "Ch5Address4Cadence")
        Me.Ch5Address4Cadence.FormattingEnabled = True
        Me.Ch5Address4Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address4Cadence.Items"), resources.GetString("Ch5Address4Cadence.Items1"), resources.GetString("Ch5Address4Cadence.Items2"), resources.GetString("Ch5Address4Cadence.Items3"), resources.GetString("Ch5Address4Cadence.Items4"), resources.GetString("Ch5Address4Cadence.Items5"), resources.GetString("Ch5Address4Cadence.Items6")})
        Me.Ch5Address4Cadence.Name = "Ch5Address4Cadence"
        resources.ApplyResources(Me.Ch5Address4Priority, "Ch5Address4Priority")
        Me.Ch5Address4Priority.Name = "Ch5Address4Priority"
        Me.Ch5Address4Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address4OffDuty, "Ch5Address4OffDuty")
        Me.Ch5Address4OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address4OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address4OffDuty.Name = "Ch5Address4OffDuty"
        Me.Ch5Address4OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label337, "Label337")
        Me.Label337.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label337.Name = "Label337"
        resources.ApplyResources(Me.Ch5Address4TextBox, "Ch5Address4TextBox")
        Me.Ch5Address4TextBox.Name = "Ch5Address4TextBox"
        Me.Ch5Address4TextBox.TabStop = False
        resources.ApplyResources(Me.Label338, "Label338")
        Me.Label338.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label338.Name = "Label338"
        Me.Ch5Address3Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address3Cadence, "Ch5Address3Cadence")
        Me.Ch5Address3Cadence.FormattingEnabled = True
        Me.Ch5Address3Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address3Cadence.Items"), resources.GetString("Ch5Address3Cadence.Items1"), resources.GetString("Ch5Address3Cadence.Items2"), resources.GetString("Ch5Address3Cadence.Items3"), resources.GetString("Ch5Address3Cadence.Items4"), resources.GetString("Ch5Address3Cadence.Items5"), resources.GetString("Ch5Address3Cadence.Items6")})
        Me.Ch5Address3Cadence.Name = "Ch5Address3Cadence"
        resources.ApplyResources(Me.Ch5Address3Priority, "Ch5Address3Priority")
        Me.Ch5Address3Priority.Name = "Ch5Address3Priority"
        Me.Ch5Address3Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address3OffDuty, "Ch5Address3OffDuty")
        Me.Ch5Address3OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address3OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address3OffDuty.Name = "Ch5Address3OffDuty"
        Me.Ch5Address3OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label339, "Label339")
        Me.Label339.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label339.Name = "Label339"
        resources.ApplyResources(Me.Ch5Address3TextBox, "Ch5Address3TextBox")
        Me.Ch5Address3TextBox.Name = "Ch5Address3TextBox"
        Me.Ch5Address3TextBox.TabStop = False
        resources.ApplyResources(Me.Label340, "Label340")
        Me.Label340.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label340.Name = "Label340"
        Me.Ch5Address2Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address2Cadence, "Ch5Address2Cadence")
        Me.Ch5Address2Cadence.FormattingEnabled = True
        Me.Ch5Address2Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address2Cadence.Items"), resources.GetString("Ch5Address2Cadence.Items1"), resources.GetString("Ch5Address2Cadence.Items2"), resources.GetString("Ch5Address2Cadence.Items3"), resources.GetString("Ch5Address2Cadence.Items4"), resources.GetString("Ch5Address2Cadence.Items5"), resources.GetString("Ch5Address2Cadence.Items6")})
        Me.Ch5Address2Cadence.Name = "Ch5Address2Cadence"
        resources.ApplyResources(Me.Ch5Address2Priority, "Ch5Address2Priority")
        Me.Ch5Address2Priority.Name = "Ch5Address2Priority"
        Me.Ch5Address2Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address2OffDuty, "Ch5Address2OffDuty")
        Me.Ch5Address2OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address2OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address2OffDuty.Name = "Ch5Address2OffDuty"
        Me.Ch5Address2OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label341, "Label341")
        Me.Label341.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label341.Name = "Label341"
        resources.ApplyResources(Me.Ch5Address2TextBox, "Ch5Address2TextBox")
        Me.Ch5Address2TextBox.Name = "Ch5Address2TextBox"
        Me.Ch5Address2TextBox.TabStop = False
        resources.ApplyResources(Me.Label342, "Label342")
        Me.Label342.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label342.Name = "Label342"
        Me.Ch5Address1Cadence.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Ch5Address1Cadence, "Ch5Address1Cadence")
        Me.Ch5Address1Cadence.FormattingEnabled = True
        Me.Ch5Address1Cadence.Items.AddRange(New Object() {resources.GetString("Ch5Address1Cadence.Items"), resources.GetString("Ch5Address1Cadence.Items1"), resources.GetString("Ch5Address1Cadence.Items2"), resources.GetString("Ch5Address1Cadence.Items3"), resources.GetString("Ch5Address1Cadence.Items4"), resources.GetString("Ch5Address1Cadence.Items5"), resources.GetString("Ch5Address1Cadence.Items6")})
        Me.Ch5Address1Cadence.Name = "Ch5Address1Cadence"
        resources.ApplyResources(Me.Ch5Address1Priority, "Ch5Address1Priority")
        Me.Ch5Address1Priority.Name = "Ch5Address1Priority"
        Me.Ch5Address1Priority.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Ch5Address1OffDuty, "Ch5Address1OffDuty")
        Me.Ch5Address1OffDuty.BackColor = System.Drawing.Color.LightGray
        Me.Ch5Address1OffDuty.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Ch5Address1OffDuty.Name = "Ch5Address1OffDuty"
        Me.Ch5Address1OffDuty.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.Label343, "Label343")
        Me.Label343.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label343.Name = "Label343"
        resources.ApplyResources(Me.Label344, "Label344")
        Me.Label344.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label344.Name = "Label344"
        resources.ApplyResources(Me.Label345, "Label345")
        Me.Label345.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label345.Name = "Label345"
        resources.ApplyResources(Me.Label346, "Label346")
        Me.Label346.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label346.Name = "Label346"
        resources.ApplyResources(Me.Label347, "Label347")
        Me.Label347.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label347.Name = "Label347"
        resources.ApplyResources(Me.Label348, "Label348")
        Me.Label348.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label348.Name = "Label348"
        resources.ApplyResources(Me.Label349, "Label349")
        Me.Label349.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label349.Name = "Label349"
        resources.ApplyResources(Me.Label350, "Label350")
        Me.Label350.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label350.Name = "Label350"
        resources.ApplyResources(Me.Label351, "Label351")
        Me.Label351.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label351.Name = "Label351"
        resources.ApplyResources(Me.Label352, "Label352")
        Me.Label352.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label352.Name = "Label352"
        resources.ApplyResources(Me.Label353, "Label353")
        Me.Label353.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label353.Name = "Label353"
        resources.ApplyResources(Me.Label354, "Label354")
        Me.Label354.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label354.Name = "Label354"
        resources.ApplyResources(Me.Label355, "Label355")
        Me.Label355.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label355.Name = "Label355"
        resources.ApplyResources(Me.Label356, "Label356")
        Me.Label356.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label356.Name = "Label356"
        resources.ApplyResources(Me.Label357, "Label357")
        Me.Label357.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label357.Name = "Label357"
        resources.ApplyResources(Me.Ch5Address1TextBox, "Ch5Address1TextBox")
        Me.Ch5Address1TextBox.Name = "Ch5Address1TextBox"
        Me.Ch5Address1TextBox.TabStop = False
        resources.ApplyResources(Me.Label358, "Label358")
        Me.Label358.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label358.Name = "Label358"
        resources.ApplyResources(Me.Label359, "Label359")
        Me.Label359.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label359.Name = "Label359"
        resources.ApplyResources(Me.Label360, "Label360")
        Me.Label360.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label360.Name = "Label360"
        resources.ApplyResources(Me.Label361, "Label361")
        Me.Label361.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label361.Name = "Label361"
        resources.ApplyResources(Me.Label362, "Label362")
        Me.Label362.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label362.Name = "Label362"
        resources.ApplyResources(Me.Label363, "Label363")
        Me.Label363.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label363.Name = "Label363"
        resources.ApplyResources(Me.Label364, "Label364")
        Me.Label364.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label364.Name = "Label364"
        resources.ApplyResources(Me.Label365, "Label365")
        Me.Label365.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label365.Name = "Label365"
        resources.ApplyResources(Me.Label366, "Label366")
        Me.Label366.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label366.Name = "Label366"
        Me.Ch5Band.BackColor = System.Drawing.Color.White
        Me.Ch5Band.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Ch5Band, "Ch5Band")
        Me.Ch5Band.Name = "Ch5Band"
        Me.Ch5Band.ReadOnly = True
        Me.Ch5Band.TabStop = False
        resources.ApplyResources(Me.Label367, "Label367")
        Me.Label367.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label367.Name = "Label367"
        resources.ApplyResources(Me.Label368, "Label368")
        Me.Label368.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label368.Name = "Label368"
        resources.ApplyResources(Me.Label369, "Label369")
        Me.Label369.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label369.Name = "Label369"
        Me.RichTextBox31.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox31.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox31, "RichTextBox31")
        Me.RichTextBox31.Name = "RichTextBox31"
        Me.RichTextBox31.ReadOnly = True
        Me.RichTextBox31.TabStop = False
        Me.RichTextBox36.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox36.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox36, "RichTextBox36")
        Me.RichTextBox36.Name = "RichTextBox36"
        Me.RichTextBox36.ReadOnly = True
        Me.RichTextBox36.TabStop = False
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {resources.GetString("ComboBox6.Items"), resources.GetString("ComboBox6.Items1"), resources.GetString("ComboBox6.Items2"), resources.GetString("ComboBox6.Items3"), resources.GetString("ComboBox6.Items4"), resources.GetString("ComboBox6.Items5"), resources.GetString("ComboBox6.Items6")})
        resources.ApplyResources(Me.ComboBox6, "ComboBox6")
        Me.ComboBox6.Name = "ComboBox6"
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.BackColor = System.Drawing.Color.LightGray
        Me.CheckBox4.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = False
        resources.ApplyResources(Me.TextBox23, "TextBox23")
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.TabStop = False
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.BackColor = System.Drawing.Color.LightGray
        Me.TabPage11.Controls.Add(Me.ComboBox7)
        Me.TabPage11.Controls.Add(Me.RichTextBox7)
        Me.TabPage11.Controls.Add(Me.ComboBox8)
        Me.TabPage11.Controls.Add(Me.ComboBox9)
        Me.TabPage11.Controls.Add(Me.Label31)
        Me.TabPage11.Controls.Add(Me.Label32)
        Me.TabPage11.Controls.Add(Me.Label33)
        Me.TabPage11.Controls.Add(Me.ComboBox10)
        Me.TabPage11.Controls.Add(Me.RichTextBox8)
        Me.TabPage11.Controls.Add(Me.TextBox24)
        Me.TabPage11.Controls.Add(Me.RichTextBox9)
        Me.TabPage11.Controls.Add(Me.TextBox25)
        Me.TabPage11.Controls.Add(Me.RichTextBox10)
        Me.TabPage11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage11.Name = "TabPage11"
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {resources.GetString("ComboBox7.Items"), resources.GetString("ComboBox7.Items1"), resources.GetString("ComboBox7.Items2"), resources.GetString("ComboBox7.Items3"), resources.GetString("ComboBox7.Items4")})
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.Name = "ComboBox7"
        Me.RichTextBox7.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.RichTextBox7, "RichTextBox7")
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.ReadOnly = True
        Me.RichTextBox7.TabStop = False
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {resources.GetString("ComboBox8.Items"), resources.GetString("ComboBox8.Items1"), resources.GetString("ComboBox8.Items2"), resources.GetString("ComboBox8.Items3"), resources.GetString("ComboBox8.Items4"), resources.GetString("ComboBox8.Items5"), resources.GetString("ComboBox8.Items6"), resources.GetString("ComboBox8.Items7"), resources.GetString("ComboBox8.Items8"), resources.GetString("ComboBox8.Items9"), resources.GetString("ComboBox8.Items10"), resources.GetString("ComboBox8.Items11"), resources.GetString("ComboBox8.Items12")})
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {resources.GetString("ComboBox9.Items"), resources.GetString("ComboBox9.Items1"), resources.GetString("ComboBox9.Items2"), resources.GetString("ComboBox9.Items3"), resources.GetString("ComboBox9.Items4"), resources.GetString("ComboBox9.Items5"), resources.GetString("ComboBox9.Items6"), resources.GetString("ComboBox9.Items7"), resources.GetString("ComboBox9.Items8"), resources.GetString("ComboBox9.Items9"), resources.GetString("ComboBox9.Items10"), resources.GetString("ComboBox9.Items11"), resources.GetString("ComboBox9.Items12")})
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.Name = "ComboBox9"
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {resources.GetString("ComboBox10.Items"), resources.GetString("ComboBox10.Items1"), resources.GetString("ComboBox10.Items2"), resources.GetString("ComboBox10.Items3"), resources.GetString("ComboBox10.Items4"), resources.GetString("ComboBox10.Items5"), resources.GetString("ComboBox10.Items6"), resources.GetString("ComboBox10.Items7"), resources.GetString("ComboBox10.Items8"), resources.GetString("ComboBox10.Items9"), resources.GetString("ComboBox10.Items10"), resources.GetString("ComboBox10.Items11"), resources.GetString("ComboBox10.Items12")})
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.Name = "ComboBox10"
        Me.RichTextBox8.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.RichTextBox8, "RichTextBox8")
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.ReadOnly = True
        Me.RichTextBox8.TabStop = False
        resources.ApplyResources(Me.TextBox24, "TextBox24")
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.TabStop = False
        Me.RichTextBox9.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.RichTextBox9, "RichTextBox9")
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.ReadOnly = True
        Me.RichTextBox9.TabStop = False
        Me.TextBox25.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        resources.ApplyResources(Me.TextBox25, "TextBox25")
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.TabStop = False
        Me.RichTextBox10.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.RichTextBox10, "RichTextBox10")
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.ReadOnly = True
        Me.RichTextBox10.TabStop = False
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.BackColor = System.Drawing.Color.LightGray
        Me.TabPage12.Controls.Add(Me.ComboBox6)
        Me.TabPage12.Controls.Add(Me.CheckBox3)
        Me.TabPage12.Controls.Add(Me.CheckBox4)
        Me.TabPage12.Controls.Add(Me.Label34)
        Me.TabPage12.Controls.Add(Me.TextBox26)
        Me.TabPage12.Controls.Add(Me.TextBox27)
        Me.TabPage12.Controls.Add(Me.TextBox28)
        Me.TabPage12.Controls.Add(Me.TextBox29)
        Me.TabPage12.Controls.Add(Me.TextBox30)
        Me.TabPage12.Controls.Add(Me.TextBox31)
        Me.TabPage12.Controls.Add(Me.TextBox32)
        Me.TabPage12.Controls.Add(Me.TextBox33)
        Me.TabPage12.Controls.Add(Me.TextBox34)
        Me.TabPage12.Controls.Add(Me.TextBox35)
        Me.TabPage12.Controls.Add(Me.TextBox36)
        Me.TabPage12.Controls.Add(Me.TextBox37)
        Me.TabPage12.Controls.Add(Me.TextBox38)
        Me.TabPage12.Controls.Add(Me.TextBox39)
        Me.TabPage12.Controls.Add(Me.TextBox40)
        Me.TabPage12.Controls.Add(Me.Label35)
        Me.TabPage12.Controls.Add(Me.Label36)
        Me.TabPage12.Controls.Add(Me.Label37)
        Me.TabPage12.Controls.Add(Me.Label38)
        Me.TabPage12.Controls.Add(Me.Label39)
        Me.TabPage12.Controls.Add(Me.Label40)
        Me.TabPage12.Controls.Add(Me.Label41)
        Me.TabPage12.Controls.Add(Me.Label42)
        Me.TabPage12.Controls.Add(Me.Label43)
        Me.TabPage12.Controls.Add(Me.Label44)
        Me.TabPage12.Controls.Add(Me.Label45)
        Me.TabPage12.Controls.Add(Me.Label46)
        Me.TabPage12.Controls.Add(Me.Label47)
        Me.TabPage12.Controls.Add(Me.Label48)
        Me.TabPage12.Controls.Add(Me.TextBox23)
        Me.TabPage12.Controls.Add(Me.Label49)
        Me.TabPage12.Controls.Add(Me.TextBox41)
        Me.TabPage12.Controls.Add(Me.Label50)
        Me.TabPage12.Controls.Add(Me.Label51)
        Me.TabPage12.Controls.Add(Me.Label52)
        Me.TabPage12.Controls.Add(Me.Label53)
        Me.TabPage12.Controls.Add(Me.Label54)
        Me.TabPage12.Controls.Add(Me.Label55)
        Me.TabPage12.Controls.Add(Me.Label56)
        Me.TabPage12.Controls.Add(Me.Label57)
        Me.TabPage12.Controls.Add(Me.TextBox42)
        Me.TabPage12.Controls.Add(Me.Label58)
        Me.TabPage12.Controls.Add(Me.Label59)
        Me.TabPage12.Controls.Add(Me.TextBox43)
        Me.TabPage12.Controls.Add(Me.RichTextBox11)
        Me.TabPage12.Controls.Add(Me.Label60)
        Me.TabPage12.Controls.Add(Me.RichTextBox12)
        Me.TabPage12.Name = "TabPage12"
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Name = "Label34"
        resources.ApplyResources(Me.TextBox26, "TextBox26")
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.TabStop = False
        resources.ApplyResources(Me.TextBox27, "TextBox27")
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.TabStop = False
        resources.ApplyResources(Me.TextBox28, "TextBox28")
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.TabStop = False
        resources.ApplyResources(Me.TextBox29, "TextBox29")
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.TabStop = False
        resources.ApplyResources(Me.TextBox30, "TextBox30")
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.TabStop = False
        resources.ApplyResources(Me.TextBox31, "TextBox31")
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.TabStop = False
        resources.ApplyResources(Me.TextBox32, "TextBox32")
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.TabStop = False
        resources.ApplyResources(Me.TextBox33, "TextBox33")
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.TabStop = False
        resources.ApplyResources(Me.TextBox34, "TextBox34")
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.TabStop = False
        resources.ApplyResources(Me.TextBox35, "TextBox35")
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.TabStop = False
        resources.ApplyResources(Me.TextBox36, "TextBox36")
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.TabStop = False
        resources.ApplyResources(Me.TextBox37, "TextBox37")
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.TabStop = False
        resources.ApplyResources(Me.TextBox38, "TextBox38")
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.TabStop = False
        resources.ApplyResources(Me.TextBox39, "TextBox39")
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.TabStop = False
        resources.ApplyResources(Me.TextBox40, "TextBox40")
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.TabStop = False
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Name = "Label35"
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Name = "Label36"
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Name = "Label37"
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Name = "Label38"
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Name = "Label39"
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Name = "Label40"
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Name = "Label41"
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Name = "Label42"
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Name = "Label43"
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Name = "Label44"
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Name = "Label45"
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

End Class
