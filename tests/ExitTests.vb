Public Class ExitTests

    <Fact>
    Sub ExitFromEitherMenuClosesTheMainWindowInsteadOfHidingIt()
        OnUiThread(
            Sub()
                Dim titleMenu = My.Forms.SafetyBreak
                titleMenu.Show()
                titleMenu.ExitToolStripMenuItem.PerformClick()
                Assert.True(PumpUntil(Function() titleMenu.IsDisposed, 2))

                Dim trayMenu = My.Forms.SafetyBreak
                trayMenu.Show()
                trayMenu.TSMIExit.PerformClick()
                Assert.True(PumpUntil(Function() trayMenu.IsDisposed, 2))
            End Sub)
    End Sub
End Class
