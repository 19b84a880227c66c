Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox29 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox34 As System.Windows.Forms.RichTextBox
    Friend WithEvents Ch4Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Ch4Frequency As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address15Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address14Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address13Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address12Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address11Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address10Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address10Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address9Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address9Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address8Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address8Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address7Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address7Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address6Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address6Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address5Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch4Address5Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
End Class
