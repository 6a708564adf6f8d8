Public Class MapTabTests

    <Fact>
    Public Sub FirstViewDrawsTheFirstPlantAndAWellDrawsItsFile()
        Using G As New Game()
            G.Tab(6)
            G.AssertFrame(G.Shot(), "Object\h-woodt12", 0)
            G.Form.MapNameBuildingComboBox.SelectedItem = "井戸"
            G.AssertFrame(G.Shot(), "Object\SASW01", 0)
        End Using
    End Sub

End Class
