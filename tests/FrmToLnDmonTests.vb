''' <summary>
''' Tests the condition dialog, whose grid rows map to ToLnDmAr pairs: row r shows number r+1 and
''' its two words as four hex digits. PrDtCoCHK counts the rows in use into PrDtCo. OK parses the
''' cells, stores the pairs, recounts them and sets the change flag. One bad word keeps the stored
''' values, puts the cell back and leaves the dialog open.
''' </summary>
Public Class FrmToLnDmonTests

    ' Conditions 1 and 3 in use, as a loaded settings file gives them.
    Private Sub LoadConditions()
        StartLikeMain()
        ToLnDmAr(0, 0) = &H1200 : ToLnDmAr(0, 1) = &H34
        ToLnDmAr(2, 0) = &H100 : ToLnDmAr(2, 1) = &HFFFF
        ' Recounted after the direct writes, so the dialog's count label shows 2.
        PrDtCoCHK()
        ToLnPalChgFl = 0
    End Sub

    <Fact>
    Public Sub EnteredConditionsAreStoredAndCounted()
        LoadConditions()
        Dim mon = MyProject.Forms.frmMon
        mon.Show()
        Dim shown As New List(Of String)
        AnswerModals(Sub() mon.ToLnDmonPal.PerformClick(),
            Sub(f)
                Dim g = DirectCast(f, frmToLnDmon).ToLnDmGrid
                For Each r As Integer In {0, 2, 255}
                    shown.Add(g.Rows(r).Cells(0).Value & " " & g.Rows(r).Cells(1).Value & " " & g.Rows(r).Cells(2).Value)
                Next
                shown.Add(DirectCast(f, frmToLnDmon).PrDtCoLbl.Text)
                ' Lower-case hex is accepted, so abcd is stored as &HABCD.
                g.Rows(1).Cells(1).Value = "abcd"
                g.Rows(1).Cells(2).Value = "5"
                g.Rows(2).Cells(1).Value = "00FF"
                g.Rows(255).Cells(1).Value = "0100"
                DirectCast(f, frmToLnDmon).HnENTBt.PerformClick()
            End Sub)
        ' Row 2 ends with both words at 0 and is no longer counted, so the rows in use are 0, 1
        ' and 255 and PrDtCo becomes 3.
        Assert.Equal({"1 1200 0034", "3 0100 FFFF", "256 0000 0000", "2"}, shown)
        Assert.Equal({&H1200, &H34, &HABCD, 5, 0, 0, &H100, 0},
                     {ToLnDmAr(0, 0), ToLnDmAr(0, 1), ToLnDmAr(1, 0), ToLnDmAr(1, 1), ToLnDmAr(2, 0), ToLnDmAr(2, 1), ToLnDmAr(255, 0), ToLnDmAr(255, 1)})
        Assert.Equal(3S, PrDtCo)
        Assert.Equal(1S, ToLnPalChgFl)
    End Sub

    <Fact>
    Public Sub RefusedWordKeepsStoredWords()
        ' Each bad word, one with a non-hex digit and one with five digits, gets its own fresh
        ' run.
        For Each bad As String In {"12G4", "12345"}
            LoadConditions()
            Dim f = MyProject.Forms.frmToLnDmon
            f.Show()
            f.ToLnDmGrid.Rows(1).Cells(1).Value = "2000"
            f.ToLnDmGrid.Rows(2).Cells(2).Value = bad
            Dim texts = AnswerModals(Sub() f.HnENTBt.PerformClick())
            Assert.Contains(If(bad = "12G4", "16進数値を入力して下さい", "TOLINE Ethernet・FL-net"), String.Join("", texts))
            ' The refused cell is put back to the stored FFFF.
            Assert.Equal("FFFF", f.ToLnDmGrid.Rows(2).Cells(2).Value)
            Assert.True(f.Visible)
            f.Close()
            ' Row 1's valid 2000 was not stored either, so the refusal stored nothing.
            Assert.Equal({0, &HFFFF}, {ToLnDmAr(1, 0), ToLnDmAr(2, 1)})
            Assert.Equal(0S, ToLnPalChgFl)
        Next
    End Sub

End Class
