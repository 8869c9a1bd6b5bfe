Friend Class dlgPref

    Private Sub dlgPref_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Short

        '項目初期化
        InitializedFLG = True

        'シリアル通信ポート一覧
        ComCheck()
        PortText.Text = DlgPtext

        '通信COMポート COM1～COM99 (ComPortNumはCOMnのn)
        ComPortComb.Items.Clear()
        For i = 1 To 99
            ComPortComb.Items.Add("COM" & i)
        Next i
        ComPortComb.SelectedIndex = ComPortNum - 1

        '未接続時 FL-net選択
        If FLSelSub = 0 Then
            OfLnFLChk.CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            OfLnFLChk.CheckState = System.Windows.Forms.CheckState.Checked
        End If

    End Sub

    Private Sub OKBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKBtn.Click

        '通信COMポート登録
        ComPortNum = ComPortComb.SelectedIndex + 1
        SaveCom(My.Application.Info.DirectoryPath & ComFile)

        '未接続時 FL-net選択
        If OfLnFLChk.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' FLSelSub 1 makes MonPalDtDSP load TO_V_FLINI.csv once and move it to 2, so an
            ' FL-net choice already made is kept and its settings are not loaded again.
            If FLSelSub = 0 Then
                FLSelSub = 1
                Eth_FLSel = 2
            End If
        Else
            FLSelSub = 0
        End If

        LEDReDspFLG = True
        Me.Close()
    End Sub

    Private Sub CancelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelBtn.Click
        Me.Close()
    End Sub

    Private Sub UaTXTstBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UaTXTstBtn.Click
        '最後の送信フレーム UaTXbuf を表示
        UARTtest = 1
        frmUaTEST.Show()
    End Sub

    Private Sub UaRXTstBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UaRXTstBtn.Click
        '最後の受信フレーム UaRXbuf を表示
        UARTtest = 0
        frmUaTEST.Show()
    End Sub
End Class
