Public Class AboutTests

    <Fact>
    Sub AboutBoxIsDraggedByItsTitleLabelAndItsCloseImageSwapsOnHover()
        OnUiThread(
            Sub()
                Dim about = My.Forms.AboutSB
                about.Show()
                Dim start = about.Location
                Cursor.Position = about.PointToScreen(about.LFormName.Location + New Size(5, 5))
                Mouse(about.LFormName, "OnMouseDown")
                Cursor.Position += New Size(40, 30)
                Mouse(about.LFormName, "OnMouseMove")
                Mouse(about.LFormName, "OnMouseUp")
                Cursor.Position += New Size(25, 25)
                Mouse(about.LFormName, "OnMouseMove")
                Assert.Equal(start + New Size(40, 30), about.Location)

                Mouse(about.PBCloseL, "OnMouseMove")
                Assert.True(about.PBCloseH.Visible And Not about.PBCloseL.Visible)
                Mouse(about.PBCloseH, "OnMouseLeave")
                Assert.True(about.PBCloseL.Visible And Not about.PBCloseH.Visible)
            End Sub)
    End Sub
End Class
