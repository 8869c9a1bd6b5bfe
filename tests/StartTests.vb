Public Class StartTests

    <Fact>
    Public Sub StartLoadsShippedSettingsAndShowsThem()
        ShipSettingsFiles()
        Assert.NotEqual("", LoadPref(ProgramDir & PrefFile))
        Assert.NotEqual("", LoadCom(ProgramDir & ComFile))
        ToLPalDSP()
        Dim mon = MyProject.Forms.frmMon
        Assert.Equal("31", mon.lblGrID.Text)
        Assert.Equal("10", mon.lblLineEst.Text)
        Assert.Equal("マスタ機能 無", mon.lblMode.Text)
        Assert.Equal("192.168.0.10", mon.LblIPaddTol.Text)
        Assert.Equal(1, ComPortNum)
    End Sub

End Class
