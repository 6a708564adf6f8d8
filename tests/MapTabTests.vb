Public Class MapTabTests

    <Fact>
    Public Sub FirstViewDrawsTheFirstPlantAndAWellDrawsItsFile()
        Using G As New Game()
            G.Tab(6)
            G.AssertFrame(G.Shot(), "Object\h-woodt12", 0)
            G.Form.MapNameBuildingComboBox.SelectedItem = "井戸"
            G.AssertFrame(G.Shot(), "Object\SASW01", 0)
            ' A plant whose file is missing shrinks the box; the save still has the shown sprite's size.
            G.Form.MapNamePlantComboBox.SelectedItem = "草２"
            Dim Shot As Bitmap = G.Shot()
            Assert.Equal(New Size(standin.StandIn.BarWidth, standin.StandIn.BarHeight), Shot.Size)
            G.AssertFrame(Shot, "Object\SASW01", 0)
        End Using
    End Sub

End Class
