' Fills the settings form from stored values when it loads. Flags are set first. Then the
' interval, timeout, address octets, ports, a two-choice option and a device number are copied
' into controls, and the protocol combo is filled and selected. The device number puts the low
' byte of PLCdv1(1) into bits 16–23 and adds PLCdv1(0): for example &H12 and &H3456 give 1193046,
' which the hex box shows as 123456.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmEtherPal
    Inherits System.Windows.Forms.Form

    Private Sub frmEtherPal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        '初期化済フラグセット
        InitializedFLG = True

        'シーケンス設定ループフラグセット
        SEQslFLG = 1

        '送信間隔Set
        TxINTVText.Text = EthTxItv

        'タイムアウトSet
        Text3.Text = EthTmout

        'IPアドレス
        IpAddText.Item(0).Text = IpAddSbAr(0)
        IpAddText.Item(1).Text = IpAddSbAr(1)
        IpAddText.Item(2).Text = IpAddSbAr(2)
        IpAddText.Item(3).Text = IpAddSbAr(3)

        'サブネットマスク
        SbNtMskText.Item(0).Text = SbNtMskSbAr(0)
        SbNtMskText.Item(1).Text = SbNtMskSbAr(1)
        SbNtMskText.Item(2).Text = SbNtMskSbAr(2)
        SbNtMskText.Item(3).Text = SbNtMskSbAr(3)

        'PLC IPアドレス
        IpAddTextPLC.Item(0).Text = IpAddSbArPLC(0)
        IpAddTextPLC.Item(1).Text = IpAddSbArPLC(1)
        IpAddTextPLC.Item(2).Text = IpAddSbArPLC(2)
        IpAddTextPLC.Item(3).Text = IpAddSbArPLC(3)

        'EtherNet/IPポート
        Text1.Text = EthIPport
        Text2.Text = EthIPportPLC

        '1072用Add
        PLCCOmComb.Item(5).Items.Clear()

        ' The order of these items fixes the mapping used below: a PLCCOmArFl of 0 selects index
        ' 0, and any other value selects index 1.
        PLCCOmComb.Item(5).Items.Add("使用しない")
        PLCCOmComb.Item(5).Items.Add("使用する")

        '文字列設定
        If PLCCOmArFl = 0 Then
            PLCCOmComb.Item(5).Text = "使用しない"
            PLCCOmComb.Item(5).SelectedIndex = 0

        Else
            PLCCOmComb.Item(5).Text = "使用する"
            PLCCOmComb.Item(5).SelectedIndex = 1

        End If

        '設備設定
        PLCdvNoText.Item(0).Text = (CShort(PLCdv1(1) And &HFFS) * 65536 And 16711680) + PLCdv1(0)

        '16進入力ボックスセット
        PLCdvNoHEXText.Item(0).Text = Hex(CInt(PLCdvNoText.Item(0).Text))

        '設備ComboBoxのListを削除
        PLCdvComb.Item(0).Items.Clear()

        'コンボデータセット
        EthPROComb.Items.Clear()

        '通信プロコトル
        EthPROComb.Items.Add("三菱PLC MCﾌﾟﾛﾄｺﾙ3Eﾌﾚｰﾑ")
        ' The positions of the three entries match EthProtSel: 0 and 1 pick the first two, and any
        ' other value falls through to the third.
        EthPROComb.Items.Add("ｵﾑﾛﾝPLC FINS UDP")
        EthPROComb.Items.Add("JTEKT PLC(ｲｰｻﾈｯﾄ ｺﾝﾋﾟｭｰﾀﾘﾝｸ)")
        If EthProtSel = 0 Then

            '初期文字セット
            EthPROComb.Text = "三菱PLC MCﾌﾟﾛﾄｺﾙ3Eﾌﾚｰﾑ"
            ' Only this protocol counts the timeout in 250 ms steps; the other two use 10 ms
            ' steps.
            EthPROComb.SelectedIndex = 0

            '初期文字セット
            Me.Label5.Text = "タイムアウト 　　　  × 250ms"

        ElseIf EthProtSel = 1 Then

            '初期文字セット
            EthPROComb.Text = "ｵﾑﾛﾝPLC FINS UDP"
            EthPROComb.SelectedIndex = 1

            '初期文字セット
            Me.Label5.Text = "タイムアウト 　　　  × 10ms"

        Else

            '初期文字セット
            EthPROComb.Text = "JTEKT PLC(ｲｰｻﾈｯﾄ ｺﾝﾋﾟｭｰﾀﾘﾝｸ)"
            EthPROComb.SelectedIndex = 2

            '初期文字セット
            Me.Label5.Text = "タイムアウト 　　　  × 10ms"

        End If

    End Sub
End Class
