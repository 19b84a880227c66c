Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ch5Address15Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address14Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address13Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address12Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address11Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address10Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address10Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address9Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address9Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address8Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address8Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address7Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address7Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address6Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address6Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address5Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address5Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address4Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch5Address4Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
End Class
