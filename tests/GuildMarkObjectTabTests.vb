''' <summary>
''' Checks that the guild mark tab draws GBY and repaints its background, and that without GBY it
''' shows nothing and saves nothing. Also checks that the object tab's arrows step through a file's
''' frames and wrap round at both ends.
''' </summary>
Public Class GuildMarkObjectTabTests

    <Fact>
    Public Sub GuildMarkTabDrawsGbyAndRedrawsItOverAColour()
        Using G As New Game()
            G.Tab(5)
            G.AssertFrame(G.Shot(), "Data\GBY", 0)
            G.Form.BackGroundColorBlackButton.PerformClick()
            Dim Shot As Bitmap = G.Shot()
            G.AssertFrame(Shot, "Data\GBY", 0)
            ' After the black button, the bar still shows and the corner pixel reads black.
            Assert.Equal(Color.Black.ToArgb(), Shot.GetPixel(0, 0).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub GuildMarkTabWithoutItsFileLeavesTheBoxAtOnePixelAndSavesNothing()
        ' Game deletes Data\GBY.spr.NCS after writing the folder and before the form opens.
        Using G As New Game("Data\GBY")
            G.Tab(5)
            Assert.Equal(New Size(1, 1), G.Form.PictureBox1.Size)
            G.Form.GuildMarkSaveTextBox.Text = "mark"
            G.Form.GuildMarkSaveButton.PerformClick()
            G.Settle()
            ' The relative path is resolved against Work, which Game made the current directory,
            ' where a save would land.
            Assert.False(File.Exists("mark.bmp"))
            Assert.DoesNotContain("mark.bmp", G.Form.ToolStripStatusLabel1.Text)
        End Using
    End Sub

    ' The arrows step through the file's frames and wrap past either end.
    <Fact>
    Public Sub ObjectTabArrowsStepThroughTheFramesOfAFile()
        Using G As New Game()
            G.Tab(7)
            ' The file shown is found from the list box's path, with the extension removed, as the
            ' name in the list.
            Dim Name As String = "Object\" & Path.GetFileName(G.Form.ObjectNameListBox.Text).Replace(".spr.NCS", "")
            Assert.Equal("1/12", G.Form.ObjectFrameTextBox.Text)
            G.Form.ObjectFrameRightArrowButton.PerformClick()
            Assert.Equal("2/12", G.Form.ObjectFrameTextBox.Text)
            G.AssertFrame(G.Shot(), Name, 1)
            G.Form.ObjectFrameLeftArrowButton.PerformClick()
            G.Form.ObjectFrameLeftArrowButton.PerformClick()
            ' Two left clicks from 2/12 pass frame 1 and wrap to 12/12.
            Assert.Equal("12/12", G.Form.ObjectFrameTextBox.Text)
            G.AssertFrame(G.Shot(), Name, 11)
            G.Form.ObjectFrameRightArrowButton.PerformClick()
            ' One right click from the last frame wraps back to 1/12.
            Assert.Equal("1/12", G.Form.ObjectFrameTextBox.Text)
        End Using
    End Sub

End Class
