Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeBackgroundStatusLayout()
        '
        'OtherNameGroupBox
        '
        Me.OtherNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.OtherNameGroupBox.TabIndex = 0
        Me.OtherNameGroupBox.TabStop = False
        Me.OtherNameGroupBox.Text = "他"
        '
        'OtherNameEtcetraComboBox
        '
        Me.OtherNameEtcetraComboBox.FormattingEnabled = True
        Me.OtherNameEtcetraComboBox.Items.AddRange(New Object() {"ギルドマーク表示枠", "エンチャ（火）", "エンチャ（氷）", "エンチャ（援護）", "エンチャ（聖）", "マスター", "サブマスター", "ジェネラル", "リーダー", "メンバー", "白PK", "黄PK", "赤PK", "ゲームマスター", "戦争マーク", "マーク(ベルク)", "マーク(タペリ)"})
        Me.OtherNameEtcetraComboBox.Location = New System.Drawing.Point(51, 150)
        Me.OtherNameEtcetraComboBox.Name = "OtherNameEtcetraComboBox"
        Me.OtherNameEtcetraComboBox.Size = New System.Drawing.Size(129, 20)
        Me.OtherNameEtcetraComboBox.TabIndex = 7
        '
        'OtherNameEtcetraLabel
        '
        Me.OtherNameEtcetraLabel.AutoSize = True
        Me.OtherNameEtcetraLabel.Location = New System.Drawing.Point(6, 136)
        Me.OtherNameEtcetraLabel.Name = "OtherNameEtcetraLabel"
        Me.OtherNameEtcetraLabel.Size = New System.Drawing.Size(70, 12)
        Me.OtherNameEtcetraLabel.TabIndex = 6
        Me.OtherNameEtcetraLabel.Text = "ギルド表示等"
        '
        'OtherNameDropItemComboBox
        '
        Me.OtherNameDropItemComboBox.FormattingEnabled = True
        Me.OtherNameDropItemComboBox.Items.AddRange(New Object() {"武器", "衣類", "靴", "盾", "道具", "ランス", "ルビータイル", "メノウタイル", "トパーズタイル", "エメラルドタイル", "アクアタイル", "サファイアタイル", "アメジストタイル", "タイル"})
        Me.OtherNameDropItemComboBox.Location = New System.Drawing.Point(51, 112)
        Me.OtherNameDropItemComboBox.Name = "OtherNameDropItemComboBox"
        Me.OtherNameDropItemComboBox.Size = New System.Drawing.Size(129, 20)
        Me.OtherNameDropItemComboBox.TabIndex = 5
        '
        'OtherNameDropItemLabel
        '
        Me.OtherNameDropItemLabel.AutoSize = True
        Me.OtherNameDropItemLabel.Location = New System.Drawing.Point(6, 98)
        Me.OtherNameDropItemLabel.Name = "OtherNameDropItemLabel"
        Me.OtherNameDropItemLabel.Size = New System.Drawing.Size(41, 12)
        Me.OtherNameDropItemLabel.TabIndex = 4
        Me.OtherNameDropItemLabel.Text = "戦利品"
        '
        'OtherNameMouseCursorComboBox
        '
        Me.OtherNameMouseCursorComboBox.FormattingEnabled = True
        Me.OtherNameMouseCursorComboBox.Items.AddRange(New Object() {"カーソル", "マウス（剣）", "マウス（手）", "マウス（杖）", "マウス（時計）", "マウス（聖）", "マウス（歌）", "マウス（注射）"})
        Me.OtherNameMouseCursorComboBox.Location = New System.Drawing.Point(51, 74)
        Me.OtherNameMouseCursorComboBox.Name = "OtherNameMouseCursorComboBox"
        Me.OtherNameMouseCursorComboBox.Size = New System.Drawing.Size(129, 20)
        Me.OtherNameMouseCursorComboBox.TabIndex = 3
        '
        'OtherNameMouseCursorLabel
        '
        Me.OtherNameMouseCursorLabel.AutoSize = True
        Me.OtherNameMouseCursorLabel.Location = New System.Drawing.Point(6, 60)
        Me.OtherNameMouseCursorLabel.Name = "OtherNameMouseCursorLabel"
        Me.OtherNameMouseCursorLabel.Size = New System.Drawing.Size(78, 12)
        Me.OtherNameMouseCursorLabel.TabIndex = 2
        Me.OtherNameMouseCursorLabel.Text = "マウスとカーソル"
        '
        'OtherNameEffectComboBox
        '
        Me.OtherNameEffectComboBox.FormattingEnabled = True
        Me.OtherNameEffectComboBox.Items.AddRange(New Object() {"クリティカル", "キラキラ", "毒", "病気", "MISS", "タイタンチャージ", "雪", "煙幕", "スラッシュ", "サクリファイス", "リリース(スキル)", "レベルアップ", "タウンポータル（足元）", "タウンポータル（上）", "3周年記念コイン表", "3周年記念コイン裏", "昇銀竜五段雷", "虎の尾万花雷", "ラインハート", "サイコロ", "オーラの玉（緑）", "オーラの玉（青）", "オーラの玉（茶）", "オーラの玉（紫）", "オーラの玉（赤）", "宝石ルーレット", "グレイブボム", "グレイブボム(炎)", "グレイブボム(氷)", "グレイブボム(聖)", "トールハンマー", "トールハンマー(炎)", "トールハンマー(氷)", "トールハンマー(聖)", "デスサイズ", "デスサイズ(炎)", "デスサイズ(氷)", "デスサイズ(聖)", "ムラマサ1", "ムラマサ(炎)1", "ムラマサ(氷)1", "ムラマサ(聖)1", "ムラマサ2", "ムラマサ(炎)2", "ムラマサ(氷)2", "ムラマサ(聖)2", "魂武器（足元）", "ドラゴンリング", "ミミックリング（石化）", "ミミックリング（病気）", "ミミックリング（毒）", "ジャンケン　グー", "ジャンケン　チョキ", "ジャンケン　パー", "○×マーク　マル", "○×マーク　バツ", "ウルトラハット1", "ウルトラハット2", "トランプ", "トランプ（左）", "トランプ（右）", "10秒タイマー", "ガーゴイルロッド", "スマイリーフェイス", "アングリーフェイス"})
        Me.OtherNameEffectComboBox.Location = New System.Drawing.Point(51, 36)
        Me.OtherNameEffectComboBox.Name = "OtherNameEffectComboBox"
        Me.OtherNameEffectComboBox.Size = New System.Drawing.Size(129, 20)
        Me.OtherNameEffectComboBox.TabIndex = 1
        '
        'OtherNameEffectLabel
        '
        Me.OtherNameEffectLabel.AutoSize = True
        Me.OtherNameEffectLabel.Location = New System.Drawing.Point(6, 22)
        Me.OtherNameEffectLabel.Name = "OtherNameEffectLabel"
        Me.OtherNameEffectLabel.Size = New System.Drawing.Size(45, 12)
        Me.OtherNameEffectLabel.TabIndex = 0
        Me.OtherNameEffectLabel.Text = "エフェクト"
        '
        'BackColorGroupBox
        '
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton17)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton16)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton15)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton14)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton20)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton13)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton19)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton12)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton18)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton11)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton10)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton09)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton08)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton07)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton06)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton05)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton04)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton03)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton02)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundImageButton01)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundColorBlackButton)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundColorFuchsiaButton)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundColorLimeButton)
        Me.BackColorGroupBox.Controls.Add(Me.BackGroundColorWhiteButton)
        Me.BackColorGroupBox.Location = New System.Drawing.Point(7, 453)
        Me.BackColorGroupBox.Name = "BackColorGroupBox"
        Me.BackColorGroupBox.Size = New System.Drawing.Size(186, 104)
        Me.BackColorGroupBox.TabIndex = 1
        Me.BackColorGroupBox.TabStop = False
        Me.BackColorGroupBox.Text = "背景色"
        '
        'BackGroundImageButton17
        '
        Me.BackGroundImageButton17.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton17.Image = My.Resources.Resources.ImageBgButton17
        Me.BackGroundImageButton17.Location = New System.Drawing.Point(152, 48)
        Me.BackGroundImageButton17.Name = "BackGroundImageButton17"
        Me.BackGroundImageButton17.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton17.TabIndex = 20
        Me.BackGroundImageButton17.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton16
        '
        Me.BackGroundImageButton16.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton16.Image = My.Resources.Resources.ImageBgButton16
        Me.BackGroundImageButton16.Location = New System.Drawing.Point(128, 48)
        Me.BackGroundImageButton16.Name = "BackGroundImageButton16"
        Me.BackGroundImageButton16.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton16.TabIndex = 19
        Me.BackGroundImageButton16.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton15
        '
        Me.BackGroundImageButton15.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton15.Image = My.Resources.Resources.ImageBgButton15
        Me.BackGroundImageButton15.Location = New System.Drawing.Point(104, 48)
        Me.BackGroundImageButton15.Name = "BackGroundImageButton15"
        Me.BackGroundImageButton15.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton15.TabIndex = 18
        Me.BackGroundImageButton15.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton14
        '
        Me.BackGroundImageButton14.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton14.Image = My.Resources.Resources.ImageBgButton14
        Me.BackGroundImageButton14.Location = New System.Drawing.Point(80, 48)
        Me.BackGroundImageButton14.Name = "BackGroundImageButton14"
        Me.BackGroundImageButton14.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton14.TabIndex = 17
        Me.BackGroundImageButton14.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton20
        '
        Me.BackGroundImageButton20.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton20.Image = My.Resources.Resources.ImageBgButton20
        Me.BackGroundImageButton20.Location = New System.Drawing.Point(56, 64)
        Me.BackGroundImageButton20.Name = "BackGroundImageButton20"
        Me.BackGroundImageButton20.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton20.TabIndex = 23
        Me.BackGroundImageButton20.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton13
        '
        Me.BackGroundImageButton13.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton13.Image = My.Resources.Resources.ImageBgButton13
        Me.BackGroundImageButton13.Location = New System.Drawing.Point(56, 48)
        Me.BackGroundImageButton13.Name = "BackGroundImageButton13"
        Me.BackGroundImageButton13.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton13.TabIndex = 16
        Me.BackGroundImageButton13.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton19
        '
        Me.BackGroundImageButton19.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton19.Image = My.Resources.Resources.ImageBgButton19
        Me.BackGroundImageButton19.Location = New System.Drawing.Point(32, 64)
        Me.BackGroundImageButton19.Name = "BackGroundImageButton19"
        Me.BackGroundImageButton19.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton19.TabIndex = 22
        Me.BackGroundImageButton19.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton12
        '
        Me.BackGroundImageButton12.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton12.Image = My.Resources.Resources.ImageBgButton12
        Me.BackGroundImageButton12.Location = New System.Drawing.Point(32, 48)
        Me.BackGroundImageButton12.Name = "BackGroundImageButton12"
        Me.BackGroundImageButton12.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton12.TabIndex = 15
        Me.BackGroundImageButton12.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton18
        '
        Me.BackGroundImageButton18.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton18.Image = My.Resources.Resources.ImageBgButton18
        Me.BackGroundImageButton18.Location = New System.Drawing.Point(8, 64)
        Me.BackGroundImageButton18.Name = "BackGroundImageButton18"
        Me.BackGroundImageButton18.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton18.TabIndex = 21
        Me.BackGroundImageButton18.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton11
        '
        Me.BackGroundImageButton11.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton11.Image = My.Resources.Resources.ImageBgButton11
        Me.BackGroundImageButton11.Location = New System.Drawing.Point(8, 48)
        Me.BackGroundImageButton11.Name = "BackGroundImageButton11"
        Me.BackGroundImageButton11.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton11.TabIndex = 14
        Me.BackGroundImageButton11.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton10
        '
        Me.BackGroundImageButton10.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton10.Image = My.Resources.Resources.ImageBgButton10
        Me.BackGroundImageButton10.Location = New System.Drawing.Point(152, 32)
        Me.BackGroundImageButton10.Name = "BackGroundImageButton10"
        Me.BackGroundImageButton10.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton10.TabIndex = 13
        Me.BackGroundImageButton10.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton09
        '
        Me.BackGroundImageButton09.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton09.Image = My.Resources.Resources.ImageBgButton09
        Me.BackGroundImageButton09.Location = New System.Drawing.Point(128, 32)
        Me.BackGroundImageButton09.Name = "BackGroundImageButton09"
        Me.BackGroundImageButton09.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton09.TabIndex = 12
        Me.BackGroundImageButton09.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton08
        '
        Me.BackGroundImageButton08.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton08.Image = My.Resources.Resources.ImageBgButton08
        Me.BackGroundImageButton08.Location = New System.Drawing.Point(104, 32)
        Me.BackGroundImageButton08.Name = "BackGroundImageButton08"
        Me.BackGroundImageButton08.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton08.TabIndex = 11
        Me.BackGroundImageButton08.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton07
        '
        Me.BackGroundImageButton07.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton07.Image = My.Resources.Resources.ImageBgButton07
        Me.BackGroundImageButton07.Location = New System.Drawing.Point(80, 32)
        Me.BackGroundImageButton07.Name = "BackGroundImageButton07"
        Me.BackGroundImageButton07.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton07.TabIndex = 10
        Me.BackGroundImageButton07.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton06
        '
        Me.BackGroundImageButton06.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton06.Image = My.Resources.Resources.ImageBgButton06
        Me.BackGroundImageButton06.Location = New System.Drawing.Point(56, 32)
        Me.BackGroundImageButton06.Name = "BackGroundImageButton06"
        Me.BackGroundImageButton06.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton06.TabIndex = 9
        Me.BackGroundImageButton06.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton05
        '
        Me.BackGroundImageButton05.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton05.Image = My.Resources.Resources.ImageBgButton05
        Me.BackGroundImageButton05.Location = New System.Drawing.Point(32, 32)
        Me.BackGroundImageButton05.Name = "BackGroundImageButton05"
        Me.BackGroundImageButton05.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton05.TabIndex = 8
        Me.BackGroundImageButton05.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton04
        '
        Me.BackGroundImageButton04.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton04.Image = My.Resources.Resources.ImageBgButton04
        Me.BackGroundImageButton04.Location = New System.Drawing.Point(8, 32)
        Me.BackGroundImageButton04.Name = "BackGroundImageButton04"
        Me.BackGroundImageButton04.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton04.TabIndex = 7
        Me.BackGroundImageButton04.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton03
        '
        Me.BackGroundImageButton03.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton03.Image = My.Resources.Resources.ImageBgButton03
        Me.BackGroundImageButton03.Location = New System.Drawing.Point(152, 16)
        Me.BackGroundImageButton03.Name = "BackGroundImageButton03"
        Me.BackGroundImageButton03.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton03.TabIndex = 6
        Me.BackGroundImageButton03.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton02
        '
        Me.BackGroundImageButton02.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton02.Image = My.Resources.Resources.ImageBgButton02
        Me.BackGroundImageButton02.Location = New System.Drawing.Point(128, 16)
        Me.BackGroundImageButton02.Name = "BackGroundImageButton02"
        Me.BackGroundImageButton02.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton02.TabIndex = 5
        Me.BackGroundImageButton02.UseVisualStyleBackColor = False
        '
        'BackGroundImageButton01
        '
        Me.BackGroundImageButton01.BackColor = System.Drawing.SystemColors.Control
        Me.BackGroundImageButton01.Image = My.Resources.Resources.ImageBgButton01
        Me.BackGroundImageButton01.Location = New System.Drawing.Point(104, 16)
        Me.BackGroundImageButton01.Name = "BackGroundImageButton01"
        Me.BackGroundImageButton01.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundImageButton01.TabIndex = 4
        Me.BackGroundImageButton01.UseVisualStyleBackColor = False
        '
        'BackGroundColorBlackButton
        '
        Me.BackGroundColorBlackButton.BackColor = System.Drawing.Color.Black
        Me.BackGroundColorBlackButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BackGroundColorBlackButton.FlatAppearance.BorderSize = 2
        Me.BackGroundColorBlackButton.Location = New System.Drawing.Point(80, 16)
        Me.BackGroundColorBlackButton.Name = "BackGroundColorBlackButton"
        Me.BackGroundColorBlackButton.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundColorBlackButton.TabIndex = 3
        Me.BackGroundColorBlackButton.UseVisualStyleBackColor = False
        '
        'BackGroundColorFuchsiaButton
        '
        Me.BackGroundColorFuchsiaButton.BackColor = System.Drawing.Color.Fuchsia
        Me.BackGroundColorFuchsiaButton.Location = New System.Drawing.Point(32, 16)
        Me.BackGroundColorFuchsiaButton.Name = "BackGroundColorFuchsiaButton"
        Me.BackGroundColorFuchsiaButton.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundColorFuchsiaButton.TabIndex = 1
        Me.BackGroundColorFuchsiaButton.UseVisualStyleBackColor = False
        '
        'BackGroundColorLimeButton
        '
        Me.BackGroundColorLimeButton.BackColor = System.Drawing.Color.Lime
        Me.BackGroundColorLimeButton.Location = New System.Drawing.Point(56, 16)
        Me.BackGroundColorLimeButton.Name = "BackGroundColorLimeButton"
        Me.BackGroundColorLimeButton.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundColorLimeButton.TabIndex = 2
        Me.BackGroundColorLimeButton.UseVisualStyleBackColor = False
        '
        'BackGroundColorWhiteButton
        '
        Me.BackGroundColorWhiteButton.BackColor = System.Drawing.Color.White
        Me.BackGroundColorWhiteButton.Location = New System.Drawing.Point(8, 16)
        Me.BackGroundColorWhiteButton.Name = "BackGroundColorWhiteButton"
        Me.BackGroundColorWhiteButton.Size = New System.Drawing.Size(24, 16)
        Me.BackGroundColorWhiteButton.TabIndex = 0
        Me.BackGroundColorWhiteButton.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Location = New System.Drawing.Point(199, 121)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(136, 120)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StatusStrip1.AutoSize = False
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 569)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(656, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel1.Text = "　"
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form1
        '
        Me.AcceptButton = Me.PlayerSaveButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(656, 591)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BackColorGroupBox)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPagePlayer.ResumeLayout(False)
        Me.PlayerLegGroupBox.ResumeLayout(False)
        Me.PlayerLegGroupBox.PerformLayout()
        Me.PlayerBodyGroupBox.ResumeLayout(False)
        Me.PlayerBodyGroupBox.PerformLayout()
        Me.PlayerTwoHandGroupBox.ResumeLayout(False)
        Me.PlayerTwoHandGroupBox.PerformLayout()
        Me.PlayerHairGroupBox.ResumeLayout(False)
        Me.PlayerHairGroupBox.PerformLayout()
        Me.PlayerGenderGroupBox.ResumeLayout(False)
        Me.PlayerSaveGroupBox.ResumeLayout(False)
        Me.PlayerSaveGroupBox.PerformLayout()
        Me.PlayerSavePanel.ResumeLayout(False)
        Me.PlayerSavePanel.PerformLayout()
        Me.PlayerCornerGroupBox.ResumeLayout(False)
        Me.PlayerPoseGroupBox.ResumeLayout(False)
        Me.TabPageMonster.ResumeLayout(False)
        Me.MonsterSaveGroupBox.ResumeLayout(False)
        Me.MonsterSaveGroupBox.PerformLayout()
        Me.MonsterSavePanel.ResumeLayout(False)
        Me.MonsterSavePanel.PerformLayout()
        Me.MonsterCornerGroupBox.ResumeLayout(False)
        Me.MonsterPoseGroupBox.ResumeLayout(False)
        Me.MonsterNameGroupBox.ResumeLayout(False)
        Me.MonsterNameGroupBox.PerformLayout()
        Me.TabPageNpc.ResumeLayout(False)
        Me.NpcSaveGroupBox.ResumeLayout(False)
        Me.NpcSaveGroupBox.PerformLayout()
        Me.NpcSavePanel.ResumeLayout(False)
        Me.NpcSavePanel.PerformLayout()
        Me.NpcCornerGroupBox.ResumeLayout(False)
        Me.NpcPoseGroupBox.ResumeLayout(False)
        Me.NpcNameGroupBox.ResumeLayout(False)
        Me.NpcNameGroupBox.PerformLayout()
        Me.TabPageEquipment.ResumeLayout(False)
        Me.EquipmentSaveGroupBox.ResumeLayout(False)
        Me.EquipmentSaveGroupBox.PerformLayout()
        Me.EquipmentSavePanel.ResumeLayout(False)
        Me.EquipmentSavePanel.PerformLayout()
        Me.EquipmentNameGroupBox.ResumeLayout(False)
        Me.EquipmentNameGroupBox.PerformLayout()
        Me.EquipmentNameArmorColorPanel.ResumeLayout(False)
        Me.EquipmentNameArmorColorPanel.PerformLayout()
        Me.EquipmentNameShoesColorPanel.ResumeLayout(False)
        Me.EquipmentNameShoesColorPanel.PerformLayout()
        Me.TabPageItem.ResumeLayout(False)
        Me.ItemSaveGroupBox.ResumeLayout(False)
        Me.ItemSaveGroupBox.PerformLayout()
        Me.ItemSavePanel.ResumeLayout(False)
        Me.ItemSavePanel.PerformLayout()
        Me.ItemNameGroupBox.ResumeLayout(False)
        Me.ItemNameGroupBox.PerformLayout()
        Me.TabPageGuildMark.ResumeLayout(False)
        Me.GuildMarkSaveGroupBox.ResumeLayout(False)
        Me.GuildMarkSaveGroupBox.PerformLayout()
        Me.GuildMarkSavePanel.ResumeLayout(False)
        Me.GuildMarkSavePanel.PerformLayout()
        Me.GuildMarkNameGroupBox.ResumeLayout(False)
        Me.TabPageMap.ResumeLayout(False)
        Me.MapNameGroupBox.ResumeLayout(False)
        Me.MapNameGroupBox.PerformLayout()
        Me.MapSaveGroupBox.ResumeLayout(False)
        Me.MapSaveGroupBox.PerformLayout()
        Me.MapSavePanel.ResumeLayout(False)
        Me.MapSavePanel.PerformLayout()
        Me.TabPageObject.ResumeLayout(False)
        Me.ObjectFrameGroupBox.ResumeLayout(False)
        Me.ObjectFrameGroupBox.PerformLayout()
        Me.ObjectSaveGroupBox.ResumeLayout(False)
        Me.ObjectSaveGroupBox.PerformLayout()
        Me.ObjectSavePanel.ResumeLayout(False)
        Me.ObjectSavePanel.PerformLayout()
        Me.ObjectNameGroupBox.ResumeLayout(False)
        Me.TabPageMagic.ResumeLayout(False)
        Me.MagicSaveGroupBox.ResumeLayout(False)
        Me.MagicSaveGroupBox.PerformLayout()
        Me.MagicSavePanel.ResumeLayout(False)
        Me.MagicSavePanel.PerformLayout()
        Me.MagicFrameGroupBox.ResumeLayout(False)
        Me.MagicFrameGroupBox.PerformLayout()
        Me.MagicCornerGroupBox.ResumeLayout(False)
        Me.MagicPatternGroupBox.ResumeLayout(False)
        Me.MagicPatternGroupBox.PerformLayout()
        Me.MagicNameGroupBox.ResumeLayout(False)
        Me.MagicNameGroupBox.PerformLayout()
        Me.TabPageSong.ResumeLayout(False)
        Me.SongSaveGroupBox.ResumeLayout(False)
        Me.SongSaveGroupBox.PerformLayout()
        Me.SongSavePanel.ResumeLayout(False)
        Me.SongSavePanel.PerformLayout()
        Me.SongFrameGroupBox.ResumeLayout(False)
        Me.SongFrameGroupBox.PerformLayout()
        Me.SongPatternGroupBox.ResumeLayout(False)
        Me.SongPatternGroupBox.PerformLayout()
        Me.SongNameGroupBox.ResumeLayout(False)
        Me.SongNameGroupBox.PerformLayout()
        Me.TabPageTrap.ResumeLayout(False)
        Me.TrapSaveGroupBox.ResumeLayout(False)
        Me.TrapSaveGroupBox.PerformLayout()
        Me.TrapSavePanel.ResumeLayout(False)
        Me.TrapSavePanel.PerformLayout()
        Me.TrapFrameGroupBox.ResumeLayout(False)
        Me.TrapFrameGroupBox.PerformLayout()
        Me.TrapNameGroupBox.ResumeLayout(False)
        Me.TrapNameGroupBox.PerformLayout()
        Me.TabPageSkill.ResumeLayout(False)
        Me.SkillSaveGroupBox.ResumeLayout(False)
        Me.SkillSaveGroupBox.PerformLayout()
        Me.SkillSavePanel.ResumeLayout(False)
        Me.SkillSavePanel.PerformLayout()
        Me.SkillNameGroupBox.ResumeLayout(False)
        Me.SkillNameGroupBox.PerformLayout()
        Me.TabPageOther.ResumeLayout(False)
        Me.OtherSaveGroupBox.ResumeLayout(False)
        Me.OtherSaveGroupBox.PerformLayout()
        Me.OtherSavePanel.ResumeLayout(False)
        Me.OtherSavePanel.PerformLayout()
        Me.OtherFrameGroupBox.ResumeLayout(False)
        Me.OtherFrameGroupBox.PerformLayout()
        Me.OtherNameGroupBox.ResumeLayout(False)
        Me.OtherNameGroupBox.PerformLayout()
        Me.BackColorGroupBox.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
