''' <summary>
''' Starts the program as Main would, redraws with ToLPalDSP, then checks that the shipped settings
''' files' values reach frmMon's labels and ComPortNum.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartLoadsShippedSettingsAndShowsThem()
        Dim mon = StartLikeMain()
        ToLPalDSP()
        Assert.Equal("31", mon.lblGrID.Text)
        Assert.Equal("10", mon.lblLineEst.Text)
        Assert.Equal("マスタ機能 無", mon.lblMode.Text)
        Assert.Equal("192.168.0.10", mon.LblIPaddTol.Text)
        Assert.Equal(1, ComPortNum)
    End Sub

End Class
