''' <summary>
''' Writes to and reads from the stand-in pager (stubs/start-pager), whose port tests/run names in PAGER_PORT.
''' </summary>
<Collection("Forms")>
Public Class SerialTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub

    ''' <summary>
    ''' Calls the window's MouseDown and then MouseUp handlers for the button, named after it, so
    ''' the write or read runs as a real press would.
    ''' </summary>
    Private Shared Sub Press(ByVal Window As Form, ByVal Button As Button)
        Dim Mouse As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        Run(Window, Button.Name & "_MouseDown", Button, Mouse)
        Run(Window, Button.Name & "_MouseUp", Button, Mouse)
    End Sub

    ''' <summary>Lets the windows run their timers and posted calls until Done holds, for at most five seconds.</summary>
    Private Shared Sub WaitFor(ByVal Done As Func(Of Boolean))
        ' A fixed deadline ends the wait after five seconds if the condition never holds, so the
        ' test fails on its asserts instead of hanging.
        Dim Until As Date = Now.AddSeconds(5)
        Do While Not Done() AndAlso Now < Until
            ' DoEvents pumps the message queue, so the windows' timers and posted calls run on
            ' this thread while the test waits.
            Application.DoEvents()
        Loop
    End Sub

    <Fact>
    Public Sub WhatIsWrittenIsReadBack()
        Dim Main As Form1 = Start(False, Environment.GetEnvironmentVariable("PAGER_PORT"))
        ' The test waits for WriteButton's text to turn black before it expects the connecting
        ' notice and presses the button.
        WaitFor(Function() Main.WriteButton.ForeColor = Color.Black)
        Assert.Equal("Serial Port Connecting", Main.Notice.Text)
        Main.Channel1Name.Text = "FIRE"
        Main.Ch1Address2Yes.Checked = True
        Main.Ch1Address2Tone1MaskedTextBox.Text = " 885.0"
        Main.Ch1Address2Tone2MaskedTextBox.Text = "1000.0"
        Main.Ch2Frequency.Text = "152.0000"
        Press(Main, Main.WriteButton)
        Assert.Equal("CYDEVEX Write Complete", Main.Notice.Text)

        ' Entries are changed before reading, so the asserts can only pass on values that came
        ' back from the pager.
        Main.Channel1Name.Text = "OTHER"
        Main.Ch1Address2Tone1MaskedTextBox.Text = ""
        Main.Ch2Frequency.Text = "153.0000"
        Press(Main, Main.ReadButton)
        Assert.Equal("CYDEVEX Read Complete", Main.Notice.Text)
        Assert.Equal("FIRE", Main.Channel1Name.Text)
        Assert.True(Main.Ch1Address2Yes.Checked)
        Assert.Equal(" 885.0", Main.Ch1Address2Tone1MaskedTextBox.Text)
        Assert.Equal("1000.0", Main.Ch1Address2Tone2MaskedTextBox.Text)
        Assert.Equal("152.0000", Main.Ch2Frequency.Text)
    End Sub

    <Fact>
    Public Sub TheUserEditionOpensOnWhatTheReadMenuRead()
        Dim Main As Form1 = Start(False, Environment.GetEnvironmentVariable("PAGER_PORT"))
        WaitFor(Function() Main.WriteButton.ForeColor = Color.Black)
        Main.Channel1Name.Text = "Dock-7"
        Press(Main, Main.WriteButton)
        Assert.Equal("CYDEVEX Write Complete", Main.Notice.Text)
        ' Finish closes every window and clears the default instances before the user edition
        ' starts on the same port.
        Finish()

        Dim Menu As UserCYDEVEXReadForm = Start(True, Environment.GetEnvironmentVariable("PAGER_PORT"))
        WaitFor(Function() Menu.ReadButton.ForeColor = Color.Black)
        Press(Menu, Menu.ReadButton)
        Assert.Equal("CYDEVEX Read Complete. Please Wait...", Menu.Notice.Text)
        ' The read menu is expected to close itself after reading and leave the values in Form1's
        ' default instance, so Main is fetched again from Forms.
        WaitFor(Function() Menu.IsDisposed)
        Main = Forms.Form1
        ' Channel1Name may be filled only after the menu closes, so the test waits for it before
        ' asserting.
        WaitFor(Function() Main.Channel1Name.Text = "Dock-7")
        Assert.Equal("Dock-7", Main.Channel1Name.Text)
    End Sub
End Class
