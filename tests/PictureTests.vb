Public Class PictureTests

    ' A tile button puts the tile under the transparent pixels, a colour button puts a colour back.
    <Fact>
    Public Sub BackgroundButtonsRedrawOverATileThenAColour()
        Using G As New Game()
            G.Tab(6)
            G.Form.BackGroundImageButton03.PerformClick()
            Dim Shot As Bitmap = G.Shot()
            G.AssertFrame(Shot, "Object\h-woodt12", 0)
            Assert.Equal(valdevik.My.Resources.ImageBgButton03.GetPixel(0, 0).ToArgb(), Shot.GetPixel(0, standin.StandIn.BarHeight - 1).ToArgb())
            G.Form.BackGroundColorFuchsiaButton.PerformClick()
            Assert.Equal(G.Form.BackGroundColorFuchsiaButton.BackColor.ToArgb(), G.Shot().GetPixel(0, standin.StandIn.BarHeight - 1).ToArgb())
        End Using
    End Sub

    ' The save button writes the name in the box with the chosen format; F11 the next free
    ' G0000000 name.
    <Fact>
    Public Sub SaveButtonWritesTheChosenFormatAndF11TheNextFreeName()
        Using G As New Game()
            G.Tab(6)
            G.Form.MapSaveTextBox.Text = "plant"
            G.Form.MapSavePngRadioButton.Checked = True
            G.Form.MapSaveButton.PerformClick()
            Dim Png As Bitmap = G.Saved("plant.png")
            Assert.Equal("PNG", Text.Encoding.ASCII.GetString(File.ReadAllBytes("plant.png"), 1, 3))
            G.AssertFrame(Png, "Object\h-woodt12", 0)

            G.Form.MapSaveBmpRadioButton.Checked = True
            File.WriteAllText("G0000000.bmp", "")
            G.Form.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(G.Form, {New KeyEventArgs(Keys.F11)})
            Dim Bmp As Bitmap = G.Saved("G0000001.bmp")
            Assert.Equal("BM", Text.Encoding.ASCII.GetString(File.ReadAllBytes("G0000001.bmp"), 0, 2))
            G.AssertFrame(Bmp, "Object\h-woodt12", 0)
        End Using
    End Sub

End Class
