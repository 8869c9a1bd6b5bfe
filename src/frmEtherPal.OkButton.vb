' Validates the Ethernet and FL-net settings typed into this form when OK is clicked, stores them
' in shared settings and then closes the form. The checks run in a fixed order, and the first
' field that fails is put back to its stored value before the handler leaves. Settings that were
' already stored stay stored. Packed values go into EthIPadd, EthSbNtMsk, EthIPaddPLC and the
' PLCdv1 to PLCdv5 pairs, and the per-octet text arrays are kept for later restores. The
' device-number pairs are encoded in one of three ways, chosen by the protocol selection (TCP, UDP
' or HiLINK). After every check passes, the handler raises change flags, updates frmMon and
' redraws through ToLPalDSP.
Imports System.Windows.Forms.Control
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmEtherPal
    Inherits System.Windows.Forms.Form

    'ＯＫボタン処理
    Private Sub HnENTBt_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HnENTBt.Click
        ' HiLINK branch only: holds the device number typed in the current PLCdvNoText box before
        ' it is turned into a byte offset.
        Dim TOLPLCcheckDVOUT As Integer
        ' FL-net branches: first holds the whole device number, then only its bits 16-23, which go
        ' into element 1 of the pair.
        Dim PLCdvdata As Integer
        ' Tag value that is added to the high byte in element 1 of each FL-net device pair; the
        ' device type combo decides which tag is used.
        Dim PLCdvcomcheck As Integer
        ' Bits 16-23 of the device number, masked out so that element 0 receives only the low 16
        ' bits.
        Dim PLCdvcheckHI As Integer

        'ＦＬ－ｎｅｔ
        '初期化
        PLCdvcomcheck = 0

        '未入力チェック
        If Not IsDigit(TxINTVText.Text) Then
            ' Any box that IsDigit rejects is restored from its stored value and the handler
            ' leaves without a message. Only the first failing box in this chain is restored on
            ' each click.
            TxINTVText.Text = EthTxItv
            Exit Sub
        ElseIf Not IsDigit(Text1.Text) Then
            Text1.Text = EthIPport
            Exit Sub
        ElseIf Not IsDigit(Text2.Text) Then
            Text2.Text = EthIPportPLC
            Exit Sub
        ElseIf Not IsDigit(Text3.Text) Then
            Text3.Text = EthTmout
            Exit Sub
        ElseIf Not IsDigit(IpAddText(0).Text) Then
            IpAddText(0).Text = IpAddSbAr(0)
            Exit Sub
        ElseIf Not IsDigit(IpAddText(1).Text) Then
            IpAddText(1).Text = IpAddSbAr(1)
            Exit Sub
        ElseIf Not IsDigit(IpAddText(2).Text) Then
            IpAddText(2).Text = IpAddSbAr(2)
            Exit Sub
        ElseIf Not IsDigit(IpAddText(3).Text) Then
            IpAddText(3).Text = IpAddSbAr(3)
            Exit Sub
        ElseIf Not IsDigit(IpAddTextPLC(0).Text) Then
            IpAddTextPLC(0).Text = IpAddSbArPLC(0)
            Exit Sub
        ElseIf Not IsDigit(IpAddTextPLC(1).Text) Then
            IpAddTextPLC(1).Text = IpAddSbArPLC(1)
            Exit Sub
        ElseIf Not IsDigit(IpAddTextPLC(2).Text) Then
            IpAddTextPLC(2).Text = IpAddSbArPLC(2)
            Exit Sub
        ElseIf Not IsDigit(IpAddTextPLC(3).Text) Then
            IpAddTextPLC(3).Text = IpAddSbArPLC(3)
            Exit Sub
        ElseIf Not IsDigit(SbNtMskText(0).Text) Then
            SbNtMskText(0).Text = SbNtMskSbAr(0)
            Exit Sub
        ElseIf Not IsDigit(SbNtMskText(1).Text) Then
            SbNtMskText(1).Text = SbNtMskSbAr(1)
            Exit Sub
        ElseIf Not IsDigit(SbNtMskText(2).Text) Then
            SbNtMskText(2).Text = SbNtMskSbAr(2)
            Exit Sub
        ElseIf Not IsDigit(SbNtMskText(3).Text) Then
            SbNtMskText(3).Text = SbNtMskSbAr(3)
            Exit Sub
        ElseIf Not IsDigit(PLCdvNoText(0).Text) Then
            ' Rebuilds the device number from the stored pair: the low byte of element 1 becomes
            ' bits 16-23 and element 0 is the low 16 bits. The tag in the high byte of element 1
            ' is dropped. For example, PLCdv1(1)=&H9001 and PLCdv1(0)=&H2345 give &H12345 (74565).
            ' Under HiLINK the pair holds a byte offset, so the number shown is put back instead.
            If EthProtSel = 2 Then PLCdvNoText(0).Text = PLCDVBAKUP(0) Else PLCdvNoText(0).Text = CLng(CShort(PLCdv1(1) And &HFF) * &H10000 And &HFF0000) + PLCdv1(0)
            Exit Sub
        ElseIf Not IsDigit(PLCdvNoText(1).Text) Then
            If EthProtSel = 2 Then PLCdvNoText(1).Text = PLCDVBAKUP(1) Else PLCdvNoText(1).Text = CLng(CShort(PLCdv2(1) And &HFF) * &H10000 And &HFF0000) + PLCdv2(0)
            Exit Sub
        ElseIf Not IsDigit(PLCdvNoText(2).Text) Then
            If EthProtSel = 2 Then PLCdvNoText(2).Text = PLCDVBAKUP(2) Else PLCdvNoText(2).Text = CLng(CShort(PLCdv3(1) And &HFF) * &H10000 And &HFF0000) + PLCdv3(0)
            Exit Sub
        ElseIf Not IsDigit(PLCdvNoText(3).Text) Then
            If EthProtSel = 2 Then PLCdvNoText(3).Text = PLCDVBAKUP(3) Else PLCdvNoText(3).Text = CLng(CShort(PLCdv4(1) And &HFF) * &H10000 And &HFF0000) + PLCdv4(0)
            Exit Sub
        ElseIf Not IsDigit(PLCdvNoText(4).Text) Then
            If EthProtSel = 2 Then PLCdvNoText(4).Text = PLCDVBAKUP(4) Else PLCdvNoText(4).Text = CLng(CShort(PLCdv5(1) And &HFF) * &H10000 And &HFF0000) + PLCdv5(0)
            Exit Sub
        End If


        '送信間隔
        If CDbl(TxINTVText.Text) > 60000 Then
            MsgBox("送信間隔設定は60,000ms(60秒)以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            TxINTVText.Text = EthTxItv
            Exit Sub
        Else
            ' The interval has no lower bound here beyond the IsDigit check. It is stored as soon
            ' as it passes, so it stays saved even if a later check exits.
            EthTxItv = TxINTVText.Text
        End If


        'タイムアウト
        'EthProtSel  0:ＴＣＰ　1:UDP 2:HiLINK
        If EthProtSel = 2 Or EthPROComb.SelectedIndex = 2 Then
            ' The saved EthProtSel and the new combo selection are both tested, so the HiLINK
            ' range of 20 to 1000 applies if either one is 2. For example, saved 0 with combo 2
            ' takes this branch.
            If CDbl(Text3.Text) <= 1000 And CDbl(Text3.Text) >= 20 Then
                EthTmout = Text3.Text
            Else
                MsgBox("タイムアウト設定は20～1000(0.2～10秒)の範囲です" & vbCrLf & _
                       "入力を無視します", , "TOLINE Ethernet・FL-net")
                Text3.Text = EthTmout
                Exit Sub
            End If
        ElseIf EthProtSel = 0 Or EthPROComb.SelectedIndex = 0 Then
            ' TCP range is 1 to 40. This branch is reached only when neither the saved value nor
            ' the combo is 2, and one of them is 0.
            If CDbl(Text3.Text) <= 40 And CDbl(Text3.Text) >= 1 Then
                EthTmout = Text3.Text
            Else
                MsgBox("タイムアウト設定は1～40(0.25～10秒)の範囲です" & vbCrLf & _
                       "入力を無視します", , "TOLINE Ethernet・FL-net")
                Text3.Text = EthTmout
                Exit Sub
            End If
        Else
            ' All remaining cases, such as UDP saved and selected, allow 10 to 1000.
            If CDbl(Text3.Text) <= 1000 And CDbl(Text3.Text) >= 10 Then
                EthTmout = Text3.Text
            Else
                MsgBox("タイムアウト設定は10～1000(0.1～10秒)の範囲です" & vbCrLf & _
                       "入力を無視します", , "TOLINE Ethernet・FL-net")
                Text3.Text = EthTmout
                Exit Sub
            End If
        End If

        'ＩＰアドレス
        '上限入力検査
        If CDbl(IpAddText(0).Text) > 255 Then
            ' Upper bound only. Octets are checked in the order local IP, subnet mask, then PLC
            ' IP, and the first octet above 255 is restored before the message is shown.
            IpAddText(0).Text = IpAddSbAr(0)
            MsgBox("IPアドレス設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(IpAddText(1).Text) > 255 Then
            IpAddText(1).Text = IpAddSbAr(1)
            MsgBox("IPアドレス設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(IpAddText(2).Text) > 255 Then
            IpAddText(2).Text = IpAddSbAr(2)
            MsgBox("IPアドレス設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(IpAddText(3).Text) > 255 Then
            IpAddText(3).Text = IpAddSbAr(3)
            MsgBox("IPアドレス設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(SbNtMskText(0).Text) > 255 Then
            SbNtMskText(0).Text = SbNtMskSbAr(0)
            MsgBox("サブネットマスク設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(SbNtMskText(1).Text) > 255 Then
            SbNtMskText(1).Text = SbNtMskSbAr(1)
            MsgBox("サブネットマスク設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(SbNtMskText(2).Text) > 255 Then
            SbNtMskText(2).Text = SbNtMskSbAr(2)
            MsgBox("サブネットマスク設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(SbNtMskText(3).Text) > 255 Then
            SbNtMskText(3).Text = SbNtMskSbAr(3)
            MsgBox("サブネットマスク設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(IpAddTextPLC(0).Text) > 255 Then
            IpAddTextPLC(0).Text = IpAddSbArPLC(0)
            MsgBox("IPアドレス設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(IpAddTextPLC(1).Text) > 255 Then
            IpAddTextPLC(1).Text = IpAddSbArPLC(1)
            MsgBox("IPアドレス設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(IpAddTextPLC(2).Text) > 255 Then
            IpAddTextPLC(2).Text = IpAddSbArPLC(2)
            MsgBox("IPアドレス設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        ElseIf CDbl(IpAddTextPLC(3).Text) > 255 Then
            IpAddTextPLC(3).Text = IpAddSbArPLC(3)
            MsgBox("IPアドレス設定は255以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        End If

        'データ作成
        EthIPadd(0) = CInt(CDbl(IpAddText(0).Text) + (CDbl(IpAddText(1).Text) * 256))
        EthIPadd(1) = CInt(CDbl(IpAddText(2).Text) + (CDbl(IpAddText(3).Text) * 256))
        ' The accepted text is copied into IpAddSbAr, which the checks above use as the restore
        ' value the next time a box fails.
        IpAddSbAr(0) = IpAddText(0).Text
        IpAddSbAr(1) = IpAddText(1).Text
        IpAddSbAr(2) = IpAddText(2).Text
        IpAddSbAr(3) = IpAddText(3).Text
        EthSbNtMsk(0) = CInt(CDbl(SbNtMskText(0).Text) + (CDbl(SbNtMskText(1).Text) * 256))
        EthSbNtMsk(1) = CInt(CDbl(SbNtMskText(2).Text) + (CDbl(SbNtMskText(3).Text) * 256))
        SbNtMskSbAr(0) = SbNtMskText(0).Text
        SbNtMskSbAr(1) = SbNtMskText(1).Text
        SbNtMskSbAr(2) = SbNtMskText(2).Text
        SbNtMskSbAr(3) = SbNtMskText(3).Text
        ' The PLC address is packed the same way, and IpAddSbArPLC keeps its text for restores.
        EthIPaddPLC(0) = CInt(CDbl(IpAddTextPLC(0).Text) + (CDbl(IpAddTextPLC(1).Text) * 256))
        EthIPaddPLC(1) = CInt(CDbl(IpAddTextPLC(2).Text) + (CDbl(IpAddTextPLC(3).Text) * 256))
        IpAddSbArPLC(0) = IpAddTextPLC(0).Text
        IpAddSbArPLC(1) = IpAddTextPLC(1).Text
        IpAddSbArPLC(2) = IpAddTextPLC(2).Text
        IpAddSbArPLC(3) = IpAddTextPLC(3).Text
        PLCCOmArFl = PLCCOmComb(5).SelectedIndex
        ' EthProtSel takes the new selection only here. The timeout check above saw the old value,
        ' while the retry, node and device-number code below uses the new one.
        EthProtSel = EthPROComb.SelectedIndex

        'リトライ回数
        If EthProtSel = 1 Then
            ' Retry count and node numbers apply only to protocol 1. A non-digit retry count is
            ' skipped without a message.
            If IsDigit(RetryNMBText.Text) Then
                ' A retry count above 10 only shows the message below and does not exit, so saving
                ' and closing still go ahead.
                If CDbl(RetryNMBText.Text) <= 10 Then
                    'データ作成
                    RetryNMBCo = CShort(RetryNMBText.Text)

                    'ｲｰｻﾈｯﾄﾉｰﾄﾞ番号
                    If IsHex(MyNodeText.Text) And IsHex(MateNodeText.Text) Then
                        Dim myIx As Object
                        Dim mateIx As Object
                        ' Both node boxes are read as hexadecimal through the "&H" prefix, and
                        ' IsHex must accept both boxes or nothing changes.
                        myIx = CInt("&H" & MyNodeText.Text)
                        mateIx = CInt("&H" & MateNodeText.Text)
                        ' Each node must be between 1 and &HFE.
                        If myIx <= &HFES And mateIx <= &HFES _
                         And myIx <> 0 And mateIx <> 0 Then
                            ' The own node goes in the high byte and the partner node in the low
                            ' byte. For example, A and 3 give &HA*&H100+3=&HA03 (2563).
                            myIx = myIx * &H100S
                            myIx = myIx + mateIx
                            NodeNMB = CInt(myIx)
                        Else
                            ' The node numbers are left unchanged, and the handler goes on without
                            ' exiting.
                            MsgBox("ノード番号設定は1～&HFEの範囲です" & vbCrLf & _
                                   "入力を無視します", , "TOLINE Ethernet・FL-net")
                        End If
                    End If
                Else
                    MsgBox("リトライ回数設定は0～10の範囲です" & vbCrLf & _
                           "入力を無視します", , "TOLINE Ethernet・FL-net")
                End If
            End If
        End If

        'ポート番号
        '上限入力検査
        If CDbl(Text1.Text) > 65535 Or CDbl(Text1.Text) < 1024 Then
            ' The local port must be between 1024 and 65535. When it is out of range, the old
            ' value is put back without a message.
            Text1.Text = EthIPport
            Exit Sub
        Else
            EthIPport = Text1.Text
        End If
        ' The PLC port has the same 1024 to 65535 range, but a rejected value shows a message.
        If CDbl(Text2.Text) > 65535 Or CDbl(Text2.Text) < 1024 Then
            Text2.Text = EthIPportPLC
            MsgBox("PLCポート番号設定は1024～65535以下の範囲です" & vbCrLf & _
                   "入力を無視します", , "TOLINE Ethernet・FL-net")
            Exit Sub
        Else
            EthIPportPLC = Text2.Text

        End If

        '監視データ開始
        If EthProtSel = 2 Then 'Ether HiLINK v5.0
            '下位側の内容変更(ーーーー HiLINK ーーーー)

            'デバイス１ 
            'X,Y,L,M,S,F,B,AmN:ＮＯ=(ＡＤＤ*8)+b  2バイトのｂｉｔ数   W,D,R,Z:ＮＯ=ＡＤＤ-HI13bit+LO11bit 3バイトのＨＩ/LO LE
            'TOLVSUPTの場合：

            '   HiLINKの場合
            '1番目
            'XDSW
            'YDSW
            'TDSW
            'CNTS,CNTN
            'DS
            'HS
            'REFD
            'RERD
            'TMNS
            'TMNN
            'VTMS
            'VTMN
            '2番目 X,Y 
            '3番目 M,SM
            '4番目 S
            '5番目 D
            'R,W
            Dim TOLPLCcheckHI1 As Integer
            ' Working value for the byte offset worked out for each device before it is stored in
            ' element 0 of the pair.
            Dim TOLPLCcheckHI2 As Integer
            Dim TOLPLCcheckHI3 As Integer
            Dim TOLPLCcheck As Integer


            ' Base byte offsets. X/Y numbers are packed eight per byte above 768, and other device
            ' types use two bytes per number above 8192.
            Const PLCJrwHL = 768 '0300Hの10進数
            Const PLCJrwHH = 8192 '2000Hの10進数

            ' The error text is built from a shared head, a range part that depends on the device
            ' type, and a shared tail.
            Const Msgstr = "デバイス番号設定は"
            Const Msgstrend = "値を確認して修正して下さい"

            Dim Msgstr1 As String
            Dim Msgstr2 As String
            Dim Msgstr3 As String

            ' Msgstr3 is used when an X/Y number is out of range, and Msgstr2 for the other device
            ' types.
            Msgstr3 = "H07FF(2047)以下、" & vbCrLf & "又はH1000(4096)～H17FF(6143)の範囲です、"
            Msgstr2 = "H2FFF(12287)以下の範囲です" & vbCrLf

            'デバイス番号設定1-1
            TOLPLCcheckHI1 = 0
            ' Has already passed IsDigit, so CInt receives digits only.
            TOLPLCcheckDVOUT = CInt(PLCdvNoText(0).Text)
            Select Case PLCdvComb(0).SelectedIndex
                Case 0
                    'X,Y 001-031(2015バイト)
                    If CInt(PLCdvNoText(0).Text) <= PLCJTM10SMAX Then
                        ' Integer division packs eight numbers per byte. For example, 100 gives
                        ' 768+100\8=780.
                        TOLPLCcheck = PLCJrwHL + TOLPLCcheckDVOUT \ 8
                    Else
                        Msgstr1 = Msgstr & Msgstr3 & Msgstrend
                        PLCdvNoText(0).Text = PLCDVBAKUP(0)
                        MessageBox.Show(Msgstr1, "TOLINE V-ENIF サポートツール エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                Case Else
                    'M,L,S,B,F 1001-1512,4096-6143(1640バイトと2048バイト)
                    TOLPLCcheck = PLCJrwHH + TOLPLCcheckDVOUT * 2
                    ' The offset on the line above is already computed, but it is kept only when
                    ' the number is at most PLCJTD10MAX. For example, 100 gives 8192+200=8392.
                    If CInt(PLCdvNoText(0).Text) <= PLCJTD10MAX Then
                    Else
                        Msgstr1 = Msgstr & Msgstr2 & Msgstrend
                        PLCdvNoText(0).Text = PLCDVBAKUP(0)
                        MessageBox.Show(Msgstr1, "TOLINE V-ENIF サポートツール エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
            End Select
            ' For HiLINK, element 1 is always 0 and element 0 holds the byte offset, not the number
            ' that was typed.
            PLCdv1(1) = TOLPLCcheckHI1
            PLCdv1(0) = TOLPLCcheck

            'デバイス番号設定2-1
            TOLPLCcheckHI2 = 0
            ' Device 2 follows the same rules as device 1, using combo 1 and PLCDVBAKUP(1) for
            ' restores.
            TOLPLCcheckDVOUT = CInt(PLCdvNoText(1).Text)
            Select Case PLCdvComb(1).SelectedIndex
                Case 0
                    'X,Y 001-031(2015バイト)
                    If CInt(PLCdvNoText(1).Text) <= PLCJTM10SMAX Then
                        TOLPLCcheck = PLCJrwHL + TOLPLCcheckDVOUT \ 8
                    Else
                        Msgstr1 = Msgstr & Msgstr3 & Msgstrend
                        PLCdvNoText(1).Text = PLCDVBAKUP(1)
                        MessageBox.Show(Msgstr1, "TOLINE V-ENIF サポートツール エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                Case Else
                    'M,L,S,B,F 1001-1512,4096-6143(1640バイトと2048バイト)
                    TOLPLCcheck = PLCJrwHH + TOLPLCcheckDVOUT * 2
                    If CInt(PLCdvNoText(1).Text) <= PLCJTD10MAX Then
                    Else
                        Msgstr1 = Msgstr & Msgstr2 & Msgstrend
                        PLCdvNoText(1).Text = PLCDVBAKUP(1)
                        MessageBox.Show(Msgstr1, "TOLINE V-ENIF サポートツール エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
            End Select
            ' Element 1 is 0 for HiLINK and element 0 holds the offset.
            PLCdv2(1) = TOLPLCcheckHI2
            PLCdv2(0) = TOLPLCcheck

            'デバイス番号設定3
            TOLPLCcheckHI3 = 0
            ' Device 3 follows the same rules, using combo 2 and PLCDVBAKUP(2).
            TOLPLCcheckDVOUT = CInt(PLCdvNoText(2).Text)
            Select Case PLCdvComb(2).SelectedIndex
                Case 0
                    'X,Y 001-031(2015バイト)
                    If CInt(PLCdvNoText(2).Text) <= PLCJTM10SMAX Then
                        TOLPLCcheck = PLCJrwHL + TOLPLCcheckDVOUT \ 8
                    Else
                        Msgstr1 = Msgstr & Msgstr3 & Msgstrend
                        PLCdvNoText(2).Text = PLCDVBAKUP(2)
                        MessageBox.Show(Msgstr1, "TOLINE V-ENIF サポートツール エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                Case Else
                    'M,L,S,B,F 1001-1512,4096-6143(1640バイトと2048バイト)
                    TOLPLCcheck = PLCJrwHH + TOLPLCcheckDVOUT * 2
                    If CInt(PLCdvNoText(2).Text) <= PLCJTD10MAX Then
                    Else
                        Msgstr1 = Msgstr & Msgstr2 & Msgstrend
                        PLCdvNoText(2).Text = PLCDVBAKUP(2)
                        MessageBox.Show(Msgstr1, "TOLINE V-ENIF サポートツール エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
            End Select
            PLCdv3(1) = TOLPLCcheckHI3
            PLCdv3(0) = TOLPLCcheck

            'デバイス番号設定4
            TOLPLCcheckHI1 = 0
            ' Device 4 follows the same rules, except that the X/Y type also accepts a second
            ' range.
            TOLPLCcheckDVOUT = CInt(PLCdvNoText(3).Text)
            Select Case PLCdvComb(3).SelectedIndex
                Case 0
                    'X,Y 001-031(2015バイト)
                    If CInt(PLCdvNoText(3).Text) <= PLCJTM10SMAX Then
                        TOLPLCcheck = PLCJrwHL + TOLPLCcheckDVOUT \ 8
                    ElseIf CInt(PLCdvNoText(3).Text) >= PLCJTM10MIN And CInt(PLCdvNoText(3).Text) <= PLCJTM10MAX Then
                        ' Numbers from PLCJTM10MIN to PLCJTM10MAX map above a further 48*1024
                        ' bytes, counted from PLCJTM10MIN. For example, PLCJTM10MIN+16 gives
                        ' 768+49152+2=49922.
                        TOLPLCcheck = PLCJrwHL + 48 * 1024 + (TOLPLCcheckDVOUT - PLCJTM10MIN) \ 8
                    Else
                        Msgstr1 = Msgstr & Msgstr3 & Msgstrend
                        PLCdvNoText(3).Text = PLCDVBAKUP(3)
                        MessageBox.Show(Msgstr1, "TOLINE V-ENIF サポートツール エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                Case Else
                    'M,L,S,B,F 1001-1512,4096-6143(1640バイトと2048バイト)
                    TOLPLCcheck = PLCJrwHH + TOLPLCcheckDVOUT * 2
                    If CInt(PLCdvNoText(3).Text) <= PLCJTD10MAX Then
                    Else
                        Msgstr1 = Msgstr & Msgstr2 & Msgstrend
                        PLCdvNoText(3).Text = PLCDVBAKUP(3)
                        MessageBox.Show(Msgstr1, "TOLINE V-ENIF サポートツール エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
            End Select
            PLCdv4(1) = TOLPLCcheckHI1
            PLCdv4(0) = TOLPLCcheck

            'デバイス番号設定5
            TOLPLCcheckHI1 = 0
            ' Device 5 follows the same rules as device 1, using combo 4 and PLCDVBAKUP(4).
            TOLPLCcheckDVOUT = CInt(PLCdvNoText(4).Text)
            Select Case PLCdvComb(4).SelectedIndex
                Case 0
                    'X,Y 001-031(2015バイト)
                    If CInt(PLCdvNoText(4).Text) <= PLCJTM10SMAX Then
                        TOLPLCcheck = PLCJrwHL + TOLPLCcheckDVOUT \ 8
                    Else
                        Msgstr1 = Msgstr & Msgstr3 & Msgstrend
                        PLCdvNoText(4).Text = PLCDVBAKUP(4)
                        MessageBox.Show(Msgstr1, "TOLINE V-ENIF サポートツール エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                Case Else
                    'M,L,S,B,F 1001-1512,4096-6143(1640バイトと2048バイト)
                    TOLPLCcheck = PLCJrwHH + TOLPLCcheckDVOUT * 2
                    If CInt(PLCdvNoText(4).Text) <= PLCJTD10MAX Then
                    Else
                        Msgstr1 = Msgstr & Msgstr2 & Msgstrend
                        PLCdvNoText(4).Text = PLCDVBAKUP(4)
                        MessageBox.Show(Msgstr1, "TOLINE V-ENIF サポートツール エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
            End Select
            ' Completes the last HiLINK pair. The HI variables are set to 0 just before each
            ' device is processed.
            PLCdv5(1) = TOLPLCcheckHI1
            PLCdv5(0) = TOLPLCcheck
        Else 'Ether FL-netの場合　v4.0.0と同じ
            '下位側の内容(ーーーー FL-net ーーーー)
            'デバイス１~５
            If EthProtSel = 0 Then ' ---TCP---
                'デバイス番号設定1
                If CDbl(PLCdvNoText(0).Text) > &H1FFFF Then
                    ' The number shown is rebuilt from the pair stored earlier, so the rejected
                    ' text is replaced before the message appears.
                    PLCdvNoText(0).Text = CLng(CShort(PLCdv1(1) And &HFF) * &H10000 And &HFF0000) + PLCdv1(0)
                    ' The constant &H1FFFF is joined into the message as the decimal text 131071.
                    MsgBox("デバイス番号設定は" & &H1FFFF & "以下の範囲です" & _
                           vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                    Exit Sub
                Else
                    ' Splits the number into two parts. For example, 70000 (&H11170) gives element
                    ' 0 = &H1170 (4464) and a high byte of 1.
                    PLCdvdata = CInt(PLCdvNoText(0).Text)
                    PLCdvcheckHI = PLCdvdata And &HFF0000
                    PLCdv1(0) = (PLCdvdata - PLCdvcheckHI) And &HFFFFS
                    PLCdvdata = PLCdvdata \ &H10000 And &HFF
                    ' Device type index 1 selects the tag &HA800, and every other index selects
                    ' &H9000.
                    Select Case PLCdvComb(0).SelectedIndex
                        Case 1
                            PLCdvcomcheck = &HA800
                        Case Else
                            PLCdvcomcheck = &H9000
                    End Select
                    ' The limit &H1FFFF keeps the high byte at 0 or 1, so 70000 gives &H9001, or
                    ' &HA801 for index 1.
                    PLCdv1(1) = PLCdvcomcheck + PLCdvdata
                End If

                'デバイス番号設定2
                If CDbl(PLCdvNoText(1).Text) > &H1FFFF Then
                    PLCdvNoText(1).Text = CLng(CShort(PLCdv2(1) And &HFF) * &H10000 And &HFF0000) + PLCdv2(0)
                    MsgBox("デバイス番号設定は" & &H1FFFF & "以下の範囲です" & _
                           vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                    Exit Sub
                Else
                    ' Device 2 is encoded in the same way as device 1.
                    PLCdvdata = CInt(PLCdvNoText(1).Text)
                    PLCdvcheckHI = PLCdvdata And &HFF0000
                    PLCdv2(0) = (PLCdvdata - PLCdvcheckHI) And &HFFFFS
                    PLCdvdata = PLCdvdata \ &H10000 And &HFF
                    Select Case PLCdvComb(1).SelectedIndex
                        Case 1
                            PLCdvcomcheck = &HA800
                        Case Else
                            PLCdvcomcheck = &H9000
                    End Select
                    PLCdv2(1) = PLCdvcomcheck + PLCdvdata
                End If

                'デバイス番号設定3
                If CDbl(PLCdvNoText(2).Text) > &H1FFFF Then
                    PLCdvNoText(2).Text = CLng(CShort(PLCdv3(1) And &HFF) * &H10000 And &HFF0000) + PLCdv3(0)
                    MsgBox("デバイス番号設定は" & &H1FFFF & "以下の範囲です" & _
                           vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                    Exit Sub
                Else
                    ' Device 3 is encoded in the same way.
                    PLCdvdata = CInt(PLCdvNoText(2).Text)
                    PLCdvcheckHI = PLCdvdata And &HFF0000
                    PLCdv3(0) = (PLCdvdata - PLCdvcheckHI) And &HFFFFS
                    PLCdvdata = PLCdvdata \ &H10000 And &HFF
                    Select Case PLCdvComb(2).SelectedIndex
                        Case 1
                            PLCdvcomcheck = &HA800
                        Case Else
                            PLCdvcomcheck = &H9000
                    End Select
                    PLCdv3(1) = PLCdvcomcheck + PLCdvdata
                End If

                'デバイス番号設定4
                If CDbl(PLCdvNoText(3).Text) > &H1FFFF Then
                    PLCdvNoText(3).Text = CLng(CShort(PLCdv4(1) And &HFF) * &H10000 And &HFF0000) + PLCdv4(0)
                    MsgBox("デバイス番号設定は" & &H1FFFF & "以下の範囲です" & _
                           vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                    Exit Sub
                Else
                    ' Device 4 is encoded in the same way.
                    PLCdvdata = CInt(PLCdvNoText(3).Text)
                    PLCdvcheckHI = PLCdvdata And &HFF0000
                    PLCdv4(0) = (PLCdvdata - PLCdvcheckHI) And &HFFFFS
                    PLCdvdata = PLCdvdata \ &H10000 And &HFF
                    Select Case PLCdvComb(3).SelectedIndex
                        Case 1
                            PLCdvcomcheck = &HA800
                        Case Else
                            PLCdvcomcheck = &H9000
                    End Select
                    PLCdv4(1) = PLCdvcomcheck + PLCdvdata
                End If

                'デバイス番号設定5
                If CDbl(PLCdvNoText(4).Text) > &H1FFFF Then
                    PLCdvNoText(4).Text = CLng(CShort(PLCdv5(1) And &HFF) * &H10000 And &HFF0000) + PLCdv5(0)
                    MsgBox("デバイス番号設定は" & &H1FFFF & "以下の範囲です" & _
                           vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                    Exit Sub
                Else
                    ' Device 5 is encoded in the same way.
                    PLCdvdata = CInt(PLCdvNoText(4).Text)
                    PLCdvcheckHI = PLCdvdata And &HFF0000
                    PLCdv5(0) = (PLCdvdata - PLCdvcheckHI) And &HFFFFS
                    PLCdvdata = PLCdvdata \ &H10000 And &HFF
                    Select Case PLCdvComb(4).SelectedIndex
                        Case 1
                            PLCdvcomcheck = &HA800
                        Case Else
                            PLCdvcomcheck = &H9000
                    End Select
                    PLCdv5(1) = PLCdvcomcheck + PLCdvdata
                End If
            Else ' ---UDP---
                'デバイス番号設定1
                Select Case PLCdvComb(0).SelectedIndex
                    Case 0
                        ' UDP device type 0 is limited to 511 and uses the tag &HB100, while every
                        ' other type is limited to 32767 and uses the tag &H8200.
                        If CDbl(PLCdvNoText(0).Text) > 511 Then
                            PLCdvNoText(0).Text = CLng(CShort(PLCdv1(1) And &HFF) * &H10000 And &HFF0000) + PLCdv1(0)
                            MsgBox("デバイス番号設定は01FFH(511)以下の範囲です" & _
                                   vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                            Exit Sub
                        Else
                            PLCdvcomcheck = &HB100
                        End If
                    Case Else
                        If CDbl(PLCdvNoText(0).Text) > 32767 Then
                            PLCdvNoText(0).Text = CLng(CShort(PLCdv1(1) And &HFF) * &H10000 And &HFF0000) + PLCdv1(0)
                            MsgBox("デバイス番号設定は7FFFH(32767)以下の範囲です" & _
                                   vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                            Exit Sub
                        Else
                            PLCdvcomcheck = &H8200
                        End If
                End Select
                ' For example, type 0 with 300 gives element 0 = 300, and other types with 20000
                ' give element 0 = &H4E20.
                PLCdvdata = CInt(PLCdvNoText(0).Text)
                PLCdvcheckHI = PLCdvdata And &HFF0000
                PLCdv1(0) = (PLCdvdata - PLCdvcheckHI) And &HFFFFS
                ' The UDP limits keep bits 16-23 at zero, so element 1 ends up as the tag alone.
                PLCdvdata = (PLCdvdata \ &H10000) And &HFF
                PLCdv1(1) = PLCdvcomcheck + PLCdvdata

                'デバイス番号設定2
                Select Case PLCdvComb(1).SelectedIndex
                    Case 0
                        If CDbl(PLCdvNoText(1).Text) > 511 Then
                            PLCdvNoText(1).Text = CLng(CShort(PLCdv2(1) And &HFF) * &H10000 And &HFF0000) + PLCdv2(0)
                            MsgBox("デバイス番号設定は01FFH(511)以下の範囲です" & _
                                   vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                            Exit Sub
                        Else
                            PLCdvcomcheck = &HB100
                        End If
                    Case Else
                        If CDbl(PLCdvNoText(1).Text) > 32767 Then
                            PLCdvNoText(1).Text = CLng(CShort(PLCdv2(1) And &HFF) * &H10000 And &HFF0000) + PLCdv2(0)
                            MsgBox("デバイス番号設定は7FFFH(32767)以下の範囲です" & _
                                   vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                            Exit Sub
                        Else
                            PLCdvcomcheck = &H8200
                        End If
                End Select
                ' Device 2 uses the same UDP limits and encoding as device 1.
                PLCdvdata = CInt(PLCdvNoText(1).Text)
                PLCdvcheckHI = PLCdvdata And &HFF0000
                PLCdv2(0) = (PLCdvdata - PLCdvcheckHI) And &HFFFFS
                PLCdvdata = (PLCdvdata \ &H10000) And &HFF
                PLCdv2(1) = PLCdvcomcheck + PLCdvdata

                'デバイス番号設定3
                Select Case PLCdvComb(2).SelectedIndex
                    Case 0
                        If CDbl(PLCdvNoText(2).Text) > 511 Then
                            PLCdvNoText(2).Text = CLng(CShort(PLCdv3(1) And &HFF) * &H10000 And &HFF0000) + PLCdv3(0)
                            MsgBox("デバイス番号設定は01FFH(511)以下の範囲です" & _
                                   vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                            Exit Sub
                        Else
                            PLCdvcomcheck = &HB100
                        End If
                    Case Else
                        If CDbl(PLCdvNoText(2).Text) > 32767 Then
                            PLCdvNoText(2).Text = CLng(CShort(PLCdv3(1) And &HFF) * &H10000 And &HFF0000) + PLCdv3(0)
                            MsgBox("デバイス番号設定は7FFFH(32767)以下の範囲です" & _
                                   vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                            Exit Sub
                        Else
                            PLCdvcomcheck = &H8200
                        End If
                End Select
                ' Device 3 uses the same UDP limits and encoding.
                PLCdvdata = CInt(PLCdvNoText(2).Text)
                PLCdvcheckHI = PLCdvdata And &HFF0000
                PLCdv3(0) = (PLCdvdata - PLCdvcheckHI) And &HFFFFS
                PLCdvdata = (PLCdvdata \ &H10000) And &HFF
                PLCdv3(1) = PLCdvcomcheck + PLCdvdata

                'デバイス番号設定4
                Select Case PLCdvComb(3).SelectedIndex
                    Case 0
                        If CDbl(PLCdvNoText(3).Text) > 511 Then
                            PLCdvNoText(3).Text = CLng(CShort(PLCdv4(1) And &HFF) * &H10000 And &HFF0000) + PLCdv4(0)
                            MsgBox("デバイス番号設定は01FFH(511)以下の範囲です" & _
                                   vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                            Exit Sub
                        Else
                            PLCdvcomcheck = &HB100
                        End If
                    Case Else
                        If CDbl(PLCdvNoText(3).Text) > 32767 Then
                            PLCdvNoText(3).Text = CLng(CShort(PLCdv4(1) And &HFF) * &H10000 And &HFF0000) + PLCdv4(0)
                            MsgBox("デバイス番号設定は7FFFH(32767)以下の範囲です" & _
                                   vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                            Exit Sub
                        Else
                            PLCdvcomcheck = &H8200
                        End If
                End Select
                ' Device 4 uses the same UDP limits and encoding.
                PLCdvdata = CInt(PLCdvNoText(3).Text)
                PLCdvcheckHI = PLCdvdata And &HFF0000
                PLCdv4(0) = (PLCdvdata - PLCdvcheckHI) And &HFFFFS
                PLCdvdata = (PLCdvdata \ &H10000) And &HFF
                PLCdv4(1) = PLCdvcomcheck + PLCdvdata

                'デバイス番号設定5
                Select Case PLCdvComb(4).SelectedIndex
                    Case 0
                        If CDbl(PLCdvNoText(4).Text) > 511 Then
                            PLCdvNoText(4).Text = CLng(CShort(PLCdv5(1) And &HFF) * &H10000 And &HFF0000) + PLCdv5(0)
                            MsgBox("デバイス番号設定は01FFH(511)以下の範囲です" & _
                                   vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                            Exit Sub
                        Else
                            PLCdvcomcheck = &HB100
                        End If
                    Case Else
                        If CDbl(PLCdvNoText(4).Text) > 32767 Then
                            PLCdvNoText(4).Text = CLng(CShort(PLCdv5(1) And &HFF) * &H10000 And &HFF0000) + PLCdv5(0)
                            MsgBox("デバイス番号設定は7FFFH(32767)以下の範囲です" & _
                                   vbCrLf & "入力を無視します", , "TOLINE Ethernet・FL-net")
                            Exit Sub
                        Else
                            PLCdvcomcheck = &H8200
                        End If
                End Select
                ' Device 5 uses the same UDP limits and encoding.
                PLCdvdata = CInt(PLCdvNoText(4).Text)
                PLCdvcheckHI = PLCdvdata And &HFF0000
                PLCdv5(0) = (PLCdvdata - PLCdvcheckHI) And &HFFFFS
                PLCdvdata = (PLCdvdata \ &H10000) And &HFF
                PLCdv5(1) = PLCdvcomcheck + PLCdvdata
            End If
        End If
        ' This line is reached only when no check above exited. Retry or node number errors do not
        ' stop it.
        ToLnPalChgFl = 1

        '### v4expd ###
        frmMon.TolFlcansBtn.Visible = True
        ' frmMon.Command1 is given an OLE color value when FLSelSub is 0 or Eth_FLSel is not 2.
        If FLSelSub = 0 Or Eth_FLSel <> 2 Then frmMon.Command1.BackColor = ColorTranslator.FromOle(&HFF)
        ToLPalDSP()
        ' The flag is set before the form closes, so it is already raised when the form is gone.
        LEDReDspFLG = True
        Me.Close()
    End Sub
End Class
