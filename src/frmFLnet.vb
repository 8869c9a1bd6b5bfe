''' <summary>
''' Edits FL-net parameters kept in shared FL_ variables: Load copies them into text boxes, with
''' addresses shown in hex, and into two combo boxes, and the entry button validates each field in
''' turn and writes accepted values back. Validation stops at the first bad field, restores that box
''' from its stored value and exits with the form open, but fields accepted before it keep their new
''' stored values. InitializedFLG gates the combo change handler, and closing happens only after
''' every check has passed.
''' </summary>
Public Class frmFLnet

    Private Sub StsInfSysRegComb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StsInfSysRegComb.SelectedIndexChanged
        ' Load sets InitializedFLG True before filling the combos, so selections made during Load
        ' pass this guard and reach an empty body.
        If InitializedFLG = False Then Exit Sub
        '**********************************
        '　コンボボックス変更イベント
        '**********************************

    End Sub

    Private Sub frmFLnet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '項目初期化
        InitializedFLG = True
        ToLnPalChgFl = 1

        'ノード名
        NodeNAMEText.Text = FL_NodeNAME

        'コモンメモリ領域1書込先頭番地
        ComMem1WtADDText.Text = Hex(FL_ComMem1WtADD)
        'コモンメモリ領域1読込先頭番地
        ComMem1RdADDText.Text = Hex(FL_ComMem1RdADD)

        'コモンメモリ領域2書込先頭番地
        ComMem2WtADDText.Text = Hex(FL_ComMem2WtADD)
        'コモンメモリ領域2読込先頭番地
        ComMem2RdADDText.Text = Hex(FL_ComMem2RdADD)

        'トークン監視間隔
        TokenMonTMText.Text = FL_TokenMonTM

        '最小許容フレーム間隔 × 100us
        MinFlmGapText.Text = FL_MinFlmGap

        'ステータス情報/システムレジスタ配置
        StsInfSysRegComb.Items.Clear()
        StsInfSysRegComb.Items.Add("領域1")
        StsInfSysRegComb.Items.Add("領域2")
        ' Any nonzero stored value shows area 2; on entry the selected index is written back, so
        ' the stored value becomes exactly 0 or 1.
        If FL_StsInfSysReg = 0 Then
            StsInfSysRegComb.Text = "領域1"
            StsInfSysRegComb.SelectedIndex = 0
        Else
            StsInfSysRegComb.Text = "領域2"
            StsInfSysRegComb.SelectedIndex = 1
        End If

        'コマンド領域 使用/未使用
        CommandArComb.Items.Clear()
        CommandArComb.Items.Add("未使用")
        CommandArComb.Items.Add("使用")
        ' As above, any nonzero value shows "used", and saving turns it into 0 or 1.
        If FL_CommandAr = 0 Then
            CommandArComb.Text = "未使用"
            CommandArComb.SelectedIndex = 0
        Else
            CommandArComb.Text = "使用"
            CommandArComb.SelectedIndex = 1
        End If

    End Sub

    Private Sub HnENTBt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HnENTBt.Click

        '変数宣言
        Dim data(9) As Short
        Dim loopint As Short
        Dim chkint As Integer
        Dim ICnt As Short


        '**********************************
        '　パラメータ書込
        '**********************************
        ICnt = 0

        'ノード名
        chkint = Len(NodeNAMEText.Text)
        ' Only an empty name is rejected here; the length is not checked against the limit that
        ' the message states.
        If chkint = 0 Then
            MsgBox("ノード名設定は1～10文字を入力して下さい" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet・FL-net")
            NodeNAMEText.Text = FL_NodeNAME
            Exit Sub
        End If
        ' Zero-fill so that unused character slots pack as zero bytes in the name words.
        For loopint = 0 To 9
            data(loopint) = 0
        Next
        FL_NodeNAME = NodeNAMEText.Text
        For loopint = 0 To chkint - 1
            data(loopint) = Asc(Mid(NodeNAMEText.Text, loopint + 1, 1))
        Next
        ' Two character codes go in each word, the first in the high byte: "AB" gives 65*256+66 =
        ' 16706, and a three-letter name leaves data(3) as 0 in word 1.
        FL_NodeNAMEwd(0) = data(0) * 256 + data(1)
        FL_NodeNAMEwd(1) = data(2) * 256 + data(3)
        FL_NodeNAMEwd(2) = data(4) * 256 + data(5)
        FL_NodeNAMEwd(3) = data(6) * 256 + data(7)
        FL_NodeNAMEwd(4) = data(8) * 256 + data(9)

        'トークン監視間隔
        If IsDigit(TokenMonTMText.Text) = False Then
            TokenMonTMText.Text = FL_TokenMonTM
            Exit Sub
        End If
        '最小許容フレーム間隔 × 100us
        If IsDigit(MinFlmGapText.Text) = False Then
            MinFlmGapText.Text = FL_MinFlmGap
            Exit Sub
        End If
        'コモンメモリ領域1書込先頭番地
        If IsHex(ComMem1WtADDText.Text) = True Then
            chkint = CStr(CLng("&H" & ComMem1WtADDText.Text))
            If chkint <= 511 Then
                FL_ComMem1WtADD = chkint
            Else
                MsgBox("コモンメモリ領域1書込先頭番地設定はH1FF以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet・FL-net")
                ComMem1WtADDText.Text = Hex(FL_ComMem1WtADD)
                Exit Sub
            End If
        End If
        'コモンメモリ領域1読込先頭番地
        If IsHex(ComMem1RdADDText.Text) = True Then
            chkint = CStr(CInt("&H" & ComMem1RdADDText.Text))
            If chkint <= 511 Then
                FL_ComMem1RdADD = chkint
            Else
                MsgBox("コモンメモリ領域1読込先頭番地設定はH1FF以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet・FL-net")
                ComMem1RdADDText.Text = Hex(FL_ComMem1RdADD)
                Exit Sub
            End If
        End If
        'コモンメモリ領域2書込先頭番地
        If IsHex(ComMem2WtADDText.Text) = True Then
            ' Area 2 addresses allow up to 8191, which is H1FFF.
            chkint = CStr(CInt("&H" & ComMem2WtADDText.Text))
            If chkint <= 8191 Then
                FL_ComMem2WtADD = chkint
            Else
                MsgBox("コモンメモリ領域2書込先頭番地設定はH1FFF以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet・FL-net")
                ComMem2WtADDText.Text = Hex(FL_ComMem2WtADD)
                Exit Sub
            End If
        End If
        'コモンメモリ領域2読込先頭番地
        If IsHex(ComMem2RdADDText.Text) = True Then
            chkint = CStr(CInt("&H" & ComMem2RdADDText.Text))
            If chkint <= 8191 Then
                FL_ComMem2RdADD = chkint
            Else
                MsgBox("コモンメモリ領域2読込先頭番地設定はH1FFF以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet・FL-net")
                ComMem2RdADDText.Text = Hex(FL_ComMem2RdADD)
                Exit Sub
            End If
        End If
        ' Both bounds are compared as doubles before the value is stored as an integer; 0 and 256
        ' are rejected.
        If CDbl(TokenMonTMText.Text) <= 255 And CDbl(TokenMonTMText.Text) >= 1 Then
            FL_TokenMonTM = CInt(TokenMonTMText.Text)
        Else
            MsgBox("トークン監視間隔設定は1～255の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet・FL-net")
            TokenMonTMText.Text = FL_TokenMonTM
            Exit Sub
        End If
        ' Only an upper bound of 50 is enforced here; any digit-only value up to 50 is stored.
        If CDbl(MinFlmGapText.Text) <= 50 Then
            FL_MinFlmGap = CInt(MinFlmGapText.Text)
        Else
            MsgBox("最小許容フレーム間隔設定は50以下の範囲です" & vbCrLf & "入力を無視します", MsgBoxStyle.OkOnly, "TOLINE Ethernet・FL-net")
            MinFlmGapText.Text = FL_MinFlmGap
            Exit Sub
        End If
        'ステータス情報/システムレジスタ配置
        FL_StsInfSysReg = StsInfSysRegComb.SelectedIndex
        'コマンド領域 使用/未使用
        FL_CommandAr = CommandArComb.SelectedIndex

        ' This is reached only when every field passed. Each rejection exits before it and leaves
        ' the form open. The main window shows the stored values at once, as frmEtherPal's OK does.
        ToLPalDSP()
        ' The flag is raised after the display refresh and before the form closes.
        LEDReDspFLG = True

        ' Closing is reached only on the success path; every rejection above exits with the form
        ' still open.
        Me.Close()

    End Sub

End Class
