' Drives the monitor screen of a form that exchanges framed messages with a device over a serial
' port. A timer tick updates the alarm button and the transmit/receive indicator, and every tenth
' tick raises a request flag. StartMon and StopMon switch between monitoring and setting layouts,
' and both refresh the parameter display through MonPalDtDSP. OpenComPort, CloseComPort and
' Com1_OnComm share RcvStep and UaRXbuf to assemble incoming frames. Com1_OnComm and the timer
' share UaTRXFlg and UaTRXtrm: receiving sets the indicator to "receiving", and the timer counts
' it back to "idle". IoLEDbitDSP draws one page of entries in one of four display formats.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmMon
    Inherits System.Windows.Forms.Form
	
    Private Sub tmrRedrawMon_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles tmrRedrawMon.Tick
		' Keeps its value across ticks and is shared by both mode branches. It is reset at 10, so
		' TolUatxRQ (online) or OfltimRQ (OflMode 2) is raised once every tenth tick.
		Static TolUatxTM As Short

		' A nonzero Gentrm acts as a running tick count. Zero leaves it stopped.
		If Gentrm Then Gentrm = Gentrm + 1
        '通信待機中にF14発生したらエラー発生画面を表示する
        If OflMode = 0 Then
            ' The tick counter below runs when ToLnDSPmode is 1 or auto-configuration mode
            ' (SlbATCmod 2 or more) is active. The alarm button refresh runs only when ToLnDSPmode
            ' is 1.
            If ToLnDSPmode = 1 Or SlbATCmod >= 2 Then
                If ToLnDSPmode = 1 Then '1=モニタ画面
                    If TolAbnrmDspFl = 1 Then 'mdlComからmonへエラー表示
                        Call DoCom() 'F14ダウンロード指示(子局自動設定時のみ)
                    End If
                    ' TolAbnrmDsF caches the last value shown, so the button text and colour
                    ' change only when TolAbnrmNow changes, not on every tick.
                    If TolAbnrmDsF <> TolAbnrmNow Then
                        ' Zero means no current abnormality and gives a grey history button. Any
                        ' other value gives a red details button (&HFF is red in OLE BGR order).
                        If TolAbnrmNow = 0 Then EmDspBtn.Text = "異常来歴" & vbCrLf & "表示" : EmDspBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0) Else EmDspBtn.Text = "異常発生" & vbCrLf & "詳細を表示" : EmDspBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                        If TolAbnrmDspFl = 1 Then frmAlmDisp.frmAlmDisp_Load(Nothing, New System.EventArgs())
                        TolAbnrmDsF = TolAbnrmNow
                    End If
                    ' Returns a red button to grey once both TolAbnrmNow and TolUaRXErFl are zero.
                    ' This covers a red colour that was set while TolAbnrmNow itself stayed
                    ' unchanged.
                    If TolAbnrmNow = 0 And TolUaRXErFl = 0 And System.Drawing.ColorTranslator.ToOle(EmDspBtn.BackColor) = &HFF Then EmDspBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
                    ' Any difference among the five history entries and their displayed copies
                    ' reloads the alarm form, but only while TolAbnrmDspFl is 1.
                    If TolAbnrmHisDsF(0) <> TolAbnrmHis(0) Or TolAbnrmHisDsF(1) <> TolAbnrmHis(1) Or TolAbnrmHisDsF(2) <> TolAbnrmHis(2) Or TolAbnrmHisDsF(3) <> TolAbnrmHis(3) Or TolAbnrmHisDsF(4) <> TolAbnrmHis(4) Then
                        If TolAbnrmDspFl = 1 Then frmAlmDisp.frmAlmDisp_Load(Nothing, New System.EventArgs())
                    End If
                End If
                TolUatxTM = TolUatxTM + 1
                ' Example: the counter reaches 10 on the tenth tick, goes back to 0 and sets
                ' TolUatxRQ, so the request is raised once every 10 ticks.
                If TolUatxTM >= 10 Then
                    TolUatxTM = 0
                    TolUatxRQ = 1
                End If
            End If
        Else
            ' The OflMode 2 path skips the button update. It uses the same 10-tick counter but
            ' raises OfltimRQ instead.
            If OflMode = 2 Then
                If TolAbnrmDspFl = 1 Then 'mdlComからmonへエラー表示
                    Call DoCom() 'F14ダウンロード指示(子局自動設定時のみ)
                End If
                If TolAbnrmHisDsF(0) <> TolAbnrmHis(0) Or TolAbnrmHisDsF(1) <> TolAbnrmHis(1) Or TolAbnrmHisDsF(2) <> TolAbnrmHis(2) Or TolAbnrmHisDsF(3) <> TolAbnrmHis(3) Or TolAbnrmHisDsF(4) <> TolAbnrmHis(4) Then
                    If TolAbnrmDspFl = 1 Then frmAlmDisp.frmAlmDisp_Load(Nothing, New System.EventArgs())
                End If
                TolUatxTM = TolUatxTM + 1
                If TolUatxTM >= 10 Then
                    TolUatxTM = 0
                    OfltimRQ = 1
                End If
            End If
        End If

        '通信状態モニタ
		If UaTRXFlg Then
			' Com1_OnComm sets UaTRXFlg to 3 and UaTRXtrm to 3 for every received chunk. Each tick
			' decrements UaTRXtrm, and at zero the flag returns to 1 (idle). So "receiving" stays
			' shown for three ticks after the last data arrives. When UaTRXFlg is 0, the countdown
			' is skipped.
			If UaTRXtrm Then
				UaTRXtrm = UaTRXtrm - 1
				If UaTRXtrm = 0 Then UaTRXFlg = 1
			End If
		End If
        ' Flag values 1, 2 and 3 map to ComOVLini colours 2 (white), 4 (cyan) and 3 (pink),
        ' matching the label colour. Any other value, including 0, leaves the label and indicator
        ' unchanged. In auto-configuration mode the text gets the "子局自動設定" prefix.
        If SlbATCmod < 2 Then
            Select Case UaTRXFlg
                Case 1
                    LblUaTRX.Text = "待機中"
                    Call ComOVLini(2)
                    LblUaTRX.BackColor = System.Drawing.Color.White
                Case 2
                    LblUaTRX.Text = "送信中"
                    Call ComOVLini(4)
                    LblUaTRX.BackColor = System.Drawing.Color.Cyan
                Case 3
                    LblUaTRX.Text = "受信中"
                    Call ComOVLini(3)
                    LblUaTRX.BackColor = System.Drawing.Color.Pink
            End Select
        Else
            Select Case UaTRXFlg
                Case 1
                    Call ComOVLini(2)
                    LblUaTRX.BackColor = System.Drawing.Color.White
                    LblUaTRX.Text = "子局自動設定" & vbCrLf & "待機中"
                Case 2
                    LblUaTRX.Text = "子局自動設定" & vbCrLf & "送信中"
                    Call ComOVLini(4)
                    LblUaTRX.BackColor = System.Drawing.Color.Cyan
                Case 3
                    LblUaTRX.Text = "子局自動設定" & vbCrLf & "受信中"
                    Call ComOVLini(3)
                    LblUaTRX.BackColor = System.Drawing.Color.Pink
            End Select
        End If
	End Sub
	
	
    ''' <summary>
    ''' Switches to monitoring: hides the setting controls, shows the unit status, refreshes
    ''' parameters and LEDs, starts the redraw timer, and gives the labels an opaque light-grey
    ''' background.
    ''' </summary>
    Public Sub StartMon()
        cmdMon.Text = "モニタ停止"
        Call SetingDis()
        Label11.Visible = True
        UnitSTTx.Visible = True
        Call MonStartDtDSP()
        ' From here on, tmrRedrawMon_Tick runs periodically.
        tmrRedrawMon.Enabled = True
        Label22.BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0F0)
        Label23.BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0F0)
        Label27.BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0F0)
        Label19.BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0F0)
        Label20.BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0F0)
        Label21.BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0F0)
        Label10.BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0F0)
        lblInTitle.BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0F0)
        lblSlbAT.BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0F0)
        SlbPaLb.BackColor = System.Drawing.ColorTranslator.FromOle(&HF0F0F0)
    End Sub

    ''' <summary>
    ''' SetingEna restores all of these controls except TolFlcansBtn, which stays hidden.
    ''' </summary>
    Public Sub SetingDis()
        EthSecPBtn.Visible = False
        ToLPalBtn.Visible = False
        SlbPaBtn.Visible = False
        ToLnDmonPal.Visible = False
        cmdToolPref.Visible = False
        Command1.Visible = False
        TolPalRdBtn.Visible = False
        TolFlcansBtn.Visible = False
        FileOpnBtn.Visible = False
        FileRBtn.Visible = False
        FileWBtn.Visible = False
        FileText.Visible = False
        Label28.Visible = False
    End Sub
    Public Sub SetingEna()
        EthSecPBtn.Visible = True
        ToLPalBtn.Visible = True
        SlbPaBtn.Visible = True
        ToLnDmonPal.Visible = True
        cmdToolPref.Visible = True
        Command1.Visible = True
        TolPalRdBtn.Visible = True
        FileOpnBtn.Visible = True
        FileRBtn.Visible = True
        FileWBtn.Visible = True
        FileText.Visible = True
        Label28.Visible = True
    End Sub

    ''' <summary>
    ''' Reverses StartMon. It restores the setting controls, hides the unit status, makes the label
    ''' backgrounds transparent, refreshes the parameters and stops the receive-timeout timer.
    ''' </summary>
    Public Sub StopMon()
        cmdMon.Text = "モニタ開始"
        Call SetingEna()
        Label11.Visible = False
        UnitSTTx.Visible = False
        SlbPaLb.BackColor = System.Drawing.Color.Transparent
        Call MonStopDtDSP()
        tmrRcvTimeout.Enabled = False
        Label22.BackColor = System.Drawing.Color.Transparent
        Label23.BackColor = System.Drawing.Color.Transparent
        Label27.BackColor = System.Drawing.Color.Transparent
        Label19.BackColor = System.Drawing.Color.Transparent
        Label20.BackColor = System.Drawing.Color.Transparent
        Label21.BackColor = System.Drawing.Color.Transparent
        Label10.BackColor = System.Drawing.Color.Transparent
        lblInTitle.BackColor = System.Drawing.Color.Transparent
    End Sub

    ''' <summary>
    ''' Starting refreshes both parameters and LEDs. Stopping refreshes parameters only.
    ''' </summary>
    Private Sub MonStartDtDSP()
        Call MonPalDtDSP()
        Call showLEDdata()
    End Sub

    Private Sub MonStopDtDSP()
        Call MonPalDtDSP()
    End Sub

    ''' <summary>
    ''' Shows the firmware version and window title, identifies the connected device type from
    ''' TolType, loads a default settings file when one is pending, and redraws the parameters.
    ''' </summary>
    Public Sub MonPalDtDSP()
        ' VB.Str adds a leading space for non-negative numbers, so the length includes it and Mid
        ' starts at position 2. Examples: 5 gives " 5" and "V0.05"; 45 gives "V0.45"; 123 gives "
        ' 123" and "V1.23". Values of 1000 or more fall to "V0.00".
        Dim Vstrdat = VB.Str(TolSoftVer)
        Select Case VB.Len(Vstrdat)
            Case 2
                lblSoftVer.Text = "V0.0" & Mid(Vstrdat, 2, 1)
            Case 3
                lblSoftVer.Text = "V0." & Mid(Vstrdat, 2, 2)
            Case 4
                lblSoftVer.Text = "V" & Mid(Vstrdat, 2, 1) & "." & Mid(Vstrdat, 3, 2)
            Case Else
                lblSoftVer.Text = "V0.00"
        End Select
        ' Eth_FLSel is forced to 1 before the type check. The V-FLIF case below then changes it to
        ' 2.
        If FLSelSub = 0 Then Eth_FLSel = 1
        ' Minor and Revision are joined without a separator, so version 1.2 with revision 3 shows
        ' as "V1.23".
        Me.Text = "TOLINE Ethernet・FL-net サポートツール  V" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & My.Application.Info.Version.Revision '取得
        Select Case TolType
            Case 0 'Unknown
                ' For type 0, FLSelSub 0 shows V-ENIF. FLSelSub 1 advances to 2 and, if Eth_FLSel
                ' is 2, loads the FL-net defaults file and shows its path. Later calls with
                ' FLSelSub 2 change nothing here.
                If FLSelSub = 0 Then
                    LblTolType.Text = "V-ENIF"
                Else
                    If FLSelSub = 1 Then
                        FLSelSub = 2
                        If Eth_FLSel = 2 Then LoadPref(My.Application.Info.DirectoryPath & "\TO_V_FLINI.csv") : FileText.Text = My.Application.Info.DirectoryPath & "\TO_V_FLINI.csv"
                    End If
                End If
            ' Types 1 and 4 are rejected: a message is shown and the controls are hidden. If a
            ' link is active (UaTRXFlg nonzero), the port is closed and "disconnected" is shown.
            Case 1, 4 'TOLINE-M
                LblTolType.Text = "TOLINE-M"
                MsgBox("当サポートツールはTOLINE-V専用です" & vbCrLf & "TOLINE-M用サポートツールを立ち上げて下さい", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
                Call SetingDis()
                cmdMon.Visible = False
                EmDspBtn.Visible = False
                If UaTRXFlg Then
                    UaPRTmd = 0
                    Call CloseComPort()
                    ' With UaTRXFlg at 0, the tick handler skips the countdown and matches no
                    ' indicator case, so the disconnected display stays.
                    UaTRXFlg = 0
                    LblUaTRX.Text = "通信切断中"
                    ' This colour is overwritten below. The final label colour is orange, matching
                    ' the orange ellipse drawn by ComOVLini(0).
                    LblUaTRX.BackColor = System.Drawing.Color.FromArgb(0, 128, 255)
                    Call ComOVLini(0)
                    LblUaTRX.BackColor = System.Drawing.Color.Orange
                End If
                DspTpComb.Enabled = False
                VScroll1.Enabled = False
                TolConeBtn.Visible = False
            ' Setting FLSelSub to 0 means a later call that sees TolType 0 takes the V-ENIF
            ' branch.
            Case 10 'V-FLIF
                LblTolType.Text = "V-FLIF"
                Eth_FLSel = 2
                FLSelSub = 0
            Case Else
                If FLSelSub = 0 Then
                    LblTolType.Text = "V-ENIF"
                End If
        End Select

        ' Runs after type detection so that InFileRead uses the TolType handled above. ToLPalDSP
        ' then redraws with whatever was loaded.
        Call InFileRead()
        Call ToLPalDSP()

    End Sub

    ''' <summary>
    ''' Loads a default settings file once each time TolTrxF is set: TOLVSINI.csv for type 0,
    ''' TO_V_FLINI.csv for type 10. Other types load nothing but still clear the flag.
    ''' </summary>
    Public Sub InFileRead()
        If TolTrxF = True Then
            Select Case TolType
                Case 0
                    FileText.Text = My.Application.Info.DirectoryPath & "\TOLVSINI.csv"
                    LoadPref(My.Application.Info.DirectoryPath & "\TOLVSINI.csv")
                Case 10
                    LoadPref(My.Application.Info.DirectoryPath & "\TO_V_FLINI.csv")
                    FileText.Text = My.Application.Info.DirectoryPath & "\TO_V_FLINI.csv"
            End Select
            TolTrxF = False
        End If
    End Sub

	Public Sub RedrawMon()
		Call MonPalDtDSP
        Call showLEDdata()
	End Sub
	
	
	''' <summary>
	''' Opens the port only when it is closed. An already open port keeps its number and settings,
	''' but RcvStep is still reset and the result is always True. Settings are 57600 baud, no
	''' parity, 8 data bits and 1 stop bit. RThreshold 1 makes OnComm fire as soon as one character
	''' arrives.
	''' </summary>
	Public Function OpenComPort(ByRef portNum As Short) As Boolean
        If Com1.PortOpen = False Then
            Com1.CommPort = portNum
            Com1.Settings = "57600,n,8,1"
            Com1.RThreshold = 1
            Com1.SThreshold = 1
            Com1.PortOpen = True
        End If
		' Discarding any partial frame makes the parser wait for a fresh start byte.
		RcvStep = 0
		OpenComPort = True
	End Function
	
	''' <summary>
	''' The result is set to True before closing is attempted. Errors from closing are skipped, so
	''' the timeout timer is still disabled and RcvStep reset, and True is always returned.
	''' </summary>
	Public Function CloseComPort() As Boolean
		'通信ポートをクローズします

        CloseComPort = True

        On Error Resume Next
        Com1.PortOpen = False
        tmrRcvTimeout.Enabled = False
        RcvStep = 0

	End Function

    ''' <summary>
    ''' Draws the indicator into a new bitmap sized to PiUaTRX. The codes are 0 orange, 1 blue, 2
    ''' white, 3 pink and 4 cyan. Any other value draws only the black outline. The ellipse uses
    ''' fixed coordinates, whatever the picture size.
    ''' </summary>
    Public Sub ComOVLini(ByVal cl As Short)
        Dim drawArea As New Bitmap(PiUaTRX.Width, PiUaTRX.Height)
        Dim g As Graphics = Graphics.FromImage(drawArea)
        g.DrawEllipse(System.Drawing.Pens.Black, 0, 0, 110, 52)
        Select Case cl
            Case 0 'トランシーバセット未接続
                g.FillEllipse(System.Drawing.Brushes.Orange, 2, 2, 106, 48)
            Case 1 '通信電源ON
                g.FillEllipse(System.Drawing.Brushes.Blue, 2, 2, 106, 48)
            Case 2 '待機中
                g.FillEllipse(System.Drawing.Brushes.White, 2, 2, 106, 48)
            Case 3 '受信中
                g.FillEllipse(System.Drawing.Brushes.Pink, 2, 2, 106, 48)
            Case 4 '送信中
                g.FillEllipse(System.Drawing.Brushes.Cyan, 2, 2, 106, 48)
        End Select
        g.Dispose()
        ' The old image is disposed only after the new one is assigned, so the control never holds
        ' a disposed bitmap.
        Dim oldImage As System.Drawing.Image = PiUaTRX.Image
        PiUaTRX.Image = drawArea
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

    ''' <summary>
    ''' Only the receive event does any work; every other event falls through empty. With errors
    ''' skipped, a failed read or conversion just moves on.
    ''' </summary>
    Private Sub Com1_OnComm(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Com1.OnComm
        Dim rcvbfA As Object

        On Error Resume Next

        Select Case Com1.CommEvent

            Case MSCommLib.CommEventConstants.comEventBreak
            Case MSCommLib.CommEventConstants.comEventCDTO
            Case MSCommLib.CommEventConstants.comEventCTSTO
            Case MSCommLib.CommEventConstants.comEventDSRTO
            Case MSCommLib.CommEventConstants.comEventFrame
            Case MSCommLib.CommEventConstants.comEventOverrun
            Case MSCommLib.CommEventConstants.comEventRxOver
            Case MSCommLib.CommEventConstants.comEventRxParity
            Case MSCommLib.CommEventConstants.comEventTxFull
            Case MSCommLib.OnCommConstants.comEvCD
            Case MSCommLib.OnCommConstants.comEvCTS
            Case MSCommLib.OnCommConstants.comEvDSR
            Case MSCommLib.OnCommConstants.comEvRing
            Case MSCommLib.OnCommConstants.comEvSend
            Case MSCommLib.OnCommConstants.comEvReceive
                ' Drains the input buffer. Each chunk re-arms the three-tick "receiving" indicator
                ' that the timer counts down.
                Do While Com1.InBufferCount
                    UaTRXFlg = 3
                    UaTRXtrm = 3
                    rcvbfA = Com1.Input
                    Dim rcvBf As String = CType(rcvbfA, String)
                    Dim i As Short
                    For i = 1 To Len(rcvBf)
                        ' Bytes &H15, &H6 and &H1B start a new frame anywhere in the stream. They
                        ' discard any partial buffer and set step 1.
                        If (Mid(rcvbfA, i, 1) = Chr(&H15)) Or (Mid(rcvbfA, i, 1) = Chr(&H6)) Or (Mid(rcvbfA, i, 1) = Chr(&H1B)) Then
                            UaRXbuf = Mid(rcvbfA, i, 1)
                            RcvStep = 1
                        Else
                            Select Case RcvStep
                                Case 0
                                Case 1
                                    ' In step 1, LF completes the frame: it moves to step 2 and
                                    ' stops the timeout timer. Steps 0 and 2 ignore everything
                                    ' except start bytes, so a finished frame stays in UaRXbuf
                                    ' until the next start byte. Example: &H6, "1", "A", CR, LF
                                    ' leaves those five characters with RcvStep 2.
                                    If Mid(rcvbfA, i, 1) = vbLf Then
                                        UaRXbuf = UaRXbuf & Mid(rcvbfA, i, 1)
                                        tmrRcvTimeout.Enabled = False
                                        RcvStep = 2
                                    Else
                                        ' And binds tighter than Or, so ETX, CR, or any character
                                        ' from "0" to "F" is accepted. Under binary comparison
                                        ' that range also includes ":" through "@". Any other
                                        ' character aborts to step 0.
                                        If Chr(&H3) = Mid(rcvbfA, i, 1) Or vbCr = Mid(rcvbfA, i, 1) Or "0" <= Mid(rcvbfA, i, 1) And Mid(rcvbfA, i, 1) <= "F" Then
                                            UaRXbuf = UaRXbuf & Mid(rcvbfA, i, 1)
                                        Else
                                            RcvStep = 0
                                        End If
                                    End If
                            End Select
                        End If
                    Next i
                Loop
            Case 1005
        End Select
    End Sub

	''' <summary>
	''' Online, this clears InitializedFLG and opens the parameter dialog modally. Offline, it
	''' leaves offline mode: OflMode 2 first queues requests 1 to 4. The change flag is cleared, the
	''' save buttons are greyed, TolmodVr is restored from SbTolmodVr, the controls are shown again
	''' and the parameters are redrawn.
	''' </summary>
	Private Sub ToLPalBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ToLPalBtn.Click
		If OflMode = 0 Then
			InitializedFLG = False
			frmToLPal.ShowDialog()
		Else
            If OflMode = 2 Then UaTXrq(0) = 1 : UaTXrq(1) = 2 : UaTXrq(2) = 3 : UaTXrq(3) = 4
            ToLnPalChgFl = False
            Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0) : FileWBtn.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
            TolFlcansBtn.Visible = False
			Call OflStop()
			TolmodVr = SbTolmodVr
            cmdMon.Visible = True
            EmDspBtn.Visible = True
            SlbPaBtn.Visible = True
            EthSecPBtn.Visible = True
            FileRBtn.Visible = True
            FileWBtn.Visible = True
            FileOpnBtn.Visible = True
            ToLnDmonPal.Visible = True
            cmdToolPref.Visible = True
            TolPalRdBtn.Visible = True
            Call ToLPalDSP()
		End If
	End Sub

	''' <summary>
	''' ComConn runs first in both modes. Online, the unit check must pass before requests 21 to 24
	''' are queued. Offline, a status mask is built from the checkboxes and sent via OFLUaTX(9).
	''' </summary>
	Private Sub TolPalRdBtn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TolPalRdBtn.Click
		Dim DDmp As Integer
		Call ComConn()
		If OflMode = 0 Then
            If Not UntWtchk() Then Exit Sub
            UaTXrq(0) = 21 : UaTXrq(1) = 22 : UaTXrq(2) = 23 : UaTXrq(3) = 24
            TolComCfl = 1
        Else
            DDmp = 0
            ' Only boxes 0, 1, 3, 4, 5, 6, 7 and 9 are read. Example: boxes 0 and 3 checked give
            ' &H1 Or &H800 = &H801.
            If UnSTOfChk(0).CheckState = System.Windows.Forms.CheckState.Checked Then DDmp = DDmp Or &H1S
            If UnSTOfChk(1).CheckState = System.Windows.Forms.CheckState.Checked Then DDmp = DDmp Or &H2S
            If UnSTOfChk(7).CheckState = System.Windows.Forms.CheckState.Checked Then DDmp = DDmp Or &H4S
            If UnSTOfChk(9).CheckState = System.Windows.Forms.CheckState.Checked Then DDmp = DDmp Or &H20S
            If UnSTOfChk(3).CheckState = System.Windows.Forms.CheckState.Checked Then DDmp = DDmp Or &H800S
            If UnSTOfChk(4).CheckState = System.Windows.Forms.CheckState.Checked Then DDmp = DDmp Or &H1000S
            If UnSTOfChk(5).CheckState = System.Windows.Forms.CheckState.Checked Then DDmp = DDmp Or &H2000S
            If UnSTOfChk(6).CheckState = System.Windows.Forms.CheckState.Checked Then DDmp = DDmp Or &H4000S
            UnitStatus = DDmp
            Call OFLUaTX(9)
        End If

	End Sub
	
	''' <summary>
	''' If VscrBakFLG is set after VScroll1_Change runs, it is cleared once, and the scroll position
	''' is forced to OFLscrVlth instead of the requested value.
	''' </summary>
	Private Sub VScroll1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
        VScroll1_Change(eventArgs.NewValue)
		If VscrBakFLG Then
			VscrBakFLG = False
            eventArgs.NewValue = OFLscrVlth
		End If
	End Sub
	
	''' <summary>
	''' Refreshes the unit status and group ID, then draws the 32 entries of page ToLnDSPno in
	''' format ToLnDspTp. Each page is offset by 32 in the data buffers and by 16 in the status-word
	''' arrays.
	''' </summary>
	Public Sub IoLEDbitDSP()
		
		Dim u, i, dslb As Short
		Dim d, msk As Integer
		
		Call UnitSTdsp()
        lblGrID.Text = CStr(EndADDVr)
        For u = 0 To 31
            Select Case ToLnDspTp
                Case 0 '32word数値
                    msk = &HF0 : msk = msk And &HFFFFFF
                    ' Each status word serves two entries: even u uses the low byte and odd u the
                    ' high byte, and the low 3 bits are the mode. Example: u=5 on page 1 reads
                    ' word 2+16=18 and takes bits 8 to 10.
                    d = SlbStDtVr((Fix(u / 2) + ToLnDSPno * 16))
                    d = d And &HFFFF
                    If (u And 1) = 0 Then
                        d = d And 7
                    Else
                        d = Fix(d / 256)
                        d = d And 7
                    End If
                    ' Mode-2 entries always show the transmit buffer. Other entries show the
                    ' receive buffer only when online or when OFLdsPNchg is 0, and otherwise keep
                    ' their current display.
                    If d <> 2 Then
                        If OflMode = 0 Or OFLdsPNchg = 0 Then
                            OFLWordDchg = 0
                            Call LgtoHEX(u, ToLDtRxBf(u + ToLnDSPno * 32), msk)
                        End If
                    Else
                        Call LgtoHEX(u, ToLDtTxBf(u + ToLnDSPno * 32), msk)
                    End If
                    Label24(1).Visible = False : Label24(0).Visible = True
                ' Same as format 0, except that it reads ToLLtRxBf and passes mask 0.
                Case 1 '2word数値
                    msk = 0
                    d = SlbStDtVr((Fix(u / 2) + ToLnDSPno * 16))
                    d = d And &HFFFF
                    If (u And 1) = 0 Then
                        d = d And 7
                    Else
                        d = Fix(d / 256)
                        d = d And 7
                    End If
                    If d <> 2 Then
                        If OflMode = 0 Or OFLdsPNchg = 0 Then
                            OFLWordDchg = 0
                            Call LgtoHEX(u, ToLLtRxBf(u + ToLnDSPno * 32), msk)
                        End If
                    Else
                        Call LgtoHEX(u, ToLDtTxBf(u + ToLnDSPno * 32), msk)
                    End If
                    Label24(1).Visible = False : Label24(0).Visible = True
                ' Shows one status byte per entry. The layout switch is guarded by the lblInTitle
                ' text, so the relabelling and hiding run only while the title is not yet "エラー".
                Case 2 'Slaveステータス
                    If OflMode = 0 Or OFLdsPNchg = 0 Then
                        d = SlbStatus((Fix(u / 2) + ToLnDSPno * 16))
                        d = d And &HFFFF
                        If (u And 1) = 0 Then
                            d = d And &HFFS
                        Else
                            d = Fix(d / 256)
                            d = d And &HFFS
                        End If
                        msk = &HC000
                        msk = msk And &HFFFFFFFF
                        OFLWordDchg = 0
                        Call LgtoHEX(u, d, msk)
                        If lblInTitle.Text <> "エラー" Then
                            Call TolfrmDSP()
                            lblInTitle.Text = "エラー"
                            MonSlbErLbl.Visible = True
                            Label12.Text = "バイト"
                            Label14(8).Visible = False
                            Label14(9).Visible = False
                            Label14(10).Visible = False
                            Label14(11).Visible = False
                            Label14(12).Visible = False
                            Label14(13).Visible = False
                            Label14(14).Visible = False
                            Label14(15).Visible = False
                            Label14(16).Visible = False
                            Label14(17).Visible = False
                            For i = 0 To 31
                                IoBtUTx(i).Visible = False
                                For dslb = 4 To 15
                                    Label14(dslb).Visible = False
                                    ' LEDs are found by name as IOPLED(entry*16+bit), hiding bits
                                    ' 4 to 15 of every entry. Example: entry 2, bit 4 is IOPLED36.
                                    Controls("IOPLED" + CStr(i * 16 + dslb)).Visible = False
                                Next dslb
                            Next i
                        End If
                        Label24(1).Visible = False : Label24(0).Visible = True
                    End If
                ' Condition flags use 16 rows of 16, labelled 1 to 241 with column offsets +0 to
                ' +15. The relabel runs whenever Label10 is not "No" or the first row label is not
                ' "0~".
                Case 3 '条件フラグ
                    If OflMode = 0 Or OFLdsPNchg = 0 Then
                        msk = &H800000
                        d = ToLnDFlg(u)
                        Call LgtoHEX(u, d, msk)
                        If Label10.Text <> "No" Or lblUID(0).Text <> "0~" Then
                            Label10.Text = "No"
                            lblInTitle.Text = "監視条件成立フラグ"
                            lblInTitle.Visible = False
                            MonSlbErLbl.Visible = False
                            Label26.Text = "条件番号"
                            lblUID(0).Text = "1～" : lblUID(1).Text = "17～" : lblUID(2).Text = "33～" : lblUID(3).Text = "49～"
                            lblUID(4).Text = "65～" : lblUID(5).Text = "81～" : lblUID(6).Text = "97～" : lblUID(7).Text = "113～"
                            lblUID(8).Text = "129～" : lblUID(9).Text = "145～" : lblUID(10).Text = "161～" : lblUID(11).Text = "177～"
                            lblUID(12).Text = "193～" : lblUID(13).Text = "209～" : lblUID(14).Text = "225～" : lblUID(15).Text = "241～"
                            Label14(0).Text = "+0" : Label14(1).Text = "+1" : Label14(2).Text = "+2" : Label14(3).Text = "+3"
                            Label14(4).Text = "+4" : Label14(5).Text = "+5" : Label14(6).Text = "+6" : Label14(7).Text = "+7"
                            Label14(8).Text = "+8" : Label14(9).Text = "+9" : Label14(10).Text = "+10" : Label14(11).Text = "+11"
                            Label14(12).Text = "+12" : Label14(13).Text = "+13" : Label14(14).Text = "+14" : Label14(15).Text = "+15"
                            Label23.Visible = False
                            Label24(1).Visible = True : Label24(0).Visible = False
                            Label5(0).Visible = True : Label5(1).Visible = True
                            IOPLED255.Visible = False
                            VScroll1.Visible = False
                            Label22.Visible = True
                            For i = 0 To 15
                                IoBtUTx(i).Visible = True
                                If OflMode = 2 Then
                                    IoBtUTx(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                                    IoBtDTx(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                                    IoBtUTx(i).ReadOnly = False
                                    IoBtDTx(i).ReadOnly = False
                                    IoBtUTx(i).Enabled = True
                                    IoBtDTx(i).Enabled = True
                                End If
                            Next i
                            For i = 16 To 31
                                IoBtUTx(i).Visible = False
                                IoBtDTx(i).Visible = False
                            Next i
                            Call DFlgfrmDSP()

                        End If
                        ' The flag table has only 16 rows, so the routine ends after entry 15.
                        ' This skips the rest of the loop and the edit-box block below.
                        If u >= 15 Then Exit Sub
                    End If

            End Select
        Next u

        ' Offline, for formats 0 to 2, this sets up all 32 edit boxes. In formats 0 and 1, mode-2
        ' entries become grey and read-only (&HE0E0E0). In format 2, every box is white and
        ' editable, because the grey case requires a format below 2.
        If ToLnDspTp <= 2 And OflMode = 2 Then
            For i = 0 To 31
                d = SlbStDtVr((Fix(i / 2) + ToLnDSPno * 16))
                d = d And &HFFFF
                If (i And 1) = 0 Then
                    d = d And 7
                Else
                    d = Fix(d / 256)
                    d = d And 7
                End If
                If d = 2 And ToLnDspTp < 2 Then
                    IoBtUTx(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                    IoBtDTx(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                    IoBtUTx(i).ReadOnly = True
                    IoBtDTx(i).ReadOnly = True
                    IoBtUTx(i).Enabled = True
                    IoBtDTx(i).Enabled = True
                Else
                    IoBtUTx(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    IoBtDTx(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                    IoBtUTx(i).ReadOnly = False
                    IoBtDTx(i).ReadOnly = False
                    IoBtUTx(i).Enabled = True
                    IoBtDTx(i).Enabled = True
                End If
            Next i
        End If
        ' Formats 0 and 1 always end with a frame and flag redraw. Format 2 calls TolfrmDSP only
        ' when its layout switches.
        If ToLnDspTp < 2 Then
            Call TolfrmDSP()
            Call DFlgfrmDSP()
        End If

	End Sub
End Class
