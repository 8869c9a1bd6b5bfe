''' <summary>
''' Checks two ways out of pending work on the main window: the cancel button, which drops unsent
''' settings changes and restores both buttons, and closing the window while the port is open.
''' </summary>
Public Class CancelExitTests

    <Fact>
    Public Sub CancelGreysTheWriteAndFileButtonsAndHidesItself()
        Dim mon = StartLikeMain()
        ToLnPalChgFl = 1
        ToLPalDSP()
        ' A red Command1 that is also disabled is the state a settings change leaves, so the click
        ' below must reset both the colour and the enabled flag.
        mon.Command1.BackColor = Drawing.ColorTranslator.FromOle(&HFF)
        mon.Command1.Enabled = False
        Assert.True(mon.TolFlcansBtn.Visible)

        mon.TolFlcansBtn.PerformClick()

        Assert.Equal(&HC0C0C0, Drawing.ColorTranslator.ToOle(mon.Command1.BackColor))
        Assert.Equal(&HC0C0C0, Drawing.ColorTranslator.ToOle(mon.FileWBtn.BackColor))
        Assert.False(mon.TolFlcansBtn.Visible)
        Assert.True(mon.Command1.Enabled)
        Assert.Equal(0, ToLnPalChgFl)
        mon.Close()
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowEndsTheLoopWithThePortClosed()
        Dim mon = Connected()
        ' Cleared first, so the assertion after Close can only pass if closing the window set it.
        GoodbyKiss = False
        Assert.True(mon.Com1.PortOpen)
        mon.Close()
        Assert.True(GoodbyKiss)
        Assert.False(mon.Com1.PortOpen)
    End Sub

End Class
