Imports System.Net

''' <summary>
''' The program joined to the unit stand-in as Sub Main joins it: the globals that Main sets, the
''' stand-in on COM1, frmMon shown, and Main's loop (DoEvents, DoCom) run until a condition holds.
''' </summary>
Friend Module UnitLink

    Public Unit As UnitStandIn.UnitServer

    Public Function StartLikeMain() As frmMon
        ShipSettingsFiles()
        If Unit IsNot Nothing Then Unit.Stop()
        Unit = New UnitStandIn.UnitServer(IPAddress.Loopback, 0) With {.Log = Sub(s) Return}
        Unit.Start()
        Environment.SetEnvironmentVariable("COM1", "127.0.0.1:" & Unit.Port)
        If MyProject.Forms.frmMon.Com1.PortOpen Then MyProject.Forms.frmMon.CloseComPort()
        MyProject.Forms.frmMon = Nothing
        Dim mon As frmMon = MyProject.Forms.frmMon
        mon.tmrRcvTimeout.Interval = 1000
        mon.tmrRedrawMon.Enabled = True
        ToLnPalChgFl = 0 : ToLnDSPno = 0 : TolAbnrmDsF = 0 : TolAbnrmNow = 0 : TolAbnrmDspFl = 0
        UaTRXFlg = 0 : OfltimRQ = 0 : SlbATCmod = 0 : TolmodVr = 0 : TolComCfl = 0
        OFLdsPNchg = 0 : OFLWordDchg = 0 : OFLWdsVlrs = 0 : OFLscrVlrs = 0
        TolRes(2) = 0 : TolRes(3) = 0 : TolAligDM = 0 : SEQslFLG = 0 : UaPRTmd = 0
        OflMode = 0 : TolUaRXTmCo = 0 : TolUaRXErFl = 0 : ToLnDSPmode = 0 : TolType = 0 : FLSelSub = 0 : Eth_FLSel = 0
        UaTXAddDtcTB = New Object() {"", "03A000850001", "042501000002", "052501050002",
                        "062A001A0003", "000400920000", "009601000000", "019601000000",
                         "029600010000", "000400010000", "000600100000", "001600800000",
                         "000000000000", "000000000000", "000000000000", "029C01000C",
                        "00000004F1", "00040092FC", "00960100FD", "01960100FE", "0296000604",
                         "03A000850E", "04250100F9", "05250105FF", "062A001A18"}
        LoadPref(ProgramDir & PrefFile)
        LoadCom(ProgramDir & ComFile)
        Array.Clear(UaTXrq, 0, UaTXrq.Length)
        UaTXrq(0) = &H10S
        mon.Show()
        Application.DoEvents()
        Return mon
    End Function

    ''' <summary>StartLikeMain, then "接続する" and Main's loop until the unit type is read.</summary>
    Public Function Connected() As frmMon
        Dim mon = StartLikeMain()
        mon.TolConeBtn.PerformClick()
        Assert.True(RunUntil(AddressOf Idle))
        Return mon
    End Function

    Public Function Idle() As Boolean
        Return UaTXrq(0) = 0 And UaPRTmd = 0
    End Function

    ''' <summary>Runs Main's loop until done is true, at most seconds long; returns done.</summary>
    Public Function RunUntil(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim limit As Date = Now.AddSeconds(seconds)
        Do Until done()
            If Now > limit Then Return False
            Application.DoEvents()
            DoCom()
            Threading.Thread.Sleep(1)
        Loop
        Return True
    End Function

    Public Function Word(ByVal address As Integer) As Integer
        Return Unit.Words(address)
    End Function

End Module
