<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's folder holds the shipped settings files (under the test
''' host the program's My.Application.Info.DirectoryPath is the host's folder), and the modal
''' boxes that a job opens (MsgBox, AlphErr, ShowDialog) are answered from a Windows Forms timer
''' started before the call, their texts kept for the test to read.
''' </summary>
Public Module TestSupport

    Public ReadOnly Property ProgramDir As String
        Get
            Return MyProject.Application.Info.DirectoryPath
        End Get
    End Property

    Public Sub ShipSettingsFiles()
        Dim here As String = IO.Path.GetDirectoryName(New Uri(GetType(TestSupport).Assembly.CodeBase).LocalPath)
        For Each name As String In {"TOLVSINI.csv", "TO_V_FLINI.csv", "COMINI.csv"}
            IO.File.Copy(IO.Path.Combine(here, name), IO.Path.Combine(ProgramDir, name), True)
        Next
    End Sub


    ''' <summary>
    ''' Runs action while a timer answers each modal window that opens: answer gets the window and
    ''' may click or fill it; a window it leaves open is closed. Returns the texts that the windows
    ''' showed, in order.
    ''' </summary>
    Public Function AnswerModals(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Answering(action,
            Sub(f)
                If f.Modal AndAlso f.Visible AndAlso seen.Add(f) Then
                    texts.Add(AllText(f))
                    If answer IsNot Nothing Then answer(f)
                    If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                End If
            End Sub)
        Return texts
    End Function

    ''' <summary>AnswerModals' texts, joined.</summary>
    Public Function Said(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As String
        Return String.Join("|", AnswerModals(action, answer))
    End Function

    ''' <summary>
    ''' For a click inside a dialog that is open already: answers only the message boxes (MsgBox,
    ''' AlphErr) it brings up, clicking OK when ok is set, and returns their messages joined.
    ''' </summary>
    Public Function Boxes(ByVal action As Action, Optional ByVal ok As Boolean = False) As String
        Dim texts As New List(Of String)
        Answering(action,
            Sub(f)
                Dim m = If(TypeOf f Is AlphErr, CType(f, AlphErr).Label1.Text, Message(f))
                If m IsNot Nothing AndAlso f.Visible Then
                    texts.Add(m)
                    Dim okButton = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "OK")
                    If ok AndAlso okButton IsNot Nothing Then okButton.PerformClick()
                    If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                End If
            End Sub)
        Return String.Join("|", texts)
    End Function

    Public Function Descendants(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    Private Sub Answering(ByVal action As Action, ByVal handle As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    handle(f)
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
    End Sub

    ' Mono's message box draws its message itself and keeps it in a field.
    Private Function Message(ByVal f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, Nothing, CStr(field.GetValue(f)))
    End Function

    Private Function AllText(ByVal c As Control) As String
        Dim s As String = c.Text
        If TypeOf c Is Form AndAlso Message(CType(c, Form)) IsNot Nothing Then s &= vbLf & Message(CType(c, Form))
        For Each child As Control In c.Controls
            s &= vbLf & AllText(child)
        Next
        Return s
    End Function

End Module
