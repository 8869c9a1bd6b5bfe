''' <summary>
''' Runs a polled serial request/reply exchange with the unit. DoCom is called repeatedly and takes
''' the next request code from the seven-slot queue UaTXrq. UaTXstart turns that code into an
''' ESC-led ASCII hex frame and sends it on Com1. Once RcvStep reaches 2, UaRXanlis checks the reply
''' and unpacks its 4-digit hex words into shared globals. Codes 1 to 11 are writes that get a
''' checksum and are answered by a bare ACK, codes 15 to 24 are reads answered by an ESC "A" frame
''' with a trailing checksum, and each write's word order matches the offsets its read counterpart
''' decodes. SlbATCjob runs first on every DoCom call and steps the automatic slave-setting sequence
''' (SlbATCmod 2, then 3) by loading the queue.
''' </summary>
Module mdlCom
    ''' <summary>
    ''' Length of the last ESC-led reply; set only in the ESC branch of UaRXanlis and used there to
    ''' find the checksum.
    ''' </summary>
    Dim UaLeng As Integer
    ''' <summary>
    ''' Each call either handles the reply to the request in flight (UaPRTmd = 1) or, for any other
    ''' UaPRTmd, starts the next exchange from the queue head.
    ''' </summary>
    Public Sub DoCom()

        '子局機能自動設定

        SlbATCjob()


        '非操作中にｽｷｬﾝ開始ボタンの色設定 その他警告表示
        If OflMode = 0 And ToLnDSPmode = 0 Then
            ' The cancel button is shown only outside automatic slave setting (SlbATCmod 2 and 3),
            ' when Command1 or FileWBtn is red (OLE colour 255) and the palette-read button is
            ' visible.
            If SlbATCmod < 2 Then
                If (System.Drawing.ColorTranslator.ToOle(frmMon.Command1.BackColor) = 255 Or System.Drawing.ColorTranslator.ToOle(frmMon.FileWBtn.BackColor) = 255) And (Not frmMon.TolFlcansBtn.Visible) Then
                    If frmMon.TolPalRdBtn.Visible Then


                        'ﾎﾞﾀﾝに変更 2008.04.30

                        frmMon.TolFlcansBtn.Visible = True


                    End If

                End If
            End If
        End If

        ' With UaTRXFlg at 0 nothing is sent or parsed, though SlbATCjob and the button check
        ' above still run.
        If UaTRXFlg = 0 Then Exit Sub

        Select Case UaPRTmd
            Case 1  '送信中

                ' RcvStep = 2 is set outside this module once a reply sits in UaRXbuf; clearing it
                ' before parsing keeps one reply from being analysed twice.
                If RcvStep = 2 Then '受信データへの動作要求終了

                    RcvStep = 0

                    ' A rejected reply (wrong kind for the request, short frame or bad checksum)
                    ' drops to the retry code below exactly as a timeout does.
                    If UaRXanlis() Then

                        If Not frmMon.Command1.Enabled Then
                            ' Command1 stays disabled only while FLSelSub is nonzero and Eth_FLSel
                            ' is 2.
                            If FLSelSub = 0 Or Eth_FLSel <> 2 Then
                                ''EL
                                frmMon.Command1.Enabled = True
                            End If
                        End If
                        ' UaTXrq(0) still holds the request just answered; code 24 is the
                        ' FL/Ethernet settings read, so TolComCfl = 1 gets its completion message
                        ' when that read is answered.
                        If UaTXrq(0) = 24 And TolComCfl = 1 And ToLnDSPmode <> 1 Then
                            MsgBox("多重からの設定読み出しが完了しました", , "TOLINE Ethernet・FL-net")
                            TolComCfl = 0
                        End If
                        '12/19
                        If TolComCfl = 2 Then
                            ' A settings transfer counts as finished after write 4, or after write
                            ' 7 when EthProtSel is 2.
                            If (UaTXrq(0) = 4 And EthProtSel <> 2) Or (UaTXrq(0) = 7 And EthProtSel = 2) Then
                                MsgBox("多重への設定転送が完了しました", , "TOLINE Ethernet・FL-net")
                                TolComCfl = 0
                            End If
                        End If
                        ' Shift the queue left by one; on the next call UaPRTmd is 0 and a nonzero
                        ' head is sent at once with no new request flag. Example:
                        ' 18,20,17,15,21,0,0 becomes 20,17,15,21,0,0,0.
                        UaTXrq(0) = UaTXrq(1)
                        UaTXrq(1) = UaTXrq(2)
                        UaTXrq(2) = UaTXrq(3)
                        UaTXrq(3) = UaTXrq(4)
                        UaTXrq(4) = UaTXrq(5)
                        UaTXrq(5) = UaTXrq(6)
                        UaTXrq(6) = 0
                        UaPRTmd = 0
                        TolUaRXErFl = 0
                        ' The alarm button goes back to grey only if it is red and the
                        ' current-abnormality word is 0.
                        If TolAbnrmNow = 0 And System.Drawing.ColorTranslator.ToOle(frmMon.EmDspBtn.BackColor) = 255 Then
                            frmMon.EmDspBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                        End If


                        TolUaRXTmCo = 0

                        Exit Sub
                    End If
                Else
                    ' TolUaRXTmO stays 0 until the receive timeout fires; until then keep the
                    ' timer running and wait.
                    If TolUaRXTmO = 0 Then
                        If Not frmMon.tmrRcvTimeout.Enabled Then frmMon.tmrRcvTimeout.Enabled = True
                        Exit Sub
                    End If
                End If


                ' Reached after a timeout or a rejected reply.
                TolUaRXTmO = 0

                ' TolUaRXTmCo is not advanced in this module; below 10 the frame saved in UaTXbuf
                ' is resent, only if the port is open, and the timer restarts either way.
                If TolUaRXTmCo < 10 Then

                    RcvStep = 0
                    UaPRTmd = 1
                    If frmMon.Com1.PortOpen = True Then frmMon.Com1.Output = UaTXbuf
                    frmMon.tmrRcvTimeout.Enabled = True '受信待ちTimer ON
                Else

                    ' Giving up leaves UaPRTmd at 1 and the failed request still at the queue
                    ' head.
                    frmMon.EmDspBtn.Text = "異常発生" & Chr(13) & Chr(10) & "詳細を表示"
                    frmMon.EmDspBtn.BackColor = Color.FromArgb(255, 0, 0)
                    TolUaRXErFl = 1
                    TolUaRXTmCo = 0
                    If Not frmMon.Command1.Enabled Then frmMon.TolFlcansBtn.Visible = True
                    InitializedFLG = False
                    ' While the modal alarm dialog is open, tmrRedrawMon goes on calling DoCom; a
                    ' dialog that is open already stays open.
                    If Not frmAlmDisp.Visible Then frmAlmDisp.ShowDialog()

                End If

            Case Else  '未送信


                '要求が無い場合、要求発生と送信設定
                If UaTXrq(0) = 0 Then

                    ' In mode 2, each TolUatxRQ polls code 23 until SlbATCjob sees TolRes(0)
                    ' nonzero. In display mode 1 it queues a read set where ToLnDspTp picks data
                    ' (18) or send data (19), and the Case Else leaves slots 2 and 3 as they are.
                    ' If neither mode applies, the head stays 0 and UaTXstart(0) falls back to a
                    ' read at the code-15 address.
                    If TolUatxRQ = 1 Then
                        TolUatxRQ = 0

                        If SlbATCmod = 2 Then
                            UaTXrq(0) = 23
                        ElseIf ToLnDSPmode = 1 Then
                            Select Case ToLnDspTp
                                Case 0
                                    UaTXrq(0) = 18 '受信
                                    UaTXrq(2) = 17 'ユニットステータス
                                    UaTXrq(3) = 15 'ランプRD
                                Case 1
                                    UaTXrq(0) = 19 '送信
                                    UaTXrq(2) = 17 'ユニットステータス
                                    UaTXrq(3) = 15 'ランプRD
                                Case Else
                                    UaTXrq(0) = 17
                            End Select
                            UaTXrq(1) = 20
                            UaTXrq(4) = 21
                        End If

                    ElseIf OfltimRQ = 1 Then
                        OfltimRQ = 0
                        OFLUaTX(15)
                        OFLUaTX(20)
                    Else
                        Exit Sub
                    End If
                End If
                ' UaPRTmd = 1 and the timer are set even when UaTXstart found the port closed and
                ' sent nothing; the timeout path then resends the older UaTXbuf.
                UaTRXFlg = 2
                UaTRXtrm = 3
                RcvStep = 0
                UaTXstart(UaTXrq(0))
                UaPRTmd = 1
                TolUaRXTmO = 0
                frmMon.tmrRcvTimeout.Enabled = True 'Timeout計測Timer Start
        End Select
    End Sub

    ''' <summary>
    ''' Mode 2 waits, with an empty queue, for a nonzero TolRes(0) from a code-23 read, then queues
    ''' read 21, write 3 and write 1 in that order. TolRes(0) is cleared first, so write 3 sends it
    ''' as 0. Mode 3 ends once the queue has drained and TolRes(0) is still 0.
    ''' </summary>
    Public Sub SlbATCjob()
        Select Case SlbATCmod
            Case 2
                If TolRes(0) <> 0 And UaTXrq(0) = 0 Then
                    UaTXrq(0) = 21 '領域開始データ送信
                    TolRes(0) = 0
                    UaTXrq(1) = 3  '子局設定（ATC）
                    SlbATCVr = 0
                    UaTXrq(2) = 1  '子局設定
                    SlbATCmod = 3
                End If
            Case 3
                If TolRes(0) = 0 And UaTXrq(0) = 0 Then
                    SlbATCmod = 0
                    SetingEna()
                    frmMon.cmdMon.Visible = True
                    frmMon.EmDspBtn.Visible = True
                    ' OLE 255 is red, the colour DoCom tests before showing TolFlcansBtn.
                    frmMon.FileWBtn.BackColor = System.Drawing.ColorTranslator.FromOle(255)
                    Call ToLPalDSP()

                    If TolComCfl = 3 Then
                        MsgBox("子局機能自動設定が完了しました", , "TOLINE Ethernet・FL-net")
                        TolComCfl = 0
                    End If
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Frame: ESC, "W" for codes 1–11 or "R" for reads, the address text UaTXAddDtcTB(rq), then
    ''' each data word as exactly four hex digits, then a checksum for rq ≤ 11, then CR LF. Codes
    ''' outside 1–11 and 15–24, including 0, become a read at the code-15 address.
    ''' </summary>
    Public Sub UaTXstart(ByRef rq As Short)
        Dim i As Short
        Dim cdt As String
        Select Case rq
            Case 1
                ' The words go out in this order: 4 header words, 128 SlbStDtVr and LineEstVr,
                ' which is 133 words or 532 hex digits. Read 21 decodes them at offsets 2, 6, 10,
                ' 14, then 18–526, then 530.
                cdt = Chr(27) & "W" & UaTXAddDtcTB(rq) & WdHextoASC(TolmodVr, 4) & WdHextoASC(EndADDVr, 4) & WdHextoASC(ToltypeVr, 4) & WdHextoASC(SlbATCVr, 4)
                For i = 0 To 127
                    cdt = cdt & WdHextoASC(SlbStDtVr(i), 4)
                Next i
                cdt = cdt & WdHextoASC(LineEstVr, 4)
            Case 2
                cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)
                For i = 0 To 127
                    ' Entries 0–127 as 128 pairs, the layout read 22 decodes at i*8+2 and i*8+6.
                    cdt = cdt & WdHextoASC(ToLnDmAr(i, 0), 4) & WdHextoASC(ToLnDmAr(i, 1), 4)
                Next i
            Case 3
                cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)
                For i = 128 To 255
                    cdt = cdt & WdHextoASC(ToLnDmAr(i, 0), 4) & WdHextoASC(ToLnDmAr(i, 1), 4)
                Next i
                ' Entries 128–255, then TolRes(0..3) and TolAligDM; read 23 gives back only
                ' TolRes(0) and TolRes(1).
                cdt = cdt & WdHextoASC(TolRes(0), 4) & WdHextoASC(TolRes(1), 4) & WdHextoASC(TolRes(2), 4) & WdHextoASC(TolRes(3), 4) & WdHextoASC(TolAligDM, 4)

            Case 4          'FLSet
                cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)
                ' EthProtSel is always the first word, but Eth_FLSel picks the branch. Each branch
                ' adds 25 words, giving the 26 words that read 24 decodes at offsets 2 to 102.
                cdt = cdt & WdHextoASC(EthProtSel, 4)

                If Eth_FLSel = 2 Then           '' FL-net選択='''EL

                    cdt = cdt & WdHextoASC(FL_NodeNAMEwd(0), 4)
                    cdt = cdt & WdHextoASC(FL_NodeNAMEwd(1), 4)
                    cdt = cdt & WdHextoASC(FL_NodeNAMEwd(2), 4)
                    cdt = cdt & WdHextoASC(FL_NodeNAMEwd(3), 4)
                    cdt = cdt & WdHextoASC(FL_NodeNAMEwd(4), 4)

                    cdt = cdt & WdHextoASC(FL_NodeNo, 4)
                    cdt = cdt & WdHextoASC(FL_Reserve1, 4)
                    cdt = cdt & WdHextoASC(FL_ComMem1WtADD, 4)
                    cdt = cdt & WdHextoASC(FL_ComMem1RdADD, 4)
                    cdt = cdt & WdHextoASC(FL_ComMem2WtADD, 4)
                    cdt = cdt & WdHextoASC(FL_ComMem2RdADD, 4)

                    cdt = cdt & WdHextoASC(FL_TokenMonTM, 4)
                    cdt = cdt & WdHextoASC(FL_MinFlmGap, 4)
                    cdt = cdt & WdHextoASC(FL_Reserve2, 4)
                    cdt = cdt & WdHextoASC(FL_StsInfSysReg, 4)
                    cdt = cdt & WdHextoASC(FL_CommandAr, 4)
                    For i = 0 To 8
                        cdt = cdt & WdHextoASC(FL_Reserve3(i), 4)
                    Next i
                Else
                    cdt = cdt + WdHextoASC(EthTxItv, 4)                             '''EL
                    cdt = cdt + WdHextoASC(EthTmout, 4)                             '''EL
                    cdt = cdt + WdHextoASC(RetryNMBCo, 4)                           '''EL
                    cdt = cdt + WdHextoASC(PLCdv1(0), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv1(1), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv2(0), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv2(1), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv3(0), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv3(1), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv4(0), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv4(1), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv5(0), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv5(1), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv6(0), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCdv6(1), 4)                            '''EL
                    cdt = cdt + WdHextoASC(PLCCOmArFl, 4)                           '''EL
                    'Ethernet
                    cdt = cdt + WdHextoASC(EthIPadd(0), 4)                          '''HMT
                    cdt = cdt + WdHextoASC(EthIPadd(1), 4)                          '''HMT
                    cdt = cdt + WdHextoASC(EthSbNtMsk(0), 4)                        '''HMT
                    cdt = cdt + WdHextoASC(EthSbNtMsk(1), 4)                        '''HMT
                    cdt = cdt + WdHextoASC(EthIPport, 4)                            '''HMT
                    cdt = cdt + WdHextoASC(EthIPaddPLC(0), 4)                       '''HMT
                    cdt = cdt + WdHextoASC(EthIPaddPLC(1), 4)                       '''HMT
                    cdt = cdt + WdHextoASC(EthIPportPLC, 4)                         '''HMT
                    cdt = cdt + WdHextoASC(NodeNMB, 4)                              '''HMT
                End If
            Case 5
                cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)
                ' UnitStatus, 16 flags, then 128 slave words, in the order read 17 decodes them.
                cdt = cdt & WdHextoASC(UnitStatus, 4)
                For i = 0 To 15
                    cdt = cdt & WdHextoASC(ToLnDFlg(i), 4)
                Next i
                For i = 0 To 127
                    cdt = cdt & WdHextoASC(SlbStatus(i), 4)
                Next i
            Case 6
                cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)

                For i = 0 To 255
                    cdt = cdt & WdHextoASC(ToLDtRxBf(i), 4)
                Next i
            Case 7
                ' When online with EthProtSel 2, write 7 carries no data words, only the header
                ' and checksum.
                If OflMode = 0 And EthProtSel = 2 Then 'OflMode = 0とFL-net?

                    cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)

                Else
                    cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)

                    For i = 0 To 255
                        cdt = cdt & WdHextoASC(ToLLtRxBf(i), 4)
                    Next i
                End If
            Case 8
                cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)
                cdt = cdt & WdHextoASC(TolAbnrmNow, 4)

            Case 9
                cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)
                cdt = cdt & WdHextoASC(UnitStatus, 4)

            Case 10
                cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)

                For i = 0 To 15
                    cdt = cdt & WdHextoASC(ToLnDFlg(i), 4)
                Next i
            Case 11
                cdt = Chr(27) & "W" & UaTXAddDtcTB(rq)

                For i = 0 To 127
                    cdt = cdt & WdHextoASC(SlbStatus(i), 4)
                Next i
            Case 15 To 24
                ' Reads carry no data and no checksum.
                cdt = Chr(27) & "R" & UaTXAddDtcTB(rq)
            Case Else
                cdt = Chr(27) & "R" & UaTXAddDtcTB(15)

        End Select


        '送信文字列にCHECKSUM追加
        If rq <= 11 Then
            ' The checksum covers everything before it, including ESC and the address text.
            cdt = UaSumCHK(cdt)
        End If

        cdt = cdt & Chr(13) & Chr(10)

        ' UaTXbuf changes here only when the frame is actually output, so a retry resends the last
        ' frame that went out.
        If frmMon.Com1.PortOpen = True Then
            frmMon.Com1.Output = cdt
            UaTXbuf = cdt               '受信MG送信停止対策 ADD START 2008.7.3
        Else
            MsgBox("通信が切断されています" & Chr(13) & Chr(10) & "ユニットの接続、サポートツール設定や電源を確認して後、接続して下さい", 0, "TOLINE Ethernet・FL-net")
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Hex of dd padded with leading zeros to mj digits, or cut to its rightmost mj digits when
    ''' longer. Examples: 171 gives "00AB", -1 gives "FFFFFFFF" and then "FFFF", &amp;H12345 gives
    ''' "2345".
    ''' </summary>
    Private Function WdHextoASC(ByRef dd As Integer, ByRef mj As Short) As String
        Dim tk As String
        Dim L, j As Short
        tk = Hex(dd)
        L = Len(tk)
        WdHextoASC = ""
        Select Case L
            Case Is < mj
                For j = 1 To mj - L
                    WdHextoASC = WdHextoASC & "0"
                Next j
            Case Else
                L = mj
        End Select
        WdHextoASC = WdHextoASC & Right(tk, L)
    End Function

    ''' <summary>
    ''' Sums the character codes, reduces the sum mod 256 and appends it as two uppercase hex
    ''' digits, high then low; each digit is 0–15, so neither needs padding. Example: "AB" sums to
    ''' 131 = &amp;H83 and becomes "AB83". ual is ByRef, so the caller's string also gets the
    ''' digits.
    ''' </summary>
    Private Function UaSumCHK(ByRef ual As String) As String
        Dim i As Short
        Dim j As Short
        Dim k1, k2 As Object
        j = Len(ual)
        k1 = 0
        For i = 1 To j
            k1 = k1 + Asc(Mid(ual, i, 1))
        Next i
        Do While k1 >= 256
            k1 = k1 - 256
        Loop
        k2 = Fix(k1 / 16)
        k1 = k1 - (k2 * 16)
        k2 = Hex(k2)
        k1 = Hex(k1)
        ual = ual & k2 & k1
        UaSumCHK = ual
    End Function

    '異常サマリー（87H）異常リセットコマンドの変更(090619)ADD
    Private Function UaRXanlis() As Boolean
        Dim koji As Object
        Dim kndo As Object
        Dim i As Short
        ' Two kinds of reply are accepted. A bare ACK (Chr(6)) is accepted at once when the queue
        ' head is a write (≤ 11). An ESC "A" frame of at least 11 characters is accepted when the
        ' head is a read (> 11). Anything else returns False and changes no state.
        Select Case Mid(UaRXbuf, 1, 1)

            Case Chr(27)
                UaLeng = Len(UaRXbuf)

                If Mid(UaRXbuf, 2, 1) = "A" Then
                    If UaLeng < 11 Or UaTXrq(0) <= 11 Then Exit Function
                Else
                    Exit Function
                End If
            Case Chr(6)
                If UaTXrq(0) > 11 Then
                    Exit Function
                Else
                    UaRXanlis = True
                    Exit Function
                End If

            Case Else
                Exit Function
        End Select

        ' The two characters before the last two hold the checksum, which must equal the sum of
        ' all earlier characters mod 256. Example: a length of 20 puts the checksum at 17–18, sums
        ' characters 1–16 and leaves 19–20 unchecked.
        koji = hxdchk(Mid(UaRXbuf, UaLeng - 3, 1))
        kndo = hxdchk(Mid(UaRXbuf, UaLeng - 2, 1))
        koji = koji * 16
        koji = koji + kndo
        kndo = 0
        For i = 1 To UaLeng - 4
            kndo = kndo + Asc(Mid(UaRXbuf, i, 1))
        Next i
        Do Until kndo < 256
            kndo = kndo - 256
        Loop


        If koji <> kndo Then Exit Function
        ' Data words start at zero-based offset 2, right after ESC and "A", and follow every 4
        ' characters. A read code not listed here still returns True and changes nothing.
        Select Case UaTXrq(0)
            Case 15 '受信データ
                For i = 0 To 255        '１６進文字列を１６進数値に変換
                    ToLDtTxBf(i) = ASC4toWdHex(i * 4 + 2)
                Next i
            Case 16 'ユニットステータス
                TolTrxF = True         '初期化完了後の受信があれば、初期化完了フラグを立てる
                TolType = ASC4toWdHex(2)               'TOLINEｽﾀｯｸｶｰｿﾙ機能用
                TolSoftVer = ASC4toWdHex(6)            'TOLINE用（ただし上二ケタだけｶｰｿﾙ制御ユニットで使用する
                Reserv0_2 = ASC4toWdHex(10)                         'シリアルSYS.PRM.No.0.4(0-2H)
                showLEDdata()
                frmMon.MonPalDtDSP()                                'モニター用パレットデータの表示も更新する
                ' Clearing FLSelSub lets DoCom re-enable Command1 even when Eth_FLSel is 2;
                ' dlgPref.OfLnFLChk is also unchecked and hidden, and the dialog is shrunk.
                FLSelSub = 0
                dlgPref.OfLnFLChk.CheckState = System.Windows.Forms.CheckState.Unchecked
                dlgPref.OfLnFLChk.Visible = False
                dlgPref.Image1.Location = New System.Drawing.Point(45, 191)
                dlgPref.ClientSize = New System.Drawing.Size(520, 238)

            Case 17 'ユニットステータス
                UnitStatus = ASC4toWdHex(2)
                For i = 0 To 15
                    ' (i+1)*4+6 = 4i+10, so the flags sit at 10–70 and the slave words start at
                    ' (i+17)*4+6 = 74, right after UnitStatus at 2.
                    ToLnDFlg(i) = ASC4toWdHex((i + 1) * 4 + 6)
                Next i
                For i = 0 To 127
                    SlbStatus(i) = ASC4toWdHex((i + 17) * 4 + 6)
                Next i
            Case 18 '受信データ読み出し
                For i = 0 To 255        '１６進文字列を１６進数値に変換
                    ToLDtRxBf(i) = ASC4toWdHex(i * 4 + 2)
                Next i
            Case 19 '送信データ読み出し
                For i = 0 To 255        '１６進文字列を１６進数値に変換
                    ToLLtRxBf(i) = ASC4toWdHex(i * 4 + 2)
                Next i

            Case 20 '異常履歴読み出し
                ' Five history words at 6–22 follow the current-abnormality word at offset 2.
                TolAbnrmHis(0) = ASC4toWdHex(6)
                TolAbnrmHis(1) = ASC4toWdHex(10)
                TolAbnrmHis(2) = ASC4toWdHex(14)
                TolAbnrmHis(3) = ASC4toWdHex(18)
                TolAbnrmHis(4) = ASC4toWdHex(22)
                If OflMode = 0 Then                        ''非オフラインの場合のみアドレス91ヘの書き込み
                    TolAbnrmNow = ASC4toWdHex(2)
                End If
                ' OFLdsPNchg is 1 only for the duration of this showLEDdata call.
                OFLdsPNchg = 1                          '異常履歴LEDデータの場合

                showLEDdata()
                OFLdsPNchg = 0
            Case 21 '領域開始データ読み出し
                ''''EL
                TolmodVr = ASC4toWdHex(2)
                EndADDVr = ASC4toWdHex(6)
                ToltypeVr = ASC4toWdHex(10)
                SlbATCVr = ASC4toWdHex(14)
                ' During automatic setting, write 1 sends this word as 0.
                If SlbATCmod = 3 Then SlbATCVr = 0
                For i = 0 To 127
                    ' Four valid uppercase hex digits already give 0–65535, so this mask holds the
                    ' word to 16 bits.
                    SlbStDtVr(i) = ASC4toWdHex((i + 3) * 4 + 6) And &HFFFF
                Next i
                LineEstVr = ASC4toWdHex(530)

            Case 22 '送信リレー登録データ読み出し
                For i = 0 To 127
                    ToLnDmAr(i, 0) = ASC4toWdHex(i * 8 + 2)
                    ToLnDmAr(i, 1) = ASC4toWdHex(i * 8 + 6)
                Next i
            Case 23 '受信リレー登録＋マスクリレー登録設定の読み出し
                For i = 128 To 255
                    ToLnDmAr(i, 0) = ASC4toWdHex((i - 128) * 8 + 2)
                    ToLnDmAr(i, 1) = ASC4toWdHex((i - 128) * 8 + 6)
                Next i
                ' After the loop i is 256, so these read offsets 1026 and 1030, just past the 256
                ' relay words.
                TolRes(0) = ASC4toWdHex((i - 128) * 8 + 2)
                TolRes(1) = ASC4toWdHex((i - 128) * 8 + 6)
            Case 24  'FL
                ''''EL
                EthProtSel = ASC4toWdHex(2)          ''FL-net Ethernet  HMI-Add
                ' The layout follows Eth_FLSel, as in write 4, even though EthProtSel has just
                ' been read from the unit.
                If Eth_FLSel = 2 Then  ''シリアル兼用 if-else-end if
                    FL_NodeNAMEwd(0) = ASC4toWdHex(6)
                    FL_NodeNAMEwd(1) = ASC4toWdHex(10)
                    FL_NodeNAMEwd(2) = ASC4toWdHex(14)
                    FL_NodeNAMEwd(3) = ASC4toWdHex(18)
                    FL_NodeNAMEwd(4) = ASC4toWdHex(22)

                    FL_NodeN5WdStr()

                    FL_NodeNo = ASC4toWdHex(26)
                    FL_Reserve1 = ASC4toWdHex(30)
                    FL_ComMem1WtADD = ASC4toWdHex(34)
                    FL_ComMem1RdADD = ASC4toWdHex(38)
                    FL_ComMem2WtADD = ASC4toWdHex(42)
                    FL_ComMem2RdADD = ASC4toWdHex(46)

                    FL_TokenMonTM = ASC4toWdHex(50)
                    FL_MinFlmGap = ASC4toWdHex(54)
                    FL_Reserve2 = ASC4toWdHex(58)
                    FL_StsInfSysReg = ASC4toWdHex(62)
                    FL_CommandAr = ASC4toWdHex(66)
                    'Ref9: ＦＬ－ｎｅｔの初期化処理の追加
                    FL_Reserve3(0) = ASC4toWdHex(70)
                    FL_Reserve3(1) = ASC4toWdHex(74)
                    FL_Reserve3(2) = ASC4toWdHex(78)
                    FL_Reserve3(3) = ASC4toWdHex(82)
                    FL_Reserve3(4) = ASC4toWdHex(86)
                    FL_Reserve3(5) = ASC4toWdHex(90)
                    FL_Reserve3(6) = ASC4toWdHex(94)
                    FL_Reserve3(7) = ASC4toWdHex(98)
                    FL_Reserve3(8) = ASC4toWdHex(102)
                Else
                    EthTxItv = ASC4toWdHex(6)                                           '''EL
                    EthTmout = ASC4toWdHex(10)                                          '''EL
                    RetryNMBCo = ASC4toWdHex(14)                                        '''EL
                    PLCdv1(0) = ASC4toWdHex(18)                                         '''EL
                    PLCdv1(1) = ASC4toWdHex(22)                                         '''EL
                    PLCdv2(0) = ASC4toWdHex(26)                                         '''EL
                    PLCdv2(1) = ASC4toWdHex(30)                                         '''EL
                    PLCdv3(0) = ASC4toWdHex(34)                                         '''EL
                    PLCdv3(1) = ASC4toWdHex(38)                                         '''EL
                    PLCdv4(0) = ASC4toWdHex(42)                                         '''EL
                    PLCdv4(1) = ASC4toWdHex(46)                                         '''EL
                    PLCdv5(0) = ASC4toWdHex(50)                                         '''EL
                    PLCdv5(1) = ASC4toWdHex(54)                                         '''EL
                    PLCdv6(0) = ASC4toWdHex(58)                                         '''EL
                    PLCdv6(1) = ASC4toWdHex(62)                                         '''EL
                    PLCCOmArFl = ASC4toWdHex(66)                                        '''EL
                    EthIPadd(0) = ASC4toWdHex(70)
                    EthIPadd(1) = ASC4toWdHex(74)
                    EthSbNtMsk(0) = ASC4toWdHex(78)
                    EthSbNtMsk(1) = ASC4toWdHex(82)
                    EthIPport = ASC4toWdHex(86)
                    EthIPaddPLC(0) = ASC4toWdHex(90)
                    EthIPaddPLC(1) = ASC4toWdHex(94)
                    EthIPportPLC = ASC4toWdHex(98)
                    NodeNMB = ASC4toWdHex(102)
                End If

                ' Each 16-bit word holds two octets, low byte first; EthIPadd(0) = &HA8C0 gives
                ' 192 then 168. This runs after either branch, so after an FL-net read the arrays
                ' are rebuilt from whatever the Ethernet words last held.
                IpAddSbAr(0) = EthIPadd(0) And 255
                IpAddSbAr(1) = (EthIPadd(0) \ 256) And 255
                IpAddSbAr(2) = EthIPadd(1) And 255
                IpAddSbAr(3) = (EthIPadd(1) \ 256) And 255

                SbNtMskSbAr(0) = EthSbNtMsk(0) And 255
                SbNtMskSbAr(1) = (EthSbNtMsk(0) \ 256) And 255
                SbNtMskSbAr(2) = EthSbNtMsk(1) And 255
                SbNtMskSbAr(3) = (EthSbNtMsk(1) \ 256) And 255

                IpAddSbArPLC(0) = EthIPaddPLC(0) And 255
                IpAddSbArPLC(1) = (EthIPaddPLC(0) \ 256) And 255
                IpAddSbArPLC(2) = EthIPaddPLC(1) And 255
                IpAddSbArPLC(3) = (EthIPaddPLC(1) \ 256) And 255

                ToLPalDSP()
        End Select
        UaRXanlis = True
    End Function
    ''' <summary>
    ''' Character codes above 64 lose 55 ('A' = 65 gives 10, 'F' gives 15) and others lose 48 ('0'
    ''' to '9' give 0 to 9), so only uppercase letters map to 10–15. The value comes back as a
    ''' String, and callers do arithmetic on it through late-bound conversion.
    ''' </summary>
    Public Function hxdchk(ByRef hh As Object) As String
        Dim chCode As Object

        chCode = Asc(hh)
        If chCode > 64 Then
            chCode = chCode - 55
        Else
            chCode = chCode - 48
        End If

        hxdchk = chCode
    End Function
    ''' <summary>
    ''' ii is a zero-based offset that becomes Mid's 1-based position by adding 1; as ii is ByRef, a
    ''' plain variable passed here would itself be increased, while every caller here passes an
    ''' expression. Example: "00FF" at offset 2 gives 15*16 + 15 = 255, returned as a String.
    ''' </summary>
    Public Function ASC4toWdHex(ByRef ii As Short) As String
        Dim d1, d2, d3, d4 As Object
        Dim wd As Object
        ii = ii + 1
        d1 = Mid(UaRXbuf, ii, 1)
        d2 = Mid(UaRXbuf, ii + 1, 1)
        d3 = Mid(UaRXbuf, ii + 2, 1)
        d4 = Mid(UaRXbuf, ii + 3, 1)
        wd = hxdchk(d1) * 4096
        wd = wd + hxdchk(d2) * 256
        wd = wd + hxdchk(d3) * 16
        wd = wd + hxdchk(d4)
        ASC4toWdHex = wd

    End Function
End Module
