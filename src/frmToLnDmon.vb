Friend Class frmToLnDmon

    Private Sub frmToLnDmon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Short

        '項目初期化
        InitializedFLG = True

        '受信データ監視条件 No.1～256 (2ワード/条件)
        ToLnDmGrid.Rows.Clear()
        For i = 0 To 255
            ToLnDmGrid.Rows.Add(CStr(i + 1), DmHex4(ToLnDmAr(i, 0)), DmHex4(ToLnDmAr(i, 1)))
        Next i

        '使用条件数
        PrDtCoLbl.Text = PrDtCo

    End Sub

    Private Sub HnENTBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HnENTBt.Click

        '変数宣言
        Dim i As Short
        Dim j As Short
        Dim wd As String

        ' A cell still being edited is committed first, so its text is checked too.
        ToLnDmGrid.EndEdit()

        '**********************************
        '　入力検査 (変更されたワード)
        '**********************************
        ' Every changed word is checked before any is stored: the first refused word is set back
        ' to its stored value and the click ends with all the stored words unchanged.
        For i = 0 To 255
            For j = 0 To 1
                wd = ToLnDmGrid.Rows(i).Cells(j + 1).Value & ""
                If wd <> DmHex4(ToLnDmAr(i, j)) Then
                    If IsHex(wd) = False Then
                        ToLnDmGrid.Rows(i).Cells(j + 1).Value = DmHex4(ToLnDmAr(i, j))
                        Exit Sub
                    End If
                    If Len(wd) > 4 Then
                        MsgBox("受信データ監視条件設定はHFFFF以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet・FL-net")
                        ToLnDmGrid.Rows(i).Cells(j + 1).Value = DmHex4(ToLnDmAr(i, j))
                        Exit Sub
                    End If
                End If
            Next j
        Next i

        '**********************************
        '　パラメータ書込
        '**********************************
        For i = 0 To 255
            For j = 0 To 1
                wd = ToLnDmGrid.Rows(i).Cells(j + 1).Value & ""
                If wd <> DmHex4(ToLnDmAr(i, j)) Then
                    ToLnDmAr(i, j) = CInt("&H" & wd)
                End If
            Next j
        Next i

        'MCPのリスト行数調整 (ワード1がH100未満の条件はクリア、使用条件数をPrDtCoへ)
        PrDtCoCHK()

        ToLnPalChgFl = 1

        frmMon.TolFlcansBtn.Visible = True
        If FLSelSub = 0 Or Eth_FLSel <> 2 Then frmMon.Command1.BackColor = ColorTranslator.FromOle(&HFF)
        ToLPalDSP()
        LEDReDspFLG = True
        Me.Close()

    End Sub

    '4桁16進表示
    Private Function DmHex4(ByVal dd As Integer) As String
        DmHex4 = Microsoft.VisualBasic.Right("000" & Hex(dd), 4)
    End Function

End Class
