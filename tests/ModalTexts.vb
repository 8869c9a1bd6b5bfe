''' <summary>
''' Said: the texts of the modal windows that action opens (see AnswerModals), joined. Boxes: for
''' a click inside an open
''' dialog, answers the message boxes (MsgBox, AlphErr) it brings up, clicking OK when ok is set,
''' and returns their messages.
''' </summary>
Friend Module ModalTexts
    Function Said(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As String
        Return String.Join("|", AnswerModals(action, answer))
    End Function

    Function Boxes(ByVal action As Action, Optional ByVal ok As Boolean = False) As String
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    Dim m = If(TypeOf f Is AlphErr, CType(f, AlphErr).Label1.Text, Message(f))
                    If m IsNot Nothing AndAlso f.Visible Then
                        texts.Add(m)
                        If ok Then ClickOk(f)
                        If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return String.Join("|", texts)
    End Function

    Function Descendants(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    Private Function Message(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(f)))
    End Function

    Private Sub ClickOk(ByVal f As Form)
        For Each b As Button In f.Controls.OfType(Of Button)()
            If b.Text = "OK" Then b.PerformClick() : Exit For
        Next
    End Sub
End Module
