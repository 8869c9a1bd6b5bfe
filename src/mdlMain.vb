' Holds the global state for a tool that monitors and configures a multiplexed control unit over a
' serial link: unit settings, station tables, receive and transmit buffers, and display flags that
' the forms read and write. Main refuses to start a second copy, seeds the globals, loads the
' preference and COM files, shows the monitor and splash forms, then loops over DoEvents and DoCom
' until either exit flag is set, and EndApp then stops the process. The display routines paint
' frmMon and frmAlmDisp from these globals, so the globals must be filled before they run. The
' remaining helpers validate typed input, queue transmit requests and list serial ports through
' WMI.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Module mdlMain


    '-------------------------------------------------
    '   定数定義
    '-------------------------------------------------

    Public Const CB_GETITEMHEIGHT As Short = &H154S
    'ユニットステータス設定情報範囲
    Public Const MaxKoNum As Short = 32 '最大局数
    ''' <summary>
    ''' Also serves as the last row index in PrDtCoCHK, so that loop visits all 256 rows of
    ''' ToLnDmAr.
    ''' </summary>
    Public Const SLBCHMAX As Short = 255 '局番号の最大値
    Public Const IPADDMAX As Short = 255 'ネット部分の最大値
    Public Const TXINTVMAX As Integer = 60000 '送信間隔の最大値
    ''' <summary>
    ''' The general timeout range is 1 to 40. The *OM and *JT pairs below give the separate 10–1000
    ''' and 20–1000 ranges kept for two of the PLC protocols.
    ''' </summary>
    Public Const TMOUTMAX As Short = 40 'TCP/UDP タイムアウト値の最大値
    Public Const TMOUTMAXOM As Short = 1000 'オムロン用
    Public Const TMOUTMAXJT As Short = 1000 'JTEKT用
    Public Const TMOUTMIN As Short = 1 'TCP/UDP タイムアウト値の最小値
    Public Const TMOUTMINOM As Short = 10 'オムロン用
    Public Const TMOUTMINJT As Short = 20 'JTEKT用
    ''' <summary>
    ''' Allowed IP ports run from 1024 to 65535, which leaves out the well-known ports below 1024.
    ''' </summary>
    Public Const IPPORTNOMAX As Integer = 65535 'ポート番号の上限
    Public Const IPPORTNOMIN As Short = 1024 'ポート番号の下限
    '制御機器共通
    Public Const FLNODENO As Short = 254 'ノード番号の最大値
    Public Const FLNODENOMN As Short = &H1S   'ノード番号の最小値
    '多重コモン１書込・読出
    Public Const FLCOMMEM1WTADD As Short = 511
    Public Const FLCOMMEM1RDADD As Short = 511
    '多重コモン２書込・読出
    Public Const FLCOMMEM2WTADD As Short = 8191
    Public Const FLCOMMEM2RDADD As Short = 8191
    'スロットトークン保持最大時間
    Public Const FLTOKENMONTM As Short = 255
    Public Const FLTOKENMONTMMN As Short = &H1S
    'トークンフレーム最小間隔
    Public Const FLMINFLMGAP As Short = 50

    'システムテーブル異常発生検出区分定義
    Public Const TOLDTBTCL As Integer = &HF0S    'システムデータテーブル
    Public Const TOLLTBTCL As Integer = &H0S   '同　　LED
    Public Const SLBSTBTCL As Integer = &HC000   '局設定
    Public Const TOLNDBTCL As Integer = &H800000    'トークン応答未受信フレーム

    '-------------------------------------------------
    '   グローバル変数定義
    '-------------------------------------------------

    '------------------------------------
    '   当該多重制御ユニット設定エリア
    '------------------------------------
    'システムレジスタ
    Public Eth_FLSel As Short   '2011/6/10制御機器機器種類区分0:TCPIP,1:UDP,2:FLnet,3:IDnet
    Public FLSelSub As Short = 0   '同サブSELCT   0:ETH，1:AppleTalk,(2008/9、Ver2.6.3)
    Public TolType As Short  '局種類
    Public TolSoftVer As Short  'ソフトウェアバージョン 2013/1/13
    Public Reserv0_2 As Short 'リザーブ
    ''' <summary>
    ''' Bit field decoded by UnitSTdsp. Bits 0, 1, 2, 4 and 5 each add one line of text.
    ''' </summary>
    Public UnitStatus As Short  '多重制御ユニットステータス
    Public TolAbnrmNow As Integer   '最新異常発生
    Public ContREG As Integer   'コントロールレジスタ
    Public TolRatDtClCh As Integer  '上伝送路・下伝送路健全チャネル
    Public ToLnDFlCrNo As Integer   '多重コモン書込有効フレームNo.
    Public AnsREG As Integer    '応答レジスタ
    Public TolmodVr As Short    '031127 Add
    ''' <summary>
    ''' Shown as-is in the group ID label by ToLPalDSP.
    ''' </summary>
    Public EndADDVr As Short    'エンドアドレス設定値(2008トークン設定値）
    ''' <summary>
    ''' ToLPalDSP maps 1 and 2 to the C and L labels. Any other value, including 0, shows H-Type.
    ''' </summary>
    Public ToltypeVr As Short   '多重局種類の設定値
    ''' <summary>
    ''' 0 shows manual station setup and any other value shows automatic. The value 1 also stops
    ''' ToLPalDSP from flagging the write button red.
    ''' </summary>
    Public SlbATCVr As Short    'Slaveの設定値
    Public LineEstVr As Integer 'トークン保持時間
    Public TolAligDM As Integer '多重通信開始時同期合わせ時間

    Public EthTxItv As Integer   'ETH送信間隔
    ''' <summary>
    ''' Raw count that ToLPalDSP scales per protocol: ×0.25 when EthProtSel is 0, otherwise ×0.01.
    ''' For example, 40 shows as 10 or as 0.4.
    ''' </summary>
    Public EthTmout As Short '多重通信タイムアウト/PLC 2010/12/16
    Public RetryNMBCo As Short  'TCP再試行回数(2009/1/22)
    Public PLCCOmArFl As Short  'PLC通信エリアフラグ

    Public EthIPport As Integer    'ETH自ユニットIPポート番号

    Public EthIPportPLC As Integer 'PLC IPポート番号

    Public EthIPadd(1) As Integer
    Public EthSbNtMsk(1) As Integer
    Public EthIPaddPLC(1) As Integer

    Public NodeNMB As Integer '2008/9、Ver2.6.3

    ''' <summary>
    ''' Built by FL_NodeN5WdStr from the five words in FL_NodeNAMEwd, two characters per word,
    ''' giving 10 characters.
    ''' </summary>
    Public FL_NodeNAME As String
    Public FL_NodeNAMEwd(4) As Integer
    Public FL_NodeNo As Integer
    Public FL_Reserve1 As Integer
    Public FL_ComMem1WtADD As Integer
    Public FL_ComMem1RdADD As Integer
    Public FL_ComMem2WtADD As Integer
    Public FL_ComMem2RdADD As Integer
    Public FL_TokenMonTM As Integer
    Public FL_MinFlmGap As Integer
    Public FL_Reserve2 As Integer
    Public FL_Reserve3(8) As Integer
    Public FL_StsInfSysReg As Integer
    Public FL_CommandAr As Integer

    '伸張トーラス処理begin
    'PLC通信のサーバーIPアドレス
    Public PLCdv1(1) As Integer    'TCP SERVER IP ADD/UDP SarverのIPアドレス
    Public PLCdv2(1) As Integer    'TCP サーバーポート番号/UDP Served Sarverのネットワーク番号
    Public PLCdv3(1) As Integer    'TCP クライアントポート番号/UDP PORT
    Public PLCdv4(1) As Integer    'fin=2/ comport 0:無効 1:Comport使用
    Public PLCdv5(1) As Integer    'UDP Served Node No
    Public PLCdv6(1) As Integer    'Eth binding
    Public PLCDVBAKUP(6) As Integer    'Eth binding
    '伸張トーラス処理end

    '-------------------------------------
    '   UART通信関連エリア
    '-------------------------------------
    Public UaTXrq(6) As Short    'UART多重制御ュニット送信要求
    Public UaPRTmd As Short '制御内容近前ボタン種類
    ''' <summary>
    ''' Late-bound Object that Main fills with a 25-element array of hexadecimal strings.
    ''' </summary>
    Public UaTXAddDtcTB As Object
    Public TolUatxRQ As Short
    Public TolUaRXTmO As Short
    Public TolUaRXTmCo As Short
    Public TolUaRXErFl As Short
    Public UaTRXFlg As Short
    Public UaTRXtrm As Short
    Public UARTtest As Short
    Public TolAbnrmDsF As Integer
    Public TolAbnrmDspFl As Short
    Public ToLnDSPmode As Short
    Public ToLnDSPno As Short
    Public ToLnDspTp As Short
    Public ToLnDspSb As Short
    Public ToLnPalChgFl As Short
    Public PrDtCo As Short
    Public ALM As Short
    Public OflMode As Short
    Public SbTolmodVr As Short
    Public OfltimRQ As Short
    Public SlbChDt As Short
    Public SlbATCmod As Short
    Public TolComCfl As Short
    Public TolAbnrmHisDsF(4) As Integer

    ''' <summary>
    ''' Each file name starts with a backslash because it is appended directly to the application
    ''' directory path.
    ''' </summary>
    Public Const PrefFile As String = "\TOLVSINI.csv"
    Public Const PrefFileFL As String = "\TO_V_FLINI.csv"
    Public Const ComFile As String = "\COMINI.csv"

    Public PosX As Short
    Public PosY As Short

    Public ComPortNum As Short
    Public RcvStep As Short

    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer) As Integer
    Public Declare Function MoveWindow Lib "user32" (ByVal hwnd As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal bRepaint As Integer) As Integer

    Public UaTXbuf As String     'UART送信バッファ
    Public UaRXbuf As String     'UART受信バッファ
    Public ToLDtRxBf(255) As Integer     'システムデータテーブル受信バッファ(局No+1)
    Public ToLLtRxBf(255) As Integer     'LEDデータ受信バッファ(LED種類+1)
    Public TolAbnrmHis(4) As Integer   '異常発生履歴
    Public ToLDtTxBf(255) As Integer     'システムデータテーブル送信バッファ(局No+1)
    ''' <summary>
    ''' Each word packs two stations: the low byte holds the even station and the high byte the odd
    ''' one. The 128 words therefore cover 256 stations, with the type in bits 0–2 (or 8–10) and two
    ''' flag bits in 6–7 (or 14–15).
    ''' </summary>
    Public SlbStDtVr(127) As Integer 'システムテーブル局設定値格納エリア
    Public SlbStatus(127) As Integer    'LED表示値格納エリア(LED種類+1)
    Public ToLnDFlg(15) As Integer    'チャネルステータスバッファ(局No+1)
    ''' <summary>
    ''' Two columns per row. PrDtCoCHK zeroes both columns of any row whose first column is below
    ''' &amp;H100.
    ''' </summary>
    Public ToLnDmAr(255, 1) As Integer 'チャネルステータス不定形変換バッファ (局No+1)

    ''' <summary>
    ''' Four octets printed with dots between them by ToLPalDSP, for example 192.168.0.10.
    ''' </summary>
    Public IpAddSbAr(3) As Integer

    ''' <summary>
    ''' ToLPalDSP reads only element 1: a zero shows continuous operation, and any other value shows
    ''' control through the system register.
    ''' </summary>
    Public TolRes(3) As Integer 'ソフトウェアユーズエリア
    '追加、2011/5/13、TOLB-P_V

    Public SbNtMskSbAr(3) As Integer   'サブネットマスクアドレス

    Public IpAddSbArPLC(3) As Integer  'PLC通信アドレス

    'フレーム通信変数
    Public OSVer As Object

    Public Gentrm As Short
    Public InitializedFLG As Boolean

    Public LEDReDspFLG As Boolean
    Public VscrBakFLG As Boolean
    Public DlgPtext As String
    Public TolTrxF As Boolean
    Public OFLdsPNchg As Short  'Off局画面標示区分
    Public OFLWordDchg As Short '書キ込み用データ設定区分対無効
    Public OFLscrVlth As Short  '画期画面閾値
    Public OFLscrVlrs As Short
    Public OFLWdsVlrs As Short
    Public SEQslFLG As Short
    ''' <summary>
    ''' The main loop in Main ends as soon as either this flag or GoodbyKick is True.
    ''' </summary>
    Public GoodbyKiss As Boolean
    Public GoodbyKick As Boolean
    ''' <summary>
    ''' Picks the protocol label and timeout scale in ToLPalDSP: 2 for one PLC link, 0 for the 3E
    ''' frame link, and any other value for the FINS UDP link.
    ''' </summary>
    Public EthProtSel As Short
    '-------------------------------------------------
    '   関数定義
    '-------------------------------------------------

    Private Structure OSVERSIONINFOEX
        Dim dwOSVersionInfoSize As Integer
        Dim dwMajorVersion As Integer
        Dim dwMinorVersion As Integer
        Dim dwBuildNumber As Integer
        Dim dwPlatformId As Integer
        <VBFixedString(128), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=128)> Public szCSDVersion() As Char
    End Structure

    Private Declare Function GetVersionEx Lib "kernel32" Alias "GetVersionExA" (ByRef lpVersionInformation As OSVERSIONINFOEX) As Integer

    '-------------------------------------------------
    '   サブルーチン
    '-------------------------------------------------
    Private Sub OSVersion()
        Dim OSV As Version
        OSV = Environment.OSVersion.Version
        ' Concatenating the two integers gives a string, so OSVer, although declared Object, holds
        ' text. A version of 6.1 gives "6.1".
        OSVer = OSV.Major & "." & OSV.Minor
    End Sub


    ''' <summary>
    ''' Fills all 128 station words by cycling through the first 11 test values, so the pattern
    ''' repeats every 11 entries; for example, SlbStDtVr(11) receives wd_tmp(0).
    ''' </summary>
    Private Sub TESTdataset()  'LEDデータTestSTP
        Dim cnt As Object
        Dim wd_tmp() As Short
        Dim j As Short
        ReDim wd_tmp(11)
        wd_tmp(0) = &H100S
        wd_tmp(1) = &H8141S
        wd_tmp(2) = &H2C1S
        wd_tmp(3) = &H403S
        wd_tmp(4) = &H8444S      '10
        wd_tmp(5) = &HC4S
        wd_tmp(6) = &H4101S
        wd_tmp(7) = &HC181S
        wd_tmp(8) = &H302S
        wd_tmp(9) = &H4404S
        wd_tmp(10) = &HC484S
        j = 0
        For cnt = 0 To 127
            SlbStDtVr(cnt) = wd_tmp(j)
            j = j + 1
            If j >= 11 Then
                j = 0
            End If
        Next cnt

    End Sub     'LEDデータTestEND

    Function PrevInstance() As Boolean

        ' The current process is itself in the list, so a count above one means another copy with
        ' the same process name is already running.
        If Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName).Length > 1 Then
            PrevInstance = True
        Else
            PrevInstance = False
        End If

    End Function

    Sub Main()

        ' End stops the whole process at once, before any form is shown or any file is read.
        If PrevInstance() Then
            End
        End If
        ToLnPalChgFl = 0
        ToLnDSPno = 0
        TolAbnrmDsF = 0
        TolAbnrmNow = 0
        TolAbnrmDspFl = 0
        ComPortNum = 1 'CMB1=0,COM1 150415m3 0始まり  =1 if COM2
        UaTRXFlg = 0
        OfltimRQ = 0        '030821M Add
        SlbATCmod = 0
        TolmodVr = 0
        OSVersion()
        OFLdsPNchg = 0      '040216 add
        OFLWordDchg = 0      '040216 add
        OFLWdsVlrs = 0      '040216 add
        OFLscrVlrs = 0      '040216 add
        TolComCfl = 0 'add 18/4/11
        ' Receive timeout tick of one second for the monitor form's timer.
        frmMon.tmrRcvTimeout.Interval = 1000
        frmMon.tmrRedrawMon.Enabled = True 'CHG 2011/9/16、TOLB-P_V
        TolRes(2) = 0
        TolRes(3) = 0
        TolAligDM = 0   'HMI01 090804   add 2009/9/13
        SEQslFLG = 0
        ' Index 0 holds an empty string, so the meaningful entries occupy indices 1 to 24.
        UaTXAddDtcTB = New Object() {"", "03A000850001", "042501000002", "052501050002", _
                        "062A001A0003", "000400920000", "009601000000", "019601000000", _
                         "029600010000", "000400010000", "000600100000", "001600800000", _
                         "000000000000", "000000000000", "000000000000", "029C01000C", _
                        "00000004F1", "00040092FC", "00960100FD", "01960100FE", "0296000604", _
                         "03A000850E", "04250100F9", "05250105FF", "062A001A18"}

        Dim ExitFLG As Boolean

        ' Nothing earlier in Main assigns PosX or PosY, so the form position set below depends on
        ' what these loads store, and defaults to zero otherwise.
        LoadPref(My.Application.Info.DirectoryPath & PrefFile)
        LoadCom(My.Application.Info.DirectoryPath & ComFile)
        InitializedFLG = False
        TolTrxF = False

        LEDReDspFLG = True

        '位置指定
        frmMon.Left = VB6.TwipsToPixelsX(PosX)
        frmMon.Top = VB6.TwipsToPixelsY(PosY)

        'メイン画面表示
        frmMon.Show()

        ' The splash timer is set to 5000 ms before the splash form is shown.
        frmSplash.Timer1.Interval = 5000
        frmSplash.Show()

        UaPRTmd = 0         'データ設定
        ' Puts request &H10 in the first slot so that it is queued ahead of anything OFLUaTX adds
        ' later.
        UaTXrq(0) = &H10S
        UaTXrq(1) = 0
        UaTXrq(2) = 0
        UaTXrq(3) = 0
        UaTXrq(4) = 0       '030812(Keep)
        UaTXrq(5) = 0       '多重制御ユニットステータス設定
        UaTXrq(6) = 0       '送信リザーブ

        ' &H64 is decimal 100, which the existing note reads as version 1.00.
        TolSoftVer = &H64S 'Rev1.0aより 022007
        '                             &H64 = Ver 1.0

        OflMode = 0     'Add 040209

        TolUaRXTmCo = 0  '送信タイムアウトカウンタ初期化 030930m1
        TolUaRXErFl = 0  'UART通信エラーフラグ初期化

        frmMon.Label5(0).BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        frmMon.Label5(1).BackColor = System.Drawing.Color.FromArgb(224, 224, 224)

        ' Appends a bit legend to whatever text the label already holds, so this block runs once,
        ' at startup.
        frmMon.MonSlbErLbl.Text = frmMon.MonSlbErLbl.Text & vbCrLf & "ビット1：受信フラグエラー" & vbCrLf
        frmMon.MonSlbErLbl.Text = frmMon.MonSlbErLbl.Text & "ビット2：パリティエラー" & vbCrLf & "ビット3：ゼロエラー" & vbCrLf


        frmMon.FileText.Text = My.Application.Info.DirectoryPath & PrefFile   'ﾌｧｲﾙ名ﾗﾍﾞﾙ(Add 030930m4)

        '=================================
        '   メイン通信処理ループ
        '=================================
        PrDtCoCHK() '追加 2011/8/16  MCPのリスト行数調整

        ExitFLG = True      '中止フラグをクリア

        ' ExitFLG is True on entry, so the loop runs until a form sets GoodbyKiss or GoodbyKick.
        ' DoEvents lets those forms process clicks between DoCom passes.
        Do While ExitFLG

            'DOSやWindowsへの制御を戻す
            System.Windows.Forms.Application.DoEvents()

            '通信処理呼び出し
            DoCom()

            'もし中止ボタンが操作されていればループを抜ける
            If GoodbyKiss Or GoodbyKick Then
                ' Either flag ends the loop. EndApp then terminates the process; the port was
                ' closed when frmMon closed.
                ExitFLG = False
            End If

        Loop

        '=================================
        '   終了処理
        '=================================
        EndApp()

    End Sub

    ''' <summary>
    ''' End terminates the process, so no code after a call to EndApp runs. This includes the call
    ''' at the end of Main.
    ''' </summary>
    Sub EndApp()
        ' frmMon_FormClosed has closed the serial port already. End then stops the process without
        ' returning to Main.
        frmMon.CloseComPort()
        frmMon.Close()
        End
    End Sub

    ''' <summary>
    ''' Normalises ToLnDmAr and counts the rows in use. Any row whose first column is below
    ''' &amp;H100 is cleared in both columns. For example, first-column values &amp;H150, &amp;HFF
    ''' and &amp;H200 leave the middle row zeroed and set PrDtCo to 2.
    ''' </summary>
    Sub PrDtCoCHK()
        Dim ix As Object
        Dim widx As Short
        'PETとの相違！！！！！！
        '＊＊＊＊境界条件"from_C->H"  ＊＊＊＊＊
        widx = 0
        For ix = 0 To SLBCHMAX
            If ToLnDmAr(ix, 0) < &H100S Then
                ToLnDmAr(ix, 0) = 0
                ToLnDmAr(ix, 1) = 0
            Else
                widx = widx + 1
            End If
        Next ix

        PrDtCo = widx
        'PETとの相違！！！！！！

    End Sub

    ''' <summary>
    ''' Repaints the settings panel of the monitor form from the globals: unit type, drive mode and
    ''' group, the 32 station types of the current page, addresses, ports and protocol, and
    ''' write-button state. It also adjusts OflMode: mode 2 sets it to 1 and returns early, and any
    ''' other mode turns a nonzero OflMode into 4.
    ''' </summary>
    Sub ToLPalDSP()
        Dim cnt As Short
        Dim ToLnDpNSt() As Short    '局データ(Ｃタイプ用)
        Dim CnvSbn As Object
        Dim SlbSmjs As Object
        Dim SlbRs2 As Integer
        Dim SlbsmjVar As Integer
        Dim SlbRs2Var As Integer
        Dim SlbColorsh As Integer
        ReDim ToLnDpNSt(4)

        Select Case ToltypeVr
            Case 1
                frmMon.Label4.Text = "C-Type" ' Cunit=1
            Case 2
                frmMon.Label4.Text = "L-Type" 'SLs=2
            Case Else
                frmMon.Label4.Text = "H-Type" 'PEL=0
        End Select

        If (TolRes(1)) = 0 Then
            frmMon.TolDrvlbl.Text = "常時運転"
        Else
            frmMon.TolDrvlbl.Text = "ｼｽﾃﾑﾚｼﾞｽﾀで制御"
        End If
        frmMon.lblGrID.Text = EndADDVr

        '局種類局設定詳細                             '2011/7/12
        'Slave設定
        If SlbATCVr = 0 Then                                        '2011/7/12
            frmMon.lblSlbAT.Text = "手動設定"
        Else
            'Slaveを自動認識する  '2015/2/21m4
            frmMon.lblSlbAT.Text = "自動設定"
        End If
        '局種類設定表示処理
        For cnt = 0 To 31 '局数-1
            ' Word index for the on-screen station, counting the page. For page 1 and cnt 5,
            ' (5+32)/2 = 18.5 and Fix gives word 18. The odd cnt then selects that word's high
            ' byte.
            CnvSbn = Fix((cnt + (ToLnDSPno * MaxKoNum)) / 2)

            'PEL ->.Msk
            'C-Type ->.Mock
            'Else      ->.ANDUC10
            If (cnt And 1) = 0 Then
                ' Even stations read the low byte: type in bits 0–2, with bit 7 and bit 6 as the
                ' two flags. The odd branch uses the same masks shifted up by 8.
                ToLnDpNSt(0) = &H7S 'StTypeMsk
                ToLnDpNSt(1) = &H1S 'StTyRcMock
                ToLnDpNSt(2) = &H2S 'StTySdMock
                ToLnDpNSt(3) = &H3S 'StTyFnMock
                ToLnDpNSt(4) = &H4S 'StTyMnMock
                SlbSmjs = &H80S 'SlbStsMskM
                SlbRs2 = &H40S 'SlbRs2MskM
            Else
                ToLnDpNSt(0) = &H700S  'Hex 700  StTypeMsk
                ToLnDpNSt(1) = &H100S  'StTyRcMock<<8
                ToLnDpNSt(2) = &H200S  'StTySdMock<<8
                ToLnDpNSt(3) = &H300S  'StTyFnMock<<8
                ToLnDpNSt(4) = &H400S  'StTyMnMock<<8
                SlbSmjs = 32768 'SlbStsMskM
                SlbRs2 = 16384 'SlbRs2MskM
            End If
            ' Type codes are 1 receive, 2 send, 3 flag output and 4 monitor, and anything else
            ' counts as idle. For word &H0201, an even station gives 1 (receive) and an odd one
            ' gives &H200 (send).
            Select Case SlbStDtVr(CnvSbn) And ToLnDpNSt(0)
                Case ToLnDpNSt(1) '受信局
                    frmMon.SType(cnt).Text = "受信局"
                    SlbsmjVar = SlbStDtVr(CnvSbn) And SlbSmjs
                    SlbRs2Var = SlbStDtVr(CnvSbn) And SlbRs2
                    SlbEmRs2(cnt, SlbsmjVar, SlbRs2Var, 1)
                    ' Colours are OLE values with red in the low byte. Each station type gets its
                    ' own background through SlbColor.
                    SlbColorsh = &HFFC0FF
                    SlbColor(SlbColorsh, cnt)
                Case ToLnDpNSt(2) '送信局
                    frmMon.SType(cnt).Text = "送信局"
                    ' For a send station only the bit 7/15 flag matters. It goes into SlbEmRs2's
                    ' first argument, and the second-flag label is blanked right after.
                    SlbRs2Var = SlbStDtVr(CnvSbn) And SlbSmjs
                    SlbsmjVar = 0
                    SlbEmRs2(cnt, SlbRs2Var, SlbsmjVar, 1)
                    frmMon.lblRsg2(cnt).Text = "" 'add2008/2/14
                    SlbColorsh = &HFFFFC0
                    SlbColor(SlbColorsh, cnt)
                Case ToLnDpNSt(3) 'ﾌﾗｸﾞ出力局
                    frmMon.SType(cnt).Text = "ﾌﾗｸﾞ出力局"
                    frmMon.EMjSelLb(cnt).Text = "" 'add 2008/2/14
                    frmMon.lblRsg2(cnt).Text = ""               'add2008/2/14
                    SlbColorsh = &HA0FFA0
                    SlbColor(SlbColorsh, cnt)
                Case ToLnDpNSt(4) 'モニタ局
                    frmMon.SType(cnt).Text = "モニタ局"
                    SlbsmjVar = SlbStDtVr(CnvSbn) And SlbSmjs
                    SlbRs2Var = SlbStDtVr(CnvSbn) And SlbRs2
                    SlbEmRs2(cnt, SlbsmjVar, SlbRs2Var, 1)
                    SlbColorsh = &HC0FFFF
                    SlbColor(SlbColorsh, cnt)
                Case Else 'アイドル局
                    frmMon.SType(cnt).Text = "アイドル局"
                    frmMon.EMjSelLb(cnt).Text = ""
                    frmMon.lblRsg2(cnt).Text = "" 'add2008/2/14
                    SlbColorsh = &HE0E0E0
                    SlbColor(SlbColorsh, cnt)
            End Select

        Next cnt

        frmMon.lblTxINTV.Text = EthTxItv
        '追加、2011/5/13、TOLB-P_V
        '伸張トーラス処理end

        '追加、2011/5/13、TOLB-P_V
        frmMon.LblIPaddTol.Text = IpAddSbAr(0) & "." & IpAddSbAr(1) & "." & IpAddSbAr(2) & "." & IpAddSbAr(3)
        frmMon.LblSbNtMsk.Text = SbNtMskSbAr(0) & "." & SbNtMskSbAr(1) & "." & SbNtMskSbAr(2) & "." & SbNtMskSbAr(3)
        frmMon.LblIPaddPLC.Text = IpAddSbArPLC(0) & "." & IpAddSbArPLC(1) & "." & IpAddSbArPLC(2) & "." & IpAddSbArPLC(3)

        frmMon.LblIPportTol.Text = EthIPport
        frmMon.LblIPportPLC.Text = EthIPportPLC

        ' Node-network mode fills and reveals the node fields. Memory addresses are shown in
        ' hexadecimal, while token time and frame gap are decimal.
        If Eth_FLSel = 2 Then
            frmMon.EthPROTlbl.Text = "FL-net"
            frmMon.EthSecPBtn.Text = "FL-net通信設定"
            frmMon.FLnetBKLbl.Visible = True
            frmMon.mNodeNAMEText.Text = FL_NodeNAME
            frmMon.mComMem1WtADDText.Text = Hex(FL_ComMem1WtADD)
            frmMon.mComMem1RdADDText.Text = Hex(FL_ComMem1RdADD)
            frmMon.mComMem2WtADDText.Text = Hex(FL_ComMem2WtADD)
            frmMon.mComMem2RdADDText.Text = Hex(FL_ComMem2RdADD)
            frmMon.mTokenMonTMText.Text = FL_TokenMonTM
            frmMon.mMinFlmGapText.Text = FL_MinFlmGap

            '2009/4/22
            frmMon.mNodeNAMEText.Visible = True
            frmMon.mComMem1WtADDText.Visible = True
            frmMon.mComMem1RdADDText.Visible = True
            frmMon.mComMem2WtADDText.Visible = True
            frmMon.mComMem2RdADDText.Visible = True
            frmMon.mTokenMonTMText.Visible = True
            frmMon.mMinFlmGapText.Visible = True
            frmMon.mNodeNAMELbl.Visible = True
            frmMon.mComMem1WtADDLbl.Visible = True
            frmMon.mComMem1RdADDLbl.Visible = True
            frmMon.mComMem2WtADDLbl.Visible = True
            frmMon.mComMem2RdADDLbl.Visible = True
            frmMon.mTokenMonTMLbl.Visible = True
            frmMon.mMinFlmGapLbl.Visible = True
        ElseIf EthProtSel = 2 Then
            frmMon.EthPROTlbl.Text = "JTEKT PLC(ｲｰｻﾈｯﾄ" & vbCrLf & "ｺﾝﾋﾟｭｰﾀﾘﾝｸ)"
            ' Timeout is shown in units of 0.01, so EthTmout 150 displays as 1.5.
            frmMon.LblTMout.Text = EthTmout * 0.01
        ElseIf EthProtSel = 0 Then
            frmMon.EthPROTlbl.Text = "三菱PLC MCﾌﾟﾛﾄｺﾙ3Eﾌﾚｰﾑ"
            frmMon.LblTMout.Text = EthTmout * 0.25 '2011/5/13、TOLB-P_V BASE 0.01
        Else
            frmMon.EthPROTlbl.Text = "ｵﾑﾛﾝPLC FINS UDP"

            frmMon.LblTMout.Text = EthTmout * 0.01 '2011/5/13、TOLB-P_V BASE 0.01
        End If

        frmMon.lblLineEst.Text = LineEstVr

        '多重設定送信ボタンの色設定
        If (ToLnPalChgFl = 1) Then
            ' ※多重設定用のボタンは色だけか、Visible判定か？
            ' ---> Visible は解除時に、実際にファイル書き込みを行う処理が必要になるため
            '　　　シンプルに色だけで判定しています。（レジストリ書き込み時にVisibleに戻して関数呼出してます） 2018/06/28

            If (OflMode = 0) And (SlbATCVr <> 1) Then
                frmMon.FileWBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFS)
                If frmMon.FileWBtn.Visible <> frmMon.TolFlcansBtn.Visible Then
                    frmMon.TolFlcansBtn.Visible = frmMon.FileWBtn.Visible
                End If
            Else
                frmMon.FileWBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0) 'CHG 2010/9/3
                frmMon.TolFlcansBtn.Visible = False
            End If
        End If
        '2008/2/13
        Select Case TolmodVr
            Case 1  'HMI01 090804
                frmMon.lblMode.Text = "マスタ機能 有"
            Case 2  '030820m3
                frmMon.lblMode.Text = "オフライン(模擬動作)"
                If OflMode = 0 Then
                    OflMode = 1
                End If
                Exit Sub  '2008/2/13
            Case Else
                frmMon.lblMode.Text = "マスタ機能 無"  'HMI01 090804
        End Select

        ' Any nonzero OflMode reaching this point becomes 4. Mode 0 is left untouched.
        If (OflMode <> 0) Then
            OflMode = 4
        End If

    End Sub
    'SLBColorSub
    Private Sub SlbColor(ByRef co As Integer, ByRef n As Short)
        If ToLnDspTp <> 3 Then
            frmMon.SType(n).BackColor = System.Drawing.ColorTranslator.FromOle(co)
            frmMon.lblUID(n).BackColor = System.Drawing.ColorTranslator.FromOle(co)
            frmMon.lblInPort(n + 1).BackColor = System.Drawing.ColorTranslator.FromOle(co)
            If TolmodVr <> 2 Then
                frmMon.IoBtUTx(n).BackColor = System.Drawing.ColorTranslator.FromOle(co)
                frmMon.IoBtDTx(n).BackColor = System.Drawing.ColorTranslator.FromOle(co)
            End If
        Else
            frmMon.lblUID(n).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            frmMon.lblInPort(n + 1).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            If TolmodVr <> 2 Then
                frmMon.IoBtUTx(n).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                frmMon.IoBtDTx(n).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' fl8 selects between the data-clear and data-hold text. The second label is written only when
    ''' md is not 2, and every call in this module passes md = 1.
    ''' </summary>
    Private Sub SlbEmRs2(ByRef nn As Short, ByRef fl8 As Integer, ByRef fl4 As Integer, ByRef md As Short)

        If fl8 = 0 Then
            frmMon.EMjSelLb(nn).Text = "データクリア"
        Else
            frmMon.EMjSelLb(nn).Text = "データ保持"
        End If
        '030821 modify

        '030821 Add start
        If md <> 2 Then
            If fl4 = 0 Then
                frmMon.lblRsg2(nn).Text = "無"                 'add2008/2/14
            Else
                frmMon.lblRsg2(nn).Text = "有"                 'add2008/2/14
            End If
        End If
        '030821 Add end

    End Sub

    ''' <summary>
    ''' Numbers the 32 ID labels for the current page. Page 2 shows stations 64 to 95.
    ''' </summary>
    Sub MonLEDchDSP()    'lblsetting	-LCDMAX
        Dim cnt As Short
        For cnt = 0 To 31

            frmMon.lblUID(cnt).Text = "" & (ToLnDSPno * MaxKoNum) + cnt
        Next cnt

    End Sub

    Sub showLEDdata()

        ' Copies the pending display type into the active one before the form redraws, so SlbColor
        ' and IoBtHex0 see the new type.
        ToLnDspTp = ToLnDspSb
        frmMon.IoLEDbitDSP()


    End Sub

    ''' <summary>
    ''' Rebuilds the status text from the bits of UnitStatus. Bit 3 is not decoded. For example,
    ''' &amp;H13 sets bits 0, 1 and 4, giving the board-ready, initial-ready and multiplex-operation
    ''' lines.
    ''' </summary>
    Sub UnitSTdsp()

        frmMon.UnitSTTx.Text = ""

        If (UnitStatus And &H1S) <> 0 Then
            frmMon.UnitSTTx.Text = "ボードレディ" & vbCrLf
        End If

        If (UnitStatus And &H2S) <> 0 Then
            frmMon.UnitSTTx.Text = frmMon.UnitSTTx.Text & "イニシャルレディ" & vbCrLf
        End If

        If (UnitStatus And &H4S) <> 0 Then
            frmMon.UnitSTTx.Text = frmMon.UnitSTTx.Text & "マスタ機能ON" & vbCrLf
        End If

        If (UnitStatus And &H10S) <> 0 Then
            frmMon.UnitSTTx.Text = frmMon.UnitSTTx.Text & "多重通信運転" & vbCrLf
        End If

        If (UnitStatus And &H20S) <> 0 Then
            frmMon.UnitSTTx.Text = frmMon.UnitSTTx.Text & "多重通信RUN" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Pads a single-character value to two characters unless display type 2 is active. "A" becomes
    ''' "0A", while "1F" and multi-character values pass through unchanged.
    ''' </summary>
    Function IoBtHex0(ByRef dd As Object)

        If dd Like "[0-F]" And (ToLnDspTp <> 2) Then
            IoBtHex0 = "0" & dd
        Else
            IoBtHex0 = dd
        End If

    End Function

    ''' <summary>
    ''' Returns True only when every character is 0–9. An empty string, a sign or a decimal point
    ''' fails. On failure it shows the AlphErr dialog modally and stops at the first bad character.
    ''' </summary>
    Public Function IsDigit(ByVal Value As String) As Boolean

        Dim i As Integer

        If VB.Len(Value) = 0 Then
            AlphErr.Label1.Text = "10進数値を入力して下さい"
            AlphErr.ShowDialog()
            IsDigit = False
            Exit Function
        Else
            For i = 1 To VB.Len(Value)
                If Not VB.Mid(Value, i, 1) Like "[0-9]" Then
                    AlphErr.Label1.Text = "10進数値を入力して下さい"
                    AlphErr.ShowDialog()

                    IsDigit = False
                    Exit Function
                End If
            Next i

            IsDigit = True
        End If

    End Function

    ''' <summary>
    ''' Same check as IsDigit but also accepts A–F in either case, so "1aF" passes and "0x1F" fails
    ''' on the x.
    ''' </summary>
    Public Function IsHex(ByVal Value As String) As Boolean

        Dim i As Integer

        If VB.Len(Value) = 0 Then
            AlphErr.Label1.Text = "16進数値を入力して下さい"
            AlphErr.ShowDialog()
            IsHex = False

            Exit Function
        Else
            For i = 1 To VB.Len(Value)
                If Not VB.Mid(Value, i, 1) Like "[0-9]" And _
                 Not VB.Mid(Value, i, 1) Like "[A-F]" And _
                 Not VB.Mid(Value, i, 1) Like "[a-f]" Then


                    AlphErr.Label1.Text = "16進数値を入力して下さい"
                    AlphErr.ShowDialog()

                    IsHex = False
                    Exit Function
                End If
            Next i

            IsHex = True
        End If

    End Function


    ''' <summary>
    ''' Switches the form into offline simulation: OflMode becomes 2, labels are tinted, file and
    ''' settings buttons are hidden, and the offline-only status and alarm check boxes are shown.
    ''' Station edit boxes are unlocked except for send stations when the display type is below 2.
    ''' </summary>
    Sub OflStart()
        OflMode = 2
        frmMon.Label22.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
        frmMon.Label23.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
        frmMon.Label27.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
        frmMon.Label19.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
        frmMon.Label20.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
        frmMon.Label21.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
        frmMon.Label10.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
        frmMon.lblInTitle.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)

        frmMon.SlbPaLb.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFC0)
        frmMon.EthSecPBtn.Visible = False
        frmMon.SlbPaBtn.Visible = False
        frmMon.ToLnDmonPal.Visible = False
        frmMon.cmdToolPref.Visible = False
        frmMon.Command1.Visible = False
        frmMon.TolFlcansBtn.Visible = False
        frmMon.FileOpnBtn.Visible = False
        frmMon.FileRBtn.Visible = False
        frmMon.FileWBtn.Visible = False
        frmMon.FileText.Visible = False
        frmMon.Label28.Visible = False
        frmMon.Label11.Visible = True
        frmMon.EmDspBtn.Text = "異常発生" & vbCrLf & "設定"
        frmMon.EmDspBtn.Visible = True
        frmMon.EmDspBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
        frmMon.UnitSTTx.Text = ""

        frmMon.UnSTOfChk(0).Visible = True
        frmMon.UnSTOfChk(1).Visible = True 'CR1763
        frmMon.UnSTOfChk(7).Visible = True 'CR1763
        frmMon.UnSTOfChk(9).Visible = True 'CR1763

        '局設定値　第１局
        Dim cnt As Short
        Dim wk As Integer
        For cnt = 0 To 31 '局数
            ' Same packing as ToLPalDSP. Page 1 and cnt 5 give Fix(2.5)+16 = 18, and the odd cnt
            ' then takes the high byte.
            wk = SlbStDtVr(Fix(cnt / 2) + ToLnDSPno * 16)

            '030818forPIF b3〜b0
            If (cnt And 1) = 0 Then
                wk = wk And 7
            Else
                ' Integer division by 256 moves the odd station's byte down, so &H0201 becomes 2
                ' and is treated as a send station.
                wk = wk \ 256
                wk = wk And 7
            End If

            '    '030407                                             **Alfa6
            If wk <> 2 Or ToLnDspTp >= 2 Then
                frmMon.IoBtUTx(cnt).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                frmMon.IoBtDTx(cnt).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                frmMon.IoBtUTx(cnt).ReadOnly = False
                frmMon.IoBtDTx(cnt).ReadOnly = False
                frmMon.IoBtUTx(cnt).Enabled = True
                frmMon.IoBtDTx(cnt).Enabled = True
            Else
                frmMon.IoBtUTx(cnt).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                frmMon.IoBtDTx(cnt).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                frmMon.IoBtUTx(cnt).ReadOnly = True
                frmMon.IoBtDTx(cnt).ReadOnly = True
                ' Enabled stays True in both branches. ReadOnly alone blocks editing, so the text
                ' can still be selected and the grey colour still shows.
                frmMon.IoBtUTx(cnt).Enabled = True
                frmMon.IoBtDTx(cnt).Enabled = True
            End If
        Next cnt

        'Modeスイッチボタン表示
        frmMon.TolPalRdBtn.Visible = True
        frmMon.cmdMon.Visible = True 'UI_Alpha2
        frmMon.TolPalRdBtn.Text = "ﾕﾆｯﾄｽﾃｰﾀｽ" & vbCrLf & "設定送信"
        frmMon.cmdMon.Text = "ﾃﾞｰﾀ設定" & vbCrLf & "送信" 'UI_Alpha2
        frmMon.ToLPalBtn.Text = "ｵﾌﾗｲﾝ停止"

        frmAlmDisp.Check1(0).Visible = True
        frmAlmDisp.Check1(1).Visible = True
        frmAlmDisp.Check1(2).Visible = True
        frmAlmDisp.Check1(3).Visible = True
        frmAlmDisp.Check1(4).Visible = True
        frmAlmDisp.Check1(5).Visible = True
        frmAlmDisp.Check1(6).Visible = True
        frmAlmDisp.Check1(7).Visible = True
        frmAlmDisp.Check1(8).Visible = True
        frmAlmDisp.Check1(9).Visible = True
        frmAlmDisp.Check1(10).Visible = True
        frmAlmDisp.Check1(11).Visible = True

        frmAlmDisp.Command1.Text = "現在発生異常" & vbCrLf & "送信"

        frmMon.tmrRedrawMon.Enabled = True 'CHG 2011/9/16、TOLB-P_V
        showLEDdata()

    End Sub

    ''' <summary>
    ''' Reverses OflStart: OflMode returns to 0, tints clear, file and settings controls return, all
    ''' ten status check boxes hide (OflStart shows only 0, 1, 7 and 9), every station box locks
    ''' grey, and the alarm indicators and check boxes reset.
    ''' </summary>
    Sub OflStop()
        OflMode = 0
        frmMon.Label22.BackColor = System.Drawing.Color.Transparent
        frmMon.Label23.BackColor = System.Drawing.Color.Transparent
        frmMon.Label27.BackColor = System.Drawing.Color.Transparent
        frmMon.SlbPaLb.BackColor = System.Drawing.Color.Transparent
        frmMon.Label19.BackColor = System.Drawing.Color.Transparent
        frmMon.Label20.BackColor = System.Drawing.Color.Transparent
        frmMon.Label21.BackColor = System.Drawing.Color.Transparent
        frmMon.Label10.BackColor = System.Drawing.Color.Transparent
        frmMon.lblInTitle.BackColor = System.Drawing.Color.Transparent
        '    '2008/2/21 Modify

        frmMon.EthSecPBtn.Visible = True 'CHG 2008/2/14
        frmMon.SlbPaBtn.Visible = True
        frmMon.ToLnDmonPal.Visible = True
        frmMon.cmdToolPref.Visible = True
        frmMon.Command1.Visible = True
        frmMon.FileOpnBtn.Visible = True
        frmMon.FileRBtn.Visible = True
        frmMon.FileWBtn.Visible = True
        frmMon.FileText.Visible = True
        frmMon.Label28.Visible = True
        frmMon.Label11.Visible = False
        frmMon.EmDspBtn.Text = "異常来歴" & vbCrLf & "表示"

        frmMon.EmDspBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)

        frmMon.UnitSTTx.Text = ""
        frmMon.UnSTOfChk(0).Visible = False
        frmMon.UnSTOfChk(1).Visible = False
        frmMon.UnSTOfChk(2).Visible = False
        frmMon.UnSTOfChk(3).Visible = False
        frmMon.UnSTOfChk(4).Visible = False
        frmMon.UnSTOfChk(5).Visible = False
        frmMon.UnSTOfChk(6).Visible = False
        frmMon.UnSTOfChk(7).Visible = False
        frmMon.UnSTOfChk(8).Visible = False
        frmMon.UnSTOfChk(9).Visible = False

        '局設定値　第１局
        '2008/2
        Dim cnt As Short
        For cnt = 0 To 31
            frmMon.IoBtUTx(cnt).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            frmMon.IoBtDTx(cnt).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            frmMon.IoBtUTx(cnt).ReadOnly = True
            frmMon.IoBtDTx(cnt).ReadOnly = True
            frmMon.IoBtUTx(cnt).Enabled = True
            frmMon.IoBtDTx(cnt).Enabled = True

        Next cnt

        'Modeスイッチボタン表示
        frmMon.TolPalRdBtn.Text = "ﾕﾆｯﾄ設定" & vbCrLf & "読出"
        frmMon.cmdMon.Text = "モニタ開始" 'UI_Alpha2

        frmMon.ToLPalBtn.Text = "多重設定" 'UI_Alpha2

        ' The system button-face colour resets the alarm indicators.
        frmAlmDisp.NowIjou(0).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(1).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(2).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(3).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(4).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(5).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(6).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(7).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(8).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(9).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(10).BackColor = System.Drawing.SystemColors.Control
        frmAlmDisp.NowIjou(11).BackColor = System.Drawing.SystemColors.Control


        frmAlmDisp.Check1(0).Visible = False
        frmAlmDisp.Check1(1).Visible = False
        frmAlmDisp.Check1(2).Visible = False
        frmAlmDisp.Check1(3).Visible = False
        frmAlmDisp.Check1(4).Visible = False
        frmAlmDisp.Check1(5).Visible = False
        frmAlmDisp.Check1(6).Visible = False
        frmAlmDisp.Check1(7).Visible = False
        frmAlmDisp.Check1(8).Visible = False
        frmAlmDisp.Check1(9).Visible = False
        frmAlmDisp.Check1(10).Visible = False 'CHG 2011/9/16、TOLB-P_V
        frmAlmDisp.Check1(11).Visible = False 'CHG 2011/9/16、TOLB-P_V

        frmAlmDisp.Command1.Text = "OK"
        showLEDdata()

    End Sub

    ''' <summary>
    ''' Re-shows the settings and file controls. Unlike OflStop, it also restores the ToLPalBtn and
    ''' TolPalRdBtn buttons and touches no colours or mode flags.
    ''' </summary>
    Sub SetingEna()
        frmMon.EthSecPBtn.Visible = True
        frmMon.ToLPalBtn.Visible = True
        frmMon.SlbPaBtn.Visible = True
        frmMon.ToLnDmonPal.Visible = True
        frmMon.cmdToolPref.Visible = True
        frmMon.Command1.Visible = True
        frmMon.TolPalRdBtn.Visible = True

        frmMon.FileOpnBtn.Visible = True ' scrupdate2004/4/22
        frmMon.FileRBtn.Visible = True
        frmMon.FileWBtn.Visible = True
        frmMon.FileText.Visible = True
        frmMon.Label28.Visible = True
    End Sub

    ''' <summary>
    ''' Asks WMI on the local machine (".") for Plug and Play devices of the class given by the GUID
    ''' whose name contains "(COM". It returns their names joined by CRLF, or an empty string when
    ''' none match.
    ''' </summary>
    Private Function GetUseComNo() As String
        Dim Mycoll As Object
        Dim myWmi As Object
        Dim myTarg As String
        Const myWQL As String = "Select * from Win32_PNPEntity Where " _
        & "(ClassGuid = '{4D36E978-E325-11CE-BFC1-08002BE10318}')" _
        & " and (Name like '%(COM%)')"
        Dim wkstr As String
        Dim wkc As Short
        Dim obj As Object

        myTarg = "."
        myWmi = GetObject("winmgmts:\\" & myTarg & "\root\cimv2")

        Mycoll = myWmi.Execquery(myWQL)
        wkc = Mycoll.Count
        wkstr = ""
        For Each obj In Mycoll
            If wkstr <> "" Then
                wkstr &= vbCrLf
            End If
            wkstr &= obj.Name
        Next

        GetUseComNo = wkstr

    End Function

    ''' <summary>
    ''' Returns True when the port is already open or a transfer is flagged. In that case it appends
    ''' a "connected" banner to DlgPtext, but only if the text does not already end with "*" and
    ''' CRLF, so repeated calls add it once. Otherwise it lists every WMI serial port into DlgPtext
    ''' and returns True only if a port matching ComPortNum reports status 3. On False it marks the
    ''' link as disconnected in orange.
    ''' </summary>
    Public Function ComCheck() As Boolean
        Dim myWmi As Object
        Dim myColl As Object
        Dim myDObj As Object
        Dim myQuery As String
        Dim wkc As Short
        Dim wkstr As Object
        Dim keyportno As Short
        Dim wkflg As Short

        If (frmMon.Com1.PortOpen = False) And (UaTRXFlg = 0) Then
            DlgPtext = ""
            keyportno = 0
            wkflg = 0
            wkc = 1
            myQuery = "SELECT ProviderType , Caption, StatusInfo " & _
                  " FROM Win32_SerialPort WHERE ProviderType IS NOT NULL"
            myWmi = GetObject("winmgmts:")
            myColl = myWmi.Execquery(myQuery)

            For Each myDObj In myColl
                ' Port number from the caption's last three characters. "(COM3)" gives "M3)", and
                ' taking the second character leaves "3". "(COM12)" gives "12)", and taking the
                ' first two leaves "12". Val then turns either into a number.
                wkstr = Right(myDObj.Caption, 3)
                If Left(wkstr, 1) = "M" Then
                    wkstr = Mid(wkstr, 2, 1)

                Else
                    wkstr = Left(wkstr, 2)
                End If
                wkstr = Val(wkstr)


                DlgPtext = DlgPtext & myDObj.Caption & Chr(&HD) & Chr(&HA)
                DlgPtext = DlgPtext & myDObj.ProviderType

                Select Case CStr(myDObj.StatusInfo)
                    Case 1
                        DlgPtext = DlgPtext & "  その他"

                    Case 2
                        DlgPtext = DlgPtext & "  不明"

                    Case 3
                        DlgPtext = DlgPtext & "  使用可能"
                        wkflg = 1
                        ' Only a port in status 3 can set keyportno. A port whose number matches
                        ' but which is unavailable still leaves the result False.
                        If ComPortNum = wkstr Then
                            keyportno = 1
                            'ComPortNumは互換のためのNo 0始まり
                        End If
                    Case 4
                        DlgPtext = DlgPtext & "  使用不可"

                    Case 5
                        DlgPtext = DlgPtext & "  適用不能"

                    Case Else
                        DlgPtext = DlgPtext & "  " & myDObj.StatusInfo

                End Select


                DlgPtext = DlgPtext & vbCrLf &
                                vbCrLf

                wkc = wkc + 1

            Next

            myColl = Nothing
        Else
            keyportno = 1
            ' The banner built below ends with "*" and CRLF, so this test is what keeps it from
            ' being appended again.
            If Right(DlgPtext, 3) = ("*" & Chr(&HD) & Chr(&HA)) Then

            Else
                DlgPtext = Chr(&HD) & Chr(&HA) _
            & DlgPtext _
            & Chr(&H9) & Chr(&H9) & Chr(&H9) _
            & "  *****  現在 COM" & ComPortNum & "接続中" & "  *****" & Chr(&HD) & Chr(&HA)
            End If
        End If

        If keyportno = 0 Then
            frmMon.LblUaTRX.Text = "通信切断中"
            ' Called only on the disconnected path, after the status text is set and before it
            ' turns orange.
            frmMon.ComOVLini(0)

            frmMon.LblUaTRX.BackColor = System.Drawing.Color.Orange
            ComCheck = False

        Else
            ComCheck = True
        End If

    End Function

    ''' <summary>
    ''' Adds request rqc to the first free slot, unless the scan meets the same code first, in which
    ''' case nothing changes. For example, with [&amp;H10,0,…], adding 5 fills slot 1, and adding 5
    ''' again does nothing. When all seven slots are taken and none match, slot 6 is overwritten.
    ''' </summary>
    Sub OFLUaTX(ByRef rqc As Short)

        Dim ctw As Short

        For ctw = 0 To 6
            If UaTXrq(ctw) = 0 Then
                UaTXrq(ctw) = rqc
                Exit Sub
            End If
            If UaTXrq(ctw) = rqc Then
                Exit Sub
            End If
        Next ctw
        UaTXrq(6) = rqc

    End Sub

    'INPUTパーツ設定書込み時  警告Msg
    Function UntWtchk() As Boolean
        ' Command1 in red (OLE &HFF) marks unsaved input. Cancel returns False and keeps the
        ' highlights. OK returns True and greys Command1 and the write button and hides cancel.
        ' Without the red state it returns True with no prompt.
        If System.Drawing.ColorTranslator.ToOle(frmMon.Command1.BackColor) = &HFFS Then
            If MsgBox("その操作で、ファイル読込や入力した設定データが破棄されます" & vbCrLf & _
                      "操作を実行しますか？", MsgBoxStyle.OkCancel, "設定データ破棄可 / 否") <> MsgBoxResult.Ok Then
                UntWtchk = False 'CHG 2011/9/16、TOLB-P_V
            Else
                UntWtchk = True 'CHG 2011/9/16、TOLB-P_V
                frmMon.Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                '多重データ書込み要求ボタンの色設定
                frmMon.FileWBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                frmMon.TolFlcansBtn.Visible = False
            End If
        Else
            UntWtchk = True 'CHG 2011/9/16、TOLB-P_V
        End If

    End Function

    ''' <summary>
    ''' Unpacks five 16-bit words into ten characters, high byte first. A word &amp;H4142
    ''' contributes "AB". Each byte maps to a character through Chr, and the result overwrites
    ''' FL_NodeNAME.
    ''' </summary>
    Sub FL_NodeN5WdStr()
        Dim str5 As String
        str5 = Chr(FL_NodeNAMEwd(0) \ &H100S)
        str5 = str5 & Chr(FL_NodeNAMEwd(0) And &HFFS)
        str5 = str5 & Chr(FL_NodeNAMEwd(1) \ &H100S)
        str5 = str5 & Chr(FL_NodeNAMEwd(1) And &HFFS)
        str5 = str5 & Chr(FL_NodeNAMEwd(2) \ &H100S)
        str5 = str5 & Chr(FL_NodeNAMEwd(2) And &HFFS)
        str5 = str5 & Chr(FL_NodeNAMEwd(3) \ &H100S)
        str5 = str5 & Chr(FL_NodeNAMEwd(3) And &HFFS)
        str5 = str5 & Chr(FL_NodeNAMEwd(4) \ &H100S)
        str5 = str5 & Chr(FL_NodeNAMEwd(4) And &HFFS)
        FL_NodeNAME = str5
    End Sub
End Module
