Public Class frmToLPal

    Private Sub frmToLPal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '項目初期化
        InitializedFLG = True

        'モード
        ModeComb.Items.Clear()
        ModeComb.Items.Add("マスタ機能 無")
        ModeComb.Items.Add("マスタ機能 有")
        ModeComb.Items.Add("オフライン(模擬動作)")
        ' As ToLPalDSP shows it: any value other than 1 and 2 shows "無".
        Select Case TolmodVr
            Case 1
                ModeComb.SelectedIndex = 1
            Case 2
                ModeComb.SelectedIndex = 2
            Case Else
                ModeComb.SelectedIndex = 0
        End Select

        '伝送速度
        TolTypeComb.Items.Clear()
        TolTypeComb.Items.Add("H-Type")
        TolTypeComb.Items.Add("C-Type")
        TolTypeComb.Items.Add("L-Type")
        ' The index is the value: 0 H-Type, 1 C-Type, 2 L-Type. Any other value shows H-Type, as
        ' ToLPalDSP shows it, and is written back as 0.
        Select Case ToltypeVr
            Case 1
                TolTypeComb.SelectedIndex = 1
            Case 2
                TolTypeComb.SelectedIndex = 2
            Case Else
                TolTypeComb.SelectedIndex = 0
        End Select

        '最終子局Ch番号
        EndADDText.Text = EndADDVr

        '子局設定
        SlbATCComb.Items.Clear()
        SlbATCComb.Items.Add("手動設定")
        SlbATCComb.Items.Add("自動設定")
        If SlbATCVr = 0 Then
            SlbATCComb.SelectedIndex = 0
        Else
            SlbATCComb.SelectedIndex = 1
        End If

        '子局回線確立ｽｷｬﾝ回数
        LineEstText.Text = LineEstVr

        '多重運転方法
        TolDrvComb.Items.Clear()
        TolDrvComb.Items.Add("常時運転")
        TolDrvComb.Items.Add("ｼｽﾃﾑﾚｼﾞｽﾀで制御")
        If TolRes(1) = 0 Then
            TolDrvComb.SelectedIndex = 0
        Else
            TolDrvComb.SelectedIndex = 1
        End If

    End Sub

    Private Sub HnENTBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HnENTBt.Click

        '**********************************
        '　パラメータ書込
        '**********************************
        ' Every field is checked before anything is stored, so a rejected click leaves all the
        ' settings as they were and the form open.

        '最終子局Ch番号
        If IsDigit(EndADDText.Text) = False Then
            EndADDText.Text = EndADDVr
            Exit Sub
        End If
        '子局回線確立ｽｷｬﾝ回数
        If IsDigit(LineEstText.Text) = False Then
            LineEstText.Text = LineEstVr
            Exit Sub
        End If
        If CDbl(EndADDText.Text) > SLBCHMAX Then
            MsgBox("最終子局Ch番号設定は0～" & SLBCHMAX & "の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet・FL-net")
            EndADDText.Text = EndADDVr
            Exit Sub
        End If
        If CDbl(LineEstText.Text) > 1000 Then
            MsgBox("子局回線確立ｽｷｬﾝ回数設定は0～1000の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet・FL-net")
            LineEstText.Text = LineEstVr
            Exit Sub
        End If

        'モード
        ' Moving to offline keeps the mode it had, which ToLPalBtn's "ｵﾌﾗｲﾝ停止" writes back.
        If ModeComb.SelectedIndex = 2 And TolmodVr <> 2 Then SbTolmodVr = TolmodVr
        TolmodVr = ModeComb.SelectedIndex
        '最終子局Ch番号
        EndADDVr = CShort(EndADDText.Text)
        '伝送速度
        ToltypeVr = TolTypeComb.SelectedIndex
        '子局設定
        SlbATCVr = SlbATCComb.SelectedIndex
        ' 自動設定 makes the next Command1 click start the slave automatic setting; 手動設定 turns it
        ' off again.
        SlbATCmod = SlbATCVr
        '子局回線確立ｽｷｬﾝ回数
        LineEstVr = CInt(LineEstText.Text)
        '多重運転方法
        TolRes(1) = TolDrvComb.SelectedIndex

        ToLnPalChgFl = 1

        frmMon.TolFlcansBtn.Visible = True
        ' OLE colours are BGR, so &HFF is red.
        If FLSelSub = 0 Or Eth_FLSel <> 2 Then frmMon.Command1.BackColor = ColorTranslator.FromOle(&HFF)
        ToLPalDSP()
        LEDReDspFLG = True
        Me.Close()

    End Sub

End Class
