Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Ch2Address1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Ch2TextLabel As System.Windows.Forms.Label
    Friend WithEvents Ch2OffdutyLabel As System.Windows.Forms.Label
    Friend WithEvents Ch2PriorityLabel As System.Windows.Forms.Label
    Friend WithEvents Ch2CadenceLabel As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Ch2Band As System.Windows.Forms.TextBox
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox33 As System.Windows.Forms.RichTextBox
    Friend WithEvents Ch2Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Ch3Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Ch3Address15Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address14Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address13Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address12Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address11Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address10Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address10Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address9Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address9Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address8Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address8Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address7Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address7Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address6Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
End Class
