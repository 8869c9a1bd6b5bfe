' Switches the monitor form's LED grid into port/bit display mode and paints one row of bit LEDs
' from a word value. The LED controls are found by name as "IOPLED" plus row*16+bit. The two
' display routines use label text as a mode flag, so repeated calls return early once the layout
' is set. LgtoHEX writes a value as hex into a row's text boxes, then lights each set bit in a
' given packed color and greys the rest.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmMon
    Inherits System.Windows.Forms.Form

    Public Sub TolfrmDSP()
        Dim j As Short, n As Short
        '(LEDチェック画面)^^^^
        If lblInTitle.Text <> "エラー" Or ToLnDspTp < 2 Then
            For j = 0 To 31 '(オンライン表示ルーチン)
                IoBtUTx(j).Visible = True
                For n = 4 To 15
                    Controls.Item("IOPLED" & j * 16 + n).Visible = True
                    Label14(n).Visible = True
                Next n
            Next j
        End If

        '(オンライン表示)^^^^
        If Label10.Text = "Ch" Then Exit Sub
        Label10.Text = "Ch"
        lblInTitle.Text = "ポート"
        lblInTitle.Visible = True
        MonSlbErLbl.Visible = False
        Label26.Text = "ビット"
        MonLEDchDSP()
        Label14(0).Text = "0"
        Label14(1).Text = "1"
        Label14(2).Text = "2"
        Label14(3).Text = "3"
        Label14(4).Text = "4"
        Label14(5).Text = "5"
        Label14(6).Text = "6"
        Label14(7).Text = "7"
        Label14(8).Text = "8"
        Label14(9).Text = "9"
        Label14(10).Text = "10"
        Label14(11).Text = "11"
        Label14(12).Text = "12"
        Label14(13).Text = "13"
        Label14(14).Text = "14"
        Label14(15).Text = "15"
        Label27.Visible = True
        Label23.Visible = True
        Label12.Visible = True
        Label5(0).Visible = False '00041208
        Label5(1).Visible = False '00041208
        IOPLED255.Visible = True
        VScroll1.Visible = True
        Label22.Visible = False
        For j = 0 To 31 '(オンライン表示ルーチン)
            IoBtUTx(j).Visible = True
            IoBtDTx(j).Visible = True
        Next j

    End Sub


    Public Sub DFlgfrmDSP()
        '＜表示＞デジタルフラグ
        Dim i As Short, j As Short
        ' TolfrmDSP also sets this title, so once it has run, this routine exits here.
        If lblInTitle.Text = "ポート" Then Exit Sub
        lblInTitle.Text = "ポート"
        MonSlbErLbl.Visible = False '00031125
        Label12.Text = "ワード"
        Label14(16).Visible = True '00021216
        Label14(17).Visible = True '00021216
        ' Only rows 0 to 15 are made visible here, against 32 in TolfrmDSP.
        For i = 0 To 15
            IoBtUTx(i).Visible = True '00030124
            For j = 4 To 15
                Label14(j).Visible = True
                Controls.Item("IOPLED" & i * 16 + j).Visible = True
            Next j
        Next i
    End Sub

    ''' <summary>
    ''' n is the row, dt the value, and cl a packed color with red in bits 16 to 23, green in 8 to
    ''' 15 and blue in 0 to 7.
    ''' </summary>
    Public Sub LgtoHEX(ByRef n As Short, ByRef dt As Integer, ByRef cl As Integer)
        Dim j As Short
        Dim chk As Integer, rcd As Integer, rcd1 As Integer, re As Integer
        '参照値表示
        OFLWdsVlrs = 1
        ' Mode 2 shows only the low byte, unpadded. Otherwise dt = &H1234 sends "12" to the upper
        ' box and "34" to the lower one, each through IoBtHex0.
        If ToLnDspTp = 2 Then
            IoBtDTx(n).Text = VB6.Format(Hex(dt And &HFF), "0")
        Else
            IoBtUTx(n).Text = IoBtHex0(Microsoft.VisualBasic.Right(Hex(Int(Fix(dt / 256))), 2))
            IoBtDTx(n).Text = IoBtHex0(Microsoft.VisualBasic.Right(Hex(dt And &HFF), 2))
        End If
        OFLWdsVlrs = 0
        '２進数を反映してLED点灯
        chk = &H1S '００１
        ' chk doubles from 1 to 32768, so bit j drives LED n*16+j. For example, dt = 5 lights bits
        ' 0 and 2.
        For j = 0 To 15
            If (dt And chk) Then
                ' For cl = &HFF8000, this gives red 255, green 128 and blue 0.
                rcd = (cl \ 65536 And &HFF)
                rcd1 = ((cl And &HFF00S) / 256 And &HFF)
                re = (Fix(cl And &HFF))
                Controls.Item("IOPLED" & n * 16 + j).BackColor = Color.FromArgb(rcd, rcd1, re)
            Else : Controls.Item("IOPLED" & n * 16 + j).BackColor = Color.FromArgb(192, 192, 192)
            End If
            chk = chk * 2
        Next j

    End Sub

    Private Sub Label23_Click(sender As Object, e As EventArgs) Handles Label23.Click

    End Sub
End Class
