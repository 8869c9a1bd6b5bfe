' Event handlers for a monitoring form that talks to a unit over a serial port: they open and
' close the port, start and stop live monitoring, queue settings-write requests, and load or save
' settings files. In offline mode the same buttons instead read the hex values typed into the
' 32-row grid, store them in shared buffers, and hand them to OFLUaTX. The handlers coordinate
' only through shared flags: InitializedFLG suppresses events while dialogs run, OFLWdsVlrs marks
' text changed by code rather than by the user, OFLWordDchg records unsent edits, and OFLscrVlrs
' guards scrolling. ToLnDSPno selects which 32-row page of the buffers the grid shows.
#Region "Imports"

Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

#End Region

Partial Friend Class frmMon
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで必要"
#End Region

#Region "操作ユニット通信の開始を指示するサブルーチン"
    ''' <summary>
    ''' Opens the port first through ComConn, which returns no result, so the code below runs
    ''' whatever the connection outcome. When OflMode is 0 the button toggles monitoring; otherwise
    ''' it commits the visible grid page for the display type in ToLnDspTp.
    ''' </summary>
    Private Sub cmdMon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMon.Click
        Dim ij As Short, ln As Short, dstvl As Integer

        Call ComConn()

        ' Monitoring starts only if UntWtchk succeeds; the four request codes are queued before
        ' StartMon runs.
        If OflMode = 0 Then
            If ToLnDSPmode = 0 Then
                If Not UntWtchk() Then
                    Exit Sub
                End If
                UaTXrq(0) = 21
                UaTXrq(1) = 22
                UaTXrq(2) = 23
                UaTXrq(3) = 24
                ToLnDSPmode = 1
                Call StartMon()
            Else
                ToLnDSPmode = 0
                Call StopMon()
            End If

        Else
            ' The edits are being committed here, so the unsent-edit flag is cleared; this stops
            ' the scroll and display-type handlers from asking before they discard input.
            OFLWordDchg = 0
            Select Case ToLnDspTp

                Case 0 'データ
                    ' Rows map to buffer index ij + ToLnDSPno*32, and two rows share one SlbStDtVr
                    ' word at ij\2 + ToLnDSPno*16. For example, page 1 and row 5 give buffer 37
                    ' and word 18; row 5 is odd, so the high byte is used.
                    For ij = 0 To 31 '送受信データ
                        ln = 3
                        Call IoBtHexDsp(ij, ln)
                        If IsHex(IoBtUTx(ij).Text) And IsHex(IoBtDTx(ij).Text) Then
                            dstvl = SlbStDtVr(ij \ 2 + ToLnDSPno * 16) And 65535
                            ' Even rows test the low 3 bits of the word's low byte and odd rows
                            ' those of its high byte; a result of 2 stores 0 instead of the typed
                            ' value.
                            If ij And 1 Then
                                dstvl = Fix(dstvl / 256)
                                dstvl = dstvl And 7
                            Else
                                dstvl = dstvl And 7
                            End If
                            If dstvl <> 2 Then
                                ' Upper box is the high byte and lower box the low byte, so "12"
                                ' and "AB" store &H12AB.
                                ToLDtRxBf(ij + ToLnDSPno * 32) =
                                    ASC2toByHex(IoBtUTx(ij).Text) * 256 + ASC2toByHex(IoBtDTx(ij).Text)
                            Else
                                ToLDtRxBf(ij + ToLnDSPno * 32) = 0
                            End If
                        End If
                    Next
                    ln = 6
                    Call OFLUaTX(ln) '送受信データ

                Case 1
                    For ij = 0 To 31 'ラッチデータ
                        ln = 3
                        Call IoBtHexDsp(ij, ln)
                        If IsHex(IoBtUTx(ij).Text) And IsHex(IoBtDTx(ij).Text) Then
                            dstvl = SlbStDtVr(ij \ 2 + ToLnDSPno * 16) And 65535
                            If ij And 1 Then
                                dstvl = Fix(dstvl / 256)
                                dstvl = dstvl And 7
                            Else
                                dstvl = dstvl And 7
                            End If
                            If dstvl <> 2 Then
                                ToLLtRxBf(ij + ToLnDSPno * 32) = ASC2toByHex(IoBtUTx(ij).Text) * 256 + ASC2toByHex(IoBtDTx(ij).Text)
                            Else
                                ToLLtRxBf(ij + ToLnDSPno * 32) = 0
                            End If
                        End If
                    Next
                    ln = 7
                    Call OFLUaTX(ln) 'ラッチデータ送信

                ' Each row takes a single hex digit; an empty or one-character entry is kept, and
                ' a longer one is cut to its last character after a warning.
                Case 2
                    For ij = 0 To 31 '子局ステータス
                        If Len(IoBtDTx(ij).Text) < 2 Then '16進 1桁
                            ' Raising OFLWdsVlrs around the programmatic text change keeps
                            ' IoBtDTx_TextChanged from flagging it as a user edit.
                            OFLWdsVlrs = 1
                            IoBtDTx(ij).Text = IoBtHex0(UCase(IoBtDTx(ij).Text)) '強制16進文字
                        Else
                            MsgBox("入力範囲は 16進 1桁です" & vbCrLf & "2桁以上を無視します", , "TOLINE Ethernet・FL-net")
                            OFLWdsVlrs = 1
                            IoBtDTx(ij).Text = Microsoft.VisualBasic.Right(UCase(IoBtDTx(ij).Text), 1)
                        End If
                        OFLWdsVlrs = 0

                        ' Only on odd rows is a status word built, from this row (high byte) and
                        ' the previous even row (low byte). For example, row 3 on page 0 writes
                        ' SlbStatus(1) = row3*&H100 + row2.
                        If (ij Mod 2) Then
                            If IsHex(IoBtDTx(ij - 1).Text) And IsHex(IoBtDTx(ij).Text) Then

                                SlbStatus(ij \ 2 + ToLnDSPno * 16) =
                                hxdchk(VB6.Format(IoBtDTx(ij).Text, "0")) * &H100 +
                                hxdchk(VB6.Format(IoBtDTx(ij - 1).Text, "0"))
                            End If
                        End If

                    Next
                    ln = 11
                    Call OFLUaTX(ln) '子局ステータス送信

                Case 3 '生データ
                    ' This type uses only 16 rows and ignores ToLnDSPno, so ToLnDFlg is not paged.
                    For ij = 0 To 15 '多重入力トークンネット生データ 監視
                        ln = 3
                        Call IoBtHexDsp(ij, ln)
                        If IsHex(IoBtUTx(ij).Text) And IsHex(IoBtDTx(ij).Text) Then
                            ToLnDFlg(ij) = ASC2toByHex(IoBtUTx(ij).Text) * &H100 + ASC2toByHex(IoBtDTx(ij).Text)

                        End If
                    Next
                    ln = 10
                    Call OFLUaTX(ln) '生データ App

            End Select
        End If
        ' Runs for both the online and offline paths; only a failed UntWtchk skips it.
        Call showLEDdata()
    End Sub

    ''' <summary>
    ''' ln is the character limit plus one, so ln = 3 allows two hex digits. If either box reaches
    ''' ln characters, both boxes are cut to their rightmost ln-1 characters, for example "1A3"
    ''' becomes "A3". Otherwise both boxes pass through IoBtHex0. Neither argument is changed
    ''' despite ByRef.
    ''' </summary>
    Private Sub IoBtHexDsp(ByRef ii As Short, ByRef ln As Short)
        If Len(IoBtUTx(ii).Text) >= ln Or Len(IoBtDTx(ii).Text) >= ln Then
            MsgBox("入力範囲は 16進 " & (ln - 1) & "桁です" & vbCrLf & ln & "桁以上を無視します", , "TOLINE Ethernet・FL-net")
            ' Both branches set OFLWdsVlrs around their writes so these corrections do not count
            ' as user edits; the flag is cleared again at the end.
            OFLWdsVlrs = 1
            IoBtUTx(ii).Text = Microsoft.VisualBasic.Right(UCase(IoBtUTx(ii).Text), ln - 1)
            IoBtDTx(ii).Text = Microsoft.VisualBasic.Right(UCase(IoBtDTx(ii).Text), ln - 1)
        Else
            OFLWdsVlrs = 1
            IoBtUTx(ii).Text = IoBtHex0(UCase(IoBtUTx(ii).Text)) '強制16進文字
            IoBtDTx(ii).Text = IoBtHex0(UCase(IoBtDTx(ii).Text)) '強制16進文字
        End If
        OFLWdsVlrs = 0
    End Sub

    ''' <summary>
    ''' Makes dt exactly two characters and combines them as hxdchk(first)*16 + hxdchk(second). A
    ''' one-character "A" becomes "0A"; longer text keeps only its last two characters, because with
    ''' a negative pad the loop body never runs.
    ''' </summary>
    Public Function ASC2toByHex(ByRef dt As Object) As Object
        Dim pad As Short = 2 - Len(dt)
        Dim ij As Short
        Dim tx As Object = ""
        Dim hiTx, loTx As Object
        If pad <> 0 Then
            For ij = 0 To pad
                tx = "0"
            Next
        End If
        tx = tx & dt
        tx = Microsoft.VisualBasic.Right(tx, 2)
        hiTx = Mid(tx, 1, 1)
        loTx = Mid(tx, 2, 1)
        Return hxdchk(hiTx) * 16 + hxdchk(loTx)
    End Function

