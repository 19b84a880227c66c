' Converts between form values and the bytes of the shared DataBuffer array, and loads that array
' from a file. Each Spool routine writes a value at a given offset and its Restore partner reads
' it back: plain characters, packed BCD frequencies, tones stored in tenths over two bytes, and a
' flag byte holding priority, duty, address and cadence. Loading fills the buffer from a file,
' sets J10OldVersion, then calls RestoreDataBuffer.
Imports System.Text
Imports System.IO
Imports System.IO.Ports


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' SpoolDataMemory needs at least DataLengthInByte characters, or the indexing throws.
    ''' </summary>
    Sub SpoolDataBufferInHex(ByVal DataBufferLocation As Integer, ByVal DataLengthInByte As Byte, ByVal SpoolDataMemory As String)
        Dim i As Integer
        For i = 0 To DataLengthInByte - 1
            DataBuffer(DataBufferLocation + i) = Asc(SpoolDataMemory(i))
        Next i
    End Sub


    ''' <summary>
    ''' A byte of 255 ends the text early, so a field filled with 255 restores as an empty string.
    ''' </summary>
    Function RestoreDataBufferInHex(ByVal DataBufferLocation As Integer, ByVal DataLengthInByte As Byte) As String
        Dim i As Integer
        RestoreDataBufferInHex = ""
        For i = 0 To DataLengthInByte - 1
            If DataBuffer(DataBufferLocation + i) = 255 Then Exit For
            RestoreDataBufferInHex = RestoreDataBufferInHex & ChrW(DataBuffer(DataBufferLocation + i))
        Next i
    End Function

    ''' <summary>
    ''' Scans backward, skipping trailing spaces until another byte appears, then prepends every
    ''' byte before it, inner spaces kept; it stops at the 255 nearest the end. Bytes 65 66 32 32
    ''' give "AB".
    ''' </summary>
    Function RestoreDataBufferTruncate(ByVal DataBufferLocation As Integer, ByVal DataLengthInByte As Byte) As String
        Dim TrailingFlag As Boolean
        Dim i As Integer
        RestoreDataBufferTruncate = ""
        TrailingFlag = False
        For i = DataLengthInByte - 1 To 0 Step -1
            If DataBuffer(DataBufferLocation + i) = 255 Then Exit For
            If TrailingFlag = True Then
                RestoreDataBufferTruncate = ChrW(DataBuffer(DataBufferLocation + i)) & RestoreDataBufferTruncate
            Else
                If DataBuffer(DataBufferLocation + i) <> 32 Then
                    TrailingFlag = True
                    RestoreDataBufferTruncate = ChrW(DataBuffer(DataBufferLocation + i))
                End If
            End If
        Next i
    End Function

    ''' <summary>
    ''' Each digit is its character code minus 48, and the character second from the end is skipped.
    ''' For "123.4" the '.' is skipped: byte 0 gets &amp;H34 and byte 1 gets &amp;H12.
    ''' </summary>
    Sub SpoolDataBufferTestFrequencyInBCD(ByVal DataBufferLocation As Integer, ByVal DataLengthInByte As Byte, ByVal SpoolDataMemory As String)
        DataBuffer(DataBufferLocation) = Asc(SpoolDataMemory(DataLengthInByte - 1)) - 48
        DataBuffer(DataBufferLocation) = DataBuffer(DataBufferLocation) + (Asc(SpoolDataMemory(DataLengthInByte - 3)) - 48) * 16
        DataBuffer(DataBufferLocation + 1) = Asc(SpoolDataMemory(DataLengthInByte - 4)) - 48
        DataBuffer(DataBufferLocation + 1) = DataBuffer(DataBufferLocation + 1) + (Asc(SpoolDataMemory(DataLengthInByte - 5)) - 48) * 16
    End Sub

    ''' <summary>
    ''' Returns the four digits with no point: &amp;H34 and &amp;H12 give "1234".
    ''' </summary>
    Function RestoreDataBufferTestFrequencyInBCD(ByVal DataBufferLocation As Integer) As String
        RestoreDataBufferTestFrequencyInBCD = ""
        RestoreDataBufferTestFrequencyInBCD = RestoreDataBufferTestFrequencyInBCD & Hex(DataBuffer(DataBufferLocation + 1) \ 16)
        RestoreDataBufferTestFrequencyInBCD = RestoreDataBufferTestFrequencyInBCD & Hex(DataBuffer(DataBufferLocation + 1) Mod 16)
        RestoreDataBufferTestFrequencyInBCD = RestoreDataBufferTestFrequencyInBCD & Hex(DataBuffer(DataBufferLocation) \ 16)
        RestoreDataBufferTestFrequencyInBCD = RestoreDataBufferTestFrequencyInBCD & Hex(DataBuffer(DataBufferLocation) Mod 16)
    End Function

    ''' <summary>
    ''' Takes a "000.0000" string, skips the '.', and packs seven digits with the most significant
    ''' in byte 3. Byte 0 holds only the last digit, in its high nibble: "146.5200" gives &amp;H00,
    ''' &amp;H20, &amp;H65, &amp;H14.
    ''' </summary>
    Sub SpoolDataBufferChannelFrequencyInBCD(ByVal DataBufferLocation As Integer, ByVal DataLengthInByte As Byte, ByVal SpoolDataMemory As String)
        DataBuffer(DataBufferLocation) = (Asc(SpoolDataMemory(DataLengthInByte - 1)) - 48) * 16
        DataBuffer(DataBufferLocation + 1) = Asc(SpoolDataMemory(DataLengthInByte - 2)) - 48
        DataBuffer(DataBufferLocation + 1) = DataBuffer(DataBufferLocation + 1) + (Asc(SpoolDataMemory(DataLengthInByte - 3)) - 48) * 16
        DataBuffer(DataBufferLocation + 2) = Asc(SpoolDataMemory(DataLengthInByte - 4)) - 48
        DataBuffer(DataBufferLocation + 2) = DataBuffer(DataBufferLocation + 2) + (Asc(SpoolDataMemory(DataLengthInByte - 6)) - 48) * 16
        DataBuffer(DataBufferLocation + 3) = Asc(SpoolDataMemory(DataLengthInByte - 7)) - 48
        DataBuffer(DataBufferLocation + 3) = DataBuffer(DataBufferLocation + 3) + (Asc(SpoolDataMemory(DataLengthInByte - 8)) - 48) * 16
    End Sub

    ''' <summary>
    ''' Reads the seven nibbles as "1465200", divides by 10000 and formats 146.52 as "146.5200". A
    ''' nibble above 9 yields a letter that CDbl cannot convert.
    ''' </summary>
    Function RestoreDataBufferChannelFrequencyInBCD(ByVal DataBufferLocation As Integer) As String
        Dim ChannelFrequency As Single
        RestoreDataBufferChannelFrequencyInBCD = ""
        RestoreDataBufferChannelFrequencyInBCD = RestoreDataBufferChannelFrequencyInBCD & Hex(DataBuffer(DataBufferLocation + 3) \ 16)
        RestoreDataBufferChannelFrequencyInBCD = RestoreDataBufferChannelFrequencyInBCD & Hex(DataBuffer(DataBufferLocation + 3) Mod 16)
        RestoreDataBufferChannelFrequencyInBCD = RestoreDataBufferChannelFrequencyInBCD & Hex(DataBuffer(DataBufferLocation + 2) \ 16)
        RestoreDataBufferChannelFrequencyInBCD = RestoreDataBufferChannelFrequencyInBCD & Hex(DataBuffer(DataBufferLocation + 2) Mod 16)
        RestoreDataBufferChannelFrequencyInBCD = RestoreDataBufferChannelFrequencyInBCD & Hex(DataBuffer(DataBufferLocation + 1) \ 16)
        RestoreDataBufferChannelFrequencyInBCD = RestoreDataBufferChannelFrequencyInBCD & Hex(DataBuffer(DataBufferLocation + 1) Mod 16)
        RestoreDataBufferChannelFrequencyInBCD = RestoreDataBufferChannelFrequencyInBCD & Hex(DataBuffer(DataBufferLocation + 0) \ 16)
        RestoreDataBufferChannelFrequencyInBCD = CDbl(RestoreDataBufferChannelFrequencyInBCD) / 10000
        ChannelFrequency = CSng(RestoreDataBufferChannelFrequencyInBCD)
        RestoreDataBufferChannelFrequencyInBCD = Format(ChannelFrequency, "000.0000")

    End Function


    Function RestoreDataBufferToneInValue(ByVal DataBufferLocation As Integer) As String
        Dim ToneValue As Single
        RestoreDataBufferToneInValue = " "
        Dim ToneInString As String = ""
        ' Zero in both bytes means no tone, shown as the "    ." marker that
        ' SpoolDataBufferToneInValue checks for.
        If DataBuffer(DataBufferLocation) = 0 And DataBuffer(DataBufferLocation + 1) = 0 Then
            RestoreDataBufferToneInValue = "    ."
        Else
            ' The tone is tenths, low byte first, with 256 as the weight of the
            ' high byte: bytes 210 and 4 give 1234, which is 123.4.
            ToneValue = CSng(CDec(CInt(DataBuffer(DataBufferLocation)) + (CInt(DataBuffer(DataBufferLocation + 1))) * 256) / 10)
            ToneInString = Format(ToneValue, "0000.0")
            ' Only the first leading zero becomes a space: 67.0 gives " 067.0".
            If Strings.Left(ToneInString, 1) = "0" Then
                RestoreDataBufferToneInValue = RestoreDataBufferToneInValue & Mid(ToneInString, 2, 5)
            Else
                RestoreDataBufferToneInValue = ToneInString
            End If

        End If
    End Function


    Sub SpoolDataBufferToneInValue(ByVal DataBufferLocation As Integer, ByVal SpoolTone1 As String, ByVal SpoolTone2 As String, ByVal SpoolAddressYes As Boolean, ByVal SpoolOffDuty As Boolean, ByVal SpoolPriority As Boolean, ByVal SpoolCadence As Integer)
        ' Either tone holding the marker clears both.
        If SpoolTone1 = "    ." Or SpoolTone2 = "    ." Then
            DataBuffer(DataBufferLocation) = 0
            DataBuffer(DataBufferLocation + 1) = 0
            DataBuffer(DataBufferLocation + 2) = 0
            DataBuffer(DataBufferLocation + 3) = 0
        Else
            ' Tenths, low byte first: 123.4 gives 1234, so 210 and 4.
            DataBuffer(DataBufferLocation) = CDbl(SpoolTone1) * 10 Mod 256
            DataBuffer(DataBufferLocation + 1) = Int(CDbl(SpoolTone1) * 10 / 256)
            DataBuffer(DataBufferLocation + 2) = CDbl(SpoolTone2) * 10 Mod 256
            DataBuffer(DataBufferLocation + 3) = Int(CDbl(SpoolTone2) * 10 / 256)
        End If
        ' Flags: 64 priority, 32 set when not off duty, 16 address; the cadence code goes in the
        ' low nibble.
        DataBuffer(DataBufferLocation + 4) = 0
        If SpoolPriority = True Then DataBuffer(DataBufferLocation + 4) += 64
        If SpoolOffDuty = False Then DataBuffer(DataBufferLocation + 4) += 32
        If SpoolAddressYes = True Then DataBuffer(DataBufferLocation + 4) += 16
        ' Cadence 6 maps to 4, cadences 4 and 5 move up one, then 1 is added: cadence 6 gives
        ' nibble 5, cadence 4 gives 6.
        If SpoolCadence = 6 Then
            SpoolCadence = 4
        ElseIf SpoolCadence > 3 Then
            SpoolCadence += 1
        End If
        DataBuffer(DataBufferLocation + 4) += SpoolCadence + 1
    End Sub

    ''' <summary>
    ''' The flag readers subtract each bit they find, changing the buffer byte. Integer division
    ''' isolates a bit only when higher bits are clear, so call RestoreDataBufferPriority, then
    ''' RestoreDataBufferOffDuty, then RestoreDataBufferAddressYes. Example: 117 gives True here,
    ''' leaving 53.
    ''' </summary>
    Function RestoreDataBufferPriority(ByVal DataBufferLocation As Integer) As Boolean
        ' Bit 128 is dropped before bit 64 is tested.
        If Int(DataBuffer(DataBufferLocation) / &H80) <> 0 Then DataBuffer(DataBufferLocation) -= &H80
        If Int(DataBuffer(DataBufferLocation) / 64) <> 0 Then
            DataBuffer(DataBufferLocation) -= 64
            RestoreDataBufferPriority = True
        Else
            RestoreDataBufferPriority = False
        End If
    End Function

    ''' <summary>
    ''' Returns the inverse of bit 32: 53 gives False, leaving 21.
    ''' </summary>
    Function RestoreDataBufferOffDuty(ByVal DataBufferLocation As Integer) As Boolean
        If Int(DataBuffer(DataBufferLocation) / 32) <> 0 Then
            DataBuffer(DataBufferLocation) -= 32
            RestoreDataBufferOffDuty = False
        Else
            RestoreDataBufferOffDuty = True
        End If
    End Function

    ''' <summary>
    ''' 21 gives True, leaving 5.
    ''' </summary>
    Function RestoreDataBufferAddressYes(ByVal DataBufferLocation As Integer) As Boolean
        If Int(DataBuffer(DataBufferLocation) / 16) <> 0 Then
            DataBuffer(DataBufferLocation) -= 16
            RestoreDataBufferAddressYes = True
        Else
            RestoreDataBufferAddressYes = False
        End If
    End Function

    ''' <summary>
    ''' Uses only the low nibble, so the flag readers' order does not matter here. Nibble 0 clamps
    ''' to 0; nibble 5 gives 6, and nibbles 6 and 7 give 4 and 5.
    ''' </summary>
    Function RestoreDataBufferCadence(ByVal DataBufferLocation As Integer) As Byte
        Dim BitCadence As Integer
        BitCadence = (DataBuffer(DataBufferLocation) Mod 16) - 1
        If BitCadence < 0 Then BitCadence = 0
        If BitCadence = 4 Then
            RestoreDataBufferCadence = 6
        ElseIf BitCadence > 3 Then
            RestoreDataBufferCadence = BitCadence - 1
        Else
            RestoreDataBufferCadence = BitCadence
        End If

    End Function

    Private Sub LoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Click
        Dim OpenFile As New OpenFileDialog
        If OpenFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' FileShare.ReadWrite lets other handles read or write the file while it is open here.
            Dim BinaryReader As New BinaryReader(File.Open(OpenFile.FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite), System.Text.Encoding.Default)
            ' The count read is not checked; bytes past the end of a file shorter than 4096 keep
            ' their previous values.
            BinaryReader.Read(DataBuffer, 0, 4096)
            BinaryReader.Close()


            ' J10OldVersion is True only when this byte is 255 and the byte 84 before it is 50,
            ' and it is set before RestoreDataBuffer runs.
            If DataBuffer(F1ChannelLocation) = 255 Then
                If DataBuffer(F1ChannelLocation - 84) = 50 Then
                    J10OldVersion = True
                Else
                    J10OldVersion = False
                End If
            Else
                J10OldVersion = False
            End If


            RestoreDataBuffer()

        End If
    End Sub

End Class
