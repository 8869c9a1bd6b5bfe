' Saves and restores the support tool's settings as text files in the Visual Basic WriteLine/Input
' format, using module-level variables and form controls defined elsewhere. SavePref writes a
' three-field header, then one line per setting, with an FL-net or Ethernet block chosen by
' Eth_FLSel. LoadPref reads the same lines back in the same order, checks the header's type text
' against Eth_FLSel, keeps only the first field of each line and returns the header's second
' field. SaveCom and LoadCom do the same for a small file that holds only the COM port number.
' Each routine uses file number 1 and closes it on the way out, so no two of them may run at once.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6

Module mdlFile
    ''' <summary>
    ''' Writes every setting to fln and returns fln on success. It returns an empty string when the
    ''' name is empty, when an existing target is read-only or ends in InitialFile.csv, or when an
    ''' error stops the writing.
    ''' </summary>
    Function SavePref(ByRef fln As String) As String
        Dim ii As Short
        ' Holds the last 15 characters, which is the length of InitialFile.csv, so the check below
        ' matches any path that ends in that name.
        Dim FlnTail As String = Right(fln, 15)

        ' Default result; it changes to fln only after the last write succeeds.
        SavePref = ""

        If fln <> "" Then     '   ユーザファイル選択されてる

            'ファイルの属性を表現する値を取得する()

            If Dir(fln) <> "" Then
                ' Checked only when the file exists: a set read-only bit or the InitialFile.csv
                ' tail blocks the save, which also refuses a name such as MyInitialFile.csv. A
                ' path that does not exist yet skips both tests and is created by the open below.
                If (GetAttr(fln) And FileAttribute.ReadOnly) Or FlnTail = "InitialFile.csv" Then
                    ' (the 0 or 1) OR 1 = 1, 0 OR 0 = 0      0,1,on7>=0 , =0 は，1あり，1なし

                    MsgBox("指定したファイルは読取専用です" & vbCrLf & "他のファイルを選択して下さい", , "TOLINE Ethernet・FL-net")
                    Exit Function
                End If
            End If

            ' From here any error jumps to L0, which closes the file and leaves the result empty;
            ' lines already written stay in the file.
            On Error GoTo L0


            'ファイルが書き込み可能であればファイルオープン

            FileOpen(1, fln, OpenMode.Output)

            '   ヘッダ
            If Eth_FLSel = 2 Then
                ' The header is three fields: a timestamp, the text of frmMon.FileText and a type
                ' string. LoadPref returns the second field and tells FL-net from Ethernet by
                ' characters 10 and 11 of the third, so the prefix length of these type strings
                ' must not change.
                WriteLine(1, Year(Now) & " " & CStr(Month(Now)) & "." & Microsoft.VisualBasic.DateAndTime.Day(Now) & "." & Hour(Now) & "." & Minute(Now), frmMon.FileText.Text, "V_TOLINE FL-netサポートツール設定ファイル")
            Else
                ' Any Eth_FLSel other than 2, including 0, gets the Ethernet header here and the
                ' Ethernet block below.
                WriteLine(1, Year(Now) & " " & CStr(Month(Now)) & "." & Microsoft.VisualBasic.DateAndTime.Day(Now) & "." & Hour(Now) & "." & Minute(Now), frmMon.FileText.Text, "V_TOLINE Ethernetサポートツール設定ファイル")
            End If


            '   画面情報
            WriteLine(1, PosX, "PosX", "画面現在位置Xの保存", 0)
            ' Each setting is one line of four fields: value, name, description and index.
            ' LoadPref keeps the value and reads the other three into a scratch array, so every
            ' record must keep exactly four fields.
            WriteLine(1, PosY, "PosY", "画面現在位置Yの保存", 0)
            ' LoadPref reads this value into its local DataST and never copies it to ComPortNum;
            ' the port is restored only by LoadCom, from the file SaveCom writes.
            WriteLine(1, ComPortNum, "ComPortNum", "サポートツール通信COMポートNo.", 0)


            '   リトライ時間
            WriteLine(1, TolmodVr, "TolmodVr,", "多重モード設定 0/1/2:マスタ無/有/オフライン", 0)

            '   最終局アドレス
            WriteLine(1, EndADDVr, "EndADDVr", "多重最終局チャネル 0~255", 0)

            '   多重通信速度
            WriteLine(1, ToltypeVr, "ToltypeVr", "多重伝送速度 0/1/2:H/L/C-Typ", 0)


            '   多重子局自動登録
            WriteLine(1, 0, "SlbATCVr", "多重子局自動設定", 0)                'サポートツール上は自動登録なしとする

            '   多重子局設定データ
            For ii = 0 To 127
                ' The name field is the literal text SlbStDtVr(ii) on all 128 lines; only the
                ' value and the index field, 0 to 127, differ.
                WriteLine(1, SlbStDtVr(ii), "SlbStDtVr(ii)", "多重子局設定データ  ii=", ii)   ' SlbSt_Dt(ii)
            Next ii

            '   多重子局回線確立
            WriteLine(1, LineEstVr, "LineEstVr", "多重子局回線確立 スキャン数 0~1000", 0)          ' LineEST

            '   多重受信データ監視
            For ii = 0 To 255
                ' Two lines per condition, element 0 then element 1, for 512 lines in all;
                ' LoadPref reads them in this same interleaved order.
                WriteLine(1, ToLnDmAr(ii, 0), "ToLnDmAr(ii,0)", "多重受信データ監視 2Word*256条件  ii=", ii)
                WriteLine(1, ToLnDmAr(ii, 1), "ToLnDmAr(ii,1)", "多重受信データ監視 2Word*256条件  ii=", ii)
            Next ii

            '   プロトコル選択
            WriteLine(1, EthProtSel, "EthProtSel", "プロトコル選択", 0)                 'サポートツール上はV_TOLINE_ENT命令での通信設定とする

            ' The FL-net and Ethernet branches write different record counts. LoadPref chooses its
            ' branch by the file type in the header, so both routines must be changed together.
            If Eth_FLSel = 2 Then
                'FL-net
                WriteLine(1, FL_NodeNAMEwd(0), "FL_NodeNAMEwd(0)", "ノード名 1, 2文字目", 0)
                WriteLine(1, FL_NodeNAMEwd(1), "FL_NodeNAMEwd(1)", "ノード名 3, 4文字目", 0)
                WriteLine(1, FL_NodeNAMEwd(2), "FL_NodeNAMEwd(2)", "ノード名 5, 6文字目", 0)
                WriteLine(1, FL_NodeNAMEwd(3), "FL_NodeNAMEwd(3)", "ノード名 7, 8文字目", 0)
                WriteLine(1, FL_NodeNAMEwd(4), "FL_NodeNAMEwd(4)", "ノード名 9,10文字目", 0)

                ' The FL-net block is 25 lines: five node-name words, eleven single settings and
                ' nine reserve words, matching LoadPref's FL branch one for one.
                WriteLine(1, FL_NodeNo, "FL_NodeNo", "FLノードNo.", 0)
                WriteLine(1, FL_Reserve1, "FL_Reserve1", "リザーブ", 0)
                WriteLine(1, FL_ComMem1WtADD, "FL_ComMem1WtADD", "FLコモンメモリ領域1書込先頭番地", 0)
                WriteLine(1, FL_ComMem1RdADD, "FL_ComMem1RdADD", "FLコモンメモリ領域1読込先頭番地", 0)
                WriteLine(1, FL_ComMem2WtADD, "FL_ComMem2WtADD", "FLコモンメモリ領域2書込先頭番地", 0)
                WriteLine(1, FL_ComMem2RdADD, "FL_ComMem2RdADD", "FLコモンメモリ領域2読込先頭番地", 0)
                WriteLine(1, FL_TokenMonTM, "FL_TokenMonTM", "FLトークン監視間隔", 0)
                WriteLine(1, FL_MinFlmGap, "FL_MinFlmGap", "FL最小許容フレーム間隔", 0)
                WriteLine(1, FL_Reserve2, "FL_Reserve2", "リザーブ", 0)
                WriteLine(1, FL_StsInfSysReg, "FL_StsInfSysReg", "FLステータス情報/システムレジスタ配置", 0)
                WriteLine(1, FL_CommandAr, "FL_CommandAr", "FLコマンド領域 使用/未使用", 0)
                ' The trailing notes on these nine lines name Ethernet fields, but the values
                ' written are FL_Reserve3 elements 0 to 8.
                WriteLine(1, FL_Reserve3(0), "FL_Reserve3(0)", "リザーブ", 0)          'PLCdv1.ET
                WriteLine(1, FL_Reserve3(1), "FL_Reserve3(1)", "リザーブ", 0)          'PLCdv1.YY
                WriteLine(1, FL_Reserve3(2), "FL_Reserve3(2)", "リザーブ", 0)          'PLCdv2.ET
                WriteLine(1, FL_Reserve3(3), "FL_Reserve3(3)", "リザーブ", 0)          'PLCdv2.YY
                WriteLine(1, FL_Reserve3(4), "FL_Reserve3(4)", "リザーブ", 0)          'PLCdv3.ET
                WriteLine(1, FL_Reserve3(5), "FL_Reserve3(5)", "リザーブ", 0)          'PLCdv3.YY
                WriteLine(1, FL_Reserve3(6), "FL_Reserve3(6)", "リザーブ", 0)          'PLCdv4.ET
                WriteLine(1, FL_Reserve3(7), "FL_Reserve3(7)", "リザーブ", 0)          'PLCdv4.YY
                WriteLine(1, FL_Reserve3(8), "FL_Reserve3(8)", "リザーブ", 0)          'PLCCOmArFl

            Else
                'Ethernet
                'サブリテラル:通信設値  プロトコル選択

                '   Ether送信間隔
                WriteLine(1, EthTxItv, "EthTxItv", "Ethernet送信間隔", 0)          'EthernetTX実行間隔

                '   Etherタイムアウト
                WriteLine(1, EthTmout, "EthTmout", "Ethernetタイムアウト", 0)

                '   PLC CPUデバイス割付
                WriteLine(1, PLCdv1(0), "PLCdv1(0)", "PLC CPUデバイス割付1", 0)          'PLCdv1.ET
                ' The Ethernet block is also 25 lines: interval, timeout, six two-word device
                ' settings, the command-area flag, two words each for the unit IP and subnet mask,
                ' the unit port, two words for the PLC IP, the PLC port, the retry count and the
                ' node number.
                WriteLine(1, PLCdv1(1), "PLCdv1(1)", "PLC CPUデバイス割付1", 0)          'PLCdv1.YY

                WriteLine(1, PLCdv2(0), "PLCdv2(0)", "PLC CPUデバイス割付2", 0)          'PLCdv2.ET
                WriteLine(1, PLCdv2(1), "PLCdv2(1)", "PLC CPUデバイス割付2", 0)          'PLCdv2.YY

                WriteLine(1, PLCdv3(0), "PLCdv3(0)", "PLC CPUデバイス割付3", 0)          'PLCdv3.ET
                WriteLine(1, PLCdv3(1), "PLCdv3(1)", "PLC CPUデバイス割付3", 0)          'PLCdv3.YY

                WriteLine(1, PLCdv4(0), "PLCdv4(0)", "PLC CPUデバイス割付4", 0)          'PLCdv4.ET
                WriteLine(1, PLCdv4(1), "PLCdv4(1)", "PLC CPUデバイス割付4", 0)          'PLCdv4.YY

                WriteLine(1, PLCdv5(0), "PLCdv5(0)", "PLC CPUデバイス割付5", 0)          'PLCdv5.ET
                WriteLine(1, PLCdv5(1), "PLCdv5(1)", "PLC CPUデバイス割付5", 0)          'PLCdv5.YY


                WriteLine(1, PLCdv6(0), "PLCdv6(0)", "PLC CPUデバイス割付6", 0)          'PLCdv6.ET
                WriteLine(1, PLCdv6(1), "PLCdv6(1)", "PLC CPUデバイス割付6", 0)          'PLCdv6.YY


                WriteLine(1, PLCCOmArFl, "PLCCOmArFl", "PLCコマンド領域 0：未使用,1:使用", 0)          'PLCCOmArFl       '0: 使わない(サポートツール上は使わない),1，使う

                '   EtherIPアドレス
                '   Ethernet多重ユニットIPアドレス

                WriteLine(1, EthIPadd(0), "EthIPadd(0)", "Ethernet多重ユニットIPアドレス", 0)
                ' Each IP address is stored as two words; LoadPref splits each word into its low
                ' and high byte to fill four-element work arrays.
                WriteLine(1, EthIPadd(1), "EthIPadd(1)", "Ethernet多重ユニットIPアドレス", 0)

                WriteLine(1, EthSbNtMsk(0), "EthSbNtMsk(0)", "Ethernet サブネットマスク", 0)
                WriteLine(1, EthSbNtMsk(1), "EthSbNtMsk(1)", "Ethernet サブネットマスク", 0)

                '   Ethernet多重ユニットポート番号
                WriteLine(1, EthIPport, "EthIPport", "Ethernet多重ユニットポート番号", 0)


                '   EtherPLCIPアドレス
                '   Ethernet PLC IPアドレス
                WriteLine(1, EthIPaddPLC(0), "EthIPaddPLC(0)", "Ethernet PLC IPアドレス", 0)
                WriteLine(1, EthIPaddPLC(1), "EthIPaddPLC(1)", "Ethernet PLC IPアドレス", 0)

                '   Ethernet PLCポート番号
                WriteLine(1, EthIPportPLC, "EthIPportPLC", "Ethernet PLCポート番号", 0)

                WriteLine(1, RetryNMBCo, "RetryNMBCo", "Ethernet通信リトライ回数", 0)

                WriteLine(1, NodeNMB, "NodeNMB", "自機ノード,相手ノード", 0)

            End If

            ' Written after either block, so it is the file's last line. LoadPref reads it back
            ' only in its Ethernet branch, so it stays unread for an FL-net file.
            WriteLine(1, TolRes(1), "TolRes(1)", "多重運転方法", 0)           '(ii)

            ' Reached only when every write succeeded, so an empty result tells the caller nothing
            ' was fully saved.
            SavePref = fln

L0:
            ' Runs on success and after an error alike, so file 1 is closed on both paths.
            FileClose(1)

        Else  'ファイルセットされていない

            ' An empty file name skips all writing and leaves the result empty.
            AlphErr.Label1.Text = "指定ファイルがありません"
            AlphErr.ShowDialog()
        End If

    End Function

    ''' <summary>
    ''' Reads a file written by SavePref back into the module variables, line for line in the same
    ''' order, and returns the header's second field. It returns an empty string when the file is
    ''' missing or its type does not fit Eth_FLSel. A read error jumps to L1, and every setting read
    ''' before it keeps its new value.
    ''' </summary>
    Function LoadPref(ByRef fln As String) As String
        Dim DataST As Short
        ' Scratch slots for the header and for the name, description and index fields that follow
        ' each value; their contents are never used after reading.
        Dim HedStr() As Object = New Object(3) {}
        Dim FlFile As Boolean
        Dim FlCom As String = ""

        '   ローカル上は画面表示の初期設定を行う

        PosX = 1000     '    fletup(通常サイズ)がメッセージボックスの位置と重ならないよう設定
        ' These defaults stay in place if the file is missing, is rejected, or fails before the
        ' position lines are read; L1 applies them again when a stored position is off screen.
        PosY = 1000     '2015-02-23

        On Error GoTo L1

        '    ローカル上は画面表示の初期設定を行う

        If Dir(fln) <> "" And fln <> "" Then      'LS編集ファイルセット済み

            FileOpen(1, fln, OpenMode.Input)

            Input(1, HedStr(0))             'デフォルトファイルのMassage.MassBox部分をインポート
            Input(1, FlCom)
            ' These three reads consume the header: the timestamp, the text this function returns,
            ' and the type string.
            Input(1, HedStr(1))


            ' In the headers SavePref writes, characters 10 and 11 of the type string are FL for
            ' an FL-net file and Et for an Ethernet one, so only an FL-net header sets FlFile.
            FlFile = (Mid(HedStr(1), 10, 2) = "FL")
            If FlFile Then
                ' An FL-net file must also start with V_; otherwise loading stops with an empty
                ' result before any setting is read.
                If Mid(HedStr(1), 1, 2) <> "V_" Then
                    LoadPref = ""
                    MsgBox("指定ファイルは異なる型式用で読めません" & vbCrLf & "V-ENIF用ファイルを指定してください", , "TOLINE Ethernet・FL-net")
                    GoTo L1
                End If

                ' Eth_FLSel 2 accepts this file, 0 lets loading go on with either type, and any
                ' other value rejects it.
                If Eth_FLSel <> 2 Then      'FL以外
                    If Eth_FLSel <> 0 Then     'OFFの場合の読込みは継続
                        LoadPref = ""
                        MsgBox("指定ファイルは異なる型式用で読めません" & vbCrLf & "Ethernet用ファイルを指定してください", , "TOLINE Ethernet・FL-net")
                        GoTo L1
                    End If
                End If
            Else
                ' A non-FL header is accepted when its first two characters are either V_ or To.
                If Mid(HedStr(1), 1, 2) <> "V_" Then
                    If Mid(HedStr(1), 1, 2) <> "To" Then
                        LoadPref = ""
                        MsgBox("指定ファイルは異なる型式用で読めません" & vbCrLf & "V-ENIF用ファイルを指定してください", , "TOLINE Ethernet・FL-net")
                        GoTo L1
                    End If
                End If

                ' Eth_FLSel 1 or 0 accepts a non-FL file; any other value, including 2, rejects
                ' it.
                If Eth_FLSel <> 1 Then      'Eth以外
                    If Eth_FLSel <> 0 Then     'OFFの場合の読込みは継続
                        LoadPref = ""
                        MsgBox("指定ファイルは異なる型式用で読めません" & vbCrLf & "FL-net用ファイルを指定してください", , "TOLINE Ethernet・FL-net")
                        GoTo L1
                    End If
                End If
            End If


            '   画面情報
            Input(1, PosX)           'ローカル上は画面表示の初期設定を行う

            ' Discards the name, description and index fields of the PosX line; the same
            ' three-read pattern follows each value below.
            Input(1, HedStr(0))
            Input(1, HedStr(1))
            Input(1, HedStr(2))

            Input(1, PosY)      '    ローカル上は画面表示の初期設定を行う

            Input(1, HedStr(0))
            Input(1, HedStr(1))
            Input(1, HedStr(2))


            ' This is the COM port line. Its value lands in DataST, which the loop below reuses as
            ' its counter, so ComPortNum is left unchanged.
            Input(1, DataST)           'MTOTPL


            Input(1, HedStr(0))
            Input(1, HedStr(1))
            Input(1, HedStr(2))

            Input(1, TolmodVr)           '     RETRY_OP


            Input(1, HedStr(0))
            Input(1, HedStr(1))
            Input(1, HedStr(2))

            Input(1, EndADDVr)           '      END_ADDR


            Input(1, HedStr(0))
            Input(1, HedStr(1))
            Input(1, HedStr(2))

            Input(1, ToltypeVr)           '       Tol_Type


            Input(1, HedStr(0))
            Input(1, HedStr(1))
            Input(1, HedStr(2))
            ' The three reads above finish the ToltypeVr line; this fourth read takes the value of
            ' the SlbATCVr line, whose other three fields are skipped next.
            Input(1, HedStr(3))


            Input(1, HedStr(0))
            Input(1, HedStr(1))
            Input(1, HedStr(2))


            ' The stored SlbATCVr value is ignored and the flag is set to 0, the same value
            ' SavePref writes.
            SlbATCVr = 0                        'ループの外

            ' Must run from 0 to 127 to match SavePref's 128 lines; any other count would shift
            ' every later field onto the wrong variable.
            For DataST = 0 To 127
                Input(1, SlbStDtVr(DataST))
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))
            Next DataST

            Input(1, LineEstVr)           'LINE_EST


            Input(1, HedStr(0))
            Input(1, HedStr(1))
            Input(1, HedStr(2))

            ' Reads element 0 and then element 1 for each condition, the order SavePref wrote them
            ' in.
            For DataST = 0 To 255
                Input(1, ToLnDmAr(DataST, 0))
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, ToLnDmAr(DataST, 1))
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))
            Next DataST

            Input(1, EthProtSel)           'プロトコル選択


            Input(1, HedStr(0))
            Input(1, HedStr(1))
            Input(1, HedStr(2))


            ' The branch follows the type found in the header, so with Eth_FLSel 0 either
            ' layout is read as the file was written.
            If FlFile Then
                'FL
                Input(1, FL_NodeNAMEwd(0))           'NNMID_A
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_NodeNAMEwd(1))           'NNMID_B
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_NodeNAMEwd(2))           'NNMID_C
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_NodeNAMEwd(3))           'NNMID_D
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_NodeNAMEwd(4))           'NNMID_E
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_NodeNo)           'FL_NodeNo
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve1)           'Reserve1
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_ComMem1WtADD)           'PLCdv1.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_ComMem1RdADD)           'PLCdv1.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_ComMem2WtADD)           'PLCdv2.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_ComMem2RdADD)           'PLCdv2.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_TokenMonTM)           'PLCdv3.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_MinFlmGap)           'PLCdv3.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve2)           'PLCdv4.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_StsInfSysReg)           'PLCdv4.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_CommandAr)           'PLCdv5.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve3(0))           'PLCdv5.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve3(1))           'PLCdv6.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve3(2))           'PLCdv6.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve3(3))           'PLCCOmArFl
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve3(4))           'PLCCOmArFl
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve3(5))           'PLCCOmArFl
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve3(6))           'PLCCOmArFl
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve3(7))           'PLCCOmArFl
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, FL_Reserve3(8))           'PLCCOmArFl
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                ' Called only after all 25 FL-net lines are read; the Ethernet branch makes no
                ' matching call.
                FL_NodeN5WdStr()
                '    FLノード名 5, 6, 7, 8, 9, A(hex),B(hex),C(hex),D(hex),E(hex,F(hex)を文字(ASCII1バイト)にすえる、、
                '                                And All 9, Space
            Else
                'Ethernet

                'サブリテラル:通信設値  プロトコル選択

                '   Ether送信間隔
                Input(1, EthTxItv)           'EthernetTX実行間隔

                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                '   Etherタイムアウト
                Input(1, EthTmout)

                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                '   PLC-CPUデバイス
                Input(1, PLCdv1(0))           'PLCdv1.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv1(1))           'PLCdv1.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv2(0))           'PLCdv2.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv2(1))           'PLCdv2.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv3(0))           'PLCdv3.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv3(1))           'PLCdv3.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv4(0))           'PLCdv4.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv4(1))           'PLCdv4.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv5(0))           'PLCdv5.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv5(1))           'PLCdv5.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv6(0))           'PLCdv6.ET
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, PLCdv6(1))           'PLCdv6.YY
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))


                Input(1, PLCCOmArFl)           'PLCCOmArFl       '0: 使わない(サポートツール上は使わない),1，使う
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))


                '   EtherIPアドレス
                '   Ethernet多重ユニットIPアドレス
                Input(1, EthIPadd(0))
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, EthIPadd(1))
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, EthSbNtMsk(0))
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, EthSbNtMsk(1))
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                '   Ethernet多重ユニットポート番号
                Input(1, EthIPport)
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))


                '   EtherPLCIPアドレス
                '   Ethernet PLC IPアドレス
                Input(1, EthIPaddPLC(0))
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, EthIPaddPLC(1))
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                '   Ethernet PLCポート番号
                Input(1, EthIPportPLC)
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, RetryNMBCo)
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                Input(1, NodeNMB)
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))

                ' Only this branch reads the final TolRes(1) line.
                Input(1, TolRes(1))           'TolRes(1)
                Input(1, HedStr(0))
                Input(1, HedStr(1))
                Input(1, HedStr(2))


                'ワークエリア i

                'EthIPadd(0~1),EthSbNtMsk(0~1),EthIPport
                '                                  ワーク変数  IpAddSbAr(0~3)

                IpAddSbAr(0) = EthIPadd(0) And 255
                ' Integer division binds tighter than And, so the word is shifted first and then
                ' masked. A word of 5130 gives 5130 And 255 = 10 in slot 0, and 5130 \ 256 = 20
                ' here.
                IpAddSbAr(1) = EthIPadd(0) \ 256 And 255
                IpAddSbAr(2) = EthIPadd(1) And 255
                IpAddSbAr(3) = EthIPadd(1) \ 256 And 255

                'EthSbNtMsk(0～1)をワーク上下位一桁ずつに分割する
                '   Ethernetで入力された値をサポートツール内部構造に展開する
                '   EthSbNtMsk(0～1)をワーク上下位一桁ずつに分割する
                '                                    ワーク変数  SbNtMskSbAr(0~3)

                SbNtMskSbAr(0) = EthSbNtMsk(0) And 255
                ' The same low-then-high byte split, applied to the subnet mask words.
                SbNtMskSbAr(1) = EthSbNtMsk(0) \ 256 And 255
                SbNtMskSbAr(2) = EthSbNtMsk(1) And 255
                SbNtMskSbAr(3) = EthSbNtMsk(1) \ 256 And 255

                'EthIPaddPLC(0～1)をワーク上下位一桁ずつに分割する
                '   Ethernetで入力された値をサポートツール内部構造に展開する
                '   EthIPaddPLC(0～1)をワーク上下位一桁ずつに分割する
                '   ワーク変数 IpAddSbArPLC(0~3)

                IpAddSbArPLC(0) = EthIPaddPLC(0) And 255
                ' The same split, applied to the PLC address words.
                IpAddSbArPLC(1) = EthIPaddPLC(0) \ 256 And 255
                IpAddSbArPLC(2) = EthIPaddPLC(1) And 255
                IpAddSbArPLC(3) = EthIPaddPLC(1) \ 256 And 255

            End If

            ' Returns the header's second field, which is the text SavePref took from
            ' frmMon.FileText.
            LoadPref = FlCom

        Else
            ' A missing or empty file name leaves every setting untouched except the position
            ' defaults set above.
            LoadPref = ""
            AlphErr.Label1.Text = "指定ファイルがありません"
            AlphErr.ShowDialog()
        End If


' Reached after success, rejection, a missing file or a read error, so the position check and the
' close below always run.
L1:

        ' Bounds are in twips: at 96 DPI a 1920-pixel-wide screen gives 28800, so a PosX below 0
        ' or above 28650 resets both coordinates to 1000.
        If PosX < 0 Or PosX > PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) - 150 Then
            PosX = 1000
            PosY = 1000
        End If

        ' The same reset for the vertical position, with a 250-twip margin from the bottom edge.
        If PosY < 0 Or PosY > PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) - 250 Then
            PosY = 1000
            PosX = 1000
        End If

        ' Closes file 1 on every path through this function.
        FileClose(1)

    End Function


    ''' <summary>
    ''' Writes a two-line file: a header of the same three-field shape as SavePref's, then the
    ''' ComPortNum record that LoadCom reads back.
    ''' </summary>
    Sub SaveCom(ByRef fln As String)

        ' 保存 ComIni.txtファイルu
        If GetAttr(fln) And FileAttribute.ReadOnly Then
            MsgBox("COMINI.csv ファイルが読取専用となっていて、設定を書込めません" & vbCrLf & "読取専用を解除して下さい", , "TOLINE Ethernet・FL-net")
            Exit Sub
        End If

        ' The read-only check above runs before this handler is set, so fln must already exist.
        ' After this point an error skips to L0, which only closes the file.
        On Error GoTo L0

        FileOpen(1, fln, OpenMode.Output)

        '   画面情報
        WriteLine(1, Year(Now) & " " & CStr(Month(Now)) & "." & Microsoft.VisualBasic.DateAndTime.Day(Now) & "." & Hour(Now) & "." & Minute(Now), frmMon.FileText.Text, "TOLINE Etherサポートツール USB com ファイル保存")
        ' Four fields as in SavePref; LoadCom keeps the value and skips the other three.
        WriteLine(1, ComPortNum, "ComPortNum", "サポートツール通信COMポートNo.", 0)

L0:
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Reads the file SaveCom writes, sets ComPortNum from its second line and returns the header's
    ''' second field; a missing file gives an empty result and an error dialog.
    ''' </summary>
    Function LoadCom(ByRef fln As String) As String
        Dim HedStr(2) As Object
        Dim FlCom As String = ""

        ' A read error jumps to L0, so a short or malformed file leaves ComPortNum as read so far
        ' and the return value unassigned.
        On Error GoTo L0

        If Dir(fln) <> "" Then      'LS編集ファイルセット済み

            FileOpen(1, fln, OpenMode.Input)

            Input(1, HedStr(0))             'デフォルトファイルのMassage.MassBox部分をインポート
            Input(1, FlCom)
            ' The third header field is read only to move past it; unlike LoadPref, this function
            ' makes no type check.
            Input(1, HedStr(1))

            '   画面情報
            Input(1, ComPortNum)           'COMポートNo.

            ' Skips the name, description and index fields of the port line.
            Input(1, HedStr(0))
            Input(1, HedStr(1))
            Input(1, HedStr(2))

            LoadCom = FlCom


        Else
            LoadCom = ""
            AlphErr.Label1.Text = "指定ファイルがありません"
            AlphErr.ShowDialog()
        End If

L0:     'ファイルが開けない場合は何もしない。
        FileClose(1)

    End Function

End Module
