''' <summary>
''' Checks that the monster and NPC tabs draw the sprite file and frame chosen by their combo boxes
''' and radio buttons. Each test opens a fresh Game and reads back the shown tab's save.
''' </summary>
Public Class CreatureTabTests

    ' The name and pose choose the file; the pose button and direction choose the frame.
    <Fact>
    Public Sub MonsterTabDrawsTheChosenMonsterPoseAndDirection()
        Using G As New Game()
            G.Tab(1)
            G.AssertFrame(G.Shot(), "Char\mon00000", 3)
            G.Form.MonsterNameKaComboBox.SelectedItem = "ゴブリン"
            G.Form.MonsterPoseComboBox.SelectedItem = "攻撃"
            G.Form.MonsterPoseRadioButton2.Checked = True
            G.Form.MonsterCornerLeftRadioButton.Checked = True
            ' The chosen attack pose changes the file to mon00401, and the pose button and left
            ' corner move it to frame 10, whose bar starts 10 pixels in.
            G.AssertFrame(G.Shot(), "Char\mon00401", 10)
        End Using
    End Sub

    <Fact>
    Public Sub NpcTabDrawsTheChosenNpcAndPose()
        Using G As New Game()
            G.Tab(2)
            G.AssertFrame(G.Shot(), "Char\npc0000", 3)
            G.Form.NpcNameClerkComboBox.SelectedItem = "武器屋"
            G.Form.NpcPoseComboBox.SelectedItem = "攻撃・動作"
            G.AssertFrame(G.Shot(), "Char\npc0101", 3)
        End Using
    End Sub

End Class
