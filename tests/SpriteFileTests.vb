Public Class SpriteFileTests

    ' GetSpriteInf takes a whole sprite file and refuses a missing file, a short file, a file
    ' without its mark and a frame past the last.
    <Fact>
    Public Sub GetSpriteInfReadsAFrameAndRefusesWhatIsNoFrame()
        Using G As New Game()
            Dim Good As String = Path.Combine(G.Work, "good.spr.NCS")
            standin.StandIn.WriteSprite(Good, 2, 0)
            Dim Bytes() As Byte = File.ReadAllBytes(Good)
            Dim Info As New Form1.SpriteInf

            Assert.True(G.Form.GetSpriteInf(Good, 1, Info))
            Assert.Equal(standin.StandIn.BarWidth, Info.Width)
            Assert.Equal(standin.StandIn.BarHeight, Info.Height)
            Assert.Equal(2, Info.ImageNum)

            Assert.False(G.Form.GetSpriteInf(Good, 2, Info))
            Assert.False(G.Form.GetSpriteInf(Path.Combine(G.Work, "none.spr.NCS"), 0, Info))
            File.WriteAllBytes(Good, Bytes.Take(119).ToArray())
            Assert.False(G.Form.GetSpriteInf(Good, 0, Info))
            Bytes(0) = AscW("W")
            File.WriteAllBytes(Good, Bytes)
            Assert.False(G.Form.GetSpriteInf(Good, 0, Info))
        End Using
    End Sub

End Class
