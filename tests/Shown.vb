''' <summary>
''' Runs what opens a form and waits for it, as a user's click does, and closes that form once
''' its message loop is idle, as its user would.
''' </summary>
Friend Module Shown
    Friend Function Opened(open As Action, Optional whileOpen As Action(Of Form) = Nothing) As (Form As Form, Modal As Boolean)
        Dim result As (Form As Form, Modal As Boolean) = (Nothing, False)
        Dim failure As Exception = Nothing
        Dim onIdle As EventHandler =
            Sub(sender, e)
                If result.Form IsNot Nothing Then Return
                result = (Application.OpenForms(Application.OpenForms.Count - 1), False)
                result.Modal = result.Form.Modal
                Try
                    If whileOpen IsNot Nothing Then whileOpen(result.Form)
                Catch ex As Exception
                    failure = ex
                End Try
                result.Form.Close()
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            open()
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
        If failure IsNot Nothing Then Throw failure
        Return result
    End Function

    ''' <summary>Raises the control's Click as a mouse click does.</summary>
    Friend Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Module