#End Region

#Region "ロジックアプリケーション、入出力ステータスを LED 表示"
    ''' <summary>
    ''' Fills every shared buffer with a fixed pattern. The send/receive buffer rises in steps of
    ''' 255, and the latch buffer is its 65535 complement.
    ''' </summary>
    Private Sub ToLnDATAkari()
        Dim ij As Integer

        For ij = 0 To 255 'TRX PORT SEND/RECV DATA

            ToLDtRxBf(ij) = ij * 255
            ToLLtRxBf(ij) = 65535 - (ij * 255)

            If ij < 128 Then 'SLAVE STATUS
                ' Keeps the low nibble of both bytes and then inverts the high byte's nibble; for
                ' ij = &H12 this gives &H1212 And &HF0F = &H0202, then Xor &HF00 = &H0D02.
                SlbStatus(ij) = ((ij * &H100 + ij) And &HF0F) Xor &HF00 'プルダウン異常
            End If

            If ij < 16 Then
                ToLnDFlg(ij) = ij * &H5555
            End If
        Next ij
    End Sub
#End Region


#Region "通信条件設定、表示画面を指示するサブルーチン"
    Private Sub cmdToolPref_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdToolPref.Click
        ' Clearing InitializedFLG makes this form's TextChanged and combo handlers return early
        ' while the modal dialog is open, until the flag is set True again.
        InitializedFLG = False
        dlgPref.ShowDialog()
    End Sub

