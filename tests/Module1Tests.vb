''' <summary>
''' Calls Module1's helpers directly without opening any window, so unlike the other test classes it
''' needs neither the Forms collection nor Finish.
''' </summary>
Public Class Module1Tests

    <Fact>
    Public Sub DivisionChecksAcceptOnlyWholeStepsAboveTheIntermediateFrequency()
        Assert.True(VHFDivisionCheckOk(146.5))
        Assert.False(VHFDivisionCheckOk(146.5001))
        Assert.True(UHFDivisionCheckOk(440.25))
        Assert.False(UHFDivisionCheckOk(440.001))
    End Sub

    <Fact>
    Public Sub ToneFrequencyPairsFailOnlyWhenBothTonesMatch()
        ' Differently padded forms of the same two tones still count as a match, so the pair
        ' fails.
        Assert.False(ToneFrequencyPairNotEqualCheckOK(" 088.5", "1000.0", "  88.5", "1000"))
        Assert.True(ToneFrequencyPairNotEqualCheckOK(" 088.5", "1000.0", " 088.5", "1100.0"))
        ' Two empty masked entries are not treated as a matching pair.
        Assert.True(ToneFrequencyPairNotEqualCheckOK("    .", "1000.0", "    .", "1000.0"))
    End Sub

    <Fact>
    Public Sub ToneFormatAndEnterToneHandlerGiveTheBoxText()
        Assert.Equal(" 088.5", ToneFormat("88.5"))
        Assert.Equal("1000.0", ToneFormat("1000"))
        Assert.Equal(" 100.0", EnterToneHandler(" 100."))
        Assert.Equal(" 885.0", EnterToneHandler("885 . "))
    End Sub

    <Fact>
    Public Sub IsTimeUpOnlyAfterTheTimeHasPassed()
        Dim StartTicks As Integer = My.Computer.Clock.TickCount
        Assert.False(IsTimeUp(StartTicks, 10000))
        ' Moving the start back 2000 ticks makes the elapsed time exceed the 1000 limit without
        ' any waiting.
        Assert.True(IsTimeUp(StartTicks - 2000, 1000))
    End Sub
End Class
