''' <summary>
''' Runs a test's forms as the program runs them: on one thread of their own, where the default
''' instances (My.Forms) are made, starting from the default settings.
''' </summary>
Module Ui

    Sub OnUiThread(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    My.Settings.Reset()
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Pumps the form's messages and timers until the condition holds or the seconds run out.
    ''' </summary>
    Function PumpUntil(condition As Func(Of Boolean), Optional seconds As Integer = 10) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return condition()
    End Function

    ReadOnly LeftButton As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    ''' <summary>
    ''' Calls a control's or timer's protected On... method, which raises its event as the pointer
    ''' or the clock does: OnMouseDown, OnMouseMove, OnMouseUp and OnMouseClick with the left button,
    ''' OnMouseLeave, OnClick, or a timer's OnTick.
    ''' </summary>
    Sub Raise(target As Object, method As String)
        Dim args As EventArgs = If(method.StartsWith("OnMouse") And method <> "OnMouseLeave", LeftButton, EventArgs.Empty)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {args})
    End Sub
End Module
