''' <summary>
''' Checks that the close image and Close both hide the main window to the tray while the work timer
''' keeps counting, and that the tray click and Open show it again. It also checks that Exit from
''' the title menu or from the tray menu disposes the window and hides the tray icon.
''' </summary>
Public Class TrayTests

    <Fact>
    Sub CloseHidesToTheTrayWithTheTimersRunningAndTheTrayShowsTheWindowAgain()
        OnUiThread(
            Sub()
                Dim main = My.Forms.SafetyBreak
                main.Show()
                main.TWorkT.Interval = 10
                main.BSet.PerformClick()
                main.BStartStop.PerformClick()
                Raise(main.PBCloseH, "OnClick")
                Assert.False(main.Visible)
                Dim hidden = CInt(main.WorkT)
                Assert.True(PumpUntil(Function() main.WorkT < hidden - 10))

                Raise(main.NIcon1, "OnMouseClick")
                Assert.True(main.Visible)
                Assert.Equal(FormWindowState.Normal, main.WindowState)

                main.Close()
                ' Close ends in a hide: the form is neither visible nor disposed, and its work
                ' timer stays on.
                Assert.False(main.Visible Or main.IsDisposed)
                Assert.True(main.TWorkT.Enabled)
                main.TSMIOpen.PerformClick()
                Assert.True(main.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub ExitFromEitherMenuClosesTheMainWindowInsteadOfHidingIt()
        OnUiThread(
            Sub()
                Dim titleMenu = My.Forms.SafetyBreak
                titleMenu.Show()
                titleMenu.ExitToolStripMenuItem.PerformClick()
                ' Polled for up to two seconds, since the disposal is expected only after messages
                ' are pumped.
                Assert.True(PumpUntil(Function() titleMenu.IsDisposed, 2))
                Assert.False(titleMenu.NIcon1.Visible)

                ' My.Forms makes a new default instance once the earlier one is disposed, so the
                ' tray menu is tested on a fresh window.
                Dim trayMenu = My.Forms.SafetyBreak
                trayMenu.Show()
                trayMenu.TSMIExit.PerformClick()
                Assert.True(PumpUntil(Function() trayMenu.IsDisposed, 2))
                Assert.False(trayMenu.NIcon1.Visible)
            End Sub)
    End Sub
End Class
