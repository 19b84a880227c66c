''' <summary>
''' A stand-in for the J10 pager, for trying the program without the device. It speaks the pager's
''' side of the serial protocol on its standard input and output (start-pager joins them to a pty
''' with socat) and keeps the pager's 4096-byte memory in the file named on its command line: a
''' new file starts erased (all 0xFF), the file is read again at every wake and written after
''' every stored frame, so it holds the same image as the program's Save file.
'''
''' Usage: mono pager.exe [--version 5.10] MEMORY-FILE
'''
''' Wake: "XXX", then "XXXReadJ10" or "XXXWriteJ10". Either is answered with 6 bytes, "WV" and the
''' four version characters; the program reads bytes 2 and 4 as the version ("5.10": 5 and 1,
''' classed new by ReadEeprom; "4.80" is classed old).
''' Read: then the whole memory as 128 records of 36 bytes: "W", address high, address low,
''' length 32, 32 data bytes.
''' Write: then frames "W", address high, address low, length, data, each stored at its address,
''' until the frame "W" 240 240 0, which is answered with "OK" after a short pause.
''' </summary>
Module Pager
    Const MemorySize As Integer = 4096
    Const RecordLength As Integer = 32
    ' The closing frame carries this in both address bytes and has no data.
    Const ClosingAddress As Integer = 240
    ' The program discards its input right after the closing frame, so "OK" must come later.
    Const OkDelay As Integer = 250
    ' A write that stops sending frames for this long is given up.
    Const FrameTimeout As Integer = 5000

    Const TimedOut As Integer = -2
    Const EndOfInput As Integer = -1

    Dim MemoryFile As String
    Dim Version As String = "5.10"
    Dim Memory(MemorySize - 1) As Byte
    Dim Output As Stream
    ' Bytes from standard input, one at a time; EndOfInput when it closes.
    Dim Received As New BlockingCollection(Of Integer)

    Function Main(ByVal args() As String) As Integer
        Dim i As Integer = 0
        Do While i < args.Length
            If args(i) = "--version" AndAlso i + 1 < args.Length Then
                Version = args(i + 1)
                i += 2
            ElseIf MemoryFile Is Nothing AndAlso Not args(i).StartsWith("--") Then
                MemoryFile = args(i)
                i += 1
            Else
                MemoryFile = Nothing
                Exit Do
            End If
        Loop
        If MemoryFile Is Nothing OrElse Version.Length <> 4 Then
            Console.Error.WriteLine("usage: pager.exe [--version 5.10] MEMORY-FILE  (version: the 4 characters after ""WV"")")
            Return 2
        End If

        LoadMemory()
        Output = Console.OpenStandardOutput()
        Dim Reader As New Thread(AddressOf ReadInput)
        Reader.IsBackground = True
        Reader.Start()
        Log("ready, version " & Version & ", memory " & MemoryFile)

        ' The last characters heard while idle, to spot the wake commands.
        Dim Heard As String = ""
        Dim b As Integer = NextByte(Timeout.Infinite)
        Do Until b = EndOfInput
            Heard = Right(Heard & ChrW(b), 16)
            If Heard.EndsWith("XXXReadJ10") Then
                Heard = ""
                SendMemory()
            ElseIf Heard.EndsWith("XXXWriteJ10") Then
                Heard = ""
                b = TakeFrames()
                If b >= 0 Then Continue Do
            End If
            b = NextByte(Timeout.Infinite)
        Loop
        Return 0
    End Function

    Sub ReadInput()
        Dim Input As Stream = Console.OpenStandardInput()
        Dim Chunk(4095) As Byte
        Dim n As Integer = Input.Read(Chunk, 0, Chunk.Length)
        Do While n > 0
            For i As Integer = 0 To n - 1
                Received.Add(Chunk(i))
            Next
            n = Input.Read(Chunk, 0, Chunk.Length)
        Loop
        Received.Add(EndOfInput)
    End Sub

    ''' <summary>The next byte from the program, TimedOut, or EndOfInput.</summary>
    Function NextByte(ByVal Milliseconds As Integer) As Integer
        Dim b As Integer
        If Not Received.TryTake(b, Milliseconds) Then Return TimedOut
        ' Keeps the end mark for every later call.
        If b = EndOfInput Then Received.Add(EndOfInput)
        Return b
    End Function

    ''' <summary>A new file starts erased; a short one is filled up with 0xFF.</summary>
    Sub LoadMemory()
        For i As Integer = 0 To MemorySize - 1
            Memory(i) = &HFF
        Next
        If File.Exists(MemoryFile) Then
            Dim Stored() As Byte = File.ReadAllBytes(MemoryFile)
            Array.Copy(Stored, Memory, Math.Min(Stored.Length, MemorySize))
        Else
            File.WriteAllBytes(MemoryFile, Memory)
        End If
    End Sub

    Sub Send(ByVal Bytes() As Byte)
        Output.Write(Bytes, 0, Bytes.Length)
        Output.Flush()
    End Sub

    Sub SendAnswer()
        Send(Encoding.ASCII.GetBytes("WV" & Version))
    End Sub

    Sub SendMemory()
        LoadMemory()
        SendAnswer()
        Dim Records((MemorySize \ RecordLength) * (RecordLength + 4) - 1) As Byte
        Dim p As Integer = 0
        For Address As Integer = 0 To MemorySize - 1 Step RecordLength
            Records(p) = AscW("W")
            Records(p + 1) = Address \ 256
            Records(p + 2) = Address Mod 256
            Records(p + 3) = RecordLength
            Array.Copy(Memory, Address, Records, p + 4, RecordLength)
            p += RecordLength + 4
        Next
        Send(Records)
        Log("read: sent " & MemorySize & " bytes")
    End Sub

    ''' <summary>
    ''' Stores the frames of a write until the closing frame. If something else comes instead of a
    ''' frame, the write ends and that byte is returned to be heard as a command; otherwise returns
    ''' TimedOut or EndOfInput.
    ''' </summary>
    Function TakeFrames() As Integer
        LoadMemory()
        SendAnswer()
        Dim Frames As Integer = 0, Stored As Integer = 0
        Do
            Dim b As Integer = NextByte(FrameTimeout)
            If b <> AscW("W") Then
                Log("write: stopped after " & Frames & " frames, no closing frame")
                Return b
            End If
            Dim Header(2) As Integer
            For i As Integer = 0 To 2
                Header(i) = NextByte(FrameTimeout)
                If Header(i) < 0 Then
                    Log("write: frame cut short after " & Frames & " frames")
                    Return Header(i)
                End If
            Next
            Dim Address As Integer = Header(0) * 256 + Header(1)
            Dim Length As Integer = Header(2)
            If Header(0) = ClosingAddress AndAlso Header(1) = ClosingAddress AndAlso Length = 0 Then
                Thread.Sleep(OkDelay)
                Send(Encoding.ASCII.GetBytes("OK"))
                Log("write: " & Frames & " frames, " & Stored & " bytes stored, OK sent")
                Return TimedOut
            End If
            Dim Data(Length - 1) As Byte
            For i As Integer = 0 To Length - 1
                b = NextByte(FrameTimeout)
                If b < 0 Then
                    Log("write: frame cut short after " & Frames & " frames")
                    Return b
                End If
                Data(i) = b
            Next
            If Address + Length <= MemorySize Then
                Array.Copy(Data, 0, Memory, Address, Length)
                File.WriteAllBytes(MemoryFile, Memory)
                Stored += Length
            Else
                Log("write: frame at " & Address & " length " & Length & " lies outside the memory, ignored")
            End If
            Frames += 1
        Loop
    End Function

    Sub Log(ByVal Text As String)
        Console.Error.WriteLine("pager: " & Text)
    End Sub
End Module
