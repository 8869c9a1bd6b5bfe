' On load, appends the transmit or receive buffer, chosen by UARTtest, to Text1's existing text
' and records buffer and box lengths.
Option Strict Off
Option Explicit On
Friend Class frmUaTEST
    Inherits System.Windows.Forms.Form
	
	Private Sub frmUaTEST_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim wlen1 As Short
		Dim wlen2 As Short
		' Any UARTtest value other than 1 shows the receive buffer.
		If UARTtest = 1 Then
			Text1.Text = Text1.Text & UaTXbuf
			wlen1 = Len(UaTXbuf)
		Else
			Text1.Text = Text1.Text & UaRXbuf
			wlen1 = Len(UaRXbuf)
		End If
		
		wlen2 = Len(Text1.Text)
	End Sub
End Class
