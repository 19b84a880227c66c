Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeFormAndSpareControls()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.TabStop = False
        Me.RichTextBox25.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox25.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox25, "RichTextBox25")
        Me.RichTextBox25.Name = "RichTextBox25"
        Me.RichTextBox25.ReadOnly = True
        Me.RichTextBox25.TabStop = False
        resources.ApplyResources(Me.CheckBox8, "CheckBox8")
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label158.Name = "Label158"
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label208.Name = "Label208"
        resources.ApplyResources(Me.Label209, "Label209")
        Me.Label209.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label209.Name = "Label209"
        resources.ApplyResources(Me.Label210, "Label210")
        Me.Label210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label210.Name = "Label210"
        resources.ApplyResources(Me.Label211, "Label211")
        Me.Label211.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label211.Name = "Label211"
        resources.ApplyResources(Me.Label370, "Label370")
        Me.Label370.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label370.Name = "Label370"
        resources.ApplyResources(Me.Label371, "Label371")
        Me.Label371.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label371.Name = "Label371"
        resources.ApplyResources(Me.Label375, "Label375")
        Me.Label375.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label375.Name = "Label375"
        resources.ApplyResources(Me.CheckBox9, "CheckBox9")
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox10, "CheckBox10")
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CheckBox11, "CheckBox11")
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label376, "Label376")
        Me.Label376.ForeColor = System.Drawing.Color.Black
        Me.Label376.Name = "Label376"
        resources.ApplyResources(Me.CheckBox12, "CheckBox12")
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label377, "Label377")
        Me.Label377.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label377.Name = "Label377"
        Me.RichTextBox28.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox28.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox28, "RichTextBox28")
        Me.RichTextBox28.Name = "RichTextBox28"
        Me.RichTextBox28.ReadOnly = True
        Me.RichTextBox28.TabStop = False
        resources.ApplyResources(Me.Label378, "Label378")
        Me.Label378.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label378.Name = "Label378"
        resources.ApplyResources(Me.Label379, "Label379")
        Me.Label379.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label379.Name = "Label379"
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items"), resources.GetString("ComboBox14.Items1"), resources.GetString("ComboBox14.Items2"), resources.GetString("ComboBox14.Items3"), resources.GetString("ComboBox14.Items4"), resources.GetString("ComboBox14.Items5"), resources.GetString("ComboBox14.Items6"), resources.GetString("ComboBox14.Items7"), resources.GetString("ComboBox14.Items8")})
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.Name = "ComboBox14"
        resources.ApplyResources(Me.Label380, "Label380")
        Me.Label380.ForeColor = System.Drawing.Color.Black
        Me.Label380.Name = "Label380"
        resources.ApplyResources(Me.Label381, "Label381")
        Me.Label381.ForeColor = System.Drawing.Color.Black
        Me.Label381.Name = "Label381"
        resources.ApplyResources(Me.Label382, "Label382")
        Me.Label382.ForeColor = System.Drawing.Color.Black
        Me.Label382.Name = "Label382"
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {resources.GetString("ComboBox15.Items"), resources.GetString("ComboBox15.Items1"), resources.GetString("ComboBox15.Items2")})
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.Name = "ComboBox15"
        resources.ApplyResources(Me.Label383, "Label383")
        Me.Label383.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label383.Name = "Label383"
        resources.ApplyResources(Me.Label384, "Label384")
        Me.Label384.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label384.Name = "Label384"
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items"), resources.GetString("ComboBox16.Items1"), resources.GetString("ComboBox16.Items2"), resources.GetString("ComboBox16.Items3"), resources.GetString("ComboBox16.Items4"), resources.GetString("ComboBox16.Items5"), resources.GetString("ComboBox16.Items6"), resources.GetString("ComboBox16.Items7"), resources.GetString("ComboBox16.Items8"), resources.GetString("ComboBox16.Items9"), resources.GetString("ComboBox16.Items10"), resources.GetString("ComboBox16.Items11"), resources.GetString("ComboBox16.Items12")})
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.Name = "ComboBox16"
        resources.ApplyResources(Me.Label385, "Label385")
        Me.Label385.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label385.Name = "Label385"
        resources.ApplyResources(Me.CheckBox13, "CheckBox13")
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label386, "Label386")
        Me.Label386.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label386.Name = "Label386"
        Me.RichTextBox37.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox37.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox37, "RichTextBox37")
        Me.RichTextBox37.Name = "RichTextBox37"
        Me.RichTextBox37.ReadOnly = True
        Me.RichTextBox37.TabStop = False
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {resources.GetString("ComboBox17.Items"), resources.GetString("ComboBox17.Items1")})
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {resources.GetString("ComboBox18.Items"), resources.GetString("ComboBox18.Items1"), resources.GetString("ComboBox18.Items2"), resources.GetString("ComboBox18.Items3")})
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {resources.GetString("ComboBox19.Items"), resources.GetString("ComboBox19.Items1"), resources.GetString("ComboBox19.Items2"), resources.GetString("ComboBox19.Items3")})
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.Name = "ComboBox19"
        resources.ApplyResources(Me.Label387, "Label387")
        Me.Label387.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label387.Name = "Label387"
        resources.ApplyResources(Me.Label388, "Label388")
        Me.Label388.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label388.Name = "Label388"
        resources.ApplyResources(Me.Label389, "Label389")
        Me.Label389.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label389.Name = "Label389"
        Me.RichTextBox38.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox38.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox38, "RichTextBox38")
        Me.RichTextBox38.Name = "RichTextBox38"
        Me.RichTextBox38.ReadOnly = True
        Me.RichTextBox38.TabStop = False
        resources.ApplyResources(Me.Label390, "Label390")
        Me.Label390.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label390.Name = "Label390"
        resources.ApplyResources(Me.Label391, "Label391")
        Me.Label391.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label391.Name = "Label391"
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {resources.GetString("ComboBox20.Items"), resources.GetString("ComboBox20.Items1"), resources.GetString("ComboBox20.Items2"), resources.GetString("ComboBox20.Items3"), resources.GetString("ComboBox20.Items4"), resources.GetString("ComboBox20.Items5"), resources.GetString("ComboBox20.Items6"), resources.GetString("ComboBox20.Items7"), resources.GetString("ComboBox20.Items8"), resources.GetString("ComboBox20.Items9"), resources.GetString("ComboBox20.Items10"), resources.GetString("ComboBox20.Items11"), resources.GetString("ComboBox20.Items12")})
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {resources.GetString("ComboBox21.Items"), resources.GetString("ComboBox21.Items1"), resources.GetString("ComboBox21.Items2"), resources.GetString("ComboBox21.Items3")})
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.Name = "ComboBox21"
        resources.ApplyResources(Me.Label392, "Label392")
        Me.Label392.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label392.Name = "Label392"
        resources.ApplyResources(Me.Label393, "Label393")
        Me.Label393.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label393.Name = "Label393"
        Me.RichTextBox39.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox39.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox39, "RichTextBox39")
        Me.RichTextBox39.Name = "RichTextBox39"
        Me.RichTextBox39.ReadOnly = True
        Me.RichTextBox39.TabStop = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Notice)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.ReadButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.WriteButton)
        Me.Controls.Add(Me.LoadButton)
        Me.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.TransparencyKey = System.Drawing.Color.DarkMagenta
        Me.Configuration.ResumeLayout(False)
        Me.Configuration.PerformLayout()
        Me.FactorySettingTabPage.ResumeLayout(False)
        Me.FactorySettingTabPage.PerformLayout()
        Me.ScanOthersTabPage.ResumeLayout(False)
        Me.ScanOthersTabPage.PerformLayout()
        Me.VoiceRecordTabPage.ResumeLayout(False)
        Me.VoiceRecordTabPage.PerformLayout()
        Me.DisplayTabPage.ResumeLayout(False)
        Me.DisplayTabPage.PerformLayout()
        Me.TwoToneTabPage.ResumeLayout(False)
        Me.TwoToneTabPage.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.General1TabPage.ResumeLayout(False)
        Me.General1TabPage.PerformLayout()
        Me.General2TabPage.ResumeLayout(False)
        Me.General2TabPage.PerformLayout()
        Me.General3TabPage.ResumeLayout(False)
        Me.General3TabPage.PerformLayout()
        Me.General4TabPage.ResumeLayout(False)
        Me.General4TabPage.PerformLayout()
        Me.General5TabPage.ResumeLayout(False)
        Me.General5TabPage.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
