Imports System.Net
Imports System.Net.Sockets

Public Class DlgPrefTests

    <Fact>
    Public Sub OkSavesTheChosenPortThatLoadComReadsBack()
        ShipSettingsFiles()
        Dim mon = MyProject.Forms.frmMon
        If mon.Com1.PortOpen Then mon.CloseComPort()
        ' The next test shows that ComCheck reads a port's address from the COMn environment
        ' variable, so removing COM1's variable leaves the chosen port with no address.
        Environment.SetEnvironmentVariable("COM1", Nothing)
        ComPortNum = 1
        UaTRXFlg = 0
        ' ComConn finds COM1 missing, says so and opens the settings dialog, where COM5 is chosen.
        Dim texts = AnswerModals(Sub() mon.ComConn(),
            Sub(f)
                Dim dlg = TryCast(f, dlgPref)
                If dlg Is Nothing Then Return
                ' Index 4 is the fifth entry, COM5, which is the value the ComPortNum assertion
                ' expects back.
                dlg.ComPortComb.SelectedIndex = 4
                dlg.OKBtn.PerformClick()
            End Sub)
        ' Two boxes open: the message about the missing port, then the settings dialog, whose
        ' title is the second text.
        Assert.Equal(2, texts.Count)
        Assert.StartsWith("サポートツール設定", texts(1))
        ' Reset to 1, so a 5 after LoadCom can only have come from the saved file.
        ComPortNum = 1
        LoadCom(ProgramDir & ComFile)
        Assert.Equal(5, ComPortNum)
    End Sub

    <Fact>
    Public Sub ComCheckFindsThePortOnlyWhereItsAddressAnswers()
        Dim mon = MyProject.Forms.frmMon
        If mon.Com1.PortOpen Then mon.CloseComPort()
        UaTRXFlg = 0
        ComPortNum = 7
        ' Port 0 lets the system pick a free loopback port, which gives the COM7 address something
        ' that accepts a connection.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Try
            Environment.SetEnvironmentVariable("COM7", "127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
            Assert.True(ComCheck())
            ' Stopping the listener makes the same address refuse, so the second check fails. The
            ' label is cleared first so that the disconnected text it then shows must come from
            ' that failure.
            listener.Stop()
            mon.LblUaTRX.Text = ""
            Assert.False(ComCheck())
            Assert.Equal("通信切断中", mon.LblUaTRX.Text)
        Finally
            ' This runs again here so that an assertion failing before the first Stop still frees
            ' the port and the variable.
            listener.Stop()
            Environment.SetEnvironmentVariable("COM7", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub UartTestButtonsShowTheLastFrameSentAndReceived()
        UaTXbuf = "SENTFRAME"
        UaRXbuf = "RECEIVEDFRAME"
        Dim dlg = MyProject.Forms.dlgPref
        dlg.Show()
        Try
            dlg.UaTXTstBtn.PerformClick()
            Assert.Contains("SENTFRAME", MyProject.Forms.frmUaTEST.Text1.Text)
            ' Closing between the clicks makes the second click fill a fresh window, so
            ' DoesNotContain shows that the receive button does not carry over the sent frame.
            MyProject.Forms.frmUaTEST.Close()
            dlg.UaRXTstBtn.PerformClick()
            Assert.Contains("RECEIVEDFRAME", MyProject.Forms.frmUaTEST.Text1.Text)
            Assert.DoesNotContain("SENTFRAME", MyProject.Forms.frmUaTEST.Text1.Text)
        Finally
            MyProject.Forms.frmUaTEST.Close()
            dlg.Close()
        End Try
    End Sub

End Class
