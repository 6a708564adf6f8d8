''' <summary>
''' Checks that the player picture stacks its layers. Each layer file was written with its own band,
''' so every layer is checked at its own rows in one saved picture.
''' </summary>
Public Class PlayerTabTests

    ' Facing right with the first order is frame 3 of every layer.
    <Fact>
    Public Sub DrawsHairBodyAndLegsOfTheDefaultCharacter()
        Using G As New Game()
            ' Tab is not called, so the save is of the tab the form opens on.
            Dim Shot As Bitmap = G.Shot()
            G.AssertFrame(Shot, "Char\H0000000", 3)
            G.AssertFrame(Shot, "Char\B0000000", 3)
            G.AssertFrame(Shot, "Char\L0000000", 3)
        End Using
    End Sub

    <Fact>
    Public Sub DrawsWeaponAndShieldOfAnArmedPoseWithTheNextHairStyle()
        Using G As New Game()
            G.Form.PlayerPoseComboBox.SelectedItem = "片手攻撃"
            G.Form.PlayerTwoHandWeaponComboBox.SelectedItem = "ショートソード"
            G.Form.PlayerTwoHandShieldComboBox.SelectedItem = "ウッドシールド"
            G.Form.PlayerHairStyleRightArrowButton.PerformClick()
            ' One click of the right arrow moves the hair style label to 1, and the hair file
            ' becomes H0010001.
            Assert.Equal("1", G.Form.PlayerHairStyleLabel.Text)
            Dim Shot As Bitmap = G.Shot()
            For Each Layer As String In {"Char\H0010001", "Char\B0000001", "Char\L0000001", "Char\S0000001", "Char\W0010001"}
                G.AssertFrame(Shot, Layer, 3)
            Next
        End Using
    End Sub

End Class
