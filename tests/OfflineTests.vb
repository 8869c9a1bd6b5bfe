''' <summary>
''' Covers two unit commands issued from the main window of a connected simulated unit. The first is
''' the offline simulation, where typed data, status ticks and alarm checks reach the unit as words.
''' The second is the slave automatic setting, which ends when the unit reports completion. Word
''' reads a unit word, so each step is checked at the unit's side.
''' </summary>
Public Class OfflineTests

    <Fact>
    Public Sub OfflineSimulationSendsTypedDataStatusAndAlarmsThenRestoresTheMode()
        Dim mon = Connected()
        ' TolPalRdBtn reads this &H3A0 value of 2 back as offline mode.
        Unit.SetWord("03A0=0002")
        AnswerModals(Sub()
                         mon.TolPalRdBtn.PerformClick()
                         RunUntil(Function() TolComCfl = 0 And Idle())
                     End Sub)
        Assert.Equal("オフライン(模擬動作)", mon.lblMode.Text)

        mon.Command1.PerformClick()
        Assert.Equal(2, OflMode)
        Assert.True(RunUntil(AddressOf Idle))

        ' The typed bytes combine as &H1234 in word &H96, with the upper field in the high byte.
        mon.IoBtUTx(0).Text = "12" : mon.IoBtDTx(0).Text = "34"
        mon.cmdMon.PerformClick()
        Assert.True(RunUntil(Function() Word(&H96) = &H1234))

        ' Ticking boxes 0 and 9 yields &H21 in word 4.
        mon.UnSTOfChk(0).Checked = True : mon.UnSTOfChk(9).Checked = True
        mon.TolPalRdBtn.PerformClick()
        Assert.True(RunUntil(Function() Word(4) = &H21))

        AnswerModals(Sub() mon.EmDspBtn.PerformClick(),
                     Sub(f)
                         Dim alm = TryCast(f, frmAlmDisp)
                         If alm Is Nothing Then Return
                         ' Ticking alarm check 3 sends 8, which is bit 3, to word &H296.
                         alm.Check1(3).Checked = True
                         alm.Command1.PerformClick()
                     End Sub)
        Assert.True(RunUntil(Function() Word(&H296) = 8))

        ' With SbTolmodVr at 1, the button ends offline mode, relabels itself and sends mode 1 to
        ' word &H3A0.
        SbTolmodVr = 1
        RunUntil(AddressOf Idle)
        mon.ToLPalBtn.PerformClick()
        Assert.Equal(0, OflMode)
        Assert.Equal("多重設定", mon.ToLPalBtn.Text)
        Assert.True(RunUntil(Function() Word(&H3A0) = 1 And Idle()))
    End Sub

    <Fact>
    Public Sub SlaveAutomaticSettingEndsWhenTheUnitReportsIt()
        Dim mon = Connected()
        SlbATCVr = 1 : SlbATCmod = 1
        Dim texts = AnswerModals(Sub()
                                     mon.Command1.PerformClick()
                                     Assert.Equal(2, SlbATCmod)
                                     Assert.False(mon.cmdMon.Visible)
                                     RunUntil(Function() Word(&H3A3) = 1 And Idle())
                                     ' The unit reports completion through &H625 = 1. The asserts
                                     ' then see station word 0201 copied into SlbStDtVr(0), and
                                     ' both &H625 and &H3A3 cleared.
                                     Unit.SetWord("03A4=0201") : Unit.SetWord("0625=0001")
                                     RunUntil(Function() TolComCfl = 0)
                                 End Sub)
        Assert.Contains(texts, Function(t) t.Contains("子局機能自動設定が完了しました"))
        Assert.Equal(0, SlbATCmod)
        Assert.Equal(0, Word(&H625))
        Assert.Equal(0, Word(&H3A3))
        Assert.Equal(&H201, SlbStDtVr(0))
        Assert.Equal("送信局", mon.SType(1).Text)
        Assert.True(mon.cmdMon.Visible)
    End Sub

End Class
