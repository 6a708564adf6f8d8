Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeMagicSongTrapSkillOtherLayout()

        '
        'TabPageMagic
        '
        Me.TabPageMagic.Controls.Add(Me.MagicSaveGroupBox)
        Me.TabPageMagic.Controls.Add(Me.MagicFrameGroupBox)
        Me.TabPageMagic.Controls.Add(Me.MagicPatternGroupBox)
        Me.TabPageMagic.Controls.Add(Me.MagicCornerGroupBox)
        Me.TabPageMagic.Controls.Add(Me.MagicNameGroupBox)
        Me.TabPageMagic.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPageMagic.Location = New System.Drawing.Point(4, 24)
        Me.TabPageMagic.Name = "TabPageMagic"
        Me.TabPageMagic.Size = New System.Drawing.Size(645, 419)
        Me.TabPageMagic.TabIndex = 8
        Me.TabPageMagic.Text = "魔法"
        Me.TabPageMagic.UseVisualStyleBackColor = True
        '
        'MagicSaveGroupBox
        '
        Me.MagicSaveGroupBox.Controls.Add(Me.MagicSavePanel)
        Me.MagicSaveGroupBox.Controls.Add(Me.MagicSaveButton)
        Me.MagicSaveGroupBox.Controls.Add(Me.MagicSaveTextBox)
        Me.MagicSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.MagicSaveGroupBox.Name = "MagicSaveGroupBox"
        Me.MagicSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.MagicSaveGroupBox.TabIndex = 3
        Me.MagicSaveGroupBox.TabStop = False
        Me.MagicSaveGroupBox.Text = "保存"
        '
        'MagicSavePanel
        '
        Me.MagicSavePanel.Controls.Add(Me.MagicSaveBmpRadioButton)
        Me.MagicSavePanel.Controls.Add(Me.MagicSavePngRadioButton)
        Me.MagicSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.MagicSavePanel.Name = "MagicSavePanel"
        Me.MagicSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.MagicSavePanel.TabIndex = 11
        '
        'MagicSaveBmpRadioButton
        '
        Me.MagicSaveBmpRadioButton.AutoSize = True
        Me.MagicSaveBmpRadioButton.Checked = True
        Me.MagicSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.MagicSaveBmpRadioButton.Name = "MagicSaveBmpRadioButton"
        Me.MagicSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.MagicSaveBmpRadioButton.TabIndex = 0
        Me.MagicSaveBmpRadioButton.TabStop = True
        Me.MagicSaveBmpRadioButton.Text = "BMP"
        Me.MagicSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'MagicSavePngRadioButton
        '
        Me.MagicSavePngRadioButton.AutoSize = True
        Me.MagicSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.MagicSavePngRadioButton.Name = "MagicSavePngRadioButton"
        Me.MagicSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.MagicSavePngRadioButton.TabIndex = 1
        Me.MagicSavePngRadioButton.Text = "PNG"
        Me.MagicSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'MagicSaveButton
        '
        Me.MagicSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.MagicSaveButton.Name = "MagicSaveButton"
        Me.MagicSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.MagicSaveButton.TabIndex = 2
        Me.MagicSaveButton.Text = "撮影"
        Me.MagicSaveButton.UseVisualStyleBackColor = True
        '
        'MagicSaveTextBox
        '
        Me.MagicSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.MagicSaveTextBox.Name = "MagicSaveTextBox"
        Me.MagicSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.MagicSaveTextBox.TabIndex = 0
        '
        'MagicFrameGroupBox
        '
        Me.MagicFrameGroupBox.Controls.Add(Me.MagicFrameRightArrowButton)
        Me.MagicFrameGroupBox.Controls.Add(Me.MagicFrameLeftArrowButton)
        Me.MagicFrameGroupBox.Controls.Add(Me.MagicFrameTextBox)
        Me.MagicFrameGroupBox.Location = New System.Drawing.Point(195, 5)
        Me.MagicFrameGroupBox.Name = "MagicFrameGroupBox"
        Me.MagicFrameGroupBox.Size = New System.Drawing.Size(136, 83)
        Me.MagicFrameGroupBox.TabIndex = 1
        Me.MagicFrameGroupBox.TabStop = False
        Me.MagicFrameGroupBox.Text = "コマ"
        '
        'MagicFrameRightArrowButton
        '
        Me.MagicFrameRightArrowButton.Location = New System.Drawing.Point(107, 33)
        Me.MagicFrameRightArrowButton.Name = "MagicFrameRightArrowButton"
        Me.MagicFrameRightArrowButton.Size = New System.Drawing.Size(26, 26)
        Me.MagicFrameRightArrowButton.TabIndex = 2
        Me.MagicFrameRightArrowButton.Text = "→"
        Me.MagicFrameRightArrowButton.UseVisualStyleBackColor = True
        '
        'MagicFrameLeftArrowButton
        '
        Me.MagicFrameLeftArrowButton.Location = New System.Drawing.Point(81, 33)
        Me.MagicFrameLeftArrowButton.Name = "MagicFrameLeftArrowButton"
        Me.MagicFrameLeftArrowButton.Size = New System.Drawing.Size(26, 26)
        Me.MagicFrameLeftArrowButton.TabIndex = 1
        Me.MagicFrameLeftArrowButton.Text = "←"
        Me.MagicFrameLeftArrowButton.UseVisualStyleBackColor = True
        '
        'MagicFrameTextBox
        '
        Me.MagicFrameTextBox.BackColor = System.Drawing.Color.White
        Me.MagicFrameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MagicFrameTextBox.Location = New System.Drawing.Point(5, 33)
        Me.MagicFrameTextBox.Name = "MagicFrameTextBox"
        Me.MagicFrameTextBox.ReadOnly = True
        Me.MagicFrameTextBox.Size = New System.Drawing.Size(75, 26)
        Me.MagicFrameTextBox.TabIndex = 0
        Me.MagicFrameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MagicCornerGroupBox
        '
        Me.MagicCornerGroupBox.Controls.Add(Me.MagicCornerRightRadioButton)
        Me.MagicCornerGroupBox.Controls.Add(Me.MagicCornerBottomRadioButton)
        Me.MagicCornerGroupBox.Controls.Add(Me.MagicCornerTopRadioButton)
        Me.MagicCornerGroupBox.Controls.Add(Me.MagicCornerLeftRadioButton)
        Me.MagicCornerGroupBox.Location = New System.Drawing.Point(334, 5)
        Me.MagicCornerGroupBox.Name = "MagicCornerGroupBox"
        Me.MagicCornerGroupBox.Size = New System.Drawing.Size(91, 83)
        Me.MagicCornerGroupBox.TabIndex = 12
        Me.MagicCornerGroupBox.TabStop = False
        Me.MagicCornerGroupBox.Text = "方向"
        '
        'MagicPatternGroupBox
        '
        Me.MagicPatternGroupBox.Controls.Add(Me.MagicPatternRadioButton2)
        Me.MagicPatternGroupBox.Controls.Add(Me.MagicPatternRadioButton1)
        Me.MagicPatternGroupBox.Location = New System.Drawing.Point(334, 5)
        Me.MagicPatternGroupBox.Name = "MagicPatternGroupBox"
        Me.MagicPatternGroupBox.Size = New System.Drawing.Size(91, 83)
        Me.MagicPatternGroupBox.TabIndex = 2
        Me.MagicPatternGroupBox.TabStop = False
        Me.MagicPatternGroupBox.Text = "パターン"
        '
        'MagicPatternRadioButton2
        '
        Me.MagicPatternRadioButton2.AutoSize = True
        Me.MagicPatternRadioButton2.Location = New System.Drawing.Point(9, 40)
        Me.MagicPatternRadioButton2.Name = "MagicPatternRadioButton2"
        Me.MagicPatternRadioButton2.Size = New System.Drawing.Size(29, 16)
        Me.MagicPatternRadioButton2.TabIndex = 1
        Me.MagicPatternRadioButton2.Text = "2"
        Me.MagicPatternRadioButton2.UseVisualStyleBackColor = True
        '
        'MagicPatternRadioButton1
        '
        Me.MagicPatternRadioButton1.AutoSize = True
        Me.MagicPatternRadioButton1.Checked = True
        Me.MagicPatternRadioButton1.Location = New System.Drawing.Point(9, 18)
        Me.MagicPatternRadioButton1.Name = "MagicPatternRadioButton1"
        Me.MagicPatternRadioButton1.Size = New System.Drawing.Size(29, 16)
        Me.MagicPatternRadioButton1.TabIndex = 0
        Me.MagicPatternRadioButton1.TabStop = True
        Me.MagicPatternRadioButton1.Text = "1"
        Me.MagicPatternRadioButton1.UseVisualStyleBackColor = True
        '
        'MagicCornerRightRadioButton
        '
        Me.MagicCornerRightRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.MagicCornerRightRadioButton.Checked = True
        Me.MagicCornerRightRadioButton.Location = New System.Drawing.Point(46, 46)
        Me.MagicCornerRightRadioButton.Name = "MagicCornerRightRadioButton"
        Me.MagicCornerRightRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.MagicCornerRightRadioButton.TabIndex = 0
        Me.MagicCornerRightRadioButton.TabStop = True
        Me.MagicCornerRightRadioButton.Text = "＼"
        Me.MagicCornerRightRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MagicCornerRightRadioButton.UseVisualStyleBackColor = True
        '
        'MagicCornerBottomRadioButton
        '
        Me.MagicCornerBottomRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.MagicCornerBottomRadioButton.Location = New System.Drawing.Point(9, 46)
        Me.MagicCornerBottomRadioButton.Name = "MagicCornerBottomRadioButton"
        Me.MagicCornerBottomRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.MagicCornerBottomRadioButton.TabIndex = 1
        Me.MagicCornerBottomRadioButton.TabStop = True
        Me.MagicCornerBottomRadioButton.Text = "／"
        Me.MagicCornerBottomRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MagicCornerBottomRadioButton.UseVisualStyleBackColor = True
        '
        'MagicCornerTopRadioButton
        '
        Me.MagicCornerTopRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.MagicCornerTopRadioButton.Location = New System.Drawing.Point(46, 21)
        Me.MagicCornerTopRadioButton.Name = "MagicCornerTopRadioButton"
        Me.MagicCornerTopRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.MagicCornerTopRadioButton.TabIndex = 3
        Me.MagicCornerTopRadioButton.TabStop = True
        Me.MagicCornerTopRadioButton.Text = "／"
        Me.MagicCornerTopRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MagicCornerTopRadioButton.UseVisualStyleBackColor = True
        '
        'MagicCornerLeftRadioButton
        '
        Me.MagicCornerLeftRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.MagicCornerLeftRadioButton.Location = New System.Drawing.Point(9, 21)
        Me.MagicCornerLeftRadioButton.Name = "MagicCornerLeftRadioButton"
        Me.MagicCornerLeftRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.MagicCornerLeftRadioButton.TabIndex = 2
        Me.MagicCornerLeftRadioButton.TabStop = True
        Me.MagicCornerLeftRadioButton.Text = "＼"
        Me.MagicCornerLeftRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MagicCornerLeftRadioButton.UseVisualStyleBackColor = True
        '
        'MagicNameGroupBox
        '
        Me.MagicNameGroupBox.Controls.Add(Me.MagicNameHolyComboBox)
        Me.MagicNameGroupBox.Controls.Add(Me.MagicNameSupportComboBox)
        Me.MagicNameGroupBox.Controls.Add(Me.MagicNameIceComboBox)
        Me.MagicNameGroupBox.Controls.Add(Me.MagicNameFireComboBox)
        Me.MagicNameGroupBox.Controls.Add(Me.MagicNameHolyLabel)
        Me.MagicNameGroupBox.Controls.Add(Me.MagicNameSupportLabel)
        Me.MagicNameGroupBox.Controls.Add(Me.MagicNameIceLabel)
        Me.MagicNameGroupBox.Controls.Add(Me.MagicNameFireLabel)
        Me.MagicNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.MagicNameGroupBox.Name = "MagicNameGroupBox"
        Me.MagicNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.MagicNameGroupBox.TabIndex = 0
        Me.MagicNameGroupBox.TabStop = False
        Me.MagicNameGroupBox.Text = "魔法"
        '
        'MagicNameHolyComboBox
        '
        Me.MagicNameHolyComboBox.FormattingEnabled = True
        Me.MagicNameHolyComboBox.Items.AddRange(New Object() {"キュア", "キュアポイズン", "ブレス", "ホーリーミサイル", "ホーリーブレード", "カース", "キュアシック", "ホーリーボール", "リザレクト", "リリース"})
        Me.MagicNameHolyComboBox.Location = New System.Drawing.Point(51, 150)
        Me.MagicNameHolyComboBox.Name = "MagicNameHolyComboBox"
        Me.MagicNameHolyComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MagicNameHolyComboBox.TabIndex = 7
        '
        'MagicNameSupportComboBox
        '
        Me.MagicNameSupportComboBox.FormattingEnabled = True
        Me.MagicNameSupportComboBox.Items.AddRange(New Object() {"マジカルブレード", "ホールド", "マジカルグロース", "マジカルシールド", "ウィークネス", "アシッドクラウド", "バインド"})
        Me.MagicNameSupportComboBox.Location = New System.Drawing.Point(51, 112)
        Me.MagicNameSupportComboBox.Name = "MagicNameSupportComboBox"
        Me.MagicNameSupportComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MagicNameSupportComboBox.TabIndex = 5
        '
        'MagicNameIceComboBox
        '
        Me.MagicNameIceComboBox.FormattingEnabled = True
        Me.MagicNameIceComboBox.Items.AddRange(New Object() {"アイスミサイル", "アイスブレード", "アイスソード", "アイスボール", "アイスシールド", "アイスウェーブ", "アイスストライク"})
        Me.MagicNameIceComboBox.Location = New System.Drawing.Point(51, 74)
        Me.MagicNameIceComboBox.Name = "MagicNameIceComboBox"
        Me.MagicNameIceComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MagicNameIceComboBox.TabIndex = 3
        '
        'MagicNameFireComboBox
        '
        Me.MagicNameFireComboBox.FormattingEnabled = True
        Me.MagicNameFireComboBox.Items.AddRange(New Object() {"ファイアミサイル", "ファイアブレード", "ファイアソード", "ファイアボール", "ファイアシールド", "ファイアショック", "ファイアストライク"})
        Me.MagicNameFireComboBox.Location = New System.Drawing.Point(51, 36)
        Me.MagicNameFireComboBox.Name = "MagicNameFireComboBox"
        Me.MagicNameFireComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MagicNameFireComboBox.TabIndex = 1
        '
        'MagicNameHolyLabel
        '
        Me.MagicNameHolyLabel.AutoSize = True
        Me.MagicNameHolyLabel.Location = New System.Drawing.Point(6, 154)
        Me.MagicNameHolyLabel.Name = "MagicNameHolyLabel"
        Me.MagicNameHolyLabel.Size = New System.Drawing.Size(17, 12)
        Me.MagicNameHolyLabel.TabIndex = 6
        Me.MagicNameHolyLabel.Text = "聖"
        '
        'MagicNameSupportLabel
        '
        Me.MagicNameSupportLabel.AutoSize = True
        Me.MagicNameSupportLabel.Location = New System.Drawing.Point(6, 116)
        Me.MagicNameSupportLabel.Name = "MagicNameSupportLabel"
        Me.MagicNameSupportLabel.Size = New System.Drawing.Size(29, 12)
        Me.MagicNameSupportLabel.TabIndex = 4
        Me.MagicNameSupportLabel.Text = "援護"
        '
        'MagicNameIceLabel
        '
        Me.MagicNameIceLabel.AutoSize = True
        Me.MagicNameIceLabel.Location = New System.Drawing.Point(6, 78)
        Me.MagicNameIceLabel.Name = "MagicNameIceLabel"
        Me.MagicNameIceLabel.Size = New System.Drawing.Size(29, 12)
        Me.MagicNameIceLabel.TabIndex = 2
        Me.MagicNameIceLabel.Text = "冷凍"
        '
        'MagicNameFireLabel
        '
        Me.MagicNameFireLabel.AutoSize = True
        Me.MagicNameFireLabel.Location = New System.Drawing.Point(6, 40)
        Me.MagicNameFireLabel.Name = "MagicNameFireLabel"
        Me.MagicNameFireLabel.Size = New System.Drawing.Size(29, 12)
        Me.MagicNameFireLabel.TabIndex = 0
        Me.MagicNameFireLabel.Text = "火炎"
        '
        'TabPageSong
        '
        Me.TabPageSong.Controls.Add(Me.SongSaveGroupBox)
        Me.TabPageSong.Controls.Add(Me.SongFrameGroupBox)
        Me.TabPageSong.Controls.Add(Me.SongPatternGroupBox)
        Me.TabPageSong.Controls.Add(Me.SongNameGroupBox)
        Me.TabPageSong.Location = New System.Drawing.Point(4, 24)
        Me.TabPageSong.Name = "TabPageSong"
        Me.TabPageSong.Size = New System.Drawing.Size(645, 419)
        Me.TabPageSong.TabIndex = 9
        Me.TabPageSong.Text = "歌"
        Me.TabPageSong.UseVisualStyleBackColor = True
        '
        'SongSaveGroupBox
        '
        Me.SongSaveGroupBox.Controls.Add(Me.SongSavePanel)
        Me.SongSaveGroupBox.Controls.Add(Me.SongSaveButton)
        Me.SongSaveGroupBox.Controls.Add(Me.SongSaveTextBox)
        Me.SongSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.SongSaveGroupBox.Name = "SongSaveGroupBox"
        Me.SongSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.SongSaveGroupBox.TabIndex = 3
        Me.SongSaveGroupBox.TabStop = False
        Me.SongSaveGroupBox.Text = "保存"
        '
        'SongSavePanel
        '
        Me.SongSavePanel.Controls.Add(Me.SongSaveBmpRadioButton)
        Me.SongSavePanel.Controls.Add(Me.SongSavePngRadioButton)
        Me.SongSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.SongSavePanel.Name = "SongSavePanel"
        Me.SongSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.SongSavePanel.TabIndex = 11
        '
        'SongSaveBmpRadioButton
        '
        Me.SongSaveBmpRadioButton.AutoSize = True
        Me.SongSaveBmpRadioButton.Checked = True
        Me.SongSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.SongSaveBmpRadioButton.Name = "SongSaveBmpRadioButton"
        Me.SongSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.SongSaveBmpRadioButton.TabIndex = 0
        Me.SongSaveBmpRadioButton.TabStop = True
        Me.SongSaveBmpRadioButton.Text = "BMP"
        Me.SongSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'SongSavePngRadioButton
        '
        Me.SongSavePngRadioButton.AutoSize = True
        Me.SongSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.SongSavePngRadioButton.Name = "SongSavePngRadioButton"
        Me.SongSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.SongSavePngRadioButton.TabIndex = 1
        Me.SongSavePngRadioButton.Text = "PNG"
        Me.SongSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'SongSaveButton
        '
        Me.SongSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.SongSaveButton.Name = "SongSaveButton"
        Me.SongSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.SongSaveButton.TabIndex = 2
        Me.SongSaveButton.Text = "撮影"
        Me.SongSaveButton.UseVisualStyleBackColor = True
        '
        'SongSaveTextBox
        '
        Me.SongSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.SongSaveTextBox.Name = "SongSaveTextBox"
        Me.SongSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.SongSaveTextBox.TabIndex = 0
        '
        'SongFrameGroupBox
        '
        Me.SongFrameGroupBox.Controls.Add(Me.SongFrameRightArrowButton)
        Me.SongFrameGroupBox.Controls.Add(Me.SongFrameLeftArrowButton)
        Me.SongFrameGroupBox.Controls.Add(Me.SongFrameTextBox)
        Me.SongFrameGroupBox.Location = New System.Drawing.Point(195, 5)
        Me.SongFrameGroupBox.Name = "SongFrameGroupBox"
        Me.SongFrameGroupBox.Size = New System.Drawing.Size(136, 83)
        Me.SongFrameGroupBox.TabIndex = 1
        Me.SongFrameGroupBox.TabStop = False
        Me.SongFrameGroupBox.Text = "コマ"
        '
        'SongFrameRightArrowButton
        '
        Me.SongFrameRightArrowButton.Location = New System.Drawing.Point(107, 33)
        Me.SongFrameRightArrowButton.Name = "SongFrameRightArrowButton"
        Me.SongFrameRightArrowButton.Size = New System.Drawing.Size(26, 26)
        Me.SongFrameRightArrowButton.TabIndex = 2
        Me.SongFrameRightArrowButton.Text = "→"
        Me.SongFrameRightArrowButton.UseVisualStyleBackColor = True
        '
        'SongFrameLeftArrowButton
        '
        Me.SongFrameLeftArrowButton.Location = New System.Drawing.Point(81, 33)
        Me.SongFrameLeftArrowButton.Name = "SongFrameLeftArrowButton"
        Me.SongFrameLeftArrowButton.Size = New System.Drawing.Size(26, 26)
        Me.SongFrameLeftArrowButton.TabIndex = 1
        Me.SongFrameLeftArrowButton.Text = "←"
        Me.SongFrameLeftArrowButton.UseVisualStyleBackColor = True
        '
        'SongFrameTextBox
        '
        Me.SongFrameTextBox.BackColor = System.Drawing.Color.White
        Me.SongFrameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SongFrameTextBox.Location = New System.Drawing.Point(5, 33)
        Me.SongFrameTextBox.Name = "SongFrameTextBox"
        Me.SongFrameTextBox.ReadOnly = True
        Me.SongFrameTextBox.Size = New System.Drawing.Size(75, 26)
        Me.SongFrameTextBox.TabIndex = 0
        Me.SongFrameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SongPatternGroupBox
        '
        Me.SongPatternGroupBox.Controls.Add(Me.SongPatternRadioButton2)
        Me.SongPatternGroupBox.Controls.Add(Me.SongPatternRadioButton1)
        Me.SongPatternGroupBox.Location = New System.Drawing.Point(334, 5)
        Me.SongPatternGroupBox.Name = "SongPatternGroupBox"
        Me.SongPatternGroupBox.Size = New System.Drawing.Size(91, 83)
        Me.SongPatternGroupBox.TabIndex = 2
        Me.SongPatternGroupBox.TabStop = False
        Me.SongPatternGroupBox.Text = "パターン"
        '
        'SongPatternRadioButton2
        '
        Me.SongPatternRadioButton2.AutoSize = True
        Me.SongPatternRadioButton2.Location = New System.Drawing.Point(9, 40)
        Me.SongPatternRadioButton2.Name = "SongPatternRadioButton2"
        Me.SongPatternRadioButton2.Size = New System.Drawing.Size(29, 16)
        Me.SongPatternRadioButton2.TabIndex = 1
        Me.SongPatternRadioButton2.Text = "2"
        Me.SongPatternRadioButton2.UseVisualStyleBackColor = True
        '
        'SongPatternRadioButton1
        '
        Me.SongPatternRadioButton1.AutoSize = True
        Me.SongPatternRadioButton1.Checked = True
        Me.SongPatternRadioButton1.Location = New System.Drawing.Point(9, 18)
        Me.SongPatternRadioButton1.Name = "SongPatternRadioButton1"
        Me.SongPatternRadioButton1.Size = New System.Drawing.Size(29, 16)
        Me.SongPatternRadioButton1.TabIndex = 0
        Me.SongPatternRadioButton1.TabStop = True
        Me.SongPatternRadioButton1.Text = "1"
        Me.SongPatternRadioButton1.UseVisualStyleBackColor = True
        '
        'SongNameGroupBox
        '
        Me.SongNameGroupBox.Controls.Add(Me.SongNameComboBox)
        Me.SongNameGroupBox.Controls.Add(Me.SongNameLabel)
        Me.SongNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.SongNameGroupBox.Name = "SongNameGroupBox"
        Me.SongNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.SongNameGroupBox.TabIndex = 0
        Me.SongNameGroupBox.TabStop = False
        Me.SongNameGroupBox.Text = "歌"
        '
        'SongNameComboBox
        '
        Me.SongNameComboBox.FormattingEnabled = True
        Me.SongNameComboBox.Items.AddRange(New Object() {"勇気の歌", "卑怯者の歌", "恐怖の歌", "盲目の歌", "回復の歌", "不治の歌", "沈黙の歌"})
        Me.SongNameComboBox.Location = New System.Drawing.Point(51, 36)
        Me.SongNameComboBox.Name = "SongNameComboBox"
        Me.SongNameComboBox.Size = New System.Drawing.Size(129, 20)
        Me.SongNameComboBox.TabIndex = 1
        '
        'SongNameLabel
        '
        Me.SongNameLabel.AutoSize = True
        Me.SongNameLabel.Location = New System.Drawing.Point(6, 40)
        Me.SongNameLabel.Name = "SongNameLabel"
        Me.SongNameLabel.Size = New System.Drawing.Size(17, 12)
        Me.SongNameLabel.TabIndex = 0
        Me.SongNameLabel.Text = "歌"
        '
        'TabPageTrap
        '
        Me.TabPageTrap.Controls.Add(Me.TrapSaveGroupBox)
        Me.TabPageTrap.Controls.Add(Me.TrapFrameGroupBox)
        Me.TabPageTrap.Controls.Add(Me.TrapNameGroupBox)
        Me.TabPageTrap.Location = New System.Drawing.Point(4, 24)
        Me.TabPageTrap.Name = "TabPageTrap"
        Me.TabPageTrap.Size = New System.Drawing.Size(645, 419)
        Me.TabPageTrap.TabIndex = 10
        Me.TabPageTrap.Text = "罠"
        Me.TabPageTrap.UseVisualStyleBackColor = True
        '
        'TrapSaveGroupBox
        '
        Me.TrapSaveGroupBox.Controls.Add(Me.TrapSavePanel)
        Me.TrapSaveGroupBox.Controls.Add(Me.TrapSaveButton)
        Me.TrapSaveGroupBox.Controls.Add(Me.TrapSaveTextBox)
        Me.TrapSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.TrapSaveGroupBox.Name = "TrapSaveGroupBox"
        Me.TrapSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.TrapSaveGroupBox.TabIndex = 2
        Me.TrapSaveGroupBox.TabStop = False
        Me.TrapSaveGroupBox.Text = "保存"
        '
        'TrapSavePanel
        '
        Me.TrapSavePanel.Controls.Add(Me.TrapSaveBmpRadioButton)
        Me.TrapSavePanel.Controls.Add(Me.TrapSavePngRadioButton)
        Me.TrapSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.TrapSavePanel.Name = "TrapSavePanel"
        Me.TrapSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.TrapSavePanel.TabIndex = 11
        '
        'TrapSaveBmpRadioButton
        '
        Me.TrapSaveBmpRadioButton.AutoSize = True
        Me.TrapSaveBmpRadioButton.Checked = True
        Me.TrapSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.TrapSaveBmpRadioButton.Name = "TrapSaveBmpRadioButton"
        Me.TrapSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.TrapSaveBmpRadioButton.TabIndex = 0
        Me.TrapSaveBmpRadioButton.TabStop = True
        Me.TrapSaveBmpRadioButton.Text = "BMP"
        Me.TrapSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'TrapSavePngRadioButton
        '
        Me.TrapSavePngRadioButton.AutoSize = True
        Me.TrapSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.TrapSavePngRadioButton.Name = "TrapSavePngRadioButton"
        Me.TrapSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.TrapSavePngRadioButton.TabIndex = 1
        Me.TrapSavePngRadioButton.Text = "PNG"
        Me.TrapSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'TrapSaveButton
        '
        Me.TrapSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.TrapSaveButton.Name = "TrapSaveButton"
        Me.TrapSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.TrapSaveButton.TabIndex = 2
        Me.TrapSaveButton.Text = "撮影"
        Me.TrapSaveButton.UseVisualStyleBackColor = True
        '
        'TrapSaveTextBox
        '
        Me.TrapSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.TrapSaveTextBox.Name = "TrapSaveTextBox"
        Me.TrapSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.TrapSaveTextBox.TabIndex = 0
        '
        'TrapFrameGroupBox
        '
        Me.TrapFrameGroupBox.Controls.Add(Me.TrapFrameRightArrowButton)
        Me.TrapFrameGroupBox.Controls.Add(Me.TrapFrameLeftArrowButton)
        Me.TrapFrameGroupBox.Controls.Add(Me.TrapFrameTextBox)
        Me.TrapFrameGroupBox.Location = New System.Drawing.Point(195, 5)
        Me.TrapFrameGroupBox.Name = "TrapFrameGroupBox"
        Me.TrapFrameGroupBox.Size = New System.Drawing.Size(136, 83)
        Me.TrapFrameGroupBox.TabIndex = 1
        Me.TrapFrameGroupBox.TabStop = False
        Me.TrapFrameGroupBox.Text = "コマ"
        '
        'TrapFrameRightArrowButton
        '
        Me.TrapFrameRightArrowButton.Location = New System.Drawing.Point(107, 33)
        Me.TrapFrameRightArrowButton.Name = "TrapFrameRightArrowButton"
        Me.TrapFrameRightArrowButton.Size = New System.Drawing.Size(26, 26)
        Me.TrapFrameRightArrowButton.TabIndex = 2
        Me.TrapFrameRightArrowButton.Text = "→"
        Me.TrapFrameRightArrowButton.UseVisualStyleBackColor = True
        '
        'TrapFrameLeftArrowButton
        '
        Me.TrapFrameLeftArrowButton.Location = New System.Drawing.Point(81, 33)
        Me.TrapFrameLeftArrowButton.Name = "TrapFrameLeftArrowButton"
        Me.TrapFrameLeftArrowButton.Size = New System.Drawing.Size(26, 26)
        Me.TrapFrameLeftArrowButton.TabIndex = 1
        Me.TrapFrameLeftArrowButton.Text = "←"
        Me.TrapFrameLeftArrowButton.UseVisualStyleBackColor = True
        '
        'TrapFrameTextBox
        '
        Me.TrapFrameTextBox.BackColor = System.Drawing.Color.White
        Me.TrapFrameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TrapFrameTextBox.Location = New System.Drawing.Point(5, 33)
        Me.TrapFrameTextBox.Name = "TrapFrameTextBox"
        Me.TrapFrameTextBox.ReadOnly = True
        Me.TrapFrameTextBox.Size = New System.Drawing.Size(75, 26)
        Me.TrapFrameTextBox.TabIndex = 0
        Me.TrapFrameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TrapNameGroupBox
        '
        Me.TrapNameGroupBox.Controls.Add(Me.TrapNameComboBox)
        Me.TrapNameGroupBox.Controls.Add(Me.TrapNameLabel)
        Me.TrapNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.TrapNameGroupBox.Name = "TrapNameGroupBox"
        Me.TrapNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.TrapNameGroupBox.TabIndex = 0
        Me.TrapNameGroupBox.TabStop = False
        Me.TrapNameGroupBox.Text = "罠"
        '
        'TrapNameComboBox
        '
        Me.TrapNameComboBox.FormattingEnabled = True
        Me.TrapNameComboBox.Items.AddRange(New Object() {"竹やり", "氷矢", "火炎", "石柱"})
        Me.TrapNameComboBox.Location = New System.Drawing.Point(51, 36)
        Me.TrapNameComboBox.Name = "TrapNameComboBox"
        Me.TrapNameComboBox.Size = New System.Drawing.Size(129, 20)
        Me.TrapNameComboBox.TabIndex = 1
        '
        'TrapNameLabel
        '
        Me.TrapNameLabel.AutoSize = True
        Me.TrapNameLabel.Location = New System.Drawing.Point(6, 40)
        Me.TrapNameLabel.Name = "TrapNameLabel"
        Me.TrapNameLabel.Size = New System.Drawing.Size(17, 12)
        Me.TrapNameLabel.TabIndex = 0
        Me.TrapNameLabel.Text = "罠"
        '
        'TabPageSkill
        '
        Me.TabPageSkill.Controls.Add(Me.SkillSaveGroupBox)
        Me.TabPageSkill.Controls.Add(Me.SkillNameGroupBox)
        Me.TabPageSkill.Location = New System.Drawing.Point(4, 24)
        Me.TabPageSkill.Name = "TabPageSkill"
        Me.TabPageSkill.Size = New System.Drawing.Size(645, 419)
        Me.TabPageSkill.TabIndex = 11
        Me.TabPageSkill.Text = "スキル"
        Me.TabPageSkill.UseVisualStyleBackColor = True
        '
        'SkillSaveGroupBox
        '
        Me.SkillSaveGroupBox.Controls.Add(Me.SkillSavePanel)
        Me.SkillSaveGroupBox.Controls.Add(Me.SkillSaveButton)
        Me.SkillSaveGroupBox.Controls.Add(Me.SkillSaveTextBox)
        Me.SkillSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.SkillSaveGroupBox.Name = "SkillSaveGroupBox"
        Me.SkillSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.SkillSaveGroupBox.TabIndex = 1
        Me.SkillSaveGroupBox.TabStop = False
        Me.SkillSaveGroupBox.Text = "保存"
        '
        'SkillSavePanel
        '
        Me.SkillSavePanel.Controls.Add(Me.SkillSaveBmpRadioButton)
        Me.SkillSavePanel.Controls.Add(Me.SkillSavePngRadioButton)
        Me.SkillSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.SkillSavePanel.Name = "SkillSavePanel"
        Me.SkillSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.SkillSavePanel.TabIndex = 11
        '
        'SkillSaveBmpRadioButton
        '
        Me.SkillSaveBmpRadioButton.AutoSize = True
        Me.SkillSaveBmpRadioButton.Checked = True
        Me.SkillSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.SkillSaveBmpRadioButton.Name = "SkillSaveBmpRadioButton"
        Me.SkillSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.SkillSaveBmpRadioButton.TabIndex = 0
        Me.SkillSaveBmpRadioButton.TabStop = True
        Me.SkillSaveBmpRadioButton.Text = "BMP"
        Me.SkillSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'SkillSavePngRadioButton
        '
        Me.SkillSavePngRadioButton.AutoSize = True
        Me.SkillSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.SkillSavePngRadioButton.Name = "SkillSavePngRadioButton"
        Me.SkillSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.SkillSavePngRadioButton.TabIndex = 1
        Me.SkillSavePngRadioButton.Text = "PNG"
        Me.SkillSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'SkillSaveButton
        '
        Me.SkillSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.SkillSaveButton.Name = "SkillSaveButton"
        Me.SkillSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.SkillSaveButton.TabIndex = 2
        Me.SkillSaveButton.Text = "撮影"
        Me.SkillSaveButton.UseVisualStyleBackColor = True
        '
        'SkillSaveTextBox
        '
        Me.SkillSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.SkillSaveTextBox.Name = "SkillSaveTextBox"
        Me.SkillSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.SkillSaveTextBox.TabIndex = 0
        '
        'SkillNameGroupBox
        '
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameSongComboBox)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameHolyComboBox)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameSongLabel)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameHolyLabel)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameSupportComboBox)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameSupportLabel)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameIceComboBox)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameIceLabel)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameFireComboBox)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameFireLabel)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameJobComboBox)
        Me.SkillNameGroupBox.Controls.Add(Me.SkillNameJobLabel)
        Me.SkillNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.SkillNameGroupBox.Name = "SkillNameGroupBox"
        Me.SkillNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.SkillNameGroupBox.TabIndex = 0
        Me.SkillNameGroupBox.TabStop = False
        Me.SkillNameGroupBox.Text = "スキル"
        '
        'SkillNameSongComboBox
        '
        Me.SkillNameSongComboBox.FormattingEnabled = True
        Me.SkillNameSongComboBox.Items.AddRange(New Object() {"勇気の歌", "卑怯者の歌", "恐怖の歌", "盲目の歌", "回復の歌", "不治の歌", "沈黙の歌", "ギルドの歌"})
        Me.SkillNameSongComboBox.Location = New System.Drawing.Point(51, 226)
        Me.SkillNameSongComboBox.Name = "SkillNameSongComboBox"
        Me.SkillNameSongComboBox.Size = New System.Drawing.Size(129, 20)
        Me.SkillNameSongComboBox.TabIndex = 11
        '
        'SkillNameHolyComboBox
        '
        Me.SkillNameHolyComboBox.FormattingEnabled = True
        Me.SkillNameHolyComboBox.Items.AddRange(New Object() {"キュア", "キュアポイズン", "ブレス", "ホーリーミサイル", "ホーリーブレード", "カース", "キュアシック", "ホーリーボール", "リザレクト", "リリース"})
        Me.SkillNameHolyComboBox.Location = New System.Drawing.Point(51, 188)
        Me.SkillNameHolyComboBox.Name = "SkillNameHolyComboBox"
        Me.SkillNameHolyComboBox.Size = New System.Drawing.Size(129, 20)
        Me.SkillNameHolyComboBox.TabIndex = 9
        '
        'SkillNameSongLabel
        '
        Me.SkillNameSongLabel.AutoSize = True
        Me.SkillNameSongLabel.Location = New System.Drawing.Point(6, 212)
        Me.SkillNameSongLabel.Name = "SkillNameSongLabel"
        Me.SkillNameSongLabel.Size = New System.Drawing.Size(17, 12)
        Me.SkillNameSongLabel.TabIndex = 10
        Me.SkillNameSongLabel.Text = "歌"
        '
        'SkillNameHolyLabel
        '
        Me.SkillNameHolyLabel.AutoSize = True
        Me.SkillNameHolyLabel.Location = New System.Drawing.Point(6, 174)
        Me.SkillNameHolyLabel.Name = "SkillNameHolyLabel"
        Me.SkillNameHolyLabel.Size = New System.Drawing.Size(41, 12)
        Me.SkillNameHolyLabel.TabIndex = 8
        Me.SkillNameHolyLabel.Text = "聖魔法"
        '
        'SkillNameSupportComboBox
        '
        Me.SkillNameSupportComboBox.FormattingEnabled = True
        Me.SkillNameSupportComboBox.Items.AddRange(New Object() {"マジカルブレード", "ホールド", "マジカルグロース", "マジカルシールド", "ウィークネス", "アシッドクラウド", "バインド"})
        Me.SkillNameSupportComboBox.Location = New System.Drawing.Point(51, 150)
        Me.SkillNameSupportComboBox.Name = "SkillNameSupportComboBox"
        Me.SkillNameSupportComboBox.Size = New System.Drawing.Size(129, 20)
        Me.SkillNameSupportComboBox.TabIndex = 7
        '
        'SkillNameSupportLabel
        '
        Me.SkillNameSupportLabel.AutoSize = True
        Me.SkillNameSupportLabel.Location = New System.Drawing.Point(6, 136)
        Me.SkillNameSupportLabel.Name = "SkillNameSupportLabel"
        Me.SkillNameSupportLabel.Size = New System.Drawing.Size(53, 12)
        Me.SkillNameSupportLabel.TabIndex = 6
        Me.SkillNameSupportLabel.Text = "援護魔法"
        '
        'SkillNameIceComboBox
        '
        Me.SkillNameIceComboBox.FormattingEnabled = True
        Me.SkillNameIceComboBox.Items.AddRange(New Object() {"アイスミサイル", "アイスブレード", "アイスソード", "アイスボール", "アイスシールド", "アイスウェーブ", "アイスストライク"})
        Me.SkillNameIceComboBox.Location = New System.Drawing.Point(51, 112)
        Me.SkillNameIceComboBox.Name = "SkillNameIceComboBox"
        Me.SkillNameIceComboBox.Size = New System.Drawing.Size(129, 20)
        Me.SkillNameIceComboBox.TabIndex = 5
        '
        'SkillNameIceLabel
        '
        Me.SkillNameIceLabel.AutoSize = True
        Me.SkillNameIceLabel.Location = New System.Drawing.Point(6, 98)
        Me.SkillNameIceLabel.Name = "SkillNameIceLabel"
        Me.SkillNameIceLabel.Size = New System.Drawing.Size(53, 12)
        Me.SkillNameIceLabel.TabIndex = 4
        Me.SkillNameIceLabel.Text = "冷凍魔法"
        '
        'SkillNameFireComboBox
        '
        Me.SkillNameFireComboBox.FormattingEnabled = True
        Me.SkillNameFireComboBox.Items.AddRange(New Object() {"ファイアミサイル", "ファイアブレード", "ファイアソード", "ファイアボール", "ファイアシールド", "ファイアショック", "ファイアストライク"})
        Me.SkillNameFireComboBox.Location = New System.Drawing.Point(51, 74)
        Me.SkillNameFireComboBox.Name = "SkillNameFireComboBox"
        Me.SkillNameFireComboBox.Size = New System.Drawing.Size(129, 20)
        Me.SkillNameFireComboBox.TabIndex = 3
        '
        'SkillNameFireLabel
        '
        Me.SkillNameFireLabel.AutoSize = True
        Me.SkillNameFireLabel.Location = New System.Drawing.Point(6, 60)
        Me.SkillNameFireLabel.Name = "SkillNameFireLabel"
        Me.SkillNameFireLabel.Size = New System.Drawing.Size(53, 12)
        Me.SkillNameFireLabel.TabIndex = 2
        Me.SkillNameFireLabel.Text = "火炎魔法"
        '
        'SkillNameJobComboBox
        '
        Me.SkillNameJobComboBox.FormattingEnabled = True
        Me.SkillNameJobComboBox.Items.AddRange(New Object() {"剣", "斧", "メイス", "素手", "回避", "暗殺", "槍", "解体", "わな発見", "煙幕", "プッシュ", "火炎魔法", "冷凍魔法", "援護魔法", "錬金術", "応急処置", "聖魔法", "服製作", "服修繕", "武器製作", "武器修理", "歌", "タイタンチャージ", "リリース"})
        Me.SkillNameJobComboBox.Location = New System.Drawing.Point(51, 36)
        Me.SkillNameJobComboBox.Name = "SkillNameJobComboBox"
        Me.SkillNameJobComboBox.Size = New System.Drawing.Size(129, 20)
        Me.SkillNameJobComboBox.TabIndex = 1
        '
        'SkillNameJobLabel
        '
        Me.SkillNameJobLabel.AutoSize = True
        Me.SkillNameJobLabel.Location = New System.Drawing.Point(6, 22)
        Me.SkillNameJobLabel.Name = "SkillNameJobLabel"
        Me.SkillNameJobLabel.Size = New System.Drawing.Size(58, 12)
        Me.SkillNameJobLabel.TabIndex = 0
        Me.SkillNameJobLabel.Text = "職業スキル"
        '
        'TabPageOther
        '
        Me.TabPageOther.Controls.Add(Me.OtherSaveGroupBox)
        Me.TabPageOther.Controls.Add(Me.OtherFrameGroupBox)
        Me.TabPageOther.Controls.Add(Me.OtherNameGroupBox)
        Me.TabPageOther.Location = New System.Drawing.Point(4, 24)
        Me.TabPageOther.Name = "TabPageOther"
        Me.TabPageOther.Size = New System.Drawing.Size(645, 419)
        Me.TabPageOther.TabIndex = 12
        Me.TabPageOther.Text = "他"
        Me.TabPageOther.UseVisualStyleBackColor = True
        '
        'OtherSaveGroupBox
        '
        Me.OtherSaveGroupBox.Controls.Add(Me.OtherSavePanel)
        Me.OtherSaveGroupBox.Controls.Add(Me.OtherSaveButton)
        Me.OtherSaveGroupBox.Controls.Add(Me.OtherSaveTextBox)
        Me.OtherSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.OtherSaveGroupBox.Name = "OtherSaveGroupBox"
        Me.OtherSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.OtherSaveGroupBox.TabIndex = 2
        Me.OtherSaveGroupBox.TabStop = False
        Me.OtherSaveGroupBox.Text = "保存"
        '
        'OtherSavePanel
        '
        Me.OtherSavePanel.Controls.Add(Me.OtherSaveBmpRadioButton)
        Me.OtherSavePanel.Controls.Add(Me.OtherSavePngRadioButton)
        Me.OtherSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.OtherSavePanel.Name = "OtherSavePanel"
        Me.OtherSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.OtherSavePanel.TabIndex = 11
        '
        'OtherSaveBmpRadioButton
        '
        Me.OtherSaveBmpRadioButton.AutoSize = True
        Me.OtherSaveBmpRadioButton.Checked = True
        Me.OtherSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.OtherSaveBmpRadioButton.Name = "OtherSaveBmpRadioButton"
        Me.OtherSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.OtherSaveBmpRadioButton.TabIndex = 0
        Me.OtherSaveBmpRadioButton.TabStop = True
        Me.OtherSaveBmpRadioButton.Text = "BMP"
        Me.OtherSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'OtherSavePngRadioButton
        '
        Me.OtherSavePngRadioButton.AutoSize = True
        Me.OtherSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.OtherSavePngRadioButton.Name = "OtherSavePngRadioButton"
        Me.OtherSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.OtherSavePngRadioButton.TabIndex = 1
        Me.OtherSavePngRadioButton.Text = "PNG"
        Me.OtherSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'OtherSaveButton
        '
        Me.OtherSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.OtherSaveButton.Name = "OtherSaveButton"
        Me.OtherSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.OtherSaveButton.TabIndex = 2
        Me.OtherSaveButton.Text = "撮影"
        Me.OtherSaveButton.UseVisualStyleBackColor = True
        '
        'OtherSaveTextBox
        '
        Me.OtherSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.OtherSaveTextBox.Name = "OtherSaveTextBox"
        Me.OtherSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.OtherSaveTextBox.TabIndex = 0
        '
        'OtherFrameGroupBox
        '
        Me.OtherFrameGroupBox.Controls.Add(Me.OtherFrameRightArrowButton)
        Me.OtherFrameGroupBox.Controls.Add(Me.OtherFrameLeftArrowButton)
        Me.OtherFrameGroupBox.Controls.Add(Me.OtherFrameTextBox)
        Me.OtherFrameGroupBox.Location = New System.Drawing.Point(195, 5)
        Me.OtherFrameGroupBox.Name = "OtherFrameGroupBox"
        Me.OtherFrameGroupBox.Size = New System.Drawing.Size(136, 83)
        Me.OtherFrameGroupBox.TabIndex = 1
        Me.OtherFrameGroupBox.TabStop = False
        Me.OtherFrameGroupBox.Text = "コマ"
        '
        'OtherFrameRightArrowButton
        '
        Me.OtherFrameRightArrowButton.Location = New System.Drawing.Point(107, 33)
        Me.OtherFrameRightArrowButton.Name = "OtherFrameRightArrowButton"
        Me.OtherFrameRightArrowButton.Size = New System.Drawing.Size(26, 26)
        Me.OtherFrameRightArrowButton.TabIndex = 2
        Me.OtherFrameRightArrowButton.Text = "→"
        Me.OtherFrameRightArrowButton.UseVisualStyleBackColor = True
        '
        'OtherFrameLeftArrowButton
        '
        Me.OtherFrameLeftArrowButton.Location = New System.Drawing.Point(81, 33)
        Me.OtherFrameLeftArrowButton.Name = "OtherFrameLeftArrowButton"
        Me.OtherFrameLeftArrowButton.Size = New System.Drawing.Size(26, 26)
        Me.OtherFrameLeftArrowButton.TabIndex = 1
        Me.OtherFrameLeftArrowButton.Text = "←"
        Me.OtherFrameLeftArrowButton.UseVisualStyleBackColor = True
        '
        'OtherFrameTextBox
        '
        Me.OtherFrameTextBox.BackColor = System.Drawing.Color.White
        Me.OtherFrameTextBox.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OtherFrameTextBox.Location = New System.Drawing.Point(5, 33)
        Me.OtherFrameTextBox.Name = "OtherFrameTextBox"
        Me.OtherFrameTextBox.ReadOnly = True
        Me.OtherFrameTextBox.Size = New System.Drawing.Size(75, 26)
        Me.OtherFrameTextBox.TabIndex = 0
        Me.OtherFrameTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OtherNameGroupBox
        '
        Me.OtherNameGroupBox.Controls.Add(Me.OtherNameEtcetraComboBox)
        Me.OtherNameGroupBox.Controls.Add(Me.OtherNameEtcetraLabel)
        Me.OtherNameGroupBox.Controls.Add(Me.OtherNameDropItemComboBox)
        Me.OtherNameGroupBox.Controls.Add(Me.OtherNameDropItemLabel)
        Me.OtherNameGroupBox.Controls.Add(Me.OtherNameMouseCursorComboBox)
        Me.OtherNameGroupBox.Controls.Add(Me.OtherNameMouseCursorLabel)
        Me.OtherNameGroupBox.Controls.Add(Me.OtherNameEffectComboBox)
        Me.OtherNameGroupBox.Controls.Add(Me.OtherNameEffectLabel)
        Me.OtherNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.OtherNameGroupBox.Name = "OtherNameGroupBox"
    End Sub

End Class
