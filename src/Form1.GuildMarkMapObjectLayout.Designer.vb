Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeGuildMarkMapObjectLayout()
        Me.ItemNameMaterialLabel.Name = "ItemNameMaterialLabel"
        Me.ItemNameMaterialLabel.Size = New System.Drawing.Size(29, 12)
        Me.ItemNameMaterialLabel.TabIndex = 8
        Me.ItemNameMaterialLabel.Text = "素材"
        '
        'ItemNameEventLabel
        '
        Me.ItemNameEventLabel.AutoSize = True
        Me.ItemNameEventLabel.Location = New System.Drawing.Point(6, 306)
        Me.ItemNameEventLabel.Name = "ItemNameEventLabel"
        Me.ItemNameEventLabel.Size = New System.Drawing.Size(53, 12)
        Me.ItemNameEventLabel.TabIndex = 14
        Me.ItemNameEventLabel.Text = "イベント"
        '
        'ItemNameSoulLabel
        '
        Me.ItemNameSoulLabel.AutoSize = True
        Me.ItemNameSoulLabel.Location = New System.Drawing.Point(6, 154)
        Me.ItemNameSoulLabel.Name = "ItemNameSoulLabel"
        Me.ItemNameSoulLabel.Size = New System.Drawing.Size(41, 12)
        Me.ItemNameSoulLabel.TabIndex = 6
        Me.ItemNameSoulLabel.Text = "ソウル"
        '
        'ItemNameJewelLabel
        '
        Me.ItemNameJewelLabel.AutoSize = True
        Me.ItemNameJewelLabel.Location = New System.Drawing.Point(6, 116)
        Me.ItemNameJewelLabel.Name = "ItemNameJewelLabel"
        Me.ItemNameJewelLabel.Size = New System.Drawing.Size(29, 12)
        Me.ItemNameJewelLabel.TabIndex = 4
        Me.ItemNameJewelLabel.Text = "宝石"
        '
        'ItemNameGeneralLabel
        '
        Me.ItemNameGeneralLabel.AutoSize = True
        Me.ItemNameGeneralLabel.Location = New System.Drawing.Point(6, 268)
        Me.ItemNameGeneralLabel.Name = "ItemNameGeneralLabel"
        Me.ItemNameGeneralLabel.Size = New System.Drawing.Size(29, 12)
        Me.ItemNameGeneralLabel.TabIndex = 12
        Me.ItemNameGeneralLabel.Text = "一般"
        '
        'ItemNameMedicineAlchemyLabel
        '
        Me.ItemNameMedicineAlchemyLabel.AutoSize = True
        Me.ItemNameMedicineAlchemyLabel.Location = New System.Drawing.Point(6, 78)
        Me.ItemNameMedicineAlchemyLabel.Name = "ItemNameMedicineAlchemyLabel"
        Me.ItemNameMedicineAlchemyLabel.Size = New System.Drawing.Size(29, 12)
        Me.ItemNameMedicineAlchemyLabel.TabIndex = 2
        Me.ItemNameMedicineAlchemyLabel.Text = "錬金"
        '
        'ItemNameDyeLabel
        '
        Me.ItemNameDyeLabel.AutoSize = True
        Me.ItemNameDyeLabel.Location = New System.Drawing.Point(6, 230)
        Me.ItemNameDyeLabel.Name = "ItemNameDyeLabel"
        Me.ItemNameDyeLabel.Size = New System.Drawing.Size(29, 12)
        Me.ItemNameDyeLabel.TabIndex = 10
        Me.ItemNameDyeLabel.Text = "染料"
        '
        'ItemNameMedicineLabel
        '
        Me.ItemNameMedicineLabel.AutoSize = True
        Me.ItemNameMedicineLabel.Location = New System.Drawing.Point(6, 40)
        Me.ItemNameMedicineLabel.Name = "ItemNameMedicineLabel"
        Me.ItemNameMedicineLabel.Size = New System.Drawing.Size(17, 12)
        Me.ItemNameMedicineLabel.TabIndex = 0
        Me.ItemNameMedicineLabel.Text = "薬"
        '
        'TabPageGuildMark
        '
        Me.TabPageGuildMark.Controls.Add(Me.GuildMarkSaveGroupBox)
        Me.TabPageGuildMark.Controls.Add(Me.GuildMarkNameGroupBox)
        Me.TabPageGuildMark.Location = New System.Drawing.Point(4, 24)
        Me.TabPageGuildMark.Name = "TabPageGuildMark"
        Me.TabPageGuildMark.Size = New System.Drawing.Size(645, 419)
        Me.TabPageGuildMark.TabIndex = 5
        Me.TabPageGuildMark.Text = "ギルドマーク"
        Me.TabPageGuildMark.UseVisualStyleBackColor = True
        '
        'GuildMarkSaveGroupBox
        '
        Me.GuildMarkSaveGroupBox.Controls.Add(Me.GuildMarkSavePanel)
        Me.GuildMarkSaveGroupBox.Controls.Add(Me.GuildMarkSaveButton)
        Me.GuildMarkSaveGroupBox.Controls.Add(Me.GuildMarkSaveTextBox)
        Me.GuildMarkSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.GuildMarkSaveGroupBox.Name = "GuildMarkSaveGroupBox"
        Me.GuildMarkSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.GuildMarkSaveGroupBox.TabIndex = 1
        Me.GuildMarkSaveGroupBox.TabStop = False
        Me.GuildMarkSaveGroupBox.Text = "保存"
        '
        'GuildMarkSavePanel
        '
        Me.GuildMarkSavePanel.Controls.Add(Me.GuildMarkSaveBmpRadioButton)
        Me.GuildMarkSavePanel.Controls.Add(Me.GuildMarkSavePngRadioButton)
        Me.GuildMarkSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.GuildMarkSavePanel.Name = "GuildMarkSavePanel"
        Me.GuildMarkSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.GuildMarkSavePanel.TabIndex = 11
        '
        'GuildMarkSaveBmpRadioButton
        '
        Me.GuildMarkSaveBmpRadioButton.AutoSize = True
        Me.GuildMarkSaveBmpRadioButton.Checked = True
        Me.GuildMarkSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.GuildMarkSaveBmpRadioButton.Name = "GuildMarkSaveBmpRadioButton"
        Me.GuildMarkSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.GuildMarkSaveBmpRadioButton.TabIndex = 0
        Me.GuildMarkSaveBmpRadioButton.TabStop = True
        Me.GuildMarkSaveBmpRadioButton.Text = "BMP"
        Me.GuildMarkSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'GuildMarkSavePngRadioButton
        '
        Me.GuildMarkSavePngRadioButton.AutoSize = True
        Me.GuildMarkSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.GuildMarkSavePngRadioButton.Name = "GuildMarkSavePngRadioButton"
        Me.GuildMarkSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.GuildMarkSavePngRadioButton.TabIndex = 1
        Me.GuildMarkSavePngRadioButton.Text = "PNG"
        Me.GuildMarkSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'GuildMarkSaveButton
        '
        Me.GuildMarkSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.GuildMarkSaveButton.Name = "GuildMarkSaveButton"
        Me.GuildMarkSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.GuildMarkSaveButton.TabIndex = 2
        Me.GuildMarkSaveButton.Text = "撮影"
        Me.GuildMarkSaveButton.UseVisualStyleBackColor = True
        '
        'GuildMarkSaveTextBox
        '
        Me.GuildMarkSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.GuildMarkSaveTextBox.Name = "GuildMarkSaveTextBox"
        Me.GuildMarkSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.GuildMarkSaveTextBox.TabIndex = 0
        '
        'GuildMarkNameGroupBox
        '
        Me.GuildMarkNameGroupBox.Controls.Add(Me.GuildMarkNameListBox)
        Me.GuildMarkNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.GuildMarkNameGroupBox.Name = "GuildMarkNameGroupBox"
        Me.GuildMarkNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.GuildMarkNameGroupBox.TabIndex = 0
        Me.GuildMarkNameGroupBox.TabStop = False
        Me.GuildMarkNameGroupBox.Text = "ギルドマーク"
        '
        'GuildMarkNameListBox
        '
        Me.GuildMarkNameListBox.FormattingEnabled = True
        Me.GuildMarkNameListBox.Items.AddRange(New Object() {"GBY"})
        Me.GuildMarkNameListBox.ItemHeight = 12
        Me.GuildMarkNameListBox.Location = New System.Drawing.Point(6, 18)
        Me.GuildMarkNameListBox.Name = "GuildMarkNameListBox"
        Me.GuildMarkNameListBox.Size = New System.Drawing.Size(174, 388)
        Me.GuildMarkNameListBox.TabIndex = 0
        '
        'TabPageMap
        '
        Me.TabPageMap.Controls.Add(Me.MapNameGroupBox)
        Me.TabPageMap.Controls.Add(Me.MapSaveGroupBox)
        Me.TabPageMap.Location = New System.Drawing.Point(4, 24)
        Me.TabPageMap.Name = "TabPageMap"
        Me.TabPageMap.Size = New System.Drawing.Size(645, 419)
        Me.TabPageMap.TabIndex = 6
        Me.TabPageMap.Text = "マップチップ"
        Me.TabPageMap.UseVisualStyleBackColor = True
        '
        'MapNameGroupBox
        '
        Me.MapNameGroupBox.Controls.Add(Me.MapNameBuildingComboBox)
        Me.MapNameGroupBox.Controls.Add(Me.MapNameToolComboBox)
        Me.MapNameGroupBox.Controls.Add(Me.MapNameFigureComboBox)
        Me.MapNameGroupBox.Controls.Add(Me.MapNamePlantComboBox)
        Me.MapNameGroupBox.Controls.Add(Me.MapNameBuildingLabel)
        Me.MapNameGroupBox.Controls.Add(Me.MapNameToolLabel)
        Me.MapNameGroupBox.Controls.Add(Me.MapNameFigureLabel)
        Me.MapNameGroupBox.Controls.Add(Me.MapNamePlantLabel)
        Me.MapNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.MapNameGroupBox.Name = "MapNameGroupBox"
        Me.MapNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.MapNameGroupBox.TabIndex = 0
        Me.MapNameGroupBox.TabStop = False
        Me.MapNameGroupBox.Text = "マップチップ"
        '
        'MapNameBuildingComboBox
        '
        Me.MapNameBuildingComboBox.FormattingEnabled = True
        Me.MapNameBuildingComboBox.Items.AddRange(New Object() {"井戸", "小屋１", "小屋２", "小屋３", "小屋４", "十字架１", "十字架２", "十字架３", "街灯１", "街灯２", "街灯３", "街灯４", "錬金調合鍋", "道しるべ１", "道しるべ２", "道しるべ３"})
        Me.MapNameBuildingComboBox.Location = New System.Drawing.Point(51, 150)
        Me.MapNameBuildingComboBox.Name = "MapNameBuildingComboBox"
        Me.MapNameBuildingComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MapNameBuildingComboBox.TabIndex = 7
        '
        'MapNameToolComboBox
        '
        Me.MapNameToolComboBox.FormattingEnabled = True
        Me.MapNameToolComboBox.Items.AddRange(New Object() {"二輪車１", "二輪車２", "二輪車３", "二輪車４", "二輪車５", "荷台１", "荷台２", "荷台３", "荷台４", "樽１", "樽２", "樽３", "樽４", "樽５", "樽６", "樽７", "樽積１", "樽積２", "箱１", "箱２", "柵１", "柵２", "柵３", "柵４", "シャベル１", "シャベル２", "シャベル３", "シャベル４", "ピッケル１", "ピッケル２", "ホウキ１", "ホウキ２", "桶１", "桶２", "桶３"})
        Me.MapNameToolComboBox.Location = New System.Drawing.Point(51, 112)
        Me.MapNameToolComboBox.Name = "MapNameToolComboBox"
        Me.MapNameToolComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MapNameToolComboBox.TabIndex = 5
        '
        'MapNameFigureComboBox
        '
        Me.MapNameFigureComboBox.FormattingEnabled = True
        Me.MapNameFigureComboBox.Items.AddRange(New Object() {"赤竜像", "人物像", "死神像１", "死神像２", "銅像台", "竜像", "半人半馬像", "美女像池", "鳥像池", "魔物像１", "魔物像２"})
        Me.MapNameFigureComboBox.Location = New System.Drawing.Point(51, 74)
        Me.MapNameFigureComboBox.Name = "MapNameFigureComboBox"
        Me.MapNameFigureComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MapNameFigureComboBox.TabIndex = 3
        '
        'MapNamePlantComboBox
        '
        Me.MapNamePlantComboBox.FormattingEnabled = True
        Me.MapNamePlantComboBox.Items.AddRange(New Object() {"草１", "草２", "草３", "草４", "花１", "花２", "花３", "花壇１", "花壇２", "花壇３", "花壇４", "木１", "木２", "木３", "木４", "木５", "木６", "木７", "木８", "木９", "木１０", "木１１", "木１２", "木１３", "木１４", "木１５", "木１６", "木１７", "木１８", "木１９", "木２０", "木２１", "木２２", "木２３", "木２４", "木２５", "木２６", "木２７", "木２８", "林１", "林２"})
        Me.MapNamePlantComboBox.Location = New System.Drawing.Point(51, 36)
        Me.MapNamePlantComboBox.Name = "MapNamePlantComboBox"
        Me.MapNamePlantComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MapNamePlantComboBox.TabIndex = 1
        '
        'MapNameBuildingLabel
        '
        Me.MapNameBuildingLabel.AutoSize = True
        Me.MapNameBuildingLabel.Location = New System.Drawing.Point(6, 154)
        Me.MapNameBuildingLabel.Name = "MapNameBuildingLabel"
        Me.MapNameBuildingLabel.Size = New System.Drawing.Size(29, 12)
        Me.MapNameBuildingLabel.TabIndex = 6
        Me.MapNameBuildingLabel.Text = "建物"
        '
        'MapNameToolLabel
        '
        Me.MapNameToolLabel.AutoSize = True
        Me.MapNameToolLabel.Location = New System.Drawing.Point(6, 116)
        Me.MapNameToolLabel.Name = "MapNameToolLabel"
        Me.MapNameToolLabel.Size = New System.Drawing.Size(29, 12)
        Me.MapNameToolLabel.TabIndex = 4
        Me.MapNameToolLabel.Text = "道具"
        '
        'MapNameFigureLabel
        '
        Me.MapNameFigureLabel.AutoSize = True
        Me.MapNameFigureLabel.Location = New System.Drawing.Point(6, 78)
        Me.MapNameFigureLabel.Name = "MapNameFigureLabel"
        Me.MapNameFigureLabel.Size = New System.Drawing.Size(17, 12)
        Me.MapNameFigureLabel.TabIndex = 2
        Me.MapNameFigureLabel.Text = "像"
        '
        'MapNamePlantLabel
        '
        Me.MapNamePlantLabel.AutoSize = True
        Me.MapNamePlantLabel.Location = New System.Drawing.Point(6, 40)
        Me.MapNamePlantLabel.Name = "MapNamePlantLabel"
        Me.MapNamePlantLabel.Size = New System.Drawing.Size(29, 12)
        Me.MapNamePlantLabel.TabIndex = 0
        Me.MapNamePlantLabel.Text = "植物"
        '
        'MapSaveGroupBox
        '
        Me.MapSaveGroupBox.Controls.Add(Me.MapSavePanel)
        Me.MapSaveGroupBox.Controls.Add(Me.MapSaveButton)
        Me.MapSaveGroupBox.Controls.Add(Me.MapSaveTextBox)
        Me.MapSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.MapSaveGroupBox.Name = "MapSaveGroupBox"
        Me.MapSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.MapSaveGroupBox.TabIndex = 1
        Me.MapSaveGroupBox.TabStop = False
        Me.MapSaveGroupBox.Text = "保存"
        '
        'MapSavePanel
        '
        Me.MapSavePanel.Controls.Add(Me.MapSaveBmpRadioButton)
        Me.MapSavePanel.Controls.Add(Me.MapSavePngRadioButton)
        Me.MapSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.MapSavePanel.Name = "MapSavePanel"
        Me.MapSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.MapSavePanel.TabIndex = 11
        '
        'MapSaveBmpRadioButton
        '
        Me.MapSaveBmpRadioButton.AutoSize = True
        Me.MapSaveBmpRadioButton.Checked = True
        Me.MapSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.MapSaveBmpRadioButton.Name = "MapSaveBmpRadioButton"
        Me.MapSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.MapSaveBmpRadioButton.TabIndex = 0
        Me.MapSaveBmpRadioButton.TabStop = True
        Me.MapSaveBmpRadioButton.Text = "BMP"
        Me.MapSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'MapSavePngRadioButton
        '
        Me.MapSavePngRadioButton.AutoSize = True
        Me.MapSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.MapSavePngRadioButton.Name = "MapSavePngRadioButton"
        Me.MapSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.MapSavePngRadioButton.TabIndex = 1
        Me.MapSavePngRadioButton.Text = "PNG"
        Me.MapSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'MapSaveButton
        '
        Me.MapSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.MapSaveButton.Name = "MapSaveButton"
        Me.MapSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.MapSaveButton.TabIndex = 2
        Me.MapSaveButton.Text = "撮影"
        Me.MapSaveButton.UseVisualStyleBackColor = True
        '
        'MapSaveTextBox
        '
        Me.MapSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.MapSaveTextBox.Name = "MapSaveTextBox"
        Me.MapSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.MapSaveTextBox.TabIndex = 0
        '
        'TabPageObject
        '
        Me.TabPageObject.Controls.Add(Me.ObjectFrameGroupBox)
        Me.TabPageObject.Controls.Add(Me.ObjectSaveGroupBox)
        Me.TabPageObject.Controls.Add(Me.ObjectNameGroupBox)
        Me.TabPageObject.Location = New System.Drawing.Point(4, 24)
        Me.TabPageObject.Name = "TabPageObject"
        Me.TabPageObject.Size = New System.Drawing.Size(645, 419)
        Me.TabPageObject.TabIndex = 7
        Me.TabPageObject.Text = "マップオブジェクト"
        Me.TabPageObject.UseVisualStyleBackColor = True
        '
        'ObjectFrameGroupBox
        '
        Me.ObjectFrameGroupBox.Controls.Add(Me.ObjectFrameRightArrowButton)
        Me.ObjectFrameGroupBox.Controls.Add(Me.ObjectFrameLeftArrowButton)
        Me.ObjectFrameGroupBox.Controls.Add(Me.ObjectFrameTextBox)
        Me.ObjectFrameGroupBox.Location = New System.Drawing.Point(195, 5)
        Me.ObjectFrameGroupBox.Name = "ObjectFrameGroupBox"
        Me.ObjectFrameGroupBox.Size = New System.Drawing.Size(136, 83)
        Me.ObjectFrameGroupBox.TabIndex = 1
        Me.ObjectFrameGroupBox.TabStop = False
        Me.ObjectFrameGroupBox.Text = "コマ"
        '
        'ObjectFrameRightArrowButton
        '
        Me.ObjectFrameRightArrowButton.Location = New System.Drawing.Point(107, 33)
        Me.ObjectFrameRightArrowButton.Name = "ObjectFrameRightArrowButton"
        Me.ObjectFrameRightArrowButton.Size = New System.Drawing.Size(26, 26)
        Me.ObjectFrameRightArrowButton.TabIndex = 2
        Me.ObjectFrameRightArrowButton.Text = "→"
        Me.ObjectFrameRightArrowButton.UseVisualStyleBackColor = True
        '
        'ObjectFrameLeftArrowButton
        '
        Me.ObjectFrameLeftArrowButton.Location = New System.Drawing.Point(81, 33)
        Me.ObjectFrameLeftArrowButton.Name = "ObjectFrameLeftArrowButton"
        Me.ObjectFrameLeftArrowButton.Size = New System.Drawing.Size(26, 26)
        Me.ObjectFrameLeftArrowButton.TabIndex = 1
        Me.ObjectFrameLeftArrowButton.Text = "←"
        Me.ObjectFrameLeftArrowButton.UseVisualStyleBackColor = True
        '
        'ObjectFrameTextBox
        '
        Me.ObjectFrameTextBox.BackColor = System.Drawing.Color.White
        Me.ObjectFrameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ObjectFrameTextBox.Location = New System.Drawing.Point(5, 33)
        Me.ObjectFrameTextBox.Name = "ObjectFrameTextBox"
        Me.ObjectFrameTextBox.ReadOnly = True
        Me.ObjectFrameTextBox.Size = New System.Drawing.Size(75, 26)
        Me.ObjectFrameTextBox.TabIndex = 0
        Me.ObjectFrameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ObjectSaveGroupBox
        '
        Me.ObjectSaveGroupBox.Controls.Add(Me.ObjectSavePanel)
        Me.ObjectSaveGroupBox.Controls.Add(Me.ObjectSaveButton)
        Me.ObjectSaveGroupBox.Controls.Add(Me.ObjectSaveTextBox)
        Me.ObjectSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.ObjectSaveGroupBox.Name = "ObjectSaveGroupBox"
        Me.ObjectSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.ObjectSaveGroupBox.TabIndex = 3
        Me.ObjectSaveGroupBox.TabStop = False
        Me.ObjectSaveGroupBox.Text = "保存"
        '
        'ObjectSavePanel
        '
        Me.ObjectSavePanel.Controls.Add(Me.ObjectSaveBmpRadioButton)
        Me.ObjectSavePanel.Controls.Add(Me.ObjectSavePngRadioButton)
        Me.ObjectSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.ObjectSavePanel.Name = "ObjectSavePanel"
        Me.ObjectSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.ObjectSavePanel.TabIndex = 11
        '
        'ObjectSaveBmpRadioButton
        '
        Me.ObjectSaveBmpRadioButton.AutoSize = True
        Me.ObjectSaveBmpRadioButton.Checked = True
        Me.ObjectSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.ObjectSaveBmpRadioButton.Name = "ObjectSaveBmpRadioButton"
        Me.ObjectSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.ObjectSaveBmpRadioButton.TabIndex = 0
        Me.ObjectSaveBmpRadioButton.TabStop = True
        Me.ObjectSaveBmpRadioButton.Text = "BMP"
        Me.ObjectSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'ObjectSavePngRadioButton
        '
        Me.ObjectSavePngRadioButton.AutoSize = True
        Me.ObjectSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.ObjectSavePngRadioButton.Name = "ObjectSavePngRadioButton"
        Me.ObjectSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.ObjectSavePngRadioButton.TabIndex = 1
        Me.ObjectSavePngRadioButton.Text = "PNG"
        Me.ObjectSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'ObjectSaveButton
        '
        Me.ObjectSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.ObjectSaveButton.Name = "ObjectSaveButton"
        Me.ObjectSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.ObjectSaveButton.TabIndex = 2
        Me.ObjectSaveButton.Text = "撮影"
        Me.ObjectSaveButton.UseVisualStyleBackColor = True
        '
        'ObjectSaveTextBox
        '
        Me.ObjectSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.ObjectSaveTextBox.Name = "ObjectSaveTextBox"
        Me.ObjectSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.ObjectSaveTextBox.TabIndex = 0
        '
        'ObjectNameGroupBox
        '
        Me.ObjectNameGroupBox.Controls.Add(Me.ObjectNameListBox)
        Me.ObjectNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.ObjectNameGroupBox.Name = "ObjectNameGroupBox"
        Me.ObjectNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.ObjectNameGroupBox.TabIndex = 0
        Me.ObjectNameGroupBox.TabStop = False
        Me.ObjectNameGroupBox.Text = "マップオブジェクト"
        '
        'ObjectNameListBox
        '
        Me.ObjectNameListBox.FormattingEnabled = True
        Me.ObjectNameListBox.ItemHeight = 12
        Me.ObjectNameListBox.Location = New System.Drawing.Point(6, 18)
        Me.ObjectNameListBox.Name = "ObjectNameListBox"
        Me.ObjectNameListBox.Size = New System.Drawing.Size(174, 388)
        Me.ObjectNameListBox.TabIndex = 0
    End Sub

End Class
