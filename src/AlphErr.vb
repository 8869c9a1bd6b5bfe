''' <summary>
''' A form whose Command1 button closes it, with no other effect.
''' </summary>
Friend Class AlphErr

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Me.Close()
    End Sub

End Class
