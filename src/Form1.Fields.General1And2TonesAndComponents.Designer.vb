Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ch1Address6Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address5Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address5Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address4Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch1Address4Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ScanTimeForScanmsecLabel As System.Windows.Forms.Label
    Friend WithEvents ScanTimeForScan As System.Windows.Forms.ComboBox
    Friend WithEvents ScanTimeForScanLabel As System.Windows.Forms.Label
    Friend WithEvents LowEndFrequencyBand As System.Windows.Forms.MaskedTextBox
    Friend WithEvents HighEndFrequencyBand As System.Windows.Forms.MaskedTextBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents RichTextBox32 As System.Windows.Forms.RichTextBox
    Friend WithEvents Ch2Frequency As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address15Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address14Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address13Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address12Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address11Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address10Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address10Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address9Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address9Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address8Tone2MaskedTextBox As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Ch2Address8Tone1MaskedTextBox As System.Windows.Forms.MaskedTextBox

End Class
