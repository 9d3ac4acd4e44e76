''' <summary>
''' Opens the main window on reset settings and on settings saved just before, checking the
''' up-downs, the clock and date labels, the work and round previews, and the tray icon. It also
''' runs the application's main-form creation by reflection, to see that startup reuses the default
''' instance the test has already opened.
''' </summary>
Public Class StartTests

    <Fact>
    Sub MainWindowOpensWithClockSettingsAndTrayIcon()
        OnUiThread(
            Sub()
                Dim main = My.Forms.SafetyBreak
                main.Show()
                Assert.Equal({45D, 4D, 30D, 1D, 45D, 5D, 60D, 5D, 1D},
                             {main.NUDWManual.Value, main.NUDBManual.Value, main.NUDWProgress.Value, main.NUDBProgress.Value,
                              main.NUDWSmart.Value, main.NUDBSmart.Value, main.NUDWEconomic.Value, main.NUDBEconomic.Value, main.NUDRound.Value})
                ' Polled because the form fills the clock label after showing; the retries also
                ' cover a second turning over between the two reads.
                Assert.True(PumpUntil(Function() main.Llivetime.Text = DateTime.Now.ToString("HH:mm:ss")))
                Assert.Equal(DateTime.Now.ToString("dd/MM/yyyy"), main.Llivedate.Text)
                Assert.Equal("45 Min", main.LWorkRBC.Text)
                Assert.Equal("1 Round(s)", main.LRoundRBC.Text)
                Assert.True(main.NIcon1.Visible)
                ' The start hands on this same default instance, which WorkForm and BreakForm read.
                GetType(My.MyApplication).GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(My.Application, Nothing)
                Assert.Same(main, My.Application.ApplicationContext.MainForm)
            End Sub)
    End Sub

    <Fact>
    Sub MainWindowShowsTheSettingsSavedBefore()
        OnUiThread(
            Sub()
                ' Saved before the form is first made, so its load reads 2100 s as 35 minutes and
                ' 300 s as 5.
                My.Settings.SWManual = 2100
                My.Settings.SBManual = 300
                My.Settings.SRound = 3
                My.Settings.Save()
                Dim main = My.Forms.SafetyBreak
                main.Show()
                Assert.Equal({35D, 5D, 3D}, {main.NUDWManual.Value, main.NUDBManual.Value, main.NUDRound.Value})
                Assert.True(PumpUntil(Function() main.LWorkRBC.Text = "35 Min"))
                Assert.Equal("5 Min", main.LBreakRBC.Text)
            End Sub)
    End Sub
End Class
