''' <summary>
''' Holds the 4096-byte buffer shared across the program, the radio frequency constants, and helper
''' routines for entering and checking tone and channel values. The tone helpers turn entered text
''' into a fixed six-character layout. They also reject two tone pairs that are identical. The
''' divisibility checks take a frequency in MHz and test it against the channel steps after the
''' intermediate frequency is subtracted. IsTimeUp compares a saved tick count with the current one,
''' allowing for wraparound, so callers can busy-wait with a timeout.
''' </summary>
Module Module1
    ''' <summary>
    ''' The upper bound 4095 gives 4096 elements, which matches EepromSizeInByte.
    ''' </summary>
    Public DataBuffer(4095) As Byte
    Public Const EepromSizeInByte As Integer = 4096

    Public Const IntermediateFrequency As Integer = 21400000

    Public Const VHFDivisionRate2KHz As Short = 2000
    Public Const VHFDivisionRate2K5 As Short = 2500
    Public Const VHFDivisionRate3K125 As Short = 3125
    Public Const VHFDivisionRate10KHz As Short = 10000

    Public Const UHFDivisionRate4KHz As Short = 4000
    Public Const UHFDivisionRate5KHz As Short = 5000
    Public Const UHFDivisionRate6K25 As Short = 6250


    Public Function ToneFrequencyPairNotEqualCheckOK(ByVal Tone1Frequency1 As String, _
                                                     ByVal Tone1Frequency2 As String, _
                                                     ByVal Tone2Frequency1 As String, _
                                                     ByVal Tone2Frequency2 As String) As Boolean
        ' A field that is empty or equals four spaces and a dot counts as not yet entered, so the
        ' check passes without converting anything.
        If (Tone1Frequency1 = "    .") Or (Tone1Frequency2 = "    .") Or (Tone2Frequency1 = "    .") Or (Tone2Frequency2 = "    .") Then
            Return True
        End If
        If (Tone1Frequency1 = "") Or (Tone1Frequency2 = "") Or (Tone2Frequency1 = "") Or (Tone2Frequency2 = "") Then
            Return True
        End If

        Dim Tone1F1, Tone1F2, Tone2F1, Tone2F2 As Single

        Tone1F1 = CSng(Tone1Frequency1)
        Tone1F2 = CSng(Tone1Frequency2)
        Tone2F1 = CSng(Tone2Frequency1)
        Tone2F2 = CSng(Tone2Frequency2)
        ' This fails only when the two pairs match in order. For example, 88.5/100.0 against
        ' 88.5/100.0 returns False, but 88.5/100.0 against 100.0/88.5 returns True.
        If (Tone1F1 = Tone2F1) AndAlso (Tone1F2 = Tone2F2) Then
            Return False  ' Both tone frequency pairs are the same, error...
        End If
        Return True
    End Function

    Function VHFDivisionCheckOk(ByVal VHFForDivisionCheck As Double) As Boolean
        ' The input is in MHz and is scaled to Hz before the IF is subtracted. For example, 145.0
        ' gives 145000000 - 21400000 = 123600000, which is a multiple of 2000, so the result is
        ' True.
        VHFForDivisionCheck = VHFForDivisionCheck * 1000000
        VHFForDivisionCheck = VHFForDivisionCheck - IntermediateFrequency
        If (VHFForDivisionCheck Mod CDbl(VHFDivisionRate2KHz)) = 0 Then GoTo DivisionOK
        If (VHFForDivisionCheck Mod CDbl(VHFDivisionRate2K5)) = 0 Then GoTo DivisionOK
        If (VHFForDivisionCheck Mod CDbl(VHFDivisionRate3K125)) = 0 Then GoTo DivisionOK
        If (VHFForDivisionCheck Mod CDbl(VHFDivisionRate10KHz)) = 0 Then GoTo DivisionOK
        GoTo DivisionNotOK
DivisionOK:
        Return True
DivisionNotOK:
        Return False
    End Function

    Function UHFDivisionCheckOk(ByVal UHFForDivisionCheck As Double) As Boolean
        UHFForDivisionCheck = UHFForDivisionCheck * 1000000
        UHFForDivisionCheck = UHFForDivisionCheck - IntermediateFrequency
        ' For example, 430.0 gives 408600000, which is 102150 × 4000, so it passes on the first
        ' test.
        If (UHFForDivisionCheck Mod CDbl(UHFDivisionRate4KHz)) = 0 Then GoTo DivisionOK
        If (UHFForDivisionCheck Mod CDbl(UHFDivisionRate5KHz)) = 0 Then GoTo DivisionOK
        If (UHFForDivisionCheck Mod CDbl(UHFDivisionRate6K25)) = 0 Then GoTo DivisionOK
        GoTo DivisionNotOK
DivisionOK:
        Return True
DivisionNotOK:
        Return False
    End Function
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Function ToneFormat(ByVal ToneFrequency As String) As String
        Dim ToneFormatAdjust As String = " "
        Dim ToneWorkingBuffer As String = ""
        Dim ToneWorkingBuffer1 As Single

        'Fill in zeroes for non-decimal places.
        ToneWorkingBuffer1 = CSng(ToneFrequency)
        ' For example, "88.5" formats as "0088.5". Only the first zero is then blanked, giving "
        ' 088.5".
        ToneWorkingBuffer = Format(ToneWorkingBuffer1, "0000.0")

        'Replace a leading zero with a blank.
        If Left(ToneWorkingBuffer, 1) = "0" Then
            ToneFormatAdjust = ToneFormatAdjust & Mid(ToneWorkingBuffer, 2, 5)
        Else
            ToneFormatAdjust = ToneWorkingBuffer
        End If
        Return ToneFormatAdjust
    End Function
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public Function EnterToneHandler(ByVal ToneFrequency As String) As String
        Dim EnterToneBuffer As String = ""
        Dim ToneWorkingBufferF As Single
        Dim ToneWorkingBufferS As String
        EnterToneBuffer = ToneFrequency
        Try
            ToneWorkingBufferF = CSng(EnterToneBuffer)
        Catch ex As InvalidCastException
            ' Text that CSng cannot read and that has a space as its fourth character has its
            ' first three characters copied into positions 2–4 of a template with a dot at
            ' position 5.
            ToneWorkingBufferS = EnterToneBuffer
            If Mid(ToneWorkingBufferS, 4, 1) = " " Then
                EnterToneBuffer = "    . "
                Mid(EnterToneBuffer, 2, 1) = Mid(ToneWorkingBufferS, 1, 1)
                Mid(EnterToneBuffer, 3, 1) = Mid(ToneWorkingBufferS, 2, 1)
                Mid(EnterToneBuffer, 4, 1) = Mid(ToneWorkingBufferS, 3, 1)
            End If
        End Try

        If (Mid(EnterToneBuffer, 1, 1) = "0") Then
            Mid(EnterToneBuffer, 1, 1) = " "
        End If

        ' Mid returns an empty string past the end of the text, so a 5-character value such as "
        ' 88.5" becomes " 88.50".
        If (Mid(EnterToneBuffer, 6, 1) = "") Then
            EnterToneBuffer = EnterToneBuffer & "0"
        End If

        If (Mid(EnterToneBuffer, 6, 1) = " ") Then
            Mid(EnterToneBuffer, 6, 1) = "0"
        End If

        Return EnterToneBuffer
    End Function

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'IsTimeUp Function
    Function IsTimeUp(ByVal startTicks As Integer, ByVal MilliSeconds As Integer) As Boolean
        Dim tickStart, tickNow, tickDiff As UInteger
        ' Adding 2^31 shifts the signed tick counts into the unsigned range and keeps their order.
        ' The Else branch measures the gap when the tick counter has wrapped between the start and
        ' now.
        tickStart = CType(startTicks + 2147483648L, UInteger)
        tickNow = CType(My.Computer.Clock.TickCount + 2147483648L, UInteger)
        If tickStart <= tickNow Then tickDiff = CType(tickNow - tickStart, UInteger) Else tickDiff = CType(UInteger.MaxValue - (tickStart - tickNow), UInteger)
        ' The comparison is strictly greater than, so the time is up only after more than
        ' MilliSeconds have passed.
        Return CInt(tickDiff) > MilliSeconds
    End Function
End Module
