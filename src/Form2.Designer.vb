<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PortComLabel = New System.Windows.Forms.Label
        Me.PortCom = New System.Windows.Forms.ComboBox
        Me.UserVersionRadioButton = New System.Windows.Forms.RadioButton
        Me.FactoryVersionRadioButton = New System.Windows.Forms.RadioButton
        Me.OKButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'PortComLabel
        '
        Me.PortComLabel.AutoSize = True
        Me.PortComLabel.Location = New System.Drawing.Point(40, 30)
        Me.PortComLabel.Name = "PortComLabel"
        Me.PortComLabel.Size = New System.Drawing.Size(80, 16)
        Me.PortComLabel.TabIndex = 0
        Me.PortComLabel.Text = "Serial Port"
        '
        'PortCom
        '
        Me.PortCom.FormattingEnabled = True
        Me.PortCom.Location = New System.Drawing.Point(160, 27)
        Me.PortCom.Name = "PortCom"
        Me.PortCom.Size = New System.Drawing.Size(240, 24)
        Me.PortCom.TabIndex = 1
        '
        'UserVersionRadioButton
        '
        Me.UserVersionRadioButton.AutoSize = True
        Me.UserVersionRadioButton.Checked = True
        Me.UserVersionRadioButton.Location = New System.Drawing.Point(40, 70)
        Me.UserVersionRadioButton.Name = "UserVersionRadioButton"
        Me.UserVersionRadioButton.Size = New System.Drawing.Size(120, 20)
        Me.UserVersionRadioButton.TabIndex = 2
        Me.UserVersionRadioButton.TabStop = True
        Me.UserVersionRadioButton.Text = "User"
        '
        'FactoryVersionRadioButton
        '
        Me.FactoryVersionRadioButton.AutoSize = True
        Me.FactoryVersionRadioButton.Location = New System.Drawing.Point(160, 70)
        Me.FactoryVersionRadioButton.Name = "FactoryVersionRadioButton"
        Me.FactoryVersionRadioButton.Size = New System.Drawing.Size(120, 20)
        Me.FactoryVersionRadioButton.TabIndex = 3
        Me.FactoryVersionRadioButton.Text = "Factory"
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.Color.LightGray
        Me.OKButton.Location = New System.Drawing.Point(40, 110)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(136, 35)
        Me.OKButton.TabIndex = 4
        Me.OKButton.Text = "&OK"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'Form2
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(448, 170)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.FactoryVersionRadioButton)
        Me.Controls.Add(Me.UserVersionRadioButton)
        Me.Controls.Add(Me.PortCom)
        Me.Controls.Add(Me.PortComLabel)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CYDEVEX"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PortComLabel As System.Windows.Forms.Label
    Friend WithEvents PortCom As System.Windows.Forms.ComboBox
    Friend WithEvents UserVersionRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FactoryVersionRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents OKButton As System.Windows.Forms.Button

End Class
