''' <summary>
''' Shows the about box through its default instance and checks its labels, its OK button and the
''' page it hands to the browser, then drags it by its title label and hovers its close images. The
''' browser is replaced by a shell script that the test expects to be reached through the BROWSER
''' variable. The script writes the address it is given into a temp file, which the test polls once
''' the UI thread has finished.
''' </summary>
Public Class AboutTests

    <Fact>
    Sub AboutBoxShowsTheAssemblyAndLearnMoreHandsThePageToTheBrowser()
        Dim opened = IO.Path.GetTempFileName()
        Dim browser = IO.Path.GetTempFileName()
        ' The script overwrites the empty temp file with its first argument, so the file stays
        ' empty until the page arrives.
        IO.File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" > " & opened & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", browser)
        OnUiThread(
            Sub()
                ' Started by mono, the program is the entry assembly that My.Application.Info reads; here
                ' the test runner is, so Info is pointed at the program.
                GetType(ApplicationServices.ApplicationBase).GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                    First(Function(field) field.FieldType Is GetType(ApplicationServices.AssemblyInfo)).
                    SetValue(My.Application, New ApplicationServices.AssemblyInfo(GetType(AboutSB).Assembly))
                Dim about = My.Forms.AboutSB
                about.Show()
                Assert.Equal({"Safety Break", "Version 2.0.0.0", "Copyright © Safety Break", "Safety Break",
                              "A work and break timer that reminds you to take your breaks."},
                             {about.LabelProductName.Text, about.LabelVersion.Text, about.LabelCopyright.Text,
                              about.LabelCompanyName.Text, about.TextBoxDescription.Text})
                about.OKButton.PerformClick()
                Assert.True(about.IsDisposed)
            End Sub)
        ' The script runs as its own process, so this poll happens on the test thread after the
        ' forms are gone, with PumpUntil's default ten seconds.
        Assert.True(PumpUntil(Function() IO.File.ReadAllText(opened) <> ""))
        ' Trim drops the newline that echo appends after the address.
        Assert.Equal("https://author.example", IO.File.ReadAllText(opened).Trim())
    End Sub

    <Fact>
    Sub AboutBoxIsDraggedByItsTitleLabelAndItsCloseImageSwapsOnHover()
        OnUiThread(
            Sub()
                Dim about = My.Forms.AboutSB
                about.Show()
                Dim start = about.Location
                ' The label's location is relative to the form, so PointToScreen turns it into a
                ' screen point 5 px inside the label.
                Cursor.Position = about.PointToScreen(about.LFormName.Location + New Size(5, 5))
                Raise(about.LFormName, "OnMouseDown")
                ' Raise passes mouse arguments at (0, 0), so for the drag the test relies on these
                ' cursor moves alone.
                Cursor.Position += New Size(40, 30)
                Raise(about.LFormName, "OnMouseMove")
                Raise(about.LFormName, "OnMouseUp")
                Cursor.Position += New Size(25, 25)
                Raise(about.LFormName, "OnMouseMove")
                ' Only the 40, 30 move made while the button was down counts; the 25, 25 move
                ' after OnMouseUp must leave the form where it is.
                Assert.Equal(start + New Size(40, 30), about.Location)

                Raise(about.PBCloseL, "OnMouseMove")
                Assert.True(about.PBCloseH.Visible And Not about.PBCloseL.Visible)
                Raise(about.PBCloseH, "OnMouseLeave")
                Assert.True(about.PBCloseL.Visible And Not about.PBCloseH.Visible)
            End Sub)
    End Sub
End Class
