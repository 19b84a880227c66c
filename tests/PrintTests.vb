''' <summary>
''' Runs Form1's BuildPrintText on the factory edition's starting settings and checks PrintText:
''' model and serial first, a page heading and a frequency, with one entry left out.
''' </summary>
<Collection("Forms")>
Public Class PrintTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub

    <Fact>
    Public Sub PrintTextNamesEachShownSettingWithItsLabel()
        Dim Main As Form1 = Start(False)
        Run(Main, "BuildPrintText")
        Assert.StartsWith("Model Name: A4A1WDA2152B" & vbCrLf & "Serial Number: 911000011", Main.PrintText)
        Assert.Contains("[General 5]", Main.PrintText)
        Assert.Contains("Frequency: 461.0000", Main.PrintText)
        Assert.DoesNotContain("Position 4", Main.PrintText)
    End Sub
End Class
