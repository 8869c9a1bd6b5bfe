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
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.Modal AndAlso f.Visible AndAlso seen.Add(f) Then
                        texts.Add(AllText(f))
                        If answer IsNot Nothing Then answer(f)
                        If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return texts
    End Function

    Private Function AllText(ByVal c As Control) As String
        Dim s As String = c.Text
        ' Mono's message box draws its text itself: read it from the form's string fields.
        For Each field In c.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If field.FieldType Is GetType(String) Then s &= vbLf & CStr(field.GetValue(c))
        Next
        For Each child As Control In c.Controls
            s &= vbLf & AllText(child)
        Next
        Return s
    End Function

End Module
