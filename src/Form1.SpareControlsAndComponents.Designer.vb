Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSpareControlsAndComponents()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label46.Name = "Label46"
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Name = "Label47"
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Name = "Label48"
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Name = "Label49"
        resources.ApplyResources(Me.TextBox41, "TextBox41")
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.TabStop = False
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Name = "Label50"
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Name = "Label51"
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Name = "Label52"
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Name = "Label53"
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Name = "Label54"
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Name = "Label55"
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Name = "Label56"
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Name = "Label57"
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.TabStop = False
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Name = "Label58"
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Name = "Label59"
        resources.ApplyResources(Me.TextBox43, "TextBox43")
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.TabStop = False
        Me.RichTextBox11.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.RichTextBox11, "RichTextBox11")
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.ReadOnly = True
        Me.RichTextBox11.TabStop = False
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Name = "Label60"
        Me.RichTextBox12.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.RichTextBox12, "RichTextBox12")
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.ReadOnly = True
        Me.RichTextBox12.TabStop = False
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.BackColor = System.Drawing.Color.LightGray
        Me.TabPage13.Name = "TabPage13"
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.BackColor = System.Drawing.Color.LightGray
        Me.TabPage14.Name = "TabPage14"
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.BackColor = System.Drawing.Color.LightGray
        Me.TabPage15.Name = "TabPage15"
        resources.ApplyResources(Me.TabPage16, "TabPage16")
        Me.TabPage16.BackColor = System.Drawing.Color.LightGray
        Me.TabPage16.Name = "TabPage16"
        resources.ApplyResources(Me.TabPage17, "TabPage17")
        Me.TabPage17.BackColor = System.Drawing.Color.LightGray
        Me.TabPage17.Name = "TabPage17"
        resources.ApplyResources(Me.TabPage18, "TabPage18")
        Me.TabPage18.BackColor = System.Drawing.Color.LightGray
        Me.TabPage18.Name = "TabPage18"
        resources.ApplyResources(Me.TabPage19, "TabPage19")
        Me.TabPage19.BackColor = System.Drawing.Color.LightGray
        Me.TabPage19.Name = "TabPage19"
        resources.ApplyResources(Me.TabPage20, "TabPage20")
        Me.TabPage20.BackColor = System.Drawing.Color.LightGray
        Me.TabPage20.Name = "TabPage20"
        resources.ApplyResources(Me.TabPage21, "TabPage21")
        Me.TabPage21.BackColor = System.Drawing.Color.LightGray
        Me.TabPage21.Name = "TabPage21"
        Me.ComboBox28.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox28.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.Name = "ComboBox28"
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Name = "Label87"
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox29, "ComboBox29")
        Me.ComboBox29.Name = "ComboBox29"
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Name = "Label88"
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Name = "Label89"
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox30, "ComboBox30")
        Me.ComboBox30.Name = "ComboBox30"
        Me.RichTextBox14.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox14.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox14, "RichTextBox14")
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.ReadOnly = True
        Me.RichTextBox14.TabStop = False
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Name = "Label106"
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Name = "Label107"
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox38.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox38, "ComboBox38")
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox39.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox39, "ComboBox39")
        Me.ComboBox39.Name = "ComboBox39"
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Name = "Label108"
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label109.Name = "Label109"
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label110.Name = "Label110"
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox40.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox40, "ComboBox40")
        Me.ComboBox40.Name = "ComboBox40"
        Me.RichTextBox16.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox16.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox16, "RichTextBox16")
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.ReadOnly = True
        Me.RichTextBox16.TabStop = False
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Name = "Label111"
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Name = "Label112"
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox41.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox41, "ComboBox41")
        Me.ComboBox41.Name = "ComboBox41"
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Name = "Label113"
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Name = "Label114"
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Name = "Label115"
        Me.ComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox42.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox42, "ComboBox42")
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox43.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox43, "ComboBox43")
        Me.ComboBox43.Name = "ComboBox43"
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Name = "Label116"
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Name = "Label117"
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Name = "Label118"
        Me.ComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox44.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox44, "ComboBox44")
        Me.ComboBox44.Name = "ComboBox44"
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label119.Name = "Label119"
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label120.Name = "Label120"
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Name = "Label121"
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox45.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox45, "ComboBox45")
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox46.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox46, "ComboBox46")
        Me.ComboBox46.Name = "ComboBox46"
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Name = "Label122"
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Name = "Label123"
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Name = "Label124"
        Me.ComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox47.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox47, "ComboBox47")
        Me.ComboBox47.Name = "ComboBox47"
        Me.RichTextBox17.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox17.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox17, "RichTextBox17")
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.ReadOnly = True
        Me.RichTextBox17.TabStop = False
        Me.SaveButton.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.SaveButton, "SaveButton")
        Me.SaveButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.UseVisualStyleBackColor = False
        Me.ReadButton.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.ReadButton, "ReadButton")
        Me.ReadButton.ForeColor = System.Drawing.Color.Gray
        Me.ReadButton.Name = "ReadButton"
        Me.ReadButton.UseVisualStyleBackColor = False
        Me.SerialPort1.BaudRate = 38400
        Me.SerialPort1.DtrEnable = True
        Me.SerialPort1.Parity = System.IO.Ports.Parity.Odd
        Me.SerialPort1.ReadBufferSize = 4800
        Me.SerialPort1.ReadTimeout = 1000
        Me.SerialPort1.WriteTimeout = 1000
        Me.PrintDialog1.UseEXDialog = True
        Me.Notice.BackColor = System.Drawing.SystemColors.Window
        Me.Notice.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Notice, "Notice")
        Me.Notice.Name = "Notice"
        Me.Notice.ReadOnly = True
        Me.Notice.TabStop = False
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        Me.ProgressBar1.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Name = "Label92"
        Me.RichTextBox13.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox13.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox13, "RichTextBox13")
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.ReadOnly = True
        Me.RichTextBox13.TabStop = False
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Name = "Label93"
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Name = "Label94"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Name = "Label95"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.Name = "ComboBox2"
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Name = "Label96"
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label97.Name = "Label97"
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox4, "ComboBox4")
        Me.ComboBox4.Name = "ComboBox4"
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Name = "Label98"
        Me.RichTextBox15.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox15.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox15, "RichTextBox15")
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.ReadOnly = True
        Me.RichTextBox15.TabStop = False
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Name = "Label99"
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Name = "Label100"
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label101.Name = "Label101"
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label102.Name = "Label102"
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.TabStop = False
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox5, "ComboBox5")
        Me.ComboBox5.Name = "ComboBox5"
        Me.RichTextBox22.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox22.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox22, "RichTextBox22")
        Me.RichTextBox22.Name = "RichTextBox22"
        Me.RichTextBox22.ReadOnly = True
        Me.RichTextBox22.TabStop = False
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox11, "ComboBox11")
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox12, "ComboBox12")
        Me.ComboBox12.Name = "ComboBox12"
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label103.Name = "Label103"
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Name = "Label104"
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label105.Name = "Label105"
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.Name = "ComboBox13"
        Me.RichTextBox23.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox23.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox23, "RichTextBox23")
        Me.RichTextBox23.Name = "RichTextBox23"
        Me.RichTextBox23.ReadOnly = True
        Me.RichTextBox23.TabStop = False
        Me.RichTextBox24.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox24.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.RichTextBox24, "RichTextBox24")
        Me.RichTextBox24.Name = "RichTextBox24"
        Me.RichTextBox24.ReadOnly = True
        Me.RichTextBox24.TabStop = False
    End Sub

End Class
