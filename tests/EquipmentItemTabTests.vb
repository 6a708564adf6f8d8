''' <summary>
''' Checks that the equipment tab picks the file and frame for each kind of gear, and that the item
''' tab draws plain and alchemy items at their own sizes. Each test selects a tab on a fresh Game
''' and checks the pixels of the shown tab's save.
''' </summary>
Public Class EquipmentItemTabTests

    <Fact>
    Public Sub EquipmentTabDrawsEachKindFromItsFile()
        Using G As New Game()
            G.Tab(3)
            G.AssertFrame(G.Shot(), "Data\Weapon", 0)
            G.Form.EquipmentNameWeaponComboBox.SelectedItem = "ロングソード"
            G.AssertFrame(G.Shot(), "Data\Weapon", 3)
            G.Form.EquipmentNameShieldComboBox.SelectedItem = "タワーシールド"
            ' A shield comes from the Shields file, separate from the weapons' file.
            G.AssertFrame(G.Shot(), "Data\Shields", 1)
            ' Colour and gender choose the armour's and the shoes' file.
            G.Form.EquipmentNameArmorColorComboBox.SelectedItem = "ピュア"
            G.Form.EquipmentNameArmorGenderFemaleRadioButton.Checked = True
            G.Form.EquipmentNameArmorComboBox.SelectedItem = "レザーアーマー"
            G.AssertFrame(G.Shot(), "Data\Armor101", 1)
            G.Form.EquipmentNameShoesColorComboBox.SelectedItem = "シルバー"
            G.Form.EquipmentNameShoesGenderFemaleRadioButton.Checked = True
            G.Form.EquipmentNameShoesComboBox.SelectedItem = "チェインブーツ"
            G.AssertFrame(G.Shot(), "Data\Shoes101", 1)
            G.Form.EquipmentNameRingComboBox.SelectedItem = "チャットリング"
            ' Rings and necklaces share eitem and differ only in frame. Frame 34 has a margin of
            ' 34 mod 16 = 2, so its bar starts at column 2.
            G.AssertFrame(G.Shot(), "Data\eitem", 13)
            G.Form.EquipmentNameNecklaceComboBox.SelectedItem = "攻撃のネックレス"
            G.AssertFrame(G.Shot(), "Data\eitem", 34)
        End Using
    End Sub

    ' A plain item is drawn as it is; an alchemy item is 2 pixels larger, with a copy one row down
    ' and two columns right.
    <Fact>
    Public Sub ItemTabDrawsPlainAndAlchemyItems()
        Using G As New Game()
            G.Tab(4)
            Dim Shot As Bitmap = G.Shot()
            ' A plain item is saved at exactly the bar's size, 32 by 24.
            Assert.Equal(New Size(standin.StandIn.BarWidth, standin.StandIn.BarHeight), Shot.Size)
            G.AssertFrame(Shot, "Data\hitem", 0)
            G.Form.ItemNameMedicineAlchemyComboBox.SelectedItem = "特効薬"
            Shot = G.Shot()
            ' An alchemy item grows to 34 by 26.
            Assert.Equal(New Size(standin.StandIn.BarWidth + 2, standin.StandIn.BarHeight + 2), Shot.Size)
            G.AssertFrame(Shot, "Data\hitem", 1)
            ' With Dx = 2 and Dy = BarRows, the point checked is column 1 + 2 = 3, on the row just
            ' below the first bar. Only the shifted copy covers that row, and column 2 there must
            ' not hold its ink.
            G.AssertFrame(Shot, "Data\hitem", 1, 2, standin.StandIn.BarRows)
        End Using
    End Sub

    <Fact>
    Public Sub JewelRouletteAmongTheGeneralItemsDrawsItsFrame()
        Using G As New Game()
            G.Tab(4)
            G.Form.ItemNameGeneralComboBox.SelectedItem = "宝石ルーレット"
            ' For frame 250 the check looks at column 250 mod 16 = 10.
            G.AssertFrame(G.Shot(), "Data\eitem", 250)
        End Using
    End Sub

End Class
