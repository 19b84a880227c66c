Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Ch3Address15Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address14Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address13Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address12Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address11Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address10Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address9Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address8Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address7Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address6Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address5Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address4Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address3Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address2Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch3Address1Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Ch4Address15Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address14Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address13Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address12Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address11Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address10Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address9Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address8Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address7Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address6Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address5Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address4Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address3Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address2Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch4Address1Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Ch5Address15Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address14Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address13Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address12Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address11Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address10Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address9Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address8Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address7Yes As System.Windows.Forms.CheckBox
    Friend WithEvents Ch5Address6Yes As System.Windows.Forms.CheckBox
End Class
