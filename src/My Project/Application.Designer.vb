Namespace My

    ''' <summary>
    ''' The application framework's start: SafetyBreak is the main form, and the settings are saved
    ''' when the application shuts down.
    ''' </summary>
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.SaveMySettingsOnExit = True
        End Sub

        ''' <summary>
        ''' The default instance, which WorkForm and BreakForm read through SafetyBreak and
        ''' My.Forms.SafetyBreak.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Safety_Break_2._0._0.SafetyBreak
        End Sub
    End Class
End Namespace
