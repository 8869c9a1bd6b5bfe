''' <summary>
''' Exercises the settings-file name field and the read and write buttons of the main window. The
''' first test picks a file through the open dialog, writes the globals to it, changes them and
''' reads them back. The other tests drop a file onto the name field, and check the refusals for a
''' missing, read-only or wrong-kind file and the question asked before unsent changes are read
''' over.
''' </summary>
Public Class FileJobTests

    <Fact>
    Public Sub ChosenFileIsWrittenThenReadBackOntoTheMainWindow()
        Dim mon = StartLikeMain()
        Dim fln As String = IO.Path.Combine(ProgramDir, "settings.csv")

        Dim shown = Said(Sub() mon.FileOpnBtn.PerformClick(),
            Sub(f)
                ' The open dialog is found by its contents: its file-name combo starts out showing
                ' the *.csv filter, and its Open button is found by its text.
                Dim name = Descendants(f).OfType(Of ComboBox).FirstOrDefault(Function(c) c.Text = "*.csv")
                If name Is Nothing Then Return
                name.Text = fln
                Descendants(f).OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
            End Sub)
        Assert.Contains("指定ファイル名称は" & fln, shown)
        Assert.Equal(fln, mon.FileText.Text)
        EndADDVr = 77 : IpAddSbAr(3) = 99 : EthIPadd(1) = 99 * 256
        mon.FileWBtn.PerformClick()
        ' The values change after the write, so the asserts can only pass if the read brings back
        ' 77 and 99.
        EndADDVr = 5 : IpAddSbAr(3) = 1
        mon.FileRBtn.PerformClick()

        Assert.Equal("77", mon.lblGrID.Text)
        Assert.Equal("192.168.0.99", mon.LblIPaddTol.Text)
        ' Reading a file in marks its settings as unsent, which turns Command1 red (255).
        Assert.Equal(255, Drawing.ColorTranslator.ToOle(mon.Command1.BackColor))
        mon.Close()
    End Sub

    <Fact>
    Public Sub FileDroppedOnTheNameFieldIsTakenWhole()
        Dim mon = StartLikeMain()
        Dim fln As String = IO.Path.Combine(ProgramDir, "settings.csv")
        IO.File.WriteAllText(fln, "")
        ' The data object carries the path in a FileDrop array, and Copy is the allowed effect
        ' that DragEnter can pick.
        Dim e As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {fln}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        For Each name As String In {"OnDragEnter", "OnDragDrop"}
            ' OnDragEnter and OnDragDrop are protected, so reflection raises them in the order a
            ' real drag would.
            GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(mon.FileText, {e})
        Next
        Assert.Equal(DragDropEffects.Copy, e.Effect)
        Assert.Equal(fln, mon.FileText.Text)
    End Sub

    <Fact>
    Public Sub RefusesMissingReadOnlyAndOtherTypeFilesAndAsksBeforeDroppingChanges()
        Dim mon = StartLikeMain()
        Eth_FLSel = 1

        mon.FileText.Text = IO.Path.Combine(ProgramDir, "nofile.csv")
        Assert.Contains("指定ファイルがありません", Said(Sub() mon.FileRBtn.PerformClick()))

        Dim ro As String = IO.Path.Combine(ProgramDir, "readonly.csv")
        IO.File.WriteAllText(ro, "")
        IO.File.SetAttributes(ro, IO.FileAttributes.ReadOnly)
        mon.FileText.Text = ro
        Assert.Contains("読取専用", Said(Sub() mon.FileWBtn.PerformClick()))
        ' The file is still empty, so the refused write put nothing into it.
        Assert.Equal("", IO.File.ReadAllText(ro))
        ' Read-only is lifted so that the file can be written over or removed later.
        IO.File.SetAttributes(ro, IO.FileAttributes.Normal)

        ' With Eth_FLSel 1 the FL-net file is the wrong kind, and below, with 2, the Ethernet file
        ' is.
        mon.FileText.Text = ProgramDir & PrefFileFL
        Assert.Contains("Ethernet用ファイルを指定してください", Said(Sub() mon.FileRBtn.PerformClick()))
        Eth_FLSel = 2
        mon.FileText.Text = ProgramDir & PrefFile
        Assert.Contains("FL-net用ファイルを指定してください", Said(Sub() mon.FileRBtn.PerformClick()))
        Eth_FLSel = 1

        ' Unsent changes (a red write button): cancelling the question keeps them.
        EndADDVr = 77
        mon.FileWBtn.BackColor = Drawing.ColorTranslator.FromOle(255)
        Assert.Contains("ファイル読出を実行しますか", Said(Sub() mon.FileRBtn.PerformClick()))
        ' 77 survives, which shows that no read took place.
        Assert.Equal(77, EndADDVr)
        mon.Close()
    End Sub

End Class
