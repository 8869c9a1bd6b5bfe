' Event handlers for the PLC Ethernet settings page: choosing a protocol and converting device
' numbers between the hex and decimal text boxes. When the user opens or scrolls the protocol
' combo, its current index is saved in eth_selindex. When SelectedIndexChanged then fires, that
' saved index decides whether the timeout is rescaled, and it is restored if the user cancels.
' After confirmation, the protocol handler writes defaults into the shared PLCdv1..PLCdv6 arrays,
' EthIPportPLC and EthTmout. It then rebuilds the device combos and number boxes from those arrays
' and updates frmMon's protocol label. SEQslFLG stops the confirmation prompt from running again
' while the code itself resets the combo.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmEtherPal
	Inherits System.Windows.Forms.Form
	
	Private Sub DecChgBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DecChgBtn.Click
		' GetIndex maps the clicked button of the control array to its position, so the same Index
		' picks the matching hex and decimal boxes.
		Dim Index As Short = DecChgBtn.GetIndex(eventSender)
		
		If IsHex(PLCdvNoHEXText(Index).Text) Then
			' Prefixing "&H" lets CInt read the text as hexadecimal, e.g. "3E8" becomes 1000 in
			' the decimal box. Nothing changes when IsHex rejects the text.
			PLCdvNoText(Index).Text = CInt("&H" & PLCdvNoHEXText(Index).Text)
		End If
	End Sub
	
	''' <summary>
	''' Called from DropDown and MouseWheel, which run before the selection changes. This makes
	''' eth_selindex hold the previous protocol when SelectedIndexChanged runs.
	''' </summary>
	Private Sub GetIndxChg()
		eth_selindex = EthPROComb.SelectedIndex
	End Sub
	
	Private Sub EthPROComb_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles EthPROComb.DropDown
		GetIndxChg()
	End Sub
	
	Private Sub EthPROComb_MouseWheel(ByVal sender As Object, ByVal e As System.EventArgs) Handles EthPROComb.MouseWheel
		GetIndxChg()
	End Sub
	
	Private Sub EthPROComb_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EthPROComb.SelectedIndexChanged
        ' Ignores the index changes raised while the form is still being set up.
        If Not InitializedFLG Then Return
        ' SEQslFLG is 1 only during the Cancel revert below, so restoring the old index does not
        ' ask the question again.
        If SEQslFLG = 0 Then
            If MsgBox("プロトコル選択が変更されました、PLC設定を初期化して続けるなら【 OK 】" & vbCrLf & "変更を中止するなら【 キャンセル 】をクリックして下さい", MsgBoxStyle.OkCancel, "PLCー選択確認") = MsgBoxResult.Ok Then
                ' On OK, each branch overwrites the port and the six device address pairs with
                ' that protocol's defaults, then clamps the timeout to the protocol's unit and
                ' range.
                If EthPROComb.SelectedIndex = 0 Then
                    EthIPportPLC = 6001
                    PLCdv1(0) = 0
                    PLCdv1(1) = 43008
                    PLCdv2(0) = 1000
                    PLCdv2(1) = 43008
                    PLCdv3(0) = 2000
                    PLCdv3(1) = 43008
                    PLCdv4(0) = 3000
                    PLCdv4(1) = 43008
                    PLCdv5(0) = 3100
                    PLCdv5(1) = 43008
                    PLCdv6(0) = 4660
                    PLCdv6(1) = 26505 'Y1 =&H6789
                    ' Index 0 counts the timeout in 250 ms steps and the others in 10 ms steps, so
                    ' dividing by 25 keeps the same time: 100 × 10 ms becomes 4 × 250 ms. CShort
                    ' rounds the quotient.
                    EthTmout = CShort(EthTmout / 25)
                    ' Clamped to 1..40 steps, i.e. 250 ms to 10 s.
                    If EthTmout > 40 Then
                        EthTmout = 40
                    ElseIf EthTmout < 1 Then 
                        EthTmout = 1
                    End If
                    Text3.Text = CStr(EthTmout)
                    Label5.Text = "タイムアウト 　　　  × 250ms"
                ElseIf EthPROComb.SelectedIndex = 1 Then 
                    EthIPportPLC = 9600
                    PLCdv1(0) = 0
                    PLCdv1(1) = 33280
                    PLCdv2(0) = 1000
                    PLCdv2(1) = 33280
                    PLCdv3(0) = 2000
                    PLCdv3(1) = 33280
                    PLCdv4(0) = 3000
                    PLCdv4(1) = 33280
                    PLCdv5(0) = 3100
                    PLCdv5(1) = 33280
                    PLCdv6(0) = 4660
                    PLCdv6(1) = 26505
                    ' Multiplies by 25 only when leaving index 0, whose value is in 250 ms steps:
                    ' 4 becomes 100 (× 10 ms). Coming from index 2 the value is already in 10 ms
                    ' steps.
                    If eth_selindex = 0 Then EthTmout = CShort(EthTmout * 25)
                    ' Clamped to 10..1000, i.e. 100 ms to 10 s.
                    If EthTmout > 1000 Then
                        EthTmout = 1000
                    ElseIf EthTmout < 10 Then 
                        EthTmout = 10
                    End If
                    Text3.Text = CStr(EthTmout)
                    Label5.Text = "タイムアウト 　　　  × 10ms"
                Else 
                    EthIPportPLC = 6001
                    PLCdv1(0) = 8192
                    PLCdv1(1) = 3328
                    ' For index 2, PLCDVBAKUP keeps the displayed device numbers (0, 1000, 2000,
                    ' …). The PLCdv values relate to them as 8192 + 2 × number, e.g. 10192 for
                    ' 1000.
                    PLCDVBAKUP(0) = 0
                    PLCdv2(0) = 10192
                    PLCdv2(1) = 3328
                    PLCDVBAKUP(1) = 1000
                    PLCdv3(0) = 12192
                    PLCdv3(1) = 3328
                    PLCDVBAKUP(2) = 2000
                    PLCdv4(0) = 14192
                    PLCdv4(1) = 3328
                    PLCDVBAKUP(3) = 3000
                    PLCdv5(0) = 14392
                    PLCdv5(1) = 3328
                    PLCDVBAKUP(4) = 3100
                    PLCdv6(0) = 17512
                    PLCdv6(1) = 26505
                    PLCDVBAKUP(5) = 4660
                    If eth_selindex = 0 Then EthTmout = CShort(EthTmout * 25)
                    ' Clamped to 20..100, i.e. 200 ms to 1 s.
                    If EthTmout > 100 Then
                        EthTmout = 100
                    ElseIf EthTmout < 20 Then 
                        EthTmout = 20
                    End If
                    Text3.Text = CStr(EthTmout)
                    Label5.Text = "タイムアウト 　　　  × 10ms"
                End If
                Text2.Text = CStr(EthIPportPLC)
            Else
                ' Setting SelectedIndex back raises SelectedIndexChanged again. With the flag at
                ' 1, that nested call skips the prompt and only redraws the old protocol's fields.
                SEQslFLG = 1
                EthPROComb.SelectedIndex = eth_selindex
                SEQslFLG = 0
                Return
            End If 
        End If
        ' Redraws the page from the current arrays on both paths: after an accepted change, and
        ' during the nested revert call.
        If EthPROComb.SelectedIndex = 0 Then
            EthPROComb.Text = "三菱PLC MCﾌﾟﾛﾄｺﾙ3Eﾌﾚｰﾑ"
            EthProtSel = 0
            ' Assigning the index it already has raises no further change event.
            EthPROComb.SelectedIndex = 0
            Label1(19).Visible = False
            RetryNMBText.Visible = False
            Label1(21).Visible = False
            MyNodeText.Visible = False
            Label1(22).Visible = False
            MateNodeText.Visible = False
            frmMon.EthPROTlbl.Text = "三菱PLC MCﾌﾟﾛﾄｺﾙ3Eﾌﾚｰﾑ"
            ' Only combos 0, 1, 2 and 4 have their style set here; combo 3 keeps whatever style it
            ' had.
            PLCdvComb(0).DropDownStyle = ComboBoxStyle.DropDownList

            PLCdvComb(1).DropDownStyle = ComboBoxStyle.DropDownList

            PLCdvComb(2).DropDownStyle = ComboBoxStyle.DropDownList

            PLCdvComb(4).DropDownStyle = ComboBoxStyle.DropDownList

            ' The low byte of word 1 becomes bits 16–23 and is added to word 0. For PLCdv2 =
            ' (1000, 43008 = &HA800) the low byte is 0, so the text is 1000 and the hex box shows
            ' "3E8".
            PLCdvNoText(0).Text = ((PLCdv1(1) And &HFF) * &H10000 And &HFF0000) + PLCdv1(0)
            PLCdvNoHEXText(0).Text = Hex(CInt(PLCdvNoText(0).Text))
            PLCdvComb(0).Items.Clear()
            PLCdvComb(0).Items.Add("内部リレー M")
            PLCdvComb(0).Items.Add("データレジスタ D")
            ' Masking off the low byte leaves the area code. For the index-0 defaults, 43008 gives
            ' &HA800, not &H9000, so the second item is selected.
            Select Case PLCdv1(1) And &HFFFFFF00
                Case &H9000
                    PLCdvComb(0).Text = "内部リレー M"
                    PLCdvComb(0).SelectedIndex = 0
                Case Else
                    PLCdvComb(0).Text = "データレジスタ D"
                    PLCdvComb(0).SelectedIndex = 1
            End Select

            PLCdvNoText(1).Text = ((PLCdv2(1) And &HFF) * &H10000 And &HFF0000) + PLCdv2(0)
            PLCdvNoHEXText(1).Text = Hex(CInt(PLCdvNoText(1).Text))
            PLCdvComb(1).Items.Clear()
            PLCdvComb(1).Items.Add("内部リレー M")
            PLCdvComb(1).Items.Add("データレジスタ D")
            Select Case PLCdv2(1) And &HFFFFFF00
                Case &H9000
                    PLCdvComb(1).Text = "内部リレー M"
                    PLCdvComb(1).SelectedIndex = 0
                Case Else
                    PLCdvComb(1).Text = "データレジスタ D"
                    PLCdvComb(1).SelectedIndex = 1
            End Select

            PLCdvNoText(2).Text = ((PLCdv3(1) And &HFF) * &H10000 And &HFF0000) + PLCdv3(0)
            PLCdvNoHEXText(2).Text = Hex(CInt(PLCdvNoText(2).Text))
            PLCdvComb(2).Items.Clear()
            PLCdvComb(2).Items.Add("内部リレー M")
            PLCdvComb(2).Items.Add("データレジスタ D")
            Select Case PLCdv3(1) And &HFFFFFF00
                Case &H9000
                    PLCdvComb(2).Text = "内部リレー M"
                    PLCdvComb(2).SelectedIndex = 0
                Case Else
                    PLCdvComb(2).Text = "データレジスタ D"
                    PLCdvComb(2).SelectedIndex = 1
            End Select

            PLCdvNoText(3).Text = ((PLCdv4(1) And &HFF) * &H10000 And &HFF0000) + PLCdv4(0)
            PLCdvNoHEXText(3).Text = Hex(CInt(PLCdvNoText(3).Text))
            PLCdvComb(3).Items.Clear()
            PLCdvComb(3).Items.Add("内部リレー M")
            PLCdvComb(3).Items.Add("データレジスタ D")
            Select Case PLCdv4(1) And &HFFFFFF00
                Case &H9000
                    PLCdvComb(3).Text = "内部リレー M"
                    PLCdvComb(3).SelectedIndex = 0
                Case Else
                    PLCdvComb(3).Text = "データレジスタ D"
                    PLCdvComb(3).SelectedIndex = 1
            End Select

            PLCdvNoText(4).Text = ((PLCdv5(1) And &HFF) * &H10000 And &HFF0000) + PLCdv5(0)
            PLCdvNoHEXText(4).Text = Hex(CInt(PLCdvNoText(4).Text))
            PLCdvComb(4).Items.Clear()
            PLCdvComb(4).Items.Add("内部リレー M")
            PLCdvComb(4).Items.Add("データレジスタ D")
            Select Case PLCdv5(1) And &HFFFFFF00
                Case &H9000
                    PLCdvComb(4).Text = "内部リレー M"
                    PLCdvComb(4).SelectedIndex = 0
                Case Else
                    PLCdvComb(4).Text = "データレジスタ D"
                    PLCdvComb(4).SelectedIndex = 1
            End Select
        ElseIf EthPROComb.SelectedIndex = 1 Then
            EthPROComb.Text = "ｵﾑﾛﾝPLC FINS UDP"
            EthProtSel = 1
            RetryNMBText.Text = CStr(RetryNMBCo)
            ' The high byte of NodeNMB goes to MyNodeText and the low byte to MateNodeText, both
            ' in hex: &H0A01 shows "A" and "1".
            MyNodeText.Text = Hex(CLng(Fix(NodeNMB / 256)) And &HFF)
            MateNodeText.Text = Hex(NodeNMB And &HFF)
            EthPROComb.SelectedIndex = 1
            Label1(19).Visible = True
            RetryNMBText.Visible = True
            Label1(21).Visible = True
            MyNodeText.Visible = True
            Label1(22).Visible = True
            MateNodeText.Visible = True
            frmMon.EthPROTlbl.Text = "ｵﾑﾛﾝPLC FINS UDP"
            PLCdvComb(0).DropDownStyle = ComboBoxStyle.DropDownList

            PLCdvComb(1).DropDownStyle = ComboBoxStyle.DropDownList

            PLCdvComb(2).DropDownStyle = ComboBoxStyle.DropDownList

            PLCdvComb(4).DropDownStyle = ComboBoxStyle.DropDownList

            PLCdvNoText(0).Text = ((PLCdv1(1) And &HFF) * &H10000 And &HFF0000) + PLCdv1(0)
            PLCdvNoHEXText(0).Text = Hex(CInt(PLCdvNoText(0).Text))
            PLCdvComb(0).Items.Clear()
            PLCdvComb(0).Items.Add("内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)")
            PLCdvComb(0).Items.Add("ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)")
            ' Same byte layout as the index-0 branch, but the area code tested is &HB100. The
            ' default 33280 (&H8200) selects the second item.
            Select Case PLCdv1(1) And &HFFFFFF00
                Case &HB100
                    PLCdvComb(0).Text = "内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)"
                    PLCdvComb(0).SelectedIndex = 0
                Case Else
                    PLCdvComb(0).Text = "ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)"
                    PLCdvComb(0).SelectedIndex = 1
            End Select

            PLCdvNoText(1).Text = ((PLCdv2(1) And &HFF) * &H10000 And &HFF0000) + PLCdv2(0)
            PLCdvNoHEXText(1).Text = Hex(CInt(PLCdvNoText(1).Text))
            PLCdvComb(1).Items.Clear()
            PLCdvComb(1).Items.Add("内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)")
            PLCdvComb(1).Items.Add("ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)")
            Select Case PLCdv2(1) And &HFFFFFF00
                Case &HB100
                    PLCdvComb(1).Text = "内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)"
                    PLCdvComb(1).SelectedIndex = 0
                Case Else
                    PLCdvComb(1).Text = "ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)"
                    PLCdvComb(1).SelectedIndex = 1
            End Select

            PLCdvNoText(2).Text = ((PLCdv3(1) And &HFF) * &H10000 And &HFF0000) + PLCdv3(0)
            PLCdvNoHEXText(2).Text = Hex(CInt(PLCdvNoText(2).Text))
            PLCdvComb(2).Items.Clear()
            PLCdvComb(2).Items.Add("内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)")
            PLCdvComb(2).Items.Add("ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)")
            Select Case PLCdv3(1) And &HFFFFFF00
                Case &HB100
                    PLCdvComb(2).Text = "内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)"
                    PLCdvComb(2).SelectedIndex = 0
                Case Else
                    PLCdvComb(2).Text = "ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)"
                    PLCdvComb(2).SelectedIndex = 1
            End Select

            PLCdvNoText(3).Text = ((PLCdv4(1) And &HFF) * &H10000 And &HFF0000) + PLCdv4(0)
            PLCdvNoHEXText(3).Text = Hex(CInt(PLCdvNoText(3).Text))
            PLCdvComb(3).Items.Clear()
            PLCdvComb(3).Items.Add("内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)")
            PLCdvComb(3).Items.Add("ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)")
            Select Case PLCdv4(1) And &HFFFFFF00
                Case &HB100
                    PLCdvComb(3).Text = "内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)"
                    PLCdvComb(3).SelectedIndex = 0
                Case Else
                    PLCdvComb(3).Text = "ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)"
                    PLCdvComb(3).SelectedIndex = 1
            End Select

            PLCdvNoText(4).Text = ((PLCdv5(1) And &HFF) * &H10000 And &HFF0000) + PLCdv5(0)
            PLCdvNoHEXText(4).Text = Hex(CInt(PLCdvNoText(4).Text))
            PLCdvComb(4).Items.Clear()
            PLCdvComb(4).Items.Add("内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)")
            PLCdvComb(4).Items.Add("ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)")
            Select Case PLCdv5(1) And &HFFFFFF00
                Case &HB100
                    PLCdvComb(4).Text = "内部補助ﾘﾚｰ W(ﾜｰﾄﾞ)"
                    PLCdvComb(4).SelectedIndex = 0
                Case Else
                    PLCdvComb(4).Text = "ﾃﾞｰﾀﾒﾓﾘ D(ﾜｰﾄﾞ)"
                    PLCdvComb(4).SelectedIndex = 1
            End Select
        Else
            EthPROComb.Text = "JTEKT PLC(ｲｰｻﾈｯﾄ ｺﾝﾋﾟｭｰﾀﾘﾝｸ)"
            EthProtSel = 2
            EthPROComb.SelectedIndex = 2
            Label1(19).Visible = False
            RetryNMBText.Visible = False
            Label1(21).Visible = False
            MyNodeText.Visible = False
            Label1(22).Visible = False
            MateNodeText.Visible = False
            Label1(22).Visible = False
            frmMon.EthPROTlbl.Text = "JTEKT PLC(ｲｰｻﾈｯﾄ" & vbCrLf & "ｺﾝﾋﾟｭｰﾀﾘﾝｸ)"
            ' Simple style lets the combo text be typed freely instead of only chosen from the
            ' list.
            PLCdvComb(0).DropDownStyle = ComboBoxStyle.Simple

            PLCdvComb(1).DropDownStyle = ComboBoxStyle.Simple

            PLCdvComb(2).DropDownStyle = ComboBoxStyle.Simple

            PLCdvComb(4).DropDownStyle = ComboBoxStyle.Simple

            PLCdvComb(0).Items.Clear()
            PLCdvComb(0).Items.Add("内部リレー M")
            PLCdvComb(0).Items.Add("データレジスタ D")
            ' Reverses the 8192 + 2 × number encoding: the default 10192 shows 1000 and 8192 shows
            ' 0. Because "/" divides as a Double, odd values leave a .5 in the text.
            PLCdvNoText(0).Text = ((PLCdv1(0) - 8192) / 2)
            PLCdvComb(0).Text = "データレジスタ D"
            PLCdvComb(0).SelectedIndex = 1
            PLCdvNoHEXText(0).Text = Hex(CInt(PLCdvNoText(0).Text))
            ' Keeps the shown number so later code can compare against or restore it.
            PLCDVBAKUP(0) = PLCdvNoText(0).Text

            PLCdvComb(1).Items.Clear()
            PLCdvComb(1).Items.Add("内部リレー M")
            PLCdvComb(1).Items.Add("データレジスタ D")
            PLCdvNoText(1).Text = ((PLCdv2(0) - 8192) / 2)
            PLCdvComb(1).Text = "データレジスタ D"
            PLCdvComb(1).SelectedIndex = 1
            PLCdvNoHEXText(1).Text = Hex(CInt(PLCdvNoText(1).Text))
            PLCDVBAKUP(1) = PLCdvNoText(1).Text

            PLCdvComb(2).Items.Clear()
            PLCdvComb(2).Items.Add("内部リレー M")
            PLCdvComb(2).Items.Add("データレジスタ D")
            PLCdvNoText(2).Text = ((PLCdv3(0) - 8192) / 2)
            PLCdvComb(2).Text = "データレジスタ D"
            PLCdvComb(2).SelectedIndex = 1
            PLCdvNoHEXText(2).Text = Hex(CInt(PLCdvNoText(2).Text))
            PLCDVBAKUP(2) = PLCdvNoText(2).Text

            PLCdvComb(3).Items.Clear()
            PLCdvComb(3).Items.Add("内部リレー M")
            PLCdvComb(3).Items.Add("データレジスタ D")
            ' Only slot 3 can hold either area. Values from 8192 to 32766 decode as the second
            ' item, anything else as the first.
            If PLCdv4(0) >= 8192 And PLCdv4(0) <= 32766 Then
                PLCdvNoText(3).Text = ((PLCdv4(0) - 8192) / 2)
                PLCdvComb(3).Text = "データレジスタ D"
                PLCdvComb(3).SelectedIndex = 1
            Else
                ' Values from 49920 up map to 4096 + 8 × offset, so 49920 shows 4096.
                If Not (PLCdv4(0) < 49920) Then
                    PLCdvNoText(3).Text = (PLCdv4(0) - 49920) * 8L + 4096L
                Else
                    ' Below 49920 the number is 8 × (value − 768), e.g. 769 gives 8. A value under
                    ' 768 produces a negative number.
                    PLCdvNoText(3).Text = (PLCdv4(0) - 768) * 8L
                End If
                PLCdvComb(3).Text = "内部リレー M"
                PLCdvComb(3).SelectedIndex = 0
            End If
            PLCdvNoHEXText(3).Text = Hex(CInt(PLCdvNoText(3).Text))
            PLCDVBAKUP(3) = PLCdvNoText(3).Text

            PLCdvComb(4).Items.Clear()
            PLCdvComb(4).Items.Add("内部リレー M")
            PLCdvComb(4).Items.Add("データレジスタ D")
            PLCdvNoText(4).Text = ((PLCdv5(0) - 8192) / 2)
            PLCdvComb(4).Text = "データレジスタ D"
            PLCdvComb(4).SelectedIndex = 1
            PLCdvNoHEXText(4).Text = Hex(CInt(PLCdvNoText(4).Text))
            PLCDVBAKUP(4) = PLCdvNoText(4).Text
        End If

        ' Clears the flag, which also ends the nested revert call with SEQslFLG at 0.
        SEQslFLG = 0
    End Sub
	
	''' <summary>
	''' Copies the hex box into the decimal box when IsDigit accepts it.
	''' </summary>
	Private Sub PLCDvsetBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PLCDvsetBtn.Click
		Dim Index As Short = PLCDvsetBtn.GetIndex(eventSender)
		
		' The text is copied as-is, with no base conversion: hex "100" becomes decimal 100, not
		' 256.
		If IsDigit(PLCdvNoHEXText(Index).Text) Then
			PLCdvNoText(Index).Text = PLCdvNoHEXText(Index).Text
		End If
	End Sub
End Class
