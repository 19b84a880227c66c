Partial Public Class UserCYDEVEXReadForm
    ''' <summary>
    ''' Set only after all 128 blocks are stored; Timer1_Tick polls it to close the port and this
    ''' form.
    ''' </summary>
    Private CYDEVEXReadComplete As Boolean = False

    Public PortComSelectedText As String

    Private Sub UserCYDEVEXReadForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Do nothing
    End Sub

    Private Sub ReadButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ReadButton.MouseDown
        ' A gray fore color marks the button disabled. It is set gray when the port fails to open
        ' or carrier detect drops.
        If ReadButton.ForeColor = Color.Gray Then Exit Sub
        Notice.Text = "Reading in progress.  Please wait."
    End Sub

    Private Sub ReadButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ReadButton.MouseUp

        'If Read button disabled, exit private sub.
        If ReadButton.ForeColor = Color.Gray Then Exit Sub

        'Used working variables
        Dim WorkingBuffer1, i, j As Integer
        Dim WorkingBuffer2, WorkingBuffer3 As Byte
        ' 41 bytes, enough for one 36-byte block.
        Dim TempArray(40) As Byte


        ' One step after the command and 128 block steps leave room for 11 steps while waiting for
        ' the answer.
        ProgressBar1.Maximum = 140
        Beep()

        'Resets the internal (not windows shown) serial port buffers.
        SerialPort1.DiscardInBuffer()
        'Send "XXX" to the Radio.
        SerialPort1.Write("XXX")
        'Check the timer one more time before executing the timed delay, and then the subsequent send command.
        i = My.Computer.Clock.TickCount
        ' Busy-waits on the UI thread, so the form does not respond during the read.
        Do
            ' wait 450 ms
        Loop Until IsTimeUp(i, 450)
        'Send the read command to the Radio.
        SerialPort1.Write("XXXReadJ10")

        ProgressBar1.Increment(1)
        'Look for answer from the Radio AND set a 2s time out on reading from the radio
        WorkingBuffer1 = 0
        i = My.Computer.Clock.TickCount
        Do Until IsTimeUp(i, 2000)
            If SerialPort1.BytesToRead >= 6 Then
                'Check to see if there is a response from the Radio
                SerialPort1.Read(TempArray, 0, 6)
                ' Only the first two of the six answer bytes are checked.
                If TempArray(0) = Asc("W") And TempArray(1) = Asc("V") Then
                    'The answer from the Radio is "WV"
                    GoTo Read_Blocks
                Else
                    Notice.Text = "J10 Wrong Answer"
                    GoTo Exit_Sub
                End If
            Else
                ' Counts idle polls so the bar moves during the 2 s wait. The rate depends on
                ' polling speed, not time.
                WorkingBuffer1 = WorkingBuffer1 + 1
                If (WorkingBuffer1 = 5050) Then
                    WorkingBuffer1 = 0
                    ProgressBar1.Increment(1)
                End If
            End If
        Loop

        Notice.Text = "J10 No Feedback"
        GoTo Exit_Sub

Read_Blocks:
        ' 128 blocks of at most 32 bytes fill the 4096-byte DataBuffer. A Byte counter is enough
        ' for 0 To 127.
        For WorkingBuffer2 = 0 To 127

            'Check the timer before executing the timed delay, and then the subsequent send command.
            'just before each readAll instruction is given
            i = My.Computer.Clock.TickCount

            ' Each block has its own 4 s timeout, restarted before every block.
            Do Until IsTimeUp(i, 4000)
                If SerialPort1.BytesToRead >= 36 Then

                    'set good indicator (index) to 0 for read instruction.
                    j = 0
                    ' Block layout: 'W', address high byte, address low byte, payload length, then
                    ' the payload; trailing bytes are dropped. The check keeps the copy inside
                    ' DataBuffer. For example, high 2, low 64 and length 32 fill DataBuffer(576)
                    ' to DataBuffer(607).
                    SerialPort1.Read(TempArray, j, 36)
                    'Check the block id
                    If TempArray(j) = Asc("W") And TempArray(j + 1) < 16 And TempArray(j + 3) <> 0 _
                        AndAlso TempArray(j + 3) <= 36 - 4 _
                        AndAlso (TempArray(j + 1) * 256 + TempArray(j + 2)) + CInt(TempArray(j + 3)) <= DataBuffer.Length Then
                        'Copy the block data from TempArray (serial port buffer) to the codeplug data array.
                        For WorkingBuffer3 = 0 To TempArray(j + 3) - 1
                            DataBuffer((TempArray(j + 1) * 256 + TempArray(j + 2)) + WorkingBuffer3) = TempArray(WorkingBuffer3 + j + 4)
                        Next
                        GoTo Block_Read
                    Else
                        Notice.Text = "Communication Error"
                        GoTo Exit_Sub
                    End If
                End If
            Loop

            Notice.Text = "J10 No Response"
            GoTo Exit_Sub

Block_Read:
            ProgressBar1.Increment(1)

        Next WorkingBuffer2

        ' Command successful.

        Notice.Text = "CYDEVEX Read Complete. Please Wait..."

        CYDEVEXReadComplete = True

        'Sound the Beep
Exit_Sub:
        ' Reached on success and on every failure, so the beep and bar reset always run.
        Beep()
        ProgressBar1.Value = 0  'reset the progress bar
    End Sub

    ''' <summary>
    ''' Opens the port named in Form2.PortCom. On any failure the button stays gray, and the form is
    ''' shown anyway.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Just in case.
        Notice.Text = " "


        ' CYDEVEX Determination
        Try
            ' Open the Serial Port
            Me.PortComSelectedText = Form2.PortCom.Text
            Me.SerialPort1.PortName = Form2.PortCom.Text
            Me.SerialPort1.Open()
            ' The port stays open until Timer1_Tick closes it after a complete read.
            SerialPort1.DiscardInBuffer()
            SerialPort1.DiscardOutBuffer()
        Catch ex As Exception
            Notice.Text = "Serial Port Failure"
            Me.ReadButton.ForeColor = Color.Gray
        End Try

        Me.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Code still runs after Close; the port is already closed, so the carrier check below is
        ' skipped.
        If CYDEVEXReadComplete = True Then
            SerialPort1.Close()
            Form1.Activate()
            Me.Close()
        End If

        If SerialPort1.IsOpen = True Then

            ' Carrier detect stands for a connected cable. Only the blank or disconnected text is
            ' replaced, so read results stay shown.
            If SerialPort1.CDHolding = True Then
                ReadButton.ForeColor = Color.Black
                If Notice.Text = " " OrElse Notice.Text = "Serial Port Disconnected" Then
                    Notice.Text = "Serial Port Connecting"
                End If
            Else
                ' Overwrites any message on every tick while carrier detect is low.
                Notice.Text = "Serial Port Disconnected"
                ReadButton.ForeColor = Color.Gray
            End If
        End If

    End Sub
End Class
