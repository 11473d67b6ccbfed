''' <summary>
''' Drives the modal dialogs that the program opens, so that no test waits on one.
''' </summary>
Module Dialogs

    ''' <summary>
    ''' Runs open, which may show modal dialogs. Each form that opens meanwhile is handed to
    ''' handle and then closed. Returns the captions of those forms, in the order they opened.
    ''' An exception thrown by handle is thrown again once open returns. Calls nest: a dialog's
    ''' handler may open the next dialog through WhileOpen.
    ''' </summary>
    Function WhileOpen(ByVal open As Action, Optional ByVal handle As Action(Of Form) = Nothing) As List(Of String)
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim seen As New List(Of String)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If before.Contains(f) OrElse Not f.Visible Then Continue For
                    before.Add(f)
                    seen.Add(f.Text)
                    Try
                        If handle IsNot Nothing Then handle(f)
                    Catch ex As Exception
                        failure = If(failure, ex)
                    Finally
                        If Not f.IsDisposed Then f.Close()
                    End Try
                Next
                timer.Start()
            End Sub
        timer.Start()
        Try
            open()
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw failure
        Return seen
    End Function

End Module
