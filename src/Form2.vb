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

    ''' <summary>
    ''' Form2 only hides: the other windows read the port and the edition from it while they run.
    ''' </summary>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Hide()
        If UserCYDEVEXVersion Then
            UserCYDEVEXReadForm.Activate()
            AddHandler UserCYDEVEXReadForm.FormClosed, AddressOf NextWindowClosed
        Else
            Form1.Activate()
            AddHandler Form1.FormClosed, AddressOf NextWindowClosed
        End If
    End Sub

    ''' <summary>
    ''' The program ends with its last window, so Form2 closes when no other window is shown.
    ''' </summary>
    Private Sub NextWindowClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        For Each Window As Form In Application.OpenForms
            If Window IsNot Me AndAlso Window IsNot sender AndAlso Window.Visible Then
                AddHandler Window.FormClosed, AddressOf NextWindowClosed
                Exit Sub
            End If
        Next
        Me.Close()
    End Sub
End Class
