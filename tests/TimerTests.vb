''' <summary>
''' Drives the main window's timing: the mode radio buttons fill the previews, and Set loads a mode
''' into the WorkT and BreakT counters. Start and Stop run and pause the work timer, a reminder
''' window opens near the end of work, and the break window counts the break down before Okey starts
''' the next round. Ticks are either sped up to 10 ms or raised by hand through Raise. The reminder
''' and break windows read the main window's counters on their own TReferash ticks.
''' </summary>
Public Class TimerTests

    ''' <summary>
    ''' Opens the main window with its work and break timers ticking every 10 ms instead of every second.
    ''' </summary>
    Private Shared Function OpenFast() As SafetyBreak
        Dim main = My.Forms.SafetyBreak
        main.Show()
        ' Set after Show, so these intervals replace whatever the form sets while loading.
        main.TWorkT.Interval = 10
        main.TBreakT.Interval = 10
        Return main
    End Function

    <Fact>
    Sub PreviewFollowsTheChosenModeAndTheManualUpDowns()
        OnUiThread(
            Sub()
                Dim main = My.Forms.SafetyBreak
                main.Show()
                For Each mode In {(main.RBProgress, "30 Min", "1 Min"), (main.RBSmart, "45 Min", "5 Min"), (main.RBEconomic, "60 Min", "5 Min")}
                    mode.Item1.Checked = True
                    ' Polled because the previews are filled after the check changes; choosing a
                    ' preset also disables the manual group box.
                    Assert.True(PumpUntil(Function() main.LWorkRBC.Text = mode.Item2 And main.LBreakRBC.Text = mode.Item3))
                    Assert.False(main.GBManual.Enabled)
                Next
                main.RBManual.Checked = True
                Assert.True(main.GBManual.Enabled)
                main.NUDWManual.Value = 50
                main.NUDBManual.Value = 7
                Assert.True(PumpUntil(Function() main.LWorkRBC.Text = "50 Min" And main.LBreakRBC.Text = "7 Min"))
                ' Changing the manual up-downs stores them at once in seconds, 50 minutes as 3000
                ' and 7 as 420, with no Save.
                Assert.Equal({3000, 420}, {My.Settings.SWManual, My.Settings.SBManual})
            End Sub)
    End Sub

    <Fact>
    Sub SetLoadsTheModeStartCountsDownStopPausesAndStartResumes()
        OnUiThread(
            Sub()
                Dim main = OpenFast()
                ' Before Set nothing is loaded, so Start leaves the button reading Start and the
                ' work timer off.
                main.BStartStop.PerformClick()
                Assert.Equal("Start", main.BStartStop.Text)
                Assert.False(main.TWorkT.Enabled)

                main.RBProgress.Checked = True
                main.BSet.PerformClick()
                Assert.Equal({"Reset", "30 Min Paused", "1 Min Paused"}, {main.BSet.Text, main.LLiveWorkT.Text, main.LLiveBreakT.Text})

                main.BStartStop.PerformClick()
                Assert.Equal("Stop", main.BStartStop.Text)
                Assert.True(PumpUntil(Function() main.WorkT < 1790))
                main.BStartStop.PerformClick()
                Dim paused = CInt(main.WorkT)
                ' Stopped just under 1790 s; whole minutes drop the remainder, so any count from
                ' 1740 to 1789 shows as 29.
                Assert.Equal("29 Min Paused", main.LLiveWorkT.Text)
                Assert.True(main.BSet.Enabled)
                ' Pumps a full second with a condition that never holds, so any tick of the
                ' stopped timer would show in WorkT.
                PumpUntil(Function() False, 1)
                Assert.Equal(paused, CInt(main.WorkT))

                main.BStartStop.PerformClick()
                Assert.Equal({"Stop", paused.ToString()}, {main.BStartStop.Text, main.WorkT})
                Assert.True(PumpUntil(Function() main.WorkT < paused - 10))
            End Sub)
    End Sub

    <Fact>
    Sub ReminderOpensWithSixMinutesLeftAndYesStartsTheBreak()
        OnUiThread(
            Sub()
                Dim main = My.Forms.SafetyBreak
                main.Show()
                main.BSet.PerformClick()
                main.BStartStop.PerformClick()
                ' Set straight to 361 s, so the six-minute reminder comes on the next tick instead
                ' of after the full work time.
                main.WorkT = 361
                Assert.True(PumpUntil(Function() My.Forms.WorkForm.Visible))
                Dim reminder = My.Forms.WorkForm
                Assert.True(PumpUntil(Function() reminder.LLWorkT.Text = "6 Min"))

                main.TWorkT.Interval = 10
                reminder.BYes.PerformClick()
                Assert.True(reminder.IsDisposed)
                Assert.True(PumpUntil(Function() My.Forms.BreakForm.Visible))
                Assert.False(main.TWorkT.Enabled)
                Assert.True(main.TBreakT.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub BreakWindowCountsDownThenOkeyRunsTheNextRoundUntilTheLast()
        OnUiThread(
            Sub()
                ' Saved before the window opens, so it loads two rounds.
                My.Settings.SRound = 2
                My.Settings.Save()
                Dim main = OpenFast()
                main.BSet.PerformClick()
                ' The test expects the rounds to run on these: 3 s of work and a 90 s break, which
                ' the break window shows as 1 Min.
                main.RWorkT = 3
                main.RBreakT = 90
                main.BStartStop.PerformClick()
                Assert.True(PumpUntil(Function() main.LLRound.Text = "1"))
                ' Rounds left after each Okey: one more round, then none, and the count is set again.
                For Each round In {"0", "2"}
                    Assert.True(PumpUntil(Function() My.Forms.BreakForm.Visible))
                    Dim break = My.Forms.BreakForm
                    Assert.True(PumpUntil(Function() break.LLBreakT.Text = "1 Min"))
                    Assert.True(PumpUntil(Function() break.LLBreakT.Text = "Ended" And Not main.TBreakT.Enabled))
                    Assert.Equal("Your Break has", break.LLtextS.Text)
                    ' Hidden so that the next check shows Okey bringing the main window back.
                    main.Hide()
                    break.BOkey.PerformClick()
                    Assert.True(break.IsDisposed)
                    Assert.True(main.Visible)
                    Assert.True(PumpUntil(Function() main.LLRound.Text = round))
                Next
                Assert.Equal({"Start", "0 Min Paused"}, {main.BStartStop.Text, main.LLiveWorkT.Text})
                Assert.False(main.TWorkT.Enabled Or main.TBreakT.Enabled)

                ' Okey pressed as soon as "Ended" shows, before the break timer's next tick, still
                ' leaves the next round's work without a break window.
                main.RBreakT = 1
                main.TBreakT.Interval = 1000
                main.BStartStop.PerformClick()
                Assert.True(PumpUntil(Function() My.Forms.BreakForm.LLBreakT.Text = "Ended"))
                ' Ten minutes of work keep the next round from ending within the two-second check,
                ' so any break window seen there did not come from a finished work period.
                main.RWorkT = 600
                My.Forms.BreakForm.BOkey.PerformClick()
                Assert.False(PumpUntil(Function() My.Forms.BreakForm.Visible, 2))
            End Sub)
    End Sub

    <Fact>
    Sub MainLabelsShowWholeMinutesFromSixtySecondsBelowAndPausedSecondsUnderAMinute()
        OnUiThread(
            Sub()
                Dim main = My.Forms.SafetyBreak
                main.Show()
                For Each band In {(120, "1 Min"), (45, "44 secend")}
                    ' Each hand-raised tick takes a second off before writing the label: 120
                    ' becomes 119 and shows as 1 Min, and 45 becomes 44 and shows in seconds.
                    main.WorkT = band.Item1
                    main.BreakT = band.Item1
                    Raise(main.TWorkT, "OnTick")
                    Raise(main.TBreakT, "OnTick")
                    Assert.Equal({band.Item2, band.Item2}, {main.LLiveWorkT.Text, main.LLiveBreakT.Text})
                Next

                main.BSet.PerformClick()
                main.BStartStop.PerformClick()
                main.WorkT = 45
                main.BreakT = 30
                main.BStartStop.PerformClick()
                ' Pausing writes the counters as they stand, with no tick, so 45 and 30 show
                ' unchanged.
                Assert.Equal({"45 secend Paused", "30 secend Paused"}, {main.LLiveWorkT.Text, main.LLiveBreakT.Text})

                main.WorkT = 0
                ' Raise runs the tick handler whether or not the timer is enabled; enabling it
                ' here lets the check see the handler switch it off.
                main.TWorkT.Enabled = True
                Raise(main.TWorkT, "OnTick")
                ' A tick at zero work ends the work period: the break window is up, the break
                ' timer is on and the work timer is off.
                Assert.True(My.Forms.BreakForm.Visible And main.TBreakT.Enabled And Not main.TWorkT.Enabled)
                main.BreakT = 0
                Raise(main.TBreakT, "OnTick")
                Assert.False(main.TBreakT.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub ReminderAndBreakWindowsShowWholeMinutesFromSixtySecondsBelowThenTheEnd()
        OnUiThread(
            Sub()
                Dim main = My.Forms.SafetyBreak
                main.Show()
                Dim reminder = My.Forms.WorkForm
                reminder.Show()
                For Each band In {(119, "1 Min"), (2, "2 secend")}
                    main.WorkT = band.Item1
                    ' Unlike the main window's tick, this one shows main.WorkT without taking a
                    ' second off: 2 shows as 2 secend.
                    Raise(reminder.TReferash, "OnTick")
                    Assert.Equal(band.Item2, reminder.LLWorkT.Text)
                Next
                main.WorkT = 1
                Raise(reminder.TReferash, "OnTick")
                ' The reminder ends at 1 s left and disposes itself on that tick, while the break
                ' window below ends only at 0.
                Assert.Equal("Ended", reminder.LLWorkT.Text)
                Assert.True(reminder.IsDisposed)

                Dim break = My.Forms.BreakForm
                break.Show()
                For Each band In {(60, "1 Min"), (1, "1 secend")}
                    main.BreakT = band.Item1
                    Raise(break.TReferash, "OnTick")
                    Assert.Equal(band.Item2, break.LLBreakT.Text)
                    ' While counting, the break window shows PBCloseD and keeps Okey disabled; at
                    ' the end these swap.
                    Assert.True(break.PBCloseD.Visible And Not break.BOkey.Enabled)
                Next
                main.BreakT = 0
                Raise(break.TReferash, "OnTick")
                Assert.Equal({"Your Break has", "Ended"}, {break.LLtextS.Text, break.LLBreakT.Text})
                Assert.True(break.BOkey.Enabled And Not break.PBCloseD.Visible)
            End Sub)
    End Sub
End Class
