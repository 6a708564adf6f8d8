''' <summary>
''' Checks the magic, song, trap, skill and other tabs of the effect sprites. The tests step frames
''' with the arrow buttons, check the one-based frame box, and then check that the saved or shown
''' picture holds that frame's bar.
''' </summary>
Public Class EffectTabTests

    <Fact>
    Public Sub MagicTabStepsFramesSavesAndShowsThePatternOfALevelTwoSpell()
        Using G As New Game()
            G.Tab(8)
            G.AssertFrame(G.Shot(), "Data\MEas0001", 0)
            ' The arrows and the save button sit on the form, where a user can reach them.
            Assert.Same(G.Form, G.Form.MagicFrameRightArrowButton.FindForm())
            Assert.Same(G.Form, G.Form.MagicSaveButton.FindForm())
            G.Form.MagicFrameRightArrowButton.PerformClick()
            ' The box counts from one, so frame index 1 reads 2/12.
            Assert.Equal("2/12", G.Form.MagicFrameTextBox.Text)
            G.AssertFrame(G.Shot(), "Data\MEas0001", 1)
            G.Form.MagicSaveTextBox.Text = "magic"
            G.Form.MagicSaveButton.PerformClick()
            ' Saved waits for the background worker before reading magic.bmp, so the file must
            ' hold frame 1, the frame shown when the button was clicked.
            G.AssertFrame(G.Saved("magic.bmp"), "Data\MEas0001", 1)

            G.Form.MagicNameFireComboBox.SelectedItem = "ファイアボール"
            ' After a spell is chosen, the pattern group is visible, and its second button
            ' switches the file from MEas0001 to MEas0310 at frame 0.
            Assert.True(G.Form.MagicPatternGroupBox.Visible)
            G.Form.MagicPatternRadioButton2.Checked = True
            G.AssertFrame(G.Shot(), "Data\MEas0310", 0)
        End Using
    End Sub

    <Fact>
    Public Sub SongTabStepsFramesAndSwitchesPattern()
        Using G As New Game()
            G.Tab(9)
            G.AssertFrame(G.Shot(), "Data\Eff007", 0)
            G.Form.SongFrameLeftArrowButton.PerformClick()
            ' Stepping left from the first frame wraps round to the last, 12/12, which is frame
            ' index 11 with an 11-pixel margin.
            Assert.Equal("12/12", G.Form.SongFrameTextBox.Text)
            G.AssertFrame(G.Shot(), "Data\Eff007", 11)
            G.Form.SongPatternRadioButton2.Checked = True
            G.AssertFrame(G.Shot(), "Data\Eff014", 0)
        End Using
    End Sub

    <Fact>
    Public Sub TrapTabDrawsTheChosenTrapAndStepsItsFrames()
        Using G As New Game()
            G.Tab(10)
            G.AssertFrame(G.Shot(), "Char\TRAP000", 0)
            G.Form.TrapNameComboBox.SelectedItem = "氷矢"
            G.Form.TrapFrameRightArrowButton.PerformClick()
            Assert.Equal("2/12", G.Form.TrapFrameTextBox.Text)
            ' The trap choice picks the file TRAP002, and the stepped frame index 1 is kept.
            G.AssertFrame(G.Shot(), "Char\TRAP002", 1)
        End Using
    End Sub

    <Fact>
    Public Sub SkillTabDrawsTheChosenSkill()
        Using G As New Game()
            G.Tab(11)
            G.AssertFrame(G.Shot(), "Data\JopSkill", 0)
            G.Form.SkillNameJobComboBox.SelectedItem = "斧"
            ' The job skills share one file, and the choice only moves the frame, from 0 to 1.
            G.AssertFrame(G.Shot(), "Data\JopSkill", 1)
        End Using
    End Sub

    ' The other tab's arrows find the list last chosen from its stored name.
    <Fact>
    Public Sub OtherTabStepsTheFramesOfTheChosenEffect()
        Using G As New Game()
            G.Tab(12)
            G.AssertFrame(G.Shot(), "Data\Eff000", 0)
            G.Form.OtherFrameRightArrowButton.PerformClick()
            Assert.Equal("2/12", G.Form.OtherFrameTextBox.Text)
            ' The right arrow steps the frame of Eff000, the effect shown when the tab opens.
            G.AssertFrame(G.Shot(), "Data\Eff000", 1)
        End Using
    End Sub

End Class
