Friend Class frmSlbPal

    Private Sub frmSlbPal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cnt As Short

        '項目初期化
        SlbNoComb.Items.Clear()
        For cnt = 0 To SLBCHMAX
            SlbNoComb.Items.Add(CStr(cnt))
        Next cnt

        '局種類
        StTypeComb.Items.Clear()
        StTypeComb.Items.Add("アイドル局")
        StTypeComb.Items.Add("受信局")
        StTypeComb.Items.Add("送信局")
        StTypeComb.Items.Add("ﾌﾗｸﾞ出力局")
        StTypeComb.Items.Add("モニタ局")

        '異常発生時
        EMjSelComb.Items.Clear()
        EMjSelComb.Items.Add("データクリア")
        EMjSelComb.Items.Add("データ保持")

        '2連照合
        Rsg2Comb.Items.Clear()
        Rsg2Comb.Items.Add("無")
        Rsg2Comb.Items.Add("有")

        ' A click on a station of frmMon leaves its label index plus 128 in SlbChDt; the index
        ' counts from the first station of the page shown.
        If SlbChDt >= 128 Then
            SlbNoComb.SelectedIndex = SlbChDt - 128 + ToLnDSPno * MaxKoNum
            SlbChDt = 0
        Else
            SlbNoComb.SelectedIndex = 0
        End If

        InitializedFLG = True
        SlbPalDSP()

    End Sub

    Private Sub SlbNoComb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SlbNoComb.SelectedIndexChanged
        If InitializedFLG = False Then Exit Sub
        '**********************************
        '　局番号変更イベント
        '**********************************
        SlbPalDSP()
    End Sub

    Private Sub StTypeComb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StTypeComb.SelectedIndexChanged
        ' Only the settings that ToLPalDSP shows for the type can be chosen.
        Select Case StTypeComb.SelectedIndex
            Case 1, 4 '受信局、モニタ局
                EMjSelComb.Enabled = True
                Rsg2Comb.Enabled = True
            Case 2 '送信局
                EMjSelComb.Enabled = True
                Rsg2Comb.Enabled = False
            Case Else 'アイドル局、ﾌﾗｸﾞ出力局
                EMjSelComb.Enabled = False
                Rsg2Comb.Enabled = False
        End Select
    End Sub

    Private Sub SlbPalDSP()
        Dim SlbNo As Short
        Dim wk As Integer

        ' Station s is the low byte of word s \ 2 when s is even and the high byte when odd.
        SlbNo = SlbNoComb.SelectedIndex
        wk = SlbStDtVr(SlbNo \ 2) And &HFFFF
        If (SlbNo And 1) = 1 Then
            wk = wk \ 256
        End If

        '局種類
        ' Types 5 to 7 show as idle stations, as in ToLPalDSP.
        If (wk And 7) <= 4 Then
            StTypeComb.SelectedIndex = wk And 7
        Else
            StTypeComb.SelectedIndex = 0
        End If
        '異常発生時
        If (wk And &H80) = 0 Then
            EMjSelComb.SelectedIndex = 0
        Else
            EMjSelComb.SelectedIndex = 1
        End If
        '2連照合
        If (wk And &H40) = 0 Then
            Rsg2Comb.SelectedIndex = 0
        Else
            Rsg2Comb.SelectedIndex = 1
        End If
    End Sub

    Private Sub HnENTBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HnENTBt.Click
        Dim SlbNo As Short
        Dim SlbDt As Integer

        '**********************************
        '　パラメータ書込
        '**********************************
        SlbNo = SlbNoComb.SelectedIndex
        SlbDt = StTypeComb.SelectedIndex
        ' A send station keeps the hold bit only, idle and flag output stations neither.
        Select Case SlbDt
            Case 1, 4 '受信局、モニタ局
                If EMjSelComb.SelectedIndex = 1 Then SlbDt = SlbDt Or &H80
                If Rsg2Comb.SelectedIndex = 1 Then SlbDt = SlbDt Or &H40
            Case 2 '送信局
                If EMjSelComb.SelectedIndex = 1 Then SlbDt = SlbDt Or &H80
        End Select
        If (SlbNo And 1) = 0 Then
            SlbStDtVr(SlbNo \ 2) = (SlbStDtVr(SlbNo \ 2) And &HFF00) Or SlbDt
        Else
            SlbStDtVr(SlbNo \ 2) = (SlbStDtVr(SlbNo \ 2) And &HFF) Or (SlbDt * 256)
        End If

        ToLnPalChgFl = 1

        frmMon.TolFlcansBtn.Visible = True
        ' OLE colours are BGR, so &HFF is red.
        If FLSelSub = 0 Or Eth_FLSel <> 2 Then frmMon.Command1.BackColor = ColorTranslator.FromOle(&HFF)
        ToLPalDSP()
        LEDReDspFLG = True
        Me.Close()
    End Sub

End Class
