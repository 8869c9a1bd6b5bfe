''' <summary>
''' Drives the Ethernet settings dialog from the main window's EthSecPBtn, answering it inside Said
''' so that the modal call returns. Each test fills the dialog's fields and presses its enter
''' button. An accepted entry shows up in the globals and the main window labels, sets ToLnPalChgFl
''' to 1 and turns Command1 red. A refused entry leaves the dialog visible and the flag at 0. Boxes
''' gathers the texts of the message boxes that its action raises, so several refusals can be
''' checked together.
''' </summary>
Public Class EtherPalTests

    <Fact>
    Public Sub OkStoresTheFieldsAndTheMainWindowShowsThem()
        Dim mon = StartLikeMain()
        Said(Sub() mon.EthSecPBtn.PerformClick(),
             Sub(f)
                 Dim ep = TryCast(f, frmEtherPal)
                 If ep Is Nothing Then Return
                 ' Only the last octet of the tool address is typed, and the first three come from
                 ' the values already held, which gives 192.168.0.20.
                 ep.IpAddText(3).Text = "20"
                 ep.Text1.Text = "5000"
                 ep.IpAddTextPLC(3).Text = "30"
                 ep.HnENTBt.PerformClick()
             End Sub)
        Assert.Equal("192.168.0.20", mon.LblIPaddTol.Text)
        Assert.Equal("5000", mon.LblIPportTol.Text)
        Assert.EndsWith(".30", mon.LblIPaddPLC.Text)
        Assert.Equal(1, ToLnPalChgFl)
        Assert.True(mon.TolFlcansBtn.Visible)
        ' OLE value 255 is red, the colour the main window uses for changes that are not yet
        ' written.
        Assert.Equal(255, Drawing.ColorTranslator.ToOle(mon.Command1.BackColor))
        mon.Close()
    End Sub

    <Fact>
    Public Sub ProtocolChangeAsksAndResetsThePlcSettings()
        Dim mon = StartLikeMain()
        ' Both values differ from what the protocol change sets, so the asserts can see the reset,
        ' for example a timeout of 4 becoming 100.
        EthProtSel = 0 : EthTmout = 4
        Dim texts As String = ""
        Said(Sub() mon.EthSecPBtn.PerformClick(),
             Sub(f)
                 Dim ep = TryCast(f, frmEtherPal)
                 If ep Is Nothing Then Return
                 ' Choosing index 1 raises the question about resetting the PLC settings, and that
                 ' text is kept together with the texts from the OK press.
                 texts = Boxes(Sub() ep.EthPROComb.SelectedIndex = 1, True)
                 texts &= Boxes(Sub() ep.HnENTBt.PerformClick())
             End Sub)
        Assert.Contains("PLC設定を初期化", texts)
        Assert.Equal(1, EthProtSel)
        Assert.Equal(9600, EthIPportPLC)
        Assert.Equal(33280, PLCdv1(1))
        Assert.Equal(100, EthTmout)
        Assert.Equal("ｵﾑﾛﾝPLC FINS UDP", mon.EthPROTlbl.Text)
        Assert.Equal("9600", mon.LblIPportPLC.Text)
        mon.Close()
    End Sub

    <Fact>
    Public Sub OkRefusesWrongFieldsAndKeepsTheDialogOpen()
        Dim mon = StartLikeMain()
        EthProtSel = 0
        Dim stayed As New List(Of Boolean)
        Dim texts As String = ""
        Dim hiLink As String = ""
        Said(Sub() mon.EthSecPBtn.PerformClick(),
             Sub(f)
                 Dim ep = TryCast(f, frmEtherPal)
                 If ep Is Nothing Then Return
                 texts = Boxes(
                     Sub()
                         ' After each press, stayed records whether the dialog is still visible,
                         ' and the four Trues show that no refusal closed it.
                         ep.Text3.Text = "" : ep.HnENTBt.PerformClick() : stayed.Add(ep.Visible)
                         ep.IpAddText(0).Text = "256" : ep.HnENTBt.PerformClick() : stayed.Add(ep.Visible)
                         ' Restored, so that the 256 is not what refuses the next press.
                         ep.IpAddText(0).Text = "192"
                         ' 131072 is one past the 131071 limit that the message names.
                         ep.PLCdvNoText(0).Text = "131072" : ep.HnENTBt.PerformClick() : stayed.Add(ep.Visible)
                         ' 80 is below the 1024 lower bound of the PLC port range.
                         ep.Text2.Text = "80" : ep.HnENTBt.PerformClick() : stayed.Add(ep.Visible)
                     End Sub)
                 ' Under HiLINK a refused device number comes back as the number shown, not the
                 ' byte offset that the pair holds (10192 for D1000).
                 Boxes(Sub() ep.EthPROComb.SelectedIndex = 2, True)
                 ' Emptying the second device field makes OK refuse it and fill it back in, and
                 ' the refilled text is read below.
                 ep.PLCdvNoText(1).Text = ""
                 texts &= Boxes(Sub() ep.HnENTBt.PerformClick())
                 hiLink = ep.PLCdvNoText(1).Text
             End Sub)
        Assert.Contains("10進数値を入力して下さい", texts)
        Assert.Contains("IPアドレス設定は255以下の範囲です", texts)
        Assert.Contains("デバイス番号設定は131071以下の範囲です", texts)
        Assert.Contains("PLCポート番号設定は1024～65535以下の範囲です", texts)
        Assert.Equal({True, True, True, True}, stayed.ToArray())
        Assert.Equal("1000", hiLink)
        ' No press was accepted, so the change flag stays 0.
        Assert.Equal(0, ToLnPalChgFl)
        mon.Close()
    End Sub

End Class