#End Region

#Region "操作ユニット設定(多重)書込みするサブルーチン"
    ''' <summary>
    ''' Queues a settings write when online, or starts or stops offline operation, depending on
    ''' OflMode; values other than 0, 1, 2 and 4 do nothing.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim gg As Short

        Call ComConn()

        gg = OflMode
        Select Case gg
            Case 0
                ' A new request is queued only when slot 0 is empty, so a second click while a
                ' request is pending is ignored. The button is also disabled until other code
                ' re-enables it.
                If UaTXrq(0) = 0 Then
                    Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                    TolFlcansBtn.Visible = False
                    UaTXrq(0) = 1
                    UaTXrq(1) = 2
                    UaTXrq(2) = 3
                    UaTXrq(3) = 4

                    ' EthProtSel 2 adds a fifth queued request.
                    If EthProtSel = 2 Then
                        UaTXrq(4) = 7
                    End If

                    Command1.Enabled = False
                    ' SlbATCmod advances from 1 to 2 and hides the monitor and alarm buttons;
                    ' TolComCfl records which of the two paths was taken.
                    If SlbATCmod = 1 Then
                        Call SetingDis()
                        cmdMon.Visible = False
                        EmDspBtn.Visible = False
                        SlbATCmod = 2
                        TolComCfl = 3

                    Else
                        TolComCfl = 2

                    End If
                End If
            Case 1, 2

                Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                TolFlcansBtn.Visible = False
                UaTXrq(0) = 1
                UaTXrq(1) = 2
                UaTXrq(2) = 3
                UaTXrq(3) = 4

                Call OflStart()

            Case 4
                Call OflStop()
        End Select
    End Sub

#End Region


#Region "モニタ表示データタイプ選択"

    ''' <summary>
    ''' The early return on an unchanged index keeps the form from asking or redrawing twice when
    ''' both the SelectedIndexChanged and TextChanged events fire. It also makes the reset of
    ''' SelectedIndex on cancel harmless.
    ''' </summary>
    Private Sub DspTpComb_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DspTpComb.TextChanged
        If InitializedFLG = False Then Exit Sub
        If ToLnDspSb = DspTpComb.SelectedIndex Then Return
        ' Switching the display discards unsent offline edits, so the user must confirm; on cancel
        ' the combo goes back to the stored index.
        If OflMode <> 0 And OFLWordDchg = 1 Then
            '別モードへの遷移
            If MsgBox("表示を切り換えると、入力データが破棄されます" & vbCrLf & "表示を切り換えますか？",
                      MsgBoxStyle.OkCancel, "スクロール 可 / 否") <> MsgBoxResult.Ok Then
                DspTpComb.SelectedIndex = ToLnDspSb
                Exit Sub
            End If
            OFLWordDchg = 0
        End If

        ToLnDspSb = DspTpComb.SelectedIndex

        Call showLEDdata()

        Call ToLPalDSP()


    End Sub

    ''' <summary>
    ''' Sends index changes through the TextChanged handler so both events share one code path.
    ''' </summary>
    Private Sub DspTpComb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DspTpComb.SelectedIndexChanged
        If InitializedFLG = False Then Exit Sub
        DspTpComb_TextChanged(DspTpComb, New System.EventArgs())
    End Sub
#End Region

#Region "異常来歴表示画面を指示する"

    Private Sub EmDspBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EmDspBtn.Click
        InitializedFLG = False
        frmAlmDisp.ShowDialog()
    End Sub

#End Region

#Region "通信条件設定、表示画面を指示するサブルーチン"

    Private Sub EthSecPBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EthSecPBtn.Click
        InitializedFLG = False
        ' Eth_FLSel 2 opens the FL-net dialog; any other value opens the Ethernet dialog.
        If Eth_FLSel = 2 Then
            frmFLnet.ShowDialog()
        Else
            frmEtherPal.ShowDialog()
        End If
    End Sub

#End Region


#Region "ファイル操作関連"
    Private Sub FileOpnBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FileOpnBtn.Click

        ' The "*.csv" preset acts as a sentinel: if FileName still equals it after the dialog
        ' closes, the user picked nothing and FileText is left unchanged.
        CommonDialog1Open.FileName = "*.csv"
        CommonDialog1Open.InitialDirectory = My.Application.Info.DirectoryPath

        CommonDialog1Open.RestoreDirectory = False
        CommonDialog1Open.CheckPathExists = True

        CommonDialog1Open.ShowReadOnly = False

        On Error Resume Next
        CommonDialog1Open.ShowDialog()
        If CommonDialog1Open.FileName <> "*.csv" Then
            MsgBox("指定ファイル名称は" & CommonDialog1Open.FileName,, TLVStrings(16))
            FileText.Text = CommonDialog1Open.FileName
        End If
        On Error GoTo 0
    End Sub

    Private Sub FileText_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FileText.DragEnter
        ' A copy effect is offered only if every dropped path is an existing file; otherwise
        ' Effect stays unset and the drop is refused.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim filenames As String()
            filenames = CType(e.Data.GetData(DataFormats.FileDrop), String())
            For i As Integer = 0 To filenames.Length - 1
                If Not IO.File.Exists(filenames(i)) Then
                    Exit Sub
                End If
            Next
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub FileText_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FileText.DragDrop
        Dim filenames As String()
        filenames = CType(e.Data.GetData(DataFormats.FileDrop), String())

        FileText.Clear()
        For i As Integer = 0 To filenames.Length - 1
            FileText.AppendText(filenames(i) & vbCrLf)
        Next

        ' Each name was followed by CR LF, so the last two characters are removed. Several files
        ' stay one per line.
        If Microsoft.VisualBasic.Right(FileText.Text, 1) = vbLf Then
            FileText.Text = Mid(FileText.Text, 1, Len(FileText.Text) - 2)
        End If

    End Sub

    Private Sub FileWBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FileWBtn.Click
        ' A name equal to "\TOLVSINI.csv" is not saved, yet the change flag and highlights are
        ' still reset below.
        If FileText.Text <> "\TOLVSINI.csv" Then
            Dim fnm As String = FileText.Text
            SavePref(fnm)
        End If
        ToLnPalChgFl = 0 '変更フラグリセット
        FileWBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
        TolFlcansBtn.Visible = False

    End Sub

    Private Sub FileRBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FileRBtn.Click
        Dim fnm As String
        ' An OLE color of 255 is pure red and marks unsaved edits, so loading asks for
        ' confirmation first. A non-empty result from LoadPref is treated as a successful load.
        If System.Drawing.ColorTranslator.ToOle(FileWBtn.BackColor) = 255 Then
            If Not MsgBox("ファイルを読み出すと、入力した設定データが破棄されます" & vbCrLf & "ファイル読出を実行しますか？",
                          MsgBoxStyle.OkCancel,
                          "ファイル読出 可 / 否") = MsgBoxResult.Ok Then
                Exit Sub
            End If

            fnm = FileText.Text
            If LoadPref(fnm) <> "" Then
                ToLnPalChgFl = 0 '変更フラグリセット
                Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                FileWBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                TolFlcansBtn.Visible = False
            End If
        Else
            fnm = FileText.Text
            ' Without pending edits, a successful load turns the write button red to prompt a
            ' write to the unit, except when FLSelSub is nonzero and Eth_FLSel is 2.
            If LoadPref(fnm) <> "" Then
                If FLSelSub = 0 Or Eth_FLSel <> 2 Then
                    Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                End If
            End If
        End If
        ' Reached after either branch unless the user cancelled; it redisplays the settings.
        Call ToLPalDSP()
    End Sub
#End Region

#Region "ワードハンドリング"
    Private Sub IoBtDTx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IoBtDTx.TextChanged
        Dim Index As Short = IoBtDTx.GetIndex(eventSender)
        If InitializedFLG = False Then
            Exit Sub
        End If

        ' Only user typing in offline mode counts: programmatic writes have OFLWdsVlrs set to 1.
        ' The scroll position is recorded unless a scroll is in progress.
        If OflMode <> 0 And OFLWdsVlrs = 0 Then
            OFLWordDchg = 1
            If OFLscrVlrs = 0 Then
                OFLscrVlth = VScroll1.Value '表示位置確認用
            End If
        End If
    End Sub
    Private Sub IoBtUTx_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IoBtUTx.TextChanged
        Dim Index As Short = IoBtUTx.GetIndex(eventSender)

        If InitializedFLG = False Then
            Exit Sub
        End If

        If OflMode <> 0 And OFLWdsVlrs = 0 Then
            OFLWordDchg = 1
            If OFLscrVlrs = 0 Then
                OFLscrVlth = VScroll1.Value '表示位置確認用
            End If
        End If
    End Sub

    ''' <summary>
    ''' Not wired with Handles, so it runs only when called elsewhere. OFLscrVlrs works as a
    ''' re-entry guard: the body runs only if it is 0, and the last line clears it again.
    ''' </summary>
    Private Sub VScroll1_Change(ByVal newScrollValue As Integer)
        VscrBakFLG = False
        If OFLscrVlrs = 0 Then
            OFLscrVlrs = 1 'マルチタスク対策
            ' The raw-data type (3) is unpaged, so scrolling there discards nothing and needs no
            ' confirmation.
            If OflMode <> 0 And OFLWordDchg = 1 And ToLnDspTp <> 3 Then
                '別モードへの遷移
                If MsgBox("表示をスクロールすると、入力データが破棄されます" & vbCrLf & "スクロールしますか？",
                          MsgBoxStyle.OkCancel,
                          "スクロール 可 / 否") <> MsgBoxResult.Ok Then
                    ' On cancel the method exits with OFLscrVlrs still 1 and VscrBakFLG set True
                    ' for the caller to act on.
                    OFLscrVlrs = 1
                    VscrBakFLG = True
                    Exit Sub
                End If
            End If
            OFLscrVlth = newScrollValue '表示位置確認用
            ' Each page is 32 rows, so a scroll value of 70 selects page 2.
            ToLnDSPno = (OFLscrVlth) \ (32) '取消アドレス
            Call ToLPalDSP() '表示取消ブロック
            If ToLnDspTp <> 3 Then
                Call showLEDdata() '通常モード スクロール
            End If
            OFLscrVlrs = 1 'マルチタスク対策
            ' Only display types 0 to 2 redraw the LEDs through MonLEDchDSP.
            If ToLnDspTp <= 2 Then
                Call MonLEDchDSP() '子局ステースモード スクロール
            End If
            OFLWordDchg = 0 '入力文字破棄の確認
        End If
        OFLscrVlrs = 0
    End Sub

#End Region

#Region "子局機能設定のパラメータ編集画面を指示する"
    Private Sub SlbPaBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SlbPaBtn.Click
        InitializedFLG = False
        frmSlbPal.ShowDialog()
    End Sub


    Private Sub SType_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SType.Click
        Dim ShNo As Short = CShort(SType.GetIndex(eventSender))
        ' Slave settings open only when monitoring is off, TolmodVr is not 2 and SlbATCmod is 0.
        ' The slave's index plus 128 is stored in SlbChDt for the dialog.
        If ToLnDSPmode = 0 And TolmodVr <> 2 And SlbATCmod = 0 Then
            SlbChDt = ShNo + 128
            SlbPaBtn_Click(SlbPaBtn, New System.EventArgs())
        End If
    End Sub

    Private Sub EMjSelLb_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EMjSelLb.Click
        Dim Index As Short = CShort(EMjSelLb.GetIndex(eventSender))
        ' Clicking the label forwards to SType with the same index, so the same guard conditions
        ' apply.
        Call SType_Click(SType(Index), New System.EventArgs())
    End Sub

    Private Sub lblRsg2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblRsg2.Click
        Dim Index As Short = CShort(lblRsg2.GetIndex(eventSender))
        Call SType_Click(SType(Index), New System.EventArgs())
    End Sub
#End Region

#Region "設定変更取消"
    ''' <summary>
    ''' Clears the write and file-save highlights and the change flag. Command1 is re-enabled unless
    ''' FLSelSub is nonzero and Eth_FLSel is 2.
    ''' </summary>
    Private Sub TolFlcansBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TolFlcansBtn.Click
        Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
        If FLSelSub = 0 Or Eth_FLSel <> 2 Then
            Command1.Enabled = True
        End If
        FileWBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
        TolFlcansBtn.Visible = False
        ToLnPalChgFl = 0
    End Sub

#End Region

#Region "接続/切断"
    Public Sub TolConeBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TolConeBtn.Click

        ' UaTRXFlg nonzero means connected, so the button toggles: it closes the port and resets
        ' the alarm button, or it checks the port and opens it.
        If UaTRXFlg <> 0 Then

            UaPRTmd = 0
            Call CloseComPort()

            UaTRXFlg = 0
            LblUaTRX.Text = "通信切断中"
            ComOVLini(4)
            LblUaTRX.BackColor = System.Drawing.Color.Cyan
            TolConeBtn.Text = "接続する"
            TolConeBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
            TolUaRXErFl = 0
            EmDspBtn.Text = "異常来歴" & vbCrLf & "表示"
            EmDspBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)

        Else
            If Not ComCheck() Then
                MsgBox("選択された通信ポートは無効です" & vbCrLf &
                   "ユニットの接続、サポートツール設定や電源を確認して下さい", , "TOLINE Ethernet・FL-net")
            Else
                If OpenComPort(ComPortNum) Then
                    '           通信ポートを開く
                    UaTRXFlg = 1
                    TolConeBtn.Text = "切断する"
                    TolConeBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF)

                Else
                    UaTRXFlg = 0
                    MsgBox("多重と接続できません", , "TOLINE Ethernet・FL-net")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the connect button, this does not check UaTRXFlg; it calls OpenComPort on every call.
    ''' An invalid port opens the settings dialog instead.
    ''' </summary>
    Public Sub ComConn()
        If Not ComCheck() Then
            MsgBox("選択された通信ポートは無効です" & vbCrLf &
                   "ユニットの接続、サポートツール設定や電源を確認して下さい", , "TOLINE Ethernet・FL-net")
            InitializedFLG = False
            dlgPref.ShowDialog()

        Else
            If OpenComPort(ComPortNum) Then
                '   通信ポートを開く
                UaTRXFlg = 1
                TolConeBtn.Text = "切断する"
                TolConeBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF)

            Else
                UaTRXFlg = 0
                MsgBox("多重と接続できません", , "TOLINE Ethernet・FL-net")
            End If
        End If

    End Sub


#End Region

#Region "データのモニタを行う画面を指示する"
    Private Sub ToLnDmonPal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToLnDmonPal.Click
        InitializedFLG = False
        frmToLnDmon.ShowDialog()
    End Sub
#End Region

#Region "Formイベント"
    Private Sub frmMon_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The flag is set before the combo is filled, so setting SelectedIndex below already runs
        ' the display-type handler.
        InitializedFLG = True

        Me.Label8.Text = My.Application.Info.Copyright
        FL_NodeNAME = "FLIF"
        FL_NodeNAMEwd(0) = &H464C
        FL_NodeNAMEwd(1) = &H4946
        FL_NodeNo = 1
        FL_MinFlmGap = 50
        FL_TokenMonTM = 255

        SlbChDt = 0

        DspTpComb.Items.Clear()
        DspTpComb.Items.Add("多重送受信データ")
        DspTpComb.Items.Add("多重送信,受信ラッチデータ")
        DspTpComb.Items.Add("子局ステータス")
        DspTpComb.Items.Add("データ監視条件成立")
        DspTpComb.Text = "多重送受信データ"
        DspTpComb.SelectedIndex = 0

        ToLnDmonPal.Text = "受信ﾃﾞｰﾀ" & vbCrLf & "監視設定"
        cmdToolPref.Text = "ｻﾎﾟｰﾄﾂｰﾙ" & vbCrLf & "設定"
        TolPalRdBtn.Text = "ﾕﾆｯﾄ設定" & vbCrLf & "読出"
        Command1.Text = "ﾕﾆｯﾄ設定" & vbCrLf & "書込"
        SlbPaBtn.Text = "子局機能" & vbCrLf & "設定"
        SlbPaLb.Text = "子局機能" & vbCrLf & "設定"
        EmDspBtn.Text = "異常来歴" & vbCrLf & "表示"

        ToLnDspSb = 0

        Call RedrawMon()

    End Sub
    Private Sub frmMon_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        ' LEDReDspFLG requests one full redraw the next time the form gains focus; it is cleared
        ' first so later activations skip it.
        If LEDReDspFLG Then
            LEDReDspFLG = False
            Call MonPalDtDSP()
            Call RedrawMon()
        End If

    End Sub
    Private Sub frmMon_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The position is stored in twips, not pixels.
        PosY = VB6.PixelsToTwipsY(Top)
        PosX = VB6.PixelsToTwipsX(Left)
        ' The port is closed here, on this form: EndApp runs after the form is gone.
        Call CloseComPort()
        GoodbyKiss = True
    End Sub


#End Region

#Region "タイマーイベント"
    ''' <summary>
    ''' Acts as a one-shot timeout: the tick disables the timer, raises the timeout flag and counts
    ''' the occurrence.
    ''' </summary>
    Private Sub tmrRcvTimeout_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrRcvTimeout.Tick
        tmrRcvTimeout.Enabled = False
        TolUaRXTmO = 1
        TolUaRXTmCo += 1
    End Sub
#End Region


End Class
