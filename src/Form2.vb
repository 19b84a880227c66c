Public Class Form2

    ''' <summary>
    ''' True for the user edition, False for the factory edition.
    ''' </summary>
    Public ReadOnly Property UserCYDEVEXVersion() As Boolean
        Get
            Return UserVersionRadioButton.Checked
        End Get
    End Property

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PortCom.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Hide()
        If UserCYDEVEXVersion Then
            UserCYDEVEXReadForm.Activate()
        Else
            Form1.Activate()
        End If
    End Sub
End Class
