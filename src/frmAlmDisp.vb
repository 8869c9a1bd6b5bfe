' This form shows twelve current-alarm rows and five alarm-history slots, all read from shared
' state. On load, TolmodVr decides the mode: when it is 2, twelve checkboxes are shown and the
' button sends; otherwise the checkboxes are hidden and the button only closes. When sending, the
' checked boxes are packed into a bitmask and stored in TolAbnrmNow before frmMon.ComConn and
' OFLUaTX(8) are called. TolAbnrmDspFl is 1 while the form has been loaded and is reset to 0 when
' it closes.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class frmAlmDisp
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Checkbox n contributes bit 2^n, which is the same bit the load loop tests for row
	''' NowIjou(n). So a pattern sent from here shows on the same rows the next time the form loads.
	''' For example, checking boxes 0 and 5 gives &amp;H1 Or &amp;H20 = &amp;H21 (33).
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        Dim s16Abnrm As Int32

        ' Only a mode value of exactly 2 takes the send path. Any other value just flags the LED
        ' redisplay and closes.
        If (TolmodVr = 2) Then
            s16Abnrm = 0
            ' s16Abnrm is reset to 0 above, so the result holds only the boxes checked now. It
            ' does not include earlier alarm bits.
            If Check1(0).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H1S
            If Check1(1).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H2S
            If Check1(2).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H4S
            If Check1(3).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H8S
            If Check1(4).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H10S
            If Check1(5).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H20S
            If Check1(6).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H40S
            If Check1(7).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H80S
            If Check1(8).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H100S
            If Check1(9).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H200S
            If Check1(10).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H400S
            If Check1(11).CheckState = System.Windows.Forms.CheckState.Checked Then s16Abnrm = s16Abnrm Or &H800S
            ' TolAbnrmNow is written before ComConn and OFLUaTX(8) run, so both calls see the new
            ' mask.
            TolAbnrmNow = s16Abnrm
            frmMon.ComConn()
            Call OFLUaTX(8)
            ' LEDReDspFLG is set on both paths before Close, so every way out of the button raises
            ' it.
            LEDReDspFLG = True
            Me.Close()


        Else
            LEDReDspFLG = True
            Me.Close()

        End If

    End Sub

    ''' <summary>
    ''' Load fills every row and history slot from the shared values. Reopening the form therefore
    ''' redraws the latest TolAbnrmNow and TolAbnrmHis.
    ''' </summary>
    Public Sub frmAlmDisp_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim cnt, cnt2, bitchk As Int16
        Dim wkAbnrmHis As Int32

        ' InitializedFLG is set to True on every load.
        InitializedFLG = True

        ' bitchk starts at 1 and doubles each pass, so row cnt tests bit 2^cnt. Row 11 tests
        ' &H800, and the final doubling to 4096 still fits in Int16.
        bitchk = 1
        If TolmodVr = 2 Then			'アラームモードの場合

            Check1(0).Visible = True : Check1(1).Visible = True
            Check1(2).Visible = True : Check1(3).Visible = True
            Check1(4).Visible = True : Check1(5).Visible = True
            Check1(6).Visible = True : Check1(7).Visible = True
            Check1(8).Visible = True : Check1(9).Visible = True
            Check1(10).Visible = True : Check1(11).Visible = True
            ' Chr(13) & Chr(10) splits the send caption over two lines on the button.
            Command1.Text = "現在発生異常" & Chr(13) & Chr(10) & "送信"

        Else								'モニターモードの場合
            Check1(0).Visible = False : Check1(1).Visible = False
            Check1(2).Visible = False : Check1(3).Visible = False
            Check1(4).Visible = False : Check1(5).Visible = False
            Check1(6).Visible = False : Check1(7).Visible = False
            Check1(8).Visible = False : Check1(9).Visible = False
            Check1(10).Visible = False : Check1(11).Visible = False
            Command1.Text = "閉じる"

        End If

        ' The system button-face colour marks a row inactive. Every row starts inactive before the
        ' bit loop marks the active ones in white.
        NowIjou(0).BackColor = System.Drawing.SystemColors.Control
        NowIjou(1).BackColor = System.Drawing.SystemColors.Control
        NowIjou(2).BackColor = System.Drawing.SystemColors.Control
        NowIjou(3).BackColor = System.Drawing.SystemColors.Control
        NowIjou(4).BackColor = System.Drawing.SystemColors.Control
        NowIjou(5).BackColor = System.Drawing.SystemColors.Control
        NowIjou(6).BackColor = System.Drawing.SystemColors.Control
        NowIjou(7).BackColor = System.Drawing.SystemColors.Control
        NowIjou(8).BackColor = System.Drawing.SystemColors.Control
        NowIjou(9).BackColor = System.Drawing.SystemColors.Control
        NowIjou(10).BackColor = System.Drawing.SystemColors.Control
        NowIjou(11).BackColor = System.Drawing.SystemColors.Control


        'アラーム復帰のテキスト更新
        TolAbnrmDspFl = 1

        ' The loop runs for cnt 0 through 11, one pass per row, and stops after cnt reaches 12.
        cnt = 0
        Do
            ' Under Option Strict Off, a nonzero And result counts as True. With TolAbnrmNow =
            ' &H21, rows 0 and 5 get the bullet text and a white background, and the other ten
            ' rows take the Else branch.
            If (TolAbnrmNow And bitchk) Then
                Select Case cnt
                    Case 0
                        NowIjou(0).Text = "●　Ｅ０１ 機器異常（ＲＯＭ、多重ＧＡ）"
                        ' FromOle(&HFFFFFF) is white, the colour that marks an active row.
                        NowIjou(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 1
                        NowIjou(1).Text = "●　Ｅ０２ 機器異常（ＥＥＰＲＯＭ）"
                        NowIjou(1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 2
                        NowIjou(2).Text = "●　Ｅ０３ 機器異常（ウォッチドックエラー）"
                        NowIjou(2).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 3
                        NowIjou(3).Text = "●　Ｅ０４ 機器異常（多重電源異常）"
                        NowIjou(3).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 4
                        NowIjou(4).Text = "●　Ｅ１１ マスターエラー"
                        NowIjou(4).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 5
                        NowIjou(5).Text = "●　Ｅ１２ 多重伝送異常"
                        NowIjou(5).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 6
                        NowIjou(6).Text = "●　Ｅ１３ 子局エラー"
                        NowIjou(6).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 7
                        NowIjou(7).Text = "●　Ｅ２１ Ethernet・FL-net通信異常（接続）"
                        NowIjou(7).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 8
                        NowIjou(8).Text = "●　Ｅ２２ Ethernet通信異常(ｺﾏﾝﾄﾞ)"
                        NowIjou(8).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 9
                        NowIjou(9).Text = "●　Ｅ３１ ＵＳＢ通信異常"
                        NowIjou(9).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 10
                        NowIjou(10).Text = "●　Ｅ４１ ＲＳ４２２通信異常"
                        NowIjou(10).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    Case 11
                        NowIjou(11).Text = "●　Ｅ４２ ＲＳ４８５通信異常"
                        NowIjou(11).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                End Select
            Else
                ' The background is set back to the inactive colour here as well. This keeps the
                ' row correct even if the reset block above is changed.
                NowIjou(cnt).BackColor = System.Drawing.SystemColors.Control
                Select Case cnt
                    Case 0
                        NowIjou(0).Text = "　　Ｅ０１ 機器異常（ＲＯＭ、多重ＧＡ）"
                    Case 1
                        NowIjou(1).Text = "　　Ｅ０２ 機器異常（ＥＥＰＲＯＭ）"
                    Case 2
                        NowIjou(2).Text = "　　Ｅ０３ 機器異常（ウォッチドックエラー）"
                    Case 3
                        NowIjou(3).Text = "　　Ｅ０４ 機器異常（多重電源異常）"
                    Case 4
                        NowIjou(4).Text = "　　Ｅ１１ マスターエラー"
                    Case 5
                        NowIjou(5).Text = "　　Ｅ１２ 多重伝送異常"
                    Case 6
                        NowIjou(6).Text = "　　Ｅ１３ 子局エラー"
                    Case 7
                        NowIjou(7).Text = "　　Ｅ２１ Ethernet・FL-net通信異常（接続）"
                    Case 8
                        NowIjou(8).Text = "　　Ｅ２２ Ethernet通信異常(ｺﾏﾝﾄﾞ)"
                    Case 9
                        ' Row 9 also shows the bullet when TolUaRXErFl is 1 and its bit is clear.
                        ' Its background stays the inactive colour, so it looks different from a
                        ' bit-driven alarm.
                        If TolUaRXErFl = 1 Then
                            NowIjou(9).Text = "●　Ｅ３１ ＵＳＢ通信異常"
                        Else
                            NowIjou(9).Text = "　　Ｅ３１ ＵＳＢ通信異常"
                        End If
                    Case 10
                        NowIjou(10).Text = "　　Ｅ４１ ＲＳ４２２通信異常"
                    Case 11
                        NowIjou(11).Text = "　　Ｅ４２ ＲＳ４８５通信異常"
                End Select
            End If
            bitchk = bitchk * 2
            cnt = cnt + 1
        Loop Until cnt > 11

        ' The history pass covers slots 0 through 4. Each slot holds a decimal code that matches
        ' its E-number, for example 11 for E11 and 42 for E42.
        cnt2 = 0
        Do
            ' Every slot is copied into TolAbnrmHisDsF, zeros included, so that array mirrors
            ' exactly what this load displayed.
            TolAbnrmHisDsF(cnt2) = TolAbnrmHis(cnt2)			'表示した来歴をRAMに書込む
            If (TolAbnrmHis(cnt2) <> 0) Then

                ' The slot's current colour is saved before it is forced to white. This lets Case
                ' Else put the colour back for codes with no entry.
                wkAbnrmHis = ColorTranslator.ToOle(IjouRai(cnt2).BackColor)
                IjouRai(cnt2).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                ' Codes 5 to 10 or 14 have no Case of their own. For a code such as 5, the slot
                ' keeps its previous colour and its text is left unchanged.
                Select Case TolAbnrmHis(cnt2)
                    Case 1
                        ' The slot number is 1-based: cnt2 = 0 gives the prefix "1 ".
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ０１　機器異常（ＲＯＭ、多重ＧＡ）"
                    Case 2
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ０２　機器異常 (ＥＥＰＲＯＭ）"
                    Case 3
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ０３　機器異常（ウォッチドックエラー）"
                    Case 4
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ０４　機器異常（多重電源異常）"

                    Case 11
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ１１　マスターエラー"
                    Case 12
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ１２　多重伝送異常"
                    Case 13
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ１３　子局エラー"
                    Case 21
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ２１　Ethernet・FL-net通信異常（接続）"
                    Case 22
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ２２　Ethernet通信異常(ｺﾏﾝﾄﾞ)"
                    Case 31
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ３１　USB通信異常"
                    Case 41
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ４１　RS422通信異常"
                    Case 42
                        IjouRai(cnt2).Text = cnt2 + 1 & " Ｅ４２　RS485通信異常"
                    Case Else
                        'アラームクリア時
                        IjouRai(cnt2).BackColor = System.Drawing.ColorTranslator.FromOle(wkAbnrmHis)
                End Select
            Else
                ' A zero code marks an empty slot. It gets the inactive colour and only its slot
                ' number.
                IjouRai(cnt2).BackColor = System.Drawing.SystemColors.Control
                ' The number cnt2 + 1 is converted to text implicitly under Option Strict Off, so
                ' the slot shows "1" to "5".
                IjouRai(cnt2).Text = cnt2 + 1
            End If

            cnt2 = cnt2 + 1
        Loop Until cnt2 > 4

    End Sub
	
	''' <summary>
	''' Closing resets TolAbnrmDspFl to 0, which pairs with the 1 set during load. The flag
	''' therefore reads 1 only while the form is loaded.
	''' </summary>
	Private Sub frmAlmDisp_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
		TolAbnrmDspFl = 0
		
	End Sub
End Class
