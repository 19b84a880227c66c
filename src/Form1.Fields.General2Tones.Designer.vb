Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ch2Address7Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address7Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address6Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address6Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address5Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address5Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address4Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address4Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address3Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address3Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address2Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address2Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address1Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address1Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address15Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch2Address15Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch2Address15OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Ch2Address15TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Ch2Address14Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch2Address14Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch2Address14OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Ch2Address14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Ch2Address13Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch2Address13Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch2Address13OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Ch2Address13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Ch2Address12Cadence As System.Windows.Forms.ComboBox
    Friend WithEvents Ch2Address12Priority As System.Windows.Forms.CheckBox
    Friend WithEvents Ch2Address12OffDuty As System.Windows.Forms.CheckBox
    Friend WithEvents Ch2Address12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Ch2Address11Cadence As System.Windows.Forms.ComboBox
End Class
