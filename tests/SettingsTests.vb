''' <summary>
''' Sets the up-downs for the three preset modes and the round count, saves them, and checks that
''' the settings hold seconds. It then checks that Default puts both the settings and the boxes
''' back.
''' </summary>
Public Class SettingsTests

    <Fact>
    Sub SaveStoresThePresetsInSecondsAndDefaultRestoresThem()
        OnUiThread(
            Sub()
                Dim main = My.Forms.SafetyBreak
                main.Show()
                main.TabControl1.SelectedTab = main.TPSetting
                Dim boxes = {main.NUDWProgress, main.NUDBProgress, main.NUDWSmart, main.NUDBSmart, main.NUDWEconomic, main.NUDBEconomic, main.NUDRound}
                Dim minutes = {20, 2, 25, 3, 50, 4, 3}
                For i = 0 To boxes.Length - 1
                    boxes(i).Value = minutes(i)
                Next
                ' A lambda, so each call rereads the settings after the click before it.
                Dim stored = Function() {My.Settings.SWProgress, My.Settings.SBProgress, My.Settings.SWSmart, My.Settings.SBSmart,
                                          My.Settings.SWEconomic, My.Settings.SBEconomic, My.Settings.SRound}
                main.SettingSave.PerformClick()
                ' Minutes times 60, so 20 becomes 1200, while the round count 3 is stored
                ' unchanged.
                Assert.Equal({1200, 120, 1500, 180, 3000, 240, 3}, stored())

                main.SettingDefault.PerformClick()
                Assert.Equal({1800, 60, 2700, 300, 3600, 300, 1}, stored())
                ' Decimal literals, since NumericUpDown.Value is Decimal; 30 is the 1800-second
                ' default shown in minutes.
                Assert.Equal({30D, 1D, 45D, 5D, 60D, 5D, 1D}, boxes.Select(Function(box) box.Value))
            End Sub)
    End Sub
End Class
