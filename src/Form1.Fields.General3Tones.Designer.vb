Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ch3Address6Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address5Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address5Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address4Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address4Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address3Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address3Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address2Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address2Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address1Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address1Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch3Address15Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch3Address15Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address15OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address15TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Ch3Address14Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch3Address14Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address14OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Ch3Address13Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch3Address13Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address13OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Ch3Address12Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch3Address12Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address12OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Ch3Address11Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch3Address11Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address11OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Ch3Address10Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch3Address10Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address10OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Ch3Address10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Ch3Address9Cadence As System.Windows.Forms.ComboBox
End Class
