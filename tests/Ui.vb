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

    ''' <summary>
    ''' Raises a mouse event on a control as the pointer does: a left-button press, move or release
    ''' over it, or leaving it.
    ''' </summary>
    Sub Mouse(control As Control, handler As String)
        Dim args As EventArgs = If(handler = "OnMouseLeave", EventArgs.Empty, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {args})
    End Sub
End Module
