''' <summary>
''' Tests the station settings dialog, reached by clicking a station label or by pressing SlbPaBtn.
''' Each station owns one byte of SlbStDtVr, two stations to a word with the even station in the low
''' byte. From the values asserted here, type receive is &amp;H01, send is &amp;H02 and monitor is
''' &amp;H04, with hold at &amp;H80 and double check at &amp;H40. NotMonitoring zeroes the display
''' and monitoring modes before each test.
''' </summary>
Public Class FrmSlbPalTests

    ' Raises the control's Click event as a mouse click on the main window would.
    Private Shared Sub ClickOn(ByVal c As Control)
        ' Labels have no PerformClick and OnClick is protected, so reflection calls it.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Sub NotMonitoring()
        ToLnDSPmode = 0 : TolmodVr = 0 : SlbATCmod = 0 : ToLnDspTp = 0
        FLSelSub = 0 : Eth_FLSel = 1
    End Sub

    <Fact>
    Public Sub StationClickSetsOddStationToReceiveWithHoldAndDoubleCheck()
        NotMonitoring()
        ' Page 1 starts the label rows at station 32, so label 5 is station 37, which is why the
        ' dialog opens on "37".
        ToLnDSPno = 1
        ' Word 18 holds station 36 (low byte, send station) and station 37 (high byte, flag output).
        SlbStDtVr(18) = &H302
        Dim mon = MyProject.Forms.frmMon
        Dim opened As String = Nothing
        AnswerModals(Sub() ClickOn(mon.EMjSelLb(5)),
            Sub(f)
                Dim dlg = DirectCast(f, frmSlbPal)
                opened = dlg.SlbNoComb.Text
                dlg.StTypeComb.SelectedIndex = 1
                dlg.EMjSelComb.SelectedIndex = 1
                dlg.Rsg2Comb.SelectedIndex = 1
                dlg.HnENTBt.PerformClick()
            End Sub)
        Assert.Equal("37", opened)
        Assert.Equal(0, SlbChDt)
        ' Only the high byte changes: 03 becomes C1, which is receive 01 plus hold 80 plus double
        ' check 40. Station 36's 02 stays as it was.
        Assert.Equal(&HC102, SlbStDtVr(18))
        Assert.Equal("受信局", mon.SType(5).Text)
        Assert.Equal("データ保持", mon.EMjSelLb(5).Text)
        Assert.Equal("有", mon.lblRsg2(5).Text)
        Assert.Equal("送信局", mon.SType(4).Text)
        Assert.Equal(1, ToLnPalChgFl)
    End Sub

    <Fact>
    Public Sub ChosenStationShowsItsValuesAndSendStationKeepsOnlyTheHoldBit()
        NotMonitoring()
        ToLnDSPno = 1
        ' Station 36: monitor station with hold and double check; station 37: receive station.
        SlbStDtVr(18) = &H1C4
        SlbChDt = 0
        Dim mon = MyProject.Forms.frmMon
        Dim opened As String = Nothing
        Dim shown As String = Nothing
        AnswerModals(Sub() ClickOn(mon.SlbPaBtn),
            Sub(f)
                Dim dlg = DirectCast(f, frmSlbPal)
                opened = dlg.SlbNoComb.Text
                ' Index 36 selects station 36, whose byte C4 (monitor 04, hold 80, double check
                ' 40) the dialog shows.
                dlg.SlbNoComb.SelectedIndex = 36
                shown = dlg.StTypeComb.Text & " " & dlg.EMjSelComb.Text & " " & dlg.Rsg2Comb.Text
                dlg.StTypeComb.SelectedIndex = 2
                dlg.HnENTBt.PerformClick()
            End Sub)
        Assert.Equal("0", opened)
        Assert.Equal("モニタ局 データ保持 有", shown)
        ' Switching station 36 to send keeps hold but drops double check, so C4 becomes 82, while
        ' station 37's 01 stays.
        Assert.Equal(&H182, SlbStDtVr(18))
        Assert.Equal("送信局", mon.SType(4).Text)
        Assert.Equal("データ保持", mon.EMjSelLb(4).Text)
        ' A send station shows no double-check text.
        Assert.Equal("", mon.lblRsg2(4).Text)
        Assert.Equal("受信局", mon.SType(5).Text)
    End Sub

End Class
