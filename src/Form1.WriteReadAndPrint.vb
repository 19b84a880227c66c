' Sends the form's settings to a connected device over SerialPort1, reads the device's memory back
' into DataBuffer, and prints the settings shown on the form's pages. A write that passes the flag
' checks may first call ReadEeprom to confirm the model and J10 version, then sends address-tagged
' blocks from DataBuffer and waits for an acknowledgement. ReadEeprom shares DataBuffer,
' CYDEVEXReadCompleted, J10OldVersion and ReadFromWrite with the write handler, and reports
' through Notice and ProgressBar1. Printing calls BuildPrintText and then PrintDocument1.Print,
' whose PrintPage handler uses up PrintText a page at a time.
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A gray ForeColor is how these buttons show they are off, so nothing happens. Otherwise the
    ''' notice is set here, before the MouseUp handler blocks the form with its serial waits.
    ''' </summary>
    Private Sub WriteButton_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles WriteButton.MouseDown
        If WriteButton.ForeColor = Drawing.Color.Gray Then Exit Sub
        Notice.Text = "Writing in progress.  Please wait."
    End Sub

    ''' <summary>
    ''' Blocks the UI thread from start to finish. Every wait is a busy loop on IsTimeUp, and
    ''' ProgressBar1 is the only sign of progress until Notice gets its final text.
    ''' </summary>
    Private Sub WriteButton_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles WriteButton.MouseUp
        Dim SerialBuffer(40) As Byte
        Dim StartTime As Integer
        Dim index As Byte
        Dim TempJ10OldVersion As Boolean

        StartTime = My.Computer.Clock.TickCount
        If WriteButton.ForeColor = Drawing.Color.Gray Then Exit Sub
        ' The five groups of per-channel error flags are checked in order, and the first group
        ' with any flag set stops the write before anything goes to the serial port.
        If General1ToneFrequencySeparationError Or _
            General2ToneFrequencySeparationError Or _
            General3ToneFrequencySeparationError Or _
            General4ToneFrequencySeparationError Or _
            General5ToneFrequencySeparationError Then
            Notice.Text = "Tone Frequency Error. No write"
            Beep()
            Exit Sub
        End If

        If General1ToneFrequencyExceptionError Or _
            General2ToneFrequencyExceptionError Or _
            General3ToneFrequencyExceptionError Or _
            General4ToneFrequencyExceptionError Or _
            General5ToneFrequencyExceptionError Then
            Notice.Text = "Tone Frequency Setting Error. No write"
            Beep()
            Exit Sub
        End If

        If General1ToneFrequencyRangeError Or _
            General2ToneFrequencyRangeError Or _
            General3ToneFrequencyRangeError Or _
            General4ToneFrequencyRangeError Or _
            General5ToneFrequencyRangeError Then
            Notice.Text = "Tone Frequency Error. No write"
            Beep()
            Exit Sub
        End If

        If Ch1FrequencyExceptionError Or _
            Ch2FrequencyExceptionError Or _
            Ch3FrequencyExceptionError Or _
            Ch4FrequencyExceptionError Or _
            Ch5FrequencyExceptionError Then
            Notice.Text = "Channel Frequency Setting Error.  No write"
            Beep()
            Exit Sub
        End If

        If Ch1FrequencyDivisionError Or _
            Ch2FrequencyDivisionError Or _
            Ch3FrequencyDivisionError Or _
            Ch4FrequencyDivisionError Or _
            Ch5FrequencyDivisionError Then
            Notice.Text = "Channel Frequency Error.  No write"
            Beep()
            Exit Sub
        End If

        Beep()
        Dim ModelNameRead As String

        ' For this user type the device is read first, so the model name and J10 version can be
        ' checked against the form before anything is overwritten.
        If Form2.UserCYDEVEXVersion Then
            ProgressBar1.Maximum = 160
            ' ReadEeprom may overwrite J10OldVersion, so the earlier value is kept for the version
            ' check below.
            TempJ10OldVersion = J10OldVersion
            ' ReadFromWrite makes ReadEeprom step the progress bar on every other block, which
            ' leaves room in the 160 maximum for the write steps.
            ReadFromWrite = True
            ReadEeprom()
            ReadFromWrite = False
            If Not CYDEVEXReadCompleted Then
                Beep()
                ProgressBar1.Value = 0
                Exit Sub
            End If

            If J10Version Then
                ' If the form was set up for an old J10 and the device now reports a newer one,
                ' the flag is set back to True and the write is refused.
                If TempJ10OldVersion = True AndAlso J10OldVersion = False Then
                    J10OldVersion = True
                    Notice.Text = "Version is different, please use updated version"
                    Beep()
                    ProgressBar1.Value = 0
                    Exit Sub
                End If
            End If
            ModelNameRead = RestoreDataBufferInHex(ModelNameLocation, 16)
            ' Mid takes characters 8 to 11, counting from 1. For example, a device name and a form
            ' name that share those four characters pass, even when the rest differs.
            If Mid(ModelNameRead, 8, 4) <> Mid(ModelName.Text, 8, 4) Then
                Notice.Text = "Different Model Name. Error"
                Beep()
                ProgressBar1.Value = 0
                Exit Sub
            End If
            StartTime = My.Computer.Clock.TickCount
            Do Until IsTimeUp(StartTime, 50)
            Loop
            ProgressBar1.Increment(1)

            Do Until IsTimeUp(StartTime, 50)
            Loop
            ProgressBar1.Increment(1)
        Else
            ' Without the read-back, only the write steps need room on the progress bar.
            ProgressBar1.Maximum = 90
        End If

        ' Stale input is dropped first, so the wake strings are answered with a clean buffer.
        SerialPort1.DiscardInBuffer()
        SerialPort1.Write("XXX")

        StartTime = My.Computer.Clock.TickCount
        ' 450 ms between the two wake strings.
        Do Until IsTimeUp(StartTime, 450)
        Loop
        SerialPort1.Write("XXXWriteJ10")
        ProgressBar1.Increment(1)

        Dim FeedbackCount As Integer = 0
        Dim Responded As Boolean = False
        StartTime = My.Computer.Clock.TickCount
        While IsTimeUp(StartTime, 4000) = False
            ' A reply is read only when exactly six bytes are waiting, and it must start with the
            ' bytes 87 and 86.
            If SerialPort1.BytesToRead = 6 Then
                SerialPort1.Read(SerialBuffer, 0, 6)
                SerialPort1.DiscardInBuffer()
                If SerialBuffer(0) = 87 And SerialBuffer(1) = 86 Then
                    Responded = True
                    Exit While
                End If
            End If
            FeedbackCount += 1
            ' FeedbackCount counts poll passes, not time: every 5050 passes moves the bar one step
            ' while the loop spins.
            If FeedbackCount = 5050 Then
                FeedbackCount = 0
                ProgressBar1.Increment(1)
            End If
        End While


        If Not Responded Then
            Notice.Text = "J10 No Response"
            Beep()
            ProgressBar1.Value = 0
            Exit Sub
        End If

        ' The zero is stored after SpoolDataBuffer runs, so this location always goes out as 0,
        ' whatever the buffer held.
        SpoolDataBuffer()
        DataBuffer(TotalRecordNumberForVoiceDisableLocation) = 0
        ProgressBar1.Increment(1)

        StartTime = My.Computer.Clock.TickCount
        Do Until IsTimeUp(StartTime, 150)
        Loop
        ProgressBar1.Increment(1)

        Do Until IsTimeUp(StartTime, 150)
        Loop
        ProgressBar1.Increment(1)

        ' Each frame is "W", address high byte, address low byte, length 32, then 32 bytes of
        ' data. For example, index 79 gives address 2528, which is sent as 9 and 224. The loop
        ' covers DataBuffer offsets 128 to 2559 in 76 frames, with a 50 ms pause after each.
        For index = 4 To 79
            SerialPort1.Write("W")
            SerialBuffer(0) = index * 32 \ 256
            SerialPort1.Write(SerialBuffer, 0, 1)
            SerialBuffer(0) = index * 32 Mod 256
            SerialPort1.Write(SerialBuffer, 0, 1)
            SerialBuffer(0) = 32
            SerialPort1.Write(SerialBuffer, 0, 1)
            ' The data comes from the same offset the frame header names, so device address and
            ' buffer offset match one to one.
            SerialPort1.Write(DataBuffer, index * 32, 32)
            StartTime = My.Computer.Clock.TickCount
            Do Until IsTimeUp(StartTime, 50)
            Loop
            ProgressBar1.Increment(1)
        Next

        ' A separate frame writes only offsets 18 to 21, with address 0,18 and length 4.
        SerialPort1.Write("W")
        SerialBuffer(0) = 0
        SerialPort1.Write(SerialBuffer, 0, 1)
        SerialBuffer(0) = 18
        SerialPort1.Write(SerialBuffer, 0, 1)
        SerialBuffer(0) = 4
        SerialPort1.Write(SerialBuffer, 0, 1)
        SerialPort1.Write(DataBuffer, 18, 4)
        ProgressBar1.Increment(1)
        StartTime = My.Computer.Clock.TickCount
        Do Until IsTimeUp(StartTime, 50)
        Loop

        ' Then only offsets 0 and 1 are sent, with address 0,0 and length 2. Offsets 2 to 17 and
        ' 22 to 127 are not sent.
        SerialPort1.Write("W")
        SerialBuffer(0) = 0
        SerialPort1.Write(SerialBuffer, 0, 1)
        SerialBuffer(0) = 0
        SerialPort1.Write(SerialBuffer, 0, 1)
        SerialBuffer(0) = 2
        SerialPort1.Write(SerialBuffer, 0, 1)
        SerialPort1.Write(DataBuffer, 0, 2)
        StartTime = My.Computer.Clock.TickCount
        Do Until IsTimeUp(StartTime, 50)
        Loop
        ProgressBar1.Increment(1)

        ' Standby screen special text
        SerialPort1.Write("W")
        ' The header gives 240 for both address bytes and a length of 0, so no data bytes follow.
        SerialBuffer(0) = 240
        SerialPort1.Write(SerialBuffer, 0, 1)
        SerialPort1.Write(SerialBuffer, 0, 1)
        SerialBuffer(0) = 0
        SerialPort1.Write(SerialBuffer, 0, 1)

        ' Anything left over from the block writes is discarded, so only the final reply can
        ' satisfy the check below.
        SerialPort1.DiscardInBuffer()

        FeedbackCount = 0
        Responded = False
        StartTime = My.Computer.Clock.TickCount
        While IsTimeUp(StartTime, 4000) = False
            ' The acknowledgement is exactly two bytes, 79 then 75, and it must arrive within 4000
            ' ms.
            If SerialPort1.BytesToRead = 2 Then
                SerialPort1.Read(SerialBuffer, 0, 2)
                If SerialBuffer(0) = 79 And SerialBuffer(1) = 75 Then
                    Responded = True
                    Exit While
                End If
            End If
            FeedbackCount += 1
            If FeedbackCount = 5050 Then
                FeedbackCount = 0
                ProgressBar1.Increment(1)
            End If
        End While

        If Not Responded Then
            Notice.Text = "CYDEVEX Write Failure"
        Else
            Notice.Text = "CYDEVEX Write Complete"
        End If
        Beep()
        ProgressBar1.Value = 0
    End Sub

    Private Sub ReadButton_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ReadButton.MouseDown
        If ReadButton.ForeColor = Drawing.Color.Gray Then Exit Sub
        Notice.Text = "Reading in progress.  Please wait."
    End Sub

    ''' <summary>
    ''' Uses a larger progress maximum than the write path, because without ReadFromWrite every one
    ''' of the 128 blocks steps the bar.
    ''' </summary>
    Private Sub ReadButton_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ReadButton.MouseUp
        Dim SerialBuffer(40) As Byte

        If ReadButton.ForeColor = Drawing.Color.Gray Then Exit Sub
        ProgressBar1.Maximum = 140
        ReadEeprom()
        If CYDEVEXReadCompleted = True Then
            Notice.Text = "CYDEVEX Read Complete"
            ' RestoreDataBuffer runs only when all 128 blocks arrived, so a failed read leaves the
            ' form's controls unchanged.
            RestoreDataBuffer()
        End If
        Beep()
        ProgressBar1.Value = 0
    End Sub

    ''' <summary>
    ''' Wakes the device with the same two-string sequence as a write, checks its six-byte reply,
    ''' then fills DataBuffer from 128 address-tagged frames. Every exit before the end leaves
    ''' CYDEVEXReadCompleted False and sets Notice to a reason.
    ''' </summary>
    Private Sub ReadEeprom()
        Dim Data_Pointer As Byte
        Dim index As Byte
        Dim index2 As Integer
        Dim SerialBuffer(40) As Byte
        Dim StartTime As Integer
        Dim IncrementProgressBar1 As Boolean
        Dim Received As Boolean

        Beep()
        ' This is cleared first so that each early Exit Sub below reads as a failed read to
        ' callers.
        CYDEVEXReadCompleted = False
        SerialPort1.DiscardInBuffer()
        SerialPort1.Write("XXX")
        StartTime = My.Computer.Clock.TickCount
        Do Until IsTimeUp(StartTime, 450)
        Loop
        SerialPort1.Write("XXXReadJ10")
        ProgressBar1.Increment(1)

        Dim FeedbackCount As Integer = 0
        Received = False
        StartTime = My.Computer.Clock.TickCount
        While IsTimeUp(StartTime, 4000) = False
            ' Unlike the write handler, this accepts six or more waiting bytes and reads only the
            ' first six.
            If SerialPort1.BytesToRead >= 6 Then
                SerialPort1.Read(SerialBuffer, 0, 6)
                ' If the first six bytes are not the expected reply, the read stops with
                ' CYDEVEXReadCompleted still False.
                If SerialBuffer(0) = 87 And SerialBuffer(1) = 86 Then
                    If J10Version = True Then

                        ' Bytes 2 and 4 are compared with digit characters: Asc(CStr(4)) is the
                        ' code of "4". A "4" with byte 4 above "7", or a "5" with byte 4 below
                        ' "1", counts as an old version. For example, "5" and "2" count as new.
                        ' When J10Version is False, J10OldVersion keeps its earlier value.
                        Select Case SerialBuffer(2)
                            Case Asc(CStr(4))
                                If SerialBuffer(4) > Asc(CStr(7)) Then
                                    J10OldVersion = True
                                Else
                                    J10OldVersion = False
                                End If
                            Case Is < Asc(CStr(4))
                                J10OldVersion = False
                            Case Asc(CStr(5))
                                If SerialBuffer(4) >= Asc(CStr(1)) Then
                                    J10OldVersion = False
                                Else
                                    J10OldVersion = True
                                End If
                            Case Else
                                J10OldVersion = False
                        End Select
                    End If
                    Received = True
                    Exit While
                Else
                    Notice.Text = "J10 Wrong Answer"
                    Exit Sub
                End If
            End If
            FeedbackCount += 1
            If FeedbackCount = 5050 Then
                FeedbackCount = 0
                ProgressBar1.Increment(1)
            End If
        End While

        If Not Received Then
            Notice.Text = "J10 No Feedback"
            Exit Sub
        End If

        ' Exactly 128 frames are expected, and each one has up to 4000 ms to arrive.
        For Data_Pointer = 0 To 127
            Received = False
            StartTime = My.Computer.Clock.TickCount
            While IsTimeUp(StartTime, 4000) = False
                ' A frame always takes 36 bytes from the port, even when its length byte is
                ' smaller than 32.
                If SerialPort1.BytesToRead >= 36 Then
                    index2 = 0
                    SerialPort1.Read(SerialBuffer, index2, 36)
                    ' The header must be 87, an address high byte below 16, the address low byte,
                    ' and a length from 1 to 32, and the block must end inside DataBuffer. For
                    ' example, 87, 2, 0, 32 fills DataBuffer(512) to DataBuffer(543) from frame
                    ' bytes 4 to 35.
                    If SerialBuffer(index2) = 87 And SerialBuffer(index2 + 1) < 16 And SerialBuffer(index2 + 3) <> 0 _
                        AndAlso SerialBuffer(index2 + 3) <= 32 _
                        AndAlso SerialBuffer(index2 + 1) * 256 + SerialBuffer(index2 + 2) + SerialBuffer(index2 + 3) <= DataBuffer.Length Then
                        For index = 0 To SerialBuffer(index2 + 3) - 1

                            DataBuffer(SerialBuffer(index2 + 1) * 256 + SerialBuffer(index2 + 2) + index) = SerialBuffer(index + index2 + 4)
                        Next
                    Else
                        Notice.Text = "Communication Error"
                        Exit Sub
                    End If
                    Received = True
                    Exit While
                End If
            End While

            If Not Received Then
                Notice.Text = "J10 No Response"
                Exit Sub
            End If

            ' IncrementProgressBar1 starts False, so during a write the first block steps the bar
            ' and the 128 blocks add 64 steps in all.
            If ReadFromWrite = False Then
                ProgressBar1.Increment(1)
            Else
                If IncrementProgressBar1 = True Then
                    IncrementProgressBar1 = False
                Else
                    ProgressBar1.Increment(1)
                    IncrementProgressBar1 = True
                End If
            End If
        Next

        ' This is reached only after all 128 frames passed validation.
        CYDEVEXReadCompleted = True
    End Sub

    ''' <summary>
    ''' BuildPrintText runs only after the dialog is accepted, so PrintText holds the form's values
    ''' at the moment printing starts.
    ''' </summary>
    Private Sub PrintButton_Click(ByVal sender As Object, _
    ByVal e As EventArgs) Handles PrintButton.Click

        ' Call the dialog.
        PrintDialog1.Document = PrintDocument1
        Dim dlg_result As DialogResult = _
            PrintDialog1.ShowDialog()

        ' If the user clicked OK, print the document.
        If dlg_result = Windows.Forms.DialogResult.OK Then
            BuildPrintText()
            PrintDocument1.Print()
        End If

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles PrintDocument1.PrintPage

        ' MeasureString fills chars_fit with the number of characters that fit in the margin
        ' bounds. That count is how the text is cut for the next page.
        Dim chars_fit As Integer = 0
        Dim lines_fit As Integer = 0

        ' Mono's printing (libgdiplus) draws the page in points while MarginBounds is in hundredths of an
        ' inch, and keeps one Graphics (and its transform) for every page.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Graphics.Transform = New Drawing.Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)

        ' Find out how many characters will fit in the bounds.
        e.Graphics.MeasureString( _
            PrintText, print_Font, e.MarginBounds.Size, _
            Drawing.StringFormat.GenericTypographic, _
            chars_fit, lines_fit)

        ' Draw the text that will fit within the area
        ' on the page. Mark that we don't have more
        ' pages to print if we've printed all of the text.
        e.Graphics.DrawString(PrintText, print_Font, _
            Drawing.Brushes.Black, _
            e.MarginBounds, _
            Drawing.StringFormat.GenericTypographic)


        ' Remove the portion of the text that fits on this page.
        PrintText = PrintText.Substring(chars_fit)
        ' Each page removes what it printed, so PrintText is empty after the last page and has to
        ' be rebuilt before the next print.
        e.HasMorePages = PrintText.Length > 0

    End Sub

    ''' <summary>
    ''' Fills PrintText: the model name and serial number, then each page the current model shows,
    ''' one setting a line with the text of its label and its value.
    ''' </summary>
    Private Sub BuildPrintText()
        ' Starts again from nothing, which replaces anything a cancelled or finished print left
        ' behind.
        PrintText = "Model Name: " & ModelName.Text & vbCrLf & "Serial Number: " & SerialNumber.Text & vbCrLf
        ' Only the direct children of each TabControl2 page are examined, so controls nested
        ' inside other containers are not listed.
        For Each Page As TabPage In TabControl2.TabPages
            PrintText = PrintText & vbCrLf & "[" & Page.Text & "]" & vbCrLf
            Dim Settings As New List(Of Control), Labels As New List(Of Control), Frames As New List(Of Control)
            For Each Item As Control In Page.Controls
                If Not IsShown(Item) Then Continue For
                If TypeOf Item Is Label Then
                    If Item.Text.Trim() <> "" Then Labels.Add(Item)
                ElseIf TypeOf Item Is RichTextBox Then
                    ' RichTextBox derives from TextBoxBase, so it is tested first to keep frames
                    ' out of the settings.
                    Frames.Add(Item)
                ElseIf TypeOf Item Is ComboBox OrElse TypeOf Item Is CheckBox OrElse TypeOf Item Is TextBoxBase Then
                    Settings.Add(Item)
                End If
            Next
            ' A short label just right of a setting is its unit, not the name of the next one.
            Labels.RemoveAll(Function(Unit) Unit.Text.Trim().Length <= 4 AndAlso Settings.Exists(Function(Item) Item.Right <= Unit.Left + 2 AndAlso _
                Item.Right >= Unit.Left - 15 AndAlso Item.Bottom > Unit.Top AndAlso Item.Top < Unit.Bottom))
            ' Sorting puts settings in reading order: top to bottom, then left to right on the
            ' same Top.
            Settings.Sort(Function(a, b) If(a.Top = b.Top, a.Left - b.Left, a.Top - b.Top))
            For Each Setting As Control In Settings
                Dim Value As String = Setting.Text
                ' Check boxes print Yes or No instead of their caption, because the caption goes
                ' into the label.
                If TypeOf Setting Is CheckBox Then Value = If(CType(Setting, CheckBox).Checked, "Yes", "No")
                PrintText = PrintText & SettingLabel(Labels, Frames, Setting) & ": " & Value & vbCrLf
            Next
        Next
    End Sub

    ''' <summary>
    ''' The nearest label left of the setting on its row, followed by the column label above it, both
    ''' in the setting's frame. Labels are measured by their text, since a page not yet shown has not
    ''' sized them.
    ''' </summary>
    Private Function SettingLabel(ByVal Labels As List(Of Control), ByVal Frames As List(Of Control), ByVal Setting As Control) As String
        Dim RowLabel As Control = Nothing, ColumnLabel As Control = Nothing
        ' Find returns the first RichTextBox whose bounds fully contain the setting, or Nothing if
        ' none does.
        Dim Frame As Control = Frames.Find(Function(Item) Item.Bounds.Contains(Setting.Bounds))
        For Each Item As Control In Labels
            ' A setting outside every frame can take any label on the page, including labels
            ' inside frames.
            If Frame IsNot Nothing AndAlso Not Frame.Bounds.Contains(Item.Location) Then Continue For
            ' Of the labels left of the setting that overlap it vertically, the one with the
            ' greatest Left is kept, which is the nearest.
            If Item.Left < Setting.Left AndAlso Item.Bottom > Setting.Top AndAlso Item.Top < Setting.Bottom Then
                If RowLabel Is Nothing OrElse Item.Left > RowLabel.Left Then RowLabel = Item
            ElseIf Item.Bottom <= Setting.Top + 4 AndAlso Item.Left < Setting.Right AndAlso Item.Left + Item.PreferredSize.Width > Setting.Left Then
                ' Because of the ElseIf, a label already taken as a row label is never a column
                ' label. Among labels above, the lowest one wins.
                If ColumnLabel Is Nothing OrElse Item.Top > ColumnLabel.Top Then ColumnLabel = Item
            End If
        Next
        Dim Text As String = ""
        If RowLabel IsNot Nothing Then Text = RowLabel.Text.Trim()
        ' For example, a row label "Channel 1" and a column label "Frequency" give "Channel 1
        ' Frequency".
        If ColumnLabel IsNot Nothing Then Text = Trim(Text & " " & ColumnLabel.Text.Trim())
        If TypeOf Setting Is CheckBox AndAlso Setting.Text <> "" Then Text = Trim(Text & " " & Setting.Text)
        ' With no label and no check box caption, the control's Name is printed so that each line
        ' still has a key.
        If Text = "" Then Text = Setting.Name
        Return Text
    End Function

    ''' <summary>
    ''' Visible reads False for every control of a page that is not selected; this reads the
    ''' control's own flag, which the page routines set.
    ''' </summary>
    Private Function IsShown(ByVal Item As Control) As Boolean
        ' Two lookups are tried on the Control type: a nonpublic instance field named is_visible,
        ' and otherwise the nonpublic GetState method.
        Dim Flags As System.Reflection.BindingFlags = System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance
        Dim MonoFlag As System.Reflection.FieldInfo = GetType(Control).GetField("is_visible", Flags)
        ' The field's value is returned as the answer whenever the runtime's Control class
        ' declares it.
        If MonoFlag IsNot Nothing Then Return MonoFlag.GetValue(Item)
        ' Otherwise GetState is called with the argument 2, and its result is returned as the
        ' answer.
        Return GetType(Control).GetMethod("GetState", Flags).Invoke(Item, New Object() {2})
    End Function

End Class
