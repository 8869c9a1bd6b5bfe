''' <summary>
''' Drives the program against the loopback unit server through StartLikeMain or Connected. Each
''' test clicks frmMon's buttons, runs Main's loop with RunUntil until a flag settles, then checks
''' labels, globals or the server's words. AnswerModals answers the modal boxes a job opens and
''' keeps their texts, so texts(0) is the first box shown. A second StartLikeMain in one test
''' restarts the server and recreates frmMon, so each scenario starts fresh.
''' </summary>
Public Class UnitLinkTests

    <Fact>
    Public Sub ConnectReadsTheUnitType()
        Dim mon = Connected()
        Assert.Equal("切断する", mon.TolConeBtn.Text)
        Assert.Equal("V-ENIF", mon.LblTolType.Text)
        ' A second click on the same button disconnects, restoring the caption and closing the
        ' port.
        mon.TolConeBtn.PerformClick()
        Assert.Equal("接続する", mon.TolConeBtn.Text)
        Assert.False(mon.Com1.PortOpen)
    End Sub

    <Fact>
    Public Sub UnitTypeTenIsFLnetAndTolineMIsRefused()
        Dim mon = StartLikeMain()
        ' Word 0000, set before connecting, decides the reported type: 000A gives the FL-net
        ' interface, while 0001 gives TOLINE-M, which is refused with a box and leaves the port
        ' closed.
        Unit.SetWord("0000=000A")
        mon.TolConeBtn.PerformClick()
        Assert.True(RunUntil(AddressOf Idle))
        Assert.Equal("V-FLIF", mon.LblTolType.Text)
        Assert.Equal("FL-net", mon.EthPROTlbl.Text)

        mon = StartLikeMain()
        Unit.SetWord("0000=0001")
        Dim texts = AnswerModals(Sub()
                                     mon.TolConeBtn.PerformClick()
                                     RunUntil(AddressOf Idle)
                                 End Sub)
        Assert.Contains(texts, Function(t) t.Contains("TOLINE-V専用です"))
        Assert.Equal("TOLINE-M", mon.LblTolType.Text)
        Assert.False(mon.Com1.PortOpen)
    End Sub

    <Fact>
    Public Sub ReadBringsTheUnitsSettings()
        Dim mon = Connected()
        ' These words are seeded after connecting and before the read, so the read must carry them
        ' into labels: 0040 hex shows as "64", 01F4 as "500" and 00C8 as "200".
        Unit.SetWord("03A0=0001") : Unit.SetWord("03A1=0040") : Unit.SetWord("03A4=0201")
        Unit.SetWord("0424=01F4") : Unit.SetWord("0626=0001") : Unit.SetWord("062B=00C8")
        Dim texts = AnswerModals(Sub()
                                     mon.TolPalRdBtn.PerformClick()
                                     RunUntil(Function() TolComCfl = 0)
                                 End Sub)
        Assert.Contains("多重からの設定読み出しが完了しました", texts(0))
        Assert.Equal(1, TolmodVr)
        Assert.Equal(&H201, SlbStDtVr(0))
        Assert.Equal("64", mon.lblGrID.Text)
        Assert.Equal("500", mon.lblLineEst.Text)
        Assert.Equal("ｼｽﾃﾑﾚｼﾞｽﾀで制御", mon.TolDrvlbl.Text)
        Assert.Equal("200", mon.lblTxINTV.Text)
        Assert.Equal("受信局", mon.SType(0).Text)
        Assert.Equal("送信局", mon.SType(1).Text)
    End Sub

    <Fact>
    Public Sub WriteCarriesTheSettingsIntoTheUnit()
        Dim mon = Connected()
        ' The expected words below trace the mapping, for example ToLnDmAr(200, 0) lands at &H525
        ' + 2 * (200 - 128) = &H5B5.
        EndADDVr = 100 : LineEstVr = 7 : SlbStDtVr(5) = &H8104 : ToLnDmAr(200, 0) = &H1234 : TolRes(1) = 1 : EthIPport = 6000
        Dim texts = AnswerModals(Sub()
                                     mon.Command1.PerformClick()
                                     RunUntil(Function() TolComCfl = 0)
                                 End Sub)
        Assert.Contains("多重への設定転送が完了しました", texts(0))
        Assert.Equal(100, Word(&H3A1))
        Assert.Equal(&H8104, Word(&H3A4 + 5))
        Assert.Equal(7, Word(&H424))
        Assert.Equal(&H1234, Word(&H525 + 2 * (200 - 128)))
        Assert.Equal(1, Word(&H626))
        Assert.Equal(6000, Word(&H62A + 21))

        mon = StartLikeMain()
        ' On an FL-net unit the FL fields go into the block at &H62A: offset 12, then 17 for
        ' FL_Reserve3(0) and 25 for FL_Reserve3(8).
        Unit.SetWord("0000=000A")
        mon.TolConeBtn.PerformClick()
        Assert.True(RunUntil(AddressOf Idle))
        FL_TokenMonTM = 100 : FL_Reserve3(0) = &H1111 : FL_Reserve3(8) = &H2222
        texts = AnswerModals(Sub()
                                 mon.Command1.PerformClick()
                                 RunUntil(Function() TolComCfl = 0)
                             End Sub)
        Assert.Contains("多重への設定転送が完了しました", texts(0))
        Assert.Equal(100, Word(&H62A + 12))
        Assert.Equal(&H1111, Word(&H62A + 17))
        Assert.Equal(&H2222, Word(&H62A + 25))
    End Sub

End Class
