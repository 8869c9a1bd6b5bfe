''' <summary>
''' Tests the unit settings dialog: mode, last station number, slave automatic setting and line scan
''' count. ShowMon fixes known globals, so the dialog's first display can be told apart from what OK
''' changes. An accepted OK stores the globals, redraws the main window labels, turns Command1 red
''' and sets ToLnPalChgFl. A refused field restores the fields and leaves the checked globals and
''' the flag as they were.
''' </summary>
Public Class FrmToLPalTests

    ' A fresh main window shown as Sub Main shows it, so that its buttons take a click.
    Private Shared Function ShowMon() As frmMon
        Dim mon = StartLikeMain()
        ToLnPalChgFl = 0
        ' The distinct values (mode 1, 31, automatic, 10) let the test see both what the dialog
        ' reads in and what OK replaces.
        TolmodVr = 1 : EndADDVr = 31 : ToltypeVr = 0 : SlbATCVr = 1 : SlbATCmod = 1 : LineEstVr = 10 : TolRes(1) = 0
        Return mon
    End Function

    <Fact>
    Public Sub OkStoresTheSettingsAndShowsThemOnTheMainWindow()
        Dim mon = ShowMon()
        mon.Command1.BackColor = Drawing.Color.Silver
        Dim shown As String = ""
        AnswerModals(Sub() mon.ToLPalBtn.PerformClick(),
            Sub(f)
                Dim dlg = DirectCast(f, frmToLPal)
                shown = dlg.ModeComb.Text & "," & dlg.EndADDText.Text & "," & dlg.SlbATCComb.Text & "," & dlg.LineEstText.Text
                dlg.ModeComb.SelectedIndex = 0
                dlg.EndADDText.Text = "100"
                dlg.SlbATCComb.SelectedIndex = 0
                dlg.LineEstText.Text = "500"
                dlg.HnENTBt.PerformClick()
            End Sub)
        Assert.Equal("マスタ機能 有,31,自動設定,10", shown)
        ' Choosing manual setting also brings SlbATCmod from 1 down to 0.
        Assert.Equal({0, 100, 0, 500, 0}, {TolmodVr, EndADDVr, SlbATCVr, LineEstVr, SlbATCmod})
        Assert.Equal({"マスタ機能 無", "100", "手動設定", "500"}, {mon.lblMode.Text, mon.lblGrID.Text, mon.lblSlbAT.Text, mon.lblLineEst.Text})
        Assert.Equal(Drawing.Color.Red.ToArgb(), mon.Command1.BackColor.ToArgb())
        Assert.Equal(1, ToLnPalChgFl)
    End Sub

    <Fact>
    Public Sub OutOfRangeOrNonNumericFieldsAreRefusedAndNothingIsStored()
        ShowMon()
        ' Shown modeless so that the boxes its OK opens are answered (a box opened from inside
        ' another box's answer is not).
        Dim dlg = MyProject.Forms.frmToLPal
        dlg.Show()
        dlg.ModeComb.SelectedIndex = 0
        ' 256 is one past the 0–255 range, and each press below adds exactly one box to texts.
        dlg.EndADDText.Text = "256"
        Dim texts = AnswerModals(Sub() dlg.HnENTBt.PerformClick())
        dlg.LineEstText.Text = "1001"
        texts.AddRange(AnswerModals(Sub() dlg.HnENTBt.PerformClick()))
        ' The scan field still holds 1001 on this third press, yet the one box it gives is the
        ' decimal-digits message.
        dlg.EndADDText.Text = "2a"
        texts.AddRange(AnswerModals(Sub() dlg.HnENTBt.PerformClick()))
        Dim fields = {dlg.EndADDText.Text, dlg.LineEstText.Text, dlg.Visible.ToString()}
        dlg.Close()
        Assert.Equal(3, texts.Count)
        Assert.Contains("最終子局Ch番号設定は0～255の範囲です", texts(0))
        Assert.Contains("子局回線確立ｽｷｬﾝ回数設定は0～1000の範囲です", texts(1))
        Assert.Contains("10進数値を入力して下さい", texts(2))
        ' The refused fields are put back to the stored 31 and 10, and the dialog stays open.
        Assert.Equal({"31", "10", "True"}, fields)
        Assert.Equal({1, 31, 10, 0}, {TolmodVr, EndADDVr, LineEstVr, ToLnPalChgFl})
    End Sub

    <Fact>
    Public Sub OfflineModeKeepsThePreviousModeForOfflineStopAndAutomaticSettingArmsCommand1()
        Dim mon = ShowMon()
        ' Starting SbTolmodVr at 0 makes the saved mode visible: choosing offline stores the
        ' previous mode 1 there.
        SlbATCVr = 0 : SlbATCmod = 0 : SbTolmodVr = 0
        AnswerModals(Sub() mon.ToLPalBtn.PerformClick(),
            Sub(f)
                Dim dlg = DirectCast(f, frmToLPal)
                dlg.ModeComb.SelectedIndex = 2
                dlg.SlbATCComb.SelectedIndex = 1
                dlg.HnENTBt.PerformClick()
            End Sub)
        Assert.Equal({2, 1, 1, 1}, {TolmodVr, SbTolmodVr, OflMode, SlbATCmod})
        Assert.Equal("オフライン(模擬動作)", mon.lblMode.Text)
        ' This second press, made while OflMode is 1, brings back mode 1 from SbTolmodVr and
        ' clears OflMode.
        AnswerModals(Sub() mon.ToLPalBtn.PerformClick())
        Assert.Equal({1, 0}, {TolmodVr, OflMode})
        Assert.Equal("マスタ機能 有", mon.lblMode.Text)
    End Sub

End Class
