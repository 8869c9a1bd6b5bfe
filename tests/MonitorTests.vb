''' <summary>
''' Runs the monitor against the simulated unit that Connected provides. Unit.SetWord writes a unit
''' word given as hex address=value, pressing cmdMon starts monitoring, and RunUntil waits for a
''' condition. The words are traced into the display fields for each display type and page, into the
''' alarm button and alarm window, and, once the unit stops, into the communication error after ten
''' unanswered tries. LinkLost shortens the receive timeout for those tests and restores it
''' afterwards.
''' </summary>
Public Class MonitorTests

    <Fact>
    Public Sub MonitorShowsTheUnitsDataAndStatusEachCycle()
        Dim mon = Connected()
        Unit.SetWord("03A4=0201")
        ' Word &H96 = &H12A5 is split by byte: the low byte A5 shows in the first lower field and
        ' the high byte 12 in the first upper field. Word &H29D puts 5A into the second upper
        ' field.
        Unit.SetWord("0096=12A5") : Unit.SetWord("029D=5A00") : Unit.SetWord("0004=0011")
        mon.cmdMon.PerformClick()
        Assert.Equal("モニタ停止", mon.cmdMon.Text)
        Assert.False(mon.Command1.Visible)
        Assert.True(RunUntil(Function() mon.IoBtDTx(0).Text = "A5" And mon.UnitSTTx.Text.Contains("多重通信運転")))
        Assert.Equal("12", mon.IoBtUTx(0).Text)
        Assert.True(RunUntil(Function() mon.IoBtUTx(1).Text = "5A"))
        Assert.Contains("ボードレディ", mon.UnitSTTx.Text)
        Assert.Equal(Color.FromArgb(0, 0, &HF0), mon.Controls("IOPLED0").BackColor)
        Assert.Equal(Color.FromArgb(192, 192, 192), mon.Controls("IOPLED1").BackColor)

        ' The high byte becomes 00, so the upper field must change on a later cycle.
        Unit.SetWord("0096=0001")
        Assert.True(RunUntil(Function() mon.IoBtUTx(0).Text = "00"))

        Unit.SetWord("00B6=BEEF")
        ' OnScroll is protected, so a LargeIncrement to 32 is raised by reflection. The page
        ' becomes 1 with station 32 in the first row, read from word &HB6, which is &H96 + 32,
        ' giving BE.
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(mon.VScroll1, New Object() {New ScrollEventArgs(ScrollEventType.LargeIncrement, 32)})
        Assert.Equal(1, ToLnDSPno)
        Assert.Equal("32", mon.lblUID(0).Text)
        Assert.True(RunUntil(Function() mon.IoBtUTx(0).Text = "BE"))

        ' Display type 1 reads a block &H100 higher, so station 32's word moves to &H1B6.
        mon.DspTpComb.SelectedIndex = 1
        Unit.SetWord("01B6=C300")
        Assert.True(RunUntil(Function() mon.IoBtUTx(0).Text = "C3"))

        ' Type 2 shows one digit per station from word &H26: 0302 gives 2 for the first field and
        ' 3 for the second.
        mon.DspTpComb.SelectedIndex = 2
        Unit.SetWord("0026=0302")
        Assert.True(RunUntil(Function() mon.IoBtDTx(0).Text = "2" And mon.IoBtDTx(1).Text = "3"))

        mon.DspTpComb.SelectedIndex = 3
        ' Type 3 splits &H8001 into 80 in the upper field and 01 in the lower field of the same
        ' row.
        Unit.SetWord("0006=8001")
        Assert.True(RunUntil(Function() mon.IoBtUTx(0).Text = "80" And mon.IoBtDTx(0).Text = "01"))

        mon.cmdMon.PerformClick()
        Assert.Equal("モニタ開始", mon.cmdMon.Text)
        Assert.True(mon.Command1.Visible)
    End Sub

    <Fact>
    Public Sub AlarmTurnsTheButtonRedAndTheWindowShowsBitsAndHistory()
        Dim mon = Connected()
        ' &H201 becomes TolAbnrmNow, and the history words 000C and 001F are shown as the decimal
        ' codes E12 and E31.
        Unit.SetWord("0296=0201") : Unit.SetWord("0297=000C") : Unit.SetWord("0298=001F")
        mon.cmdMon.PerformClick()
        Assert.True(RunUntil(Function() TolAbnrmNow = &H201 And mon.EmDspBtn.BackColor.ToArgb() = Color.Red.ToArgb()))
        Assert.Contains("異常発生", mon.EmDspBtn.Text)
        Dim rows As New List(Of String)
        AnswerModals(Sub() mon.EmDspBtn.PerformClick(),
                     Sub(f)
                         Dim alm = TryCast(f, frmAlmDisp)
                         If alm Is Nothing Then Return
                         For i As Short = 0 To 11 : rows.Add(alm.NowIjou(i).Text) : Next
                         For i As Short = 0 To 4 : rows.Add(alm.IjouRai(i).Text) : Next
                     End Sub)
        ' Bits 0 and 9 of &H201 mark the first and tenth current-alarm rows with ●, while an unset
        ' row starts with a full-width space.
        Assert.StartsWith("●", rows(0))
        Assert.StartsWith("　", rows(1))
        Assert.StartsWith("●", rows(9))
        Assert.Contains("Ｅ１２", rows(12))
        Assert.Contains("Ｅ３１", rows(13))
        Assert.Equal("3", rows(14))
    End Sub

    ''' <summary>
    ''' Monitoring on, then the unit stops: Main's loop runs until the ten unanswered tries end
    ''' in the communication error; answer gets the alarm window that opens. Returns the texts of
    ''' the windows that opened.
    ''' </summary>
    Private Shared Function LinkLost(ByVal answer As Action(Of frmAlmDisp)) As List(Of String)
        Dim mon = Connected()
        ' 50 ms instead of 1000 shortens the ten timeouts, and Finally restores the normal value
        ' for other tests.
        mon.tmrRcvTimeout.Interval = 50
        mon.cmdMon.PerformClick()
        Unit.Stop()
        Try
            Return AnswerModals(Sub() RunUntil(Function() TolUaRXErFl = 1, 20),
                                Sub(f)
                                    If TypeOf f Is frmAlmDisp Then answer(CType(f, frmAlmDisp))
                                End Sub)
        Finally
            mon.tmrRcvTimeout.Interval = 1000
        End Try
    End Function

    <Fact>
    Public Sub TenUnansweredTriesOpenTheAlarmWindowWithE31()
        Dim colours As New List(Of Integer)
        Dim texts = LinkLost(Sub(alm)
                                 ' The colours are read while the alarm window is open, before
                                 ' LinkLost returns.
                                 colours.Add(alm.NowIjou(9).BackColor.ToArgb())
                                 colours.Add(alm.NowIjou(0).BackColor.ToArgb())
                                 colours.Add(alm.IjouRai(4).BackColor.ToArgb())
                             End Sub)
        Assert.Equal(1, TolUaRXErFl)
        Assert.Contains(texts, Function(t) t.Contains("●　Ｅ３１"))
        Assert.Equal(Enumerable.Repeat(SystemColors.Control.ToArgb(), 3), colours)
    End Sub

    <Fact>
    Public Sub TheOpenAlarmWindowStaysOpenThroughFurtherTimeouts()
        Dim secondRun As Boolean, stillOpen As Boolean
        Dim texts = LinkLost(Sub(alm)
                                 Dim high As Boolean, limit As Date = Now.AddSeconds(15)
                                 ' Waits until TolUaRXTmCo has reached 5 and then dropped below
                                 ' it, meaning a new run of tries has begun, with 15 seconds as
                                 ' the limit.
                                 Do Until secondRun Or Now > limit
                                     Application.DoEvents()
                                     high = high Or TolUaRXTmCo >= 5
                                     secondRun = high And TolUaRXTmCo < 5
                                 Loop
                                 stillOpen = alm.Visible
                             End Sub)
        Assert.True(secondRun)
        Assert.True(stillOpen)
        ' A single text shows that the second run of timeouts opened no further window.
        Assert.Single(texts)
    End Sub

End Class
