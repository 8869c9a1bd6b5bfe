''' <summary>
''' Tests the FL-net settings dialog, which opens from the main window once FLnetStart has selected
''' FL-net and loaded its settings file. Said opens the dialog and the handler fills the fields and
''' presses enter. Accepted values land in the FL_ globals and in the main window's m-prefixed
''' fields. Each refused field shows its own message and leaves the dialog open with the stored
''' value.
''' </summary>
Public Class FLnetTests

    ''' <summary>As after connecting to a V-FLIF: the FL-net settings file is read.</summary>
    Private Shared Function FLnetStart() As frmMon
        Dim mon = StartLikeMain()
        ' TolType 10 with Eth_FLSel 2 sends EthSecPBtn to frmFLnet rather than frmEtherPal.
        TolType = 10 : Eth_FLSel = 2
        LoadPref(ProgramDir & PrefFileFL)
        Return mon
    End Function

    <Fact>
    Public Sub OkStoresTheFieldsAndTheMainWindowShowsThem()
        Dim mon = FLnetStart()
        Said(Sub() mon.EthSecPBtn.PerformClick(),
             Sub(f)
                 Dim fl = TryCast(f, frmFLnet)
                 If fl Is Nothing Then Return
                 fl.NodeNAMEText.Text = "NODE1"
                 fl.ComMem1WtADDText.Text = "1F"
                 fl.ComMem2RdADDText.Text = "1FFF"
                 fl.TokenMonTMText.Text = "100"
                 fl.MinFlmGapText.Text = "20"
                 fl.HnENTBt.PerformClick()
             End Sub)
        ' The node name is packed two characters per word, with the first character in the high
        ' byte. "NO" gives &H4E4F, and the lone "1" padded with zero gives &H3100.
        Assert.Equal(&H4E4F, FL_NodeNAMEwd(0))
        Assert.Equal(&H3100, FL_NodeNAMEwd(2))
        Assert.Equal("NODE1", mon.mNodeNAMEText.Text)
        Assert.Equal("1F", mon.mComMem1WtADDText.Text)
        Assert.Equal("1FFF", mon.mComMem2RdADDText.Text)
        Assert.Equal("100", mon.mTokenMonTMText.Text)
        Assert.Equal("20", mon.mMinFlmGapText.Text)
        Assert.Equal("FL-net", mon.EthPROTlbl.Text)
        Assert.True(mon.TolFlcansBtn.Visible)
        mon.Close()
    End Sub

    <Fact>
    Public Sub OkRefusesWrongFieldsAndKeepsTheDialogOpen()
        Dim mon = FLnetStart()
        ' Set beforehand, so that refilled shows this stored 1F coming back after 2000 is refused.
        FL_ComMem2WtADD = &H1F
        Dim stayed As New List(Of Boolean)
        Dim texts As String = ""
        Dim refilled As String = ""
        Said(Sub() mon.EthSecPBtn.PerformClick(),
             Sub(f)
                 Dim fl = TryCast(f, frmFLnet)
                 If fl Is Nothing Then Return
                 texts = Boxes(
                     Sub()
                         fl.NodeNAMEText.Text = "" : fl.HnENTBt.PerformClick() : stayed.Add(fl.Visible)
                         ' Hex 200 is one past the H1FF limit for area 1.
                         fl.ComMem1WtADDText.Text = "200" : fl.HnENTBt.PerformClick() : stayed.Add(fl.Visible)
                         ' Hex 2000 is beyond H1FFF. The field is read right after the press to
                         ' see it refilled with the stored value.
                         fl.ComMem2WtADDText.Text = "2000" : fl.HnENTBt.PerformClick() : stayed.Add(fl.Visible) : refilled = fl.ComMem2WtADDText.Text
                         fl.TokenMonTMText.Text = "0" : fl.HnENTBt.PerformClick() : stayed.Add(fl.Visible)
                         fl.TokenMonTMText.Text = "10" : fl.MinFlmGapText.Text = "51" : fl.HnENTBt.PerformClick() : stayed.Add(fl.Visible)
                     End Sub)
             End Sub)
        Assert.Contains("ノード名設定は1～10文字を入力して下さい", texts)
        Assert.Contains("コモンメモリ領域1書込先頭番地設定はH1FF以下の範囲です", texts)
        Assert.Contains("コモンメモリ領域2書込先頭番地設定はH1FFF以下の範囲です", texts)
        Assert.Contains("トークン監視間隔設定は1～255の範囲です", texts)
        Assert.Contains("最小許容フレーム間隔設定は50以下の範囲です", texts)
        Assert.Equal({True, True, True, True, True}, stayed.ToArray())
        ' Area 1 is still 0, so the refused 200 was not stored.
        Assert.Equal(0, FL_ComMem1WtADD)
        Assert.Equal("1F", refilled)
        mon.Close()
    End Sub

End Class
