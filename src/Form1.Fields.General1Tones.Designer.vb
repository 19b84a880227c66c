Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ch1Address3Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address3Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address2Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address2Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address1Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CH1Frequency As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address15Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address14Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address13Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address12Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address11Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address10Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address10Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address9Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address9Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address8Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address8Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address7Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address7Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address6Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
End Class
