Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMonsterNpcLayout()
        '
        'PlayerCornerGroupBox
        '
        Me.PlayerCornerGroupBox.TabIndex = 6
        Me.PlayerCornerGroupBox.TabStop = False
        Me.PlayerCornerGroupBox.Text = "方向"
        '
        'PlayerCornerRightRadioButton
        '
        Me.PlayerCornerRightRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.PlayerCornerRightRadioButton.Checked = True
        Me.PlayerCornerRightRadioButton.Location = New System.Drawing.Point(46, 46)
        Me.PlayerCornerRightRadioButton.Name = "PlayerCornerRightRadioButton"
        Me.PlayerCornerRightRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.PlayerCornerRightRadioButton.TabIndex = 0
        Me.PlayerCornerRightRadioButton.TabStop = True
        Me.PlayerCornerRightRadioButton.Text = "＼"
        Me.PlayerCornerRightRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PlayerCornerRightRadioButton.UseVisualStyleBackColor = True
        '
        'PlayerCornerBottomRadioButton
        '
        Me.PlayerCornerBottomRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.PlayerCornerBottomRadioButton.Location = New System.Drawing.Point(9, 46)
        Me.PlayerCornerBottomRadioButton.Name = "PlayerCornerBottomRadioButton"
        Me.PlayerCornerBottomRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.PlayerCornerBottomRadioButton.TabIndex = 1
        Me.PlayerCornerBottomRadioButton.TabStop = True
        Me.PlayerCornerBottomRadioButton.Text = "／"
        Me.PlayerCornerBottomRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PlayerCornerBottomRadioButton.UseVisualStyleBackColor = True
        '
        'PlayerCornerTopRadioButton
        '
        Me.PlayerCornerTopRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.PlayerCornerTopRadioButton.Location = New System.Drawing.Point(46, 21)
        Me.PlayerCornerTopRadioButton.Name = "PlayerCornerTopRadioButton"
        Me.PlayerCornerTopRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.PlayerCornerTopRadioButton.TabIndex = 3
        Me.PlayerCornerTopRadioButton.TabStop = True
        Me.PlayerCornerTopRadioButton.Text = "／"
        Me.PlayerCornerTopRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PlayerCornerTopRadioButton.UseVisualStyleBackColor = True
        '
        'PlayerCornerRadioButtonLeft
        '
        Me.PlayerCornerRadioButtonLeft.Appearance = System.Windows.Forms.Appearance.Button
        Me.PlayerCornerRadioButtonLeft.Location = New System.Drawing.Point(9, 21)
        Me.PlayerCornerRadioButtonLeft.Name = "PlayerCornerRadioButtonLeft"
        Me.PlayerCornerRadioButtonLeft.Size = New System.Drawing.Size(37, 25)
        Me.PlayerCornerRadioButtonLeft.TabIndex = 2
        Me.PlayerCornerRadioButtonLeft.TabStop = True
        Me.PlayerCornerRadioButtonLeft.Text = "＼"
        Me.PlayerCornerRadioButtonLeft.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PlayerCornerRadioButtonLeft.UseVisualStyleBackColor = True
        '
        'PlayerPoseGroupBox
        '
        Me.PlayerPoseGroupBox.Controls.Add(Me.PlayerPoseComboBox)
        Me.PlayerPoseGroupBox.Controls.Add(Me.PlayerPoseRadioButton3)
        Me.PlayerPoseGroupBox.Controls.Add(Me.PlayerPoseRadioButton2)
        Me.PlayerPoseGroupBox.Controls.Add(Me.PlayerPoseRadioButton1)
        Me.PlayerPoseGroupBox.Location = New System.Drawing.Point(195, 5)
        Me.PlayerPoseGroupBox.Name = "PlayerPoseGroupBox"
        Me.PlayerPoseGroupBox.Size = New System.Drawing.Size(136, 83)
        Me.PlayerPoseGroupBox.TabIndex = 5
        Me.PlayerPoseGroupBox.TabStop = False
        Me.PlayerPoseGroupBox.Text = "ポーズ"
        '
        'PlayerPoseComboBox
        '
        Me.PlayerPoseComboBox.DropDownWidth = 111
        Me.PlayerPoseComboBox.FormattingEnabled = True
        Me.PlayerPoseComboBox.Items.AddRange(New Object() {"歩行", "片手攻撃", "両手攻撃", "槍攻撃", "攻撃魔法", "援護魔法", "ダメージ", "死亡", "静止"})
        Me.PlayerPoseComboBox.Location = New System.Drawing.Point(13, 20)
        Me.PlayerPoseComboBox.Name = "PlayerPoseComboBox"
        Me.PlayerPoseComboBox.Size = New System.Drawing.Size(112, 20)
        Me.PlayerPoseComboBox.TabIndex = 0
        '
        'PlayerPoseRadioButton3
        '
        Me.PlayerPoseRadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.PlayerPoseRadioButton3.Location = New System.Drawing.Point(87, 48)
        Me.PlayerPoseRadioButton3.Name = "PlayerPoseRadioButton3"
        Me.PlayerPoseRadioButton3.Size = New System.Drawing.Size(37, 25)
        Me.PlayerPoseRadioButton3.TabIndex = 3
        Me.PlayerPoseRadioButton3.Text = "3"
        Me.PlayerPoseRadioButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PlayerPoseRadioButton3.UseVisualStyleBackColor = True
        '
        'PlayerPoseRadioButton2
        '
        Me.PlayerPoseRadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.PlayerPoseRadioButton2.Location = New System.Drawing.Point(50, 48)
        Me.PlayerPoseRadioButton2.Name = "PlayerPoseRadioButton2"
        Me.PlayerPoseRadioButton2.Size = New System.Drawing.Size(37, 25)
        Me.PlayerPoseRadioButton2.TabIndex = 2
        Me.PlayerPoseRadioButton2.Text = "2"
        Me.PlayerPoseRadioButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PlayerPoseRadioButton2.UseVisualStyleBackColor = True
        '
        'PlayerPoseRadioButton1
        '
        Me.PlayerPoseRadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.PlayerPoseRadioButton1.Checked = True
        Me.PlayerPoseRadioButton1.Location = New System.Drawing.Point(13, 48)
        Me.PlayerPoseRadioButton1.Name = "PlayerPoseRadioButton1"
        Me.PlayerPoseRadioButton1.Size = New System.Drawing.Size(37, 25)
        Me.PlayerPoseRadioButton1.TabIndex = 1
        Me.PlayerPoseRadioButton1.TabStop = True
        Me.PlayerPoseRadioButton1.Text = "1"
        Me.PlayerPoseRadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PlayerPoseRadioButton1.UseVisualStyleBackColor = True
        '
        'TabPageMonster
        '
        Me.TabPageMonster.Controls.Add(Me.MonsterSaveGroupBox)
        Me.TabPageMonster.Controls.Add(Me.MonsterCornerGroupBox)
        Me.TabPageMonster.Controls.Add(Me.MonsterPoseGroupBox)
        Me.TabPageMonster.Controls.Add(Me.MonsterNameGroupBox)
        Me.TabPageMonster.Location = New System.Drawing.Point(4, 24)
        Me.TabPageMonster.Name = "TabPageMonster"
        Me.TabPageMonster.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMonster.Size = New System.Drawing.Size(645, 419)
        Me.TabPageMonster.TabIndex = 1
        Me.TabPageMonster.Text = "モンスター"
        Me.TabPageMonster.UseVisualStyleBackColor = True
        '
        'MonsterSaveGroupBox
        '
        Me.MonsterSaveGroupBox.Controls.Add(Me.MonsterSavePanel)
        Me.MonsterSaveGroupBox.Controls.Add(Me.MonsterSaveButton)
        Me.MonsterSaveGroupBox.Controls.Add(Me.MonsterSaveTextBox)
        Me.MonsterSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.MonsterSaveGroupBox.Name = "MonsterSaveGroupBox"
        Me.MonsterSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.MonsterSaveGroupBox.TabIndex = 3
        Me.MonsterSaveGroupBox.TabStop = False
        Me.MonsterSaveGroupBox.Text = "保存"
        '
        'MonsterSavePanel
        '
        Me.MonsterSavePanel.Controls.Add(Me.MonsterSaveBmpRadioButton)
        Me.MonsterSavePanel.Controls.Add(Me.MonsterSavePngRadioButton)
        Me.MonsterSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.MonsterSavePanel.Name = "MonsterSavePanel"
        Me.MonsterSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.MonsterSavePanel.TabIndex = 2
        '
        'MonsterSaveBmpRadioButton
        '
        Me.MonsterSaveBmpRadioButton.AutoSize = True
        Me.MonsterSaveBmpRadioButton.Checked = True
        Me.MonsterSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.MonsterSaveBmpRadioButton.Name = "MonsterSaveBmpRadioButton"
        Me.MonsterSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.MonsterSaveBmpRadioButton.TabIndex = 0
        Me.MonsterSaveBmpRadioButton.TabStop = True
        Me.MonsterSaveBmpRadioButton.Text = "BMP"
        Me.MonsterSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'MonsterSavePngRadioButton
        '
        Me.MonsterSavePngRadioButton.AutoSize = True
        Me.MonsterSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.MonsterSavePngRadioButton.Name = "MonsterSavePngRadioButton"
        Me.MonsterSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.MonsterSavePngRadioButton.TabIndex = 1
        Me.MonsterSavePngRadioButton.Text = "PNG"
        Me.MonsterSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'MonsterSaveButton
        '
        Me.MonsterSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.MonsterSaveButton.Name = "MonsterSaveButton"
        Me.MonsterSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.MonsterSaveButton.TabIndex = 1
        Me.MonsterSaveButton.Text = "撮影"
        Me.MonsterSaveButton.UseVisualStyleBackColor = True
        '
        'MonsterSaveTextBox
        '
        Me.MonsterSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.MonsterSaveTextBox.Name = "MonsterSaveTextBox"
        Me.MonsterSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.MonsterSaveTextBox.TabIndex = 0
        '
        'MonsterCornerGroupBox
        '
        Me.MonsterCornerGroupBox.Controls.Add(Me.MonsterCornerRightRadioButton)
        Me.MonsterCornerGroupBox.Controls.Add(Me.MonsterCornerBottomRadioButton)
        Me.MonsterCornerGroupBox.Controls.Add(Me.MonsterCornerTopRadioButton)
        Me.MonsterCornerGroupBox.Controls.Add(Me.MonsterCornerLeftRadioButton)
        Me.MonsterCornerGroupBox.Location = New System.Drawing.Point(334, 5)
        Me.MonsterCornerGroupBox.Name = "MonsterCornerGroupBox"
        Me.MonsterCornerGroupBox.Size = New System.Drawing.Size(91, 83)
        Me.MonsterCornerGroupBox.TabIndex = 2
        Me.MonsterCornerGroupBox.TabStop = False
        Me.MonsterCornerGroupBox.Text = "方向"
        '
        'MonsterCornerRightRadioButton
        '
        Me.MonsterCornerRightRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.MonsterCornerRightRadioButton.Checked = True
        Me.MonsterCornerRightRadioButton.Location = New System.Drawing.Point(46, 46)
        Me.MonsterCornerRightRadioButton.Name = "MonsterCornerRightRadioButton"
        Me.MonsterCornerRightRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.MonsterCornerRightRadioButton.TabIndex = 0
        Me.MonsterCornerRightRadioButton.TabStop = True
        Me.MonsterCornerRightRadioButton.Text = "＼"
        Me.MonsterCornerRightRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonsterCornerRightRadioButton.UseVisualStyleBackColor = True
        '
        'MonsterCornerBottomRadioButton
        '
        Me.MonsterCornerBottomRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.MonsterCornerBottomRadioButton.Location = New System.Drawing.Point(9, 46)
        Me.MonsterCornerBottomRadioButton.Name = "MonsterCornerBottomRadioButton"
        Me.MonsterCornerBottomRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.MonsterCornerBottomRadioButton.TabIndex = 1
        Me.MonsterCornerBottomRadioButton.TabStop = True
        Me.MonsterCornerBottomRadioButton.Text = "／"
        Me.MonsterCornerBottomRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonsterCornerBottomRadioButton.UseVisualStyleBackColor = True
        '
        'MonsterCornerTopRadioButton
        '
        Me.MonsterCornerTopRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.MonsterCornerTopRadioButton.Location = New System.Drawing.Point(46, 21)
        Me.MonsterCornerTopRadioButton.Name = "MonsterCornerTopRadioButton"
        Me.MonsterCornerTopRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.MonsterCornerTopRadioButton.TabIndex = 3
        Me.MonsterCornerTopRadioButton.TabStop = True
        Me.MonsterCornerTopRadioButton.Text = "／"
        Me.MonsterCornerTopRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonsterCornerTopRadioButton.UseVisualStyleBackColor = True
        '
        'MonsterCornerLeftRadioButton
        '
        Me.MonsterCornerLeftRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.MonsterCornerLeftRadioButton.Location = New System.Drawing.Point(9, 21)
        Me.MonsterCornerLeftRadioButton.Name = "MonsterCornerLeftRadioButton"
        Me.MonsterCornerLeftRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.MonsterCornerLeftRadioButton.TabIndex = 2
        Me.MonsterCornerLeftRadioButton.TabStop = True
        Me.MonsterCornerLeftRadioButton.Text = "＼"
        Me.MonsterCornerLeftRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonsterCornerLeftRadioButton.UseVisualStyleBackColor = True
        '
        'MonsterPoseGroupBox
        '
        Me.MonsterPoseGroupBox.Controls.Add(Me.MonsterPoseComboBox)
        Me.MonsterPoseGroupBox.Controls.Add(Me.MonsterPoseRadioButton3)
        Me.MonsterPoseGroupBox.Controls.Add(Me.MonsterPoseRadioButton2)
        Me.MonsterPoseGroupBox.Controls.Add(Me.MonsterPoseRadioButton1)
        Me.MonsterPoseGroupBox.Location = New System.Drawing.Point(195, 5)
        Me.MonsterPoseGroupBox.Name = "MonsterPoseGroupBox"
        Me.MonsterPoseGroupBox.Size = New System.Drawing.Size(136, 83)
        Me.MonsterPoseGroupBox.TabIndex = 1
        Me.MonsterPoseGroupBox.TabStop = False
        Me.MonsterPoseGroupBox.Text = "ポーズ"
        '
        'MonsterPoseComboBox
        '
        Me.MonsterPoseComboBox.DropDownWidth = 111
        Me.MonsterPoseComboBox.FormattingEnabled = True
        Me.MonsterPoseComboBox.Items.AddRange(New Object() {"歩行", "攻撃", "魔法", "ダメージ", "死亡"})
        Me.MonsterPoseComboBox.Location = New System.Drawing.Point(13, 20)
        Me.MonsterPoseComboBox.Name = "MonsterPoseComboBox"
        Me.MonsterPoseComboBox.Size = New System.Drawing.Size(112, 20)
        Me.MonsterPoseComboBox.TabIndex = 0
        '
        'MonsterPoseRadioButton3
        '
        Me.MonsterPoseRadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.MonsterPoseRadioButton3.Location = New System.Drawing.Point(87, 48)
        Me.MonsterPoseRadioButton3.Name = "MonsterPoseRadioButton3"
        Me.MonsterPoseRadioButton3.Size = New System.Drawing.Size(37, 25)
        Me.MonsterPoseRadioButton3.TabIndex = 3
        Me.MonsterPoseRadioButton3.Text = "3"
        Me.MonsterPoseRadioButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonsterPoseRadioButton3.UseVisualStyleBackColor = True
        '
        'MonsterPoseRadioButton2
        '
        Me.MonsterPoseRadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.MonsterPoseRadioButton2.Location = New System.Drawing.Point(50, 48)
        Me.MonsterPoseRadioButton2.Name = "MonsterPoseRadioButton2"
        Me.MonsterPoseRadioButton2.Size = New System.Drawing.Size(37, 25)
        Me.MonsterPoseRadioButton2.TabIndex = 2
        Me.MonsterPoseRadioButton2.Text = "2"
        Me.MonsterPoseRadioButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonsterPoseRadioButton2.UseVisualStyleBackColor = True
        '
        'MonsterPoseRadioButton1
        '
        Me.MonsterPoseRadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.MonsterPoseRadioButton1.Checked = True
        Me.MonsterPoseRadioButton1.Location = New System.Drawing.Point(13, 48)
        Me.MonsterPoseRadioButton1.Name = "MonsterPoseRadioButton1"
        Me.MonsterPoseRadioButton1.Size = New System.Drawing.Size(37, 25)
        Me.MonsterPoseRadioButton1.TabIndex = 1
        Me.MonsterPoseRadioButton1.TabStop = True
        Me.MonsterPoseRadioButton1.Text = "1"
        Me.MonsterPoseRadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonsterPoseRadioButton1.UseVisualStyleBackColor = True
        '
        'MonsterNameGroupBox
        '
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameWaComboBox)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameSoulComboBox)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameRaComboBox)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameMaComboBox)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameHaComboBox)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameNaComboBox)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameTaComboBox)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameSaComboBox)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameKaComboBox)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameWaLabel)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameSoulLabel)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameRaLabel)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameMaLabel)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameHaLabel)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameNaLabel)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameTaLabel)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameSaLabel)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameKaLabel)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameAComboBox)
        Me.MonsterNameGroupBox.Controls.Add(Me.MonsterNameALabel)
        Me.MonsterNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.MonsterNameGroupBox.Name = "MonsterNameGroupBox"
        Me.MonsterNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.MonsterNameGroupBox.TabIndex = 0
        Me.MonsterNameGroupBox.TabStop = False
        Me.MonsterNameGroupBox.Text = "モンスター"
        '
        'MonsterNameWaComboBox
        '
        Me.MonsterNameWaComboBox.FormattingEnabled = True
        Me.MonsterNameWaComboBox.Items.AddRange(New Object() {"ンゴール"})
        Me.MonsterNameWaComboBox.Location = New System.Drawing.Point(51, 340)
        Me.MonsterNameWaComboBox.Name = "MonsterNameWaComboBox"
        Me.MonsterNameWaComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MonsterNameWaComboBox.TabIndex = 17
        '
        'MonsterNameSoulComboBox
        '
        Me.MonsterNameSoulComboBox.FormattingEnabled = True
        Me.MonsterNameSoulComboBox.Items.AddRange(New Object() {"スライムリング", "スネークリング", "ビーストリング", "ドラゴンリング", "ミュータントリング", "ミミックリング", "シビライズリング", "ストーンリング", "カースリング"})
        Me.MonsterNameSoulComboBox.Location = New System.Drawing.Point(51, 378)
        Me.MonsterNameSoulComboBox.Name = "MonsterNameSoulComboBox"
        Me.MonsterNameSoulComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MonsterNameSoulComboBox.TabIndex = 19
        '
        'MonsterNameRaComboBox
        '
        Me.MonsterNameRaComboBox.FormattingEnabled = True
        Me.MonsterNameRaComboBox.Items.AddRange(New Object() {"リッチ", "レイス", "レッドドラゴン"})
        Me.MonsterNameRaComboBox.Location = New System.Drawing.Point(51, 302)
        Me.MonsterNameRaComboBox.Name = "MonsterNameRaComboBox"
        Me.MonsterNameRaComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MonsterNameRaComboBox.TabIndex = 15
        '
        'MonsterNameMaComboBox
        '
        Me.MonsterNameMaComboBox.FormattingEnabled = True
        Me.MonsterNameMaComboBox.Items.AddRange(New Object() {"マッドスライム", "マミー", "マルアレス", "マンティコア", "マンティコア（魔）", "ミストドラゴン", "ミノタウロス", "ミノタウロス（紫）", "ミミック", "メルクルガ", "モアイ"})
        Me.MonsterNameMaComboBox.Location = New System.Drawing.Point(51, 264)
        Me.MonsterNameMaComboBox.Name = "MonsterNameMaComboBox"
        Me.MonsterNameMaComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MonsterNameMaComboBox.TabIndex = 13
        '
        'MonsterNameHaComboBox
        '
        Me.MonsterNameHaComboBox.FormattingEnabled = True
        Me.MonsterNameHaComboBox.Items.AddRange(New Object() {"バーサーカー", "ハーピー", "バシリスク", "バット", "バトルマスター", "バンデット", "ハンマーオーク", "ヒドラ", "ファイアエレメンタル", "ファイターキング", "ファルカス", "フィノフェット", "ブラックドラゴン", "ブラックプルームス", "ブラッディバッド", "ブルハデス", "フレイムハウンド", "フロストナーガ", "ベノムドラゴン", "ヘルハウンド", "ヘルメイデン", "プラチナパンザー", "ポイズンオーク", "ボニオス", "ボニオス(赤)", "ホルス", "ボルノワル", "ホワイトドラゴン"})
        Me.MonsterNameHaComboBox.Location = New System.Drawing.Point(51, 226)
        Me.MonsterNameHaComboBox.Name = "MonsterNameHaComboBox"
        Me.MonsterNameHaComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MonsterNameHaComboBox.TabIndex = 11
        '
        'MonsterNameNaComboBox
        '
        Me.MonsterNameNaComboBox.FormattingEnabled = True
        Me.MonsterNameNaComboBox.Items.AddRange(New Object() {"ナーガ", "ナーガ（魔）", "ナーガレディ", "ナーガレディ（魔）"})
        Me.MonsterNameNaComboBox.Location = New System.Drawing.Point(51, 188)
        Me.MonsterNameNaComboBox.Name = "MonsterNameNaComboBox"
        Me.MonsterNameNaComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MonsterNameNaComboBox.TabIndex = 9
        '
        'MonsterNameTaComboBox
        '
        Me.MonsterNameTaComboBox.FormattingEnabled = True
        Me.MonsterNameTaComboBox.Items.AddRange(New Object() {"ダークサイズ", "ダークビショップ", "タイタン", "タランチュラ", "チョンチョン", "チョンチョン（魔）", "ティアー", "ティナデイン", "ティナミラージュ", "ディブリース", "ディラブリーズ", "ディラブレイズ", "デーモン", "デスナイト", "ドゥームデーモン", "ドッペルゲンガー", "ドラゴンゾンビ", "トロル"})
        Me.MonsterNameTaComboBox.Location = New System.Drawing.Point(51, 150)
        Me.MonsterNameTaComboBox.Name = "MonsterNameTaComboBox"
        Me.MonsterNameTaComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MonsterNameTaComboBox.TabIndex = 7
        '
        'MonsterNameSaComboBox
        '
        Me.MonsterNameSaComboBox.FormattingEnabled = True
        Me.MonsterNameSaComboBox.Items.AddRange(New Object() {"サーメディ", "サクラエレメンタル", "サスカッチ", "サラマンダー", "ジュピタル", "スイカフェイス", "スケルトン", "スケルトン（緑）", "スコーピオン", "ストーンゴーレム", "スノーサイズ", "スフィンクス", "スモグール", "スモグールキャプテン", "スライム", "スライム（赤）", "スライム（紫）", "セベク", "ゾンビ"})
        Me.MonsterNameSaComboBox.Location = New System.Drawing.Point(51, 112)
        Me.MonsterNameSaComboBox.Name = "MonsterNameSaComboBox"
        Me.MonsterNameSaComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MonsterNameSaComboBox.TabIndex = 5
        '
        'MonsterNameKaComboBox
        '
        Me.MonsterNameKaComboBox.FormattingEnabled = True
        Me.MonsterNameKaComboBox.Items.AddRange(New Object() {"ガーゴイル", "ガイテルス", "ギィーガー", "ギィーガグランデ", "クラブ", "グリーンプルームス", "グリフォン", "グリフォン（赤）", "グリフォン（黒）", "グレーターデーモン", "クロノス", "ゲイモス", "ゲノクライ", "ゲノクラウン", "ケルベロス", "ケルベロス（魔）", "ケルベロスキング", "ケンタウロス", "コウアトル", "コウアトル（魔）", "ゴースト", "ゴールドエレメンタル", "ゴールドドラゴン", "ゴールドパンザー", "ゴーレム", "ゴブリン", "コボルト"})
        Me.MonsterNameKaComboBox.Location = New System.Drawing.Point(51, 74)
        Me.MonsterNameKaComboBox.Name = "MonsterNameKaComboBox"
        Me.MonsterNameKaComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MonsterNameKaComboBox.TabIndex = 3
        '
        'MonsterNameWaLabel
        '
        Me.MonsterNameWaLabel.AutoSize = True
        Me.MonsterNameWaLabel.Location = New System.Drawing.Point(6, 344)
        Me.MonsterNameWaLabel.Name = "MonsterNameWaLabel"
        Me.MonsterNameWaLabel.Size = New System.Drawing.Size(26, 12)
        Me.MonsterNameWaLabel.TabIndex = 16
        Me.MonsterNameWaLabel.Text = "ワ行"
        '
        'MonsterNameSoulLabel
        '
        Me.MonsterNameSoulLabel.AutoSize = True
        Me.MonsterNameSoulLabel.Location = New System.Drawing.Point(6, 382)
        Me.MonsterNameSoulLabel.Name = "MonsterNameSoulLabel"
        Me.MonsterNameSoulLabel.Size = New System.Drawing.Size(41, 12)
        Me.MonsterNameSoulLabel.TabIndex = 18
        Me.MonsterNameSoulLabel.Text = "魂武器"
        '
        'MonsterNameRaLabel
        '
        Me.MonsterNameRaLabel.AutoSize = True
        Me.MonsterNameRaLabel.Location = New System.Drawing.Point(6, 306)
        Me.MonsterNameRaLabel.Name = "MonsterNameRaLabel"
        Me.MonsterNameRaLabel.Size = New System.Drawing.Size(25, 12)
        Me.MonsterNameRaLabel.TabIndex = 14
        Me.MonsterNameRaLabel.Text = "ラ行"
        '
        'MonsterNameMaLabel
        '
        Me.MonsterNameMaLabel.AutoSize = True
        Me.MonsterNameMaLabel.Location = New System.Drawing.Point(6, 268)
        Me.MonsterNameMaLabel.Name = "MonsterNameMaLabel"
        Me.MonsterNameMaLabel.Size = New System.Drawing.Size(26, 12)
        Me.MonsterNameMaLabel.TabIndex = 12
        Me.MonsterNameMaLabel.Text = "マ行"
        '
        'MonsterNameHaLabel
        '
        Me.MonsterNameHaLabel.AutoSize = True
        Me.MonsterNameHaLabel.Location = New System.Drawing.Point(6, 230)
        Me.MonsterNameHaLabel.Name = "MonsterNameHaLabel"
        Me.MonsterNameHaLabel.Size = New System.Drawing.Size(27, 12)
        Me.MonsterNameHaLabel.TabIndex = 10
        Me.MonsterNameHaLabel.Text = "ハ行"
        '
        'MonsterNameNaLabel
        '
        Me.MonsterNameNaLabel.AutoSize = True
        Me.MonsterNameNaLabel.Location = New System.Drawing.Point(6, 192)
        Me.MonsterNameNaLabel.Name = "MonsterNameNaLabel"
        Me.MonsterNameNaLabel.Size = New System.Drawing.Size(27, 12)
        Me.MonsterNameNaLabel.TabIndex = 8
        Me.MonsterNameNaLabel.Text = "ナ行"
        '
        'MonsterNameTaLabel
        '
        Me.MonsterNameTaLabel.AutoSize = True
        Me.MonsterNameTaLabel.Location = New System.Drawing.Point(6, 154)
        Me.MonsterNameTaLabel.Name = "MonsterNameTaLabel"
        Me.MonsterNameTaLabel.Size = New System.Drawing.Size(25, 12)
        Me.MonsterNameTaLabel.TabIndex = 6
        Me.MonsterNameTaLabel.Text = "タ行"
        '
        'MonsterNameSaLabel
        '
        Me.MonsterNameSaLabel.AutoSize = True
        Me.MonsterNameSaLabel.Location = New System.Drawing.Point(6, 116)
        Me.MonsterNameSaLabel.Name = "MonsterNameSaLabel"
        Me.MonsterNameSaLabel.Size = New System.Drawing.Size(27, 12)
        Me.MonsterNameSaLabel.TabIndex = 4
        Me.MonsterNameSaLabel.Text = "サ行"
        '
        'MonsterNameKaLabel
        '
        Me.MonsterNameKaLabel.AutoSize = True
        Me.MonsterNameKaLabel.Location = New System.Drawing.Point(6, 78)
        Me.MonsterNameKaLabel.Name = "MonsterNameKaLabel"
        Me.MonsterNameKaLabel.Size = New System.Drawing.Size(26, 12)
        Me.MonsterNameKaLabel.TabIndex = 2
        Me.MonsterNameKaLabel.Text = "カ行"
        '
        'MonsterNameAComboBox
        '
        Me.MonsterNameAComboBox.FormattingEnabled = True
        Me.MonsterNameAComboBox.Items.AddRange(New Object() {"アイスエレメンタル", "アイスガーゴイル", "アイネット", "アクアマリンゴーレム", "アヌビス", "アビゴル", "アークデーモン", "アークリッチ", "アースエレメンタル", "悪魔の宝箱", "イエティ", "イエローマミー", "ウィンドエレメンタル", "ウェヌス", "ウォータエレメンタル", "ウォーム", "ウォームキング", "ウォームキング（魔）", "ウォームロード", "ウッドエレメンタル", "ウンディーネ", "エルダーゲイモス", "オーク", "オークメイジ", "オークロード", "オークロード（魔）", "大ムカデ", "オブシディアス"})
        Me.MonsterNameAComboBox.Location = New System.Drawing.Point(51, 36)
        Me.MonsterNameAComboBox.Name = "MonsterNameAComboBox"
        Me.MonsterNameAComboBox.Size = New System.Drawing.Size(129, 20)
        Me.MonsterNameAComboBox.TabIndex = 1
        '
        'MonsterNameALabel
        '
        Me.MonsterNameALabel.AutoSize = True
        Me.MonsterNameALabel.Location = New System.Drawing.Point(6, 40)
        Me.MonsterNameALabel.Name = "MonsterNameALabel"
        Me.MonsterNameALabel.Size = New System.Drawing.Size(26, 12)
        Me.MonsterNameALabel.TabIndex = 0
        Me.MonsterNameALabel.Text = "ア行"
        '
        'TabPageNpc
        '
        Me.TabPageNpc.Controls.Add(Me.NpcSaveGroupBox)
        Me.TabPageNpc.Controls.Add(Me.NpcCornerGroupBox)
        Me.TabPageNpc.Controls.Add(Me.NpcPoseGroupBox)
        Me.TabPageNpc.Controls.Add(Me.NpcNameGroupBox)
        Me.TabPageNpc.Location = New System.Drawing.Point(4, 24)
        Me.TabPageNpc.Name = "TabPageNpc"
        Me.TabPageNpc.Size = New System.Drawing.Size(645, 419)
        Me.TabPageNpc.TabIndex = 2
        Me.TabPageNpc.Text = "NPC"
        Me.TabPageNpc.UseVisualStyleBackColor = True
        '
        'NpcSaveGroupBox
        '
        Me.NpcSaveGroupBox.Controls.Add(Me.NpcSavePanel)
        Me.NpcSaveGroupBox.Controls.Add(Me.NpcSaveButton)
        Me.NpcSaveGroupBox.Controls.Add(Me.NpcSaveTextBox)
        Me.NpcSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.NpcSaveGroupBox.Name = "NpcSaveGroupBox"
        Me.NpcSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.NpcSaveGroupBox.TabIndex = 3
        Me.NpcSaveGroupBox.TabStop = False
        Me.NpcSaveGroupBox.Text = "保存"
        '
        'NpcSavePanel
        '
        Me.NpcSavePanel.Controls.Add(Me.NpcSaveBmpRadioButton)
        Me.NpcSavePanel.Controls.Add(Me.NpcSavePngRadioButton)
        Me.NpcSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.NpcSavePanel.Name = "NpcSavePanel"
        Me.NpcSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.NpcSavePanel.TabIndex = 11
        '
        'NpcSaveBmpRadioButton
        '
        Me.NpcSaveBmpRadioButton.AutoSize = True
        Me.NpcSaveBmpRadioButton.Checked = True
        Me.NpcSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.NpcSaveBmpRadioButton.Name = "NpcSaveBmpRadioButton"
        Me.NpcSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.NpcSaveBmpRadioButton.TabIndex = 0
        Me.NpcSaveBmpRadioButton.TabStop = True
        Me.NpcSaveBmpRadioButton.Text = "BMP"
        Me.NpcSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'NpcSavePngRadioButton
        '
        Me.NpcSavePngRadioButton.AutoSize = True
        Me.NpcSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.NpcSavePngRadioButton.Name = "NpcSavePngRadioButton"
        Me.NpcSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.NpcSavePngRadioButton.TabIndex = 1
        Me.NpcSavePngRadioButton.Text = "PNG"
        Me.NpcSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'NpcSaveButton
        '
        Me.NpcSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.NpcSaveButton.Name = "NpcSaveButton"
        Me.NpcSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.NpcSaveButton.TabIndex = 2
        Me.NpcSaveButton.Text = "撮影"
        Me.NpcSaveButton.UseVisualStyleBackColor = True
        '
        'NpcSaveTextBox
        '
        Me.NpcSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.NpcSaveTextBox.Name = "NpcSaveTextBox"
        Me.NpcSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.NpcSaveTextBox.TabIndex = 0
        '
        'NpcCornerGroupBox
        '
        Me.NpcCornerGroupBox.Controls.Add(Me.NpcCornerRightRadioButton)
        Me.NpcCornerGroupBox.Controls.Add(Me.NpcCornerBottomRadioButton)
        Me.NpcCornerGroupBox.Controls.Add(Me.NpcCornerTopRadioButton)
        Me.NpcCornerGroupBox.Controls.Add(Me.NpcCornerLeftRadioButton)
        Me.NpcCornerGroupBox.Location = New System.Drawing.Point(334, 5)
        Me.NpcCornerGroupBox.Name = "NpcCornerGroupBox"
        Me.NpcCornerGroupBox.Size = New System.Drawing.Size(91, 83)
        Me.NpcCornerGroupBox.TabIndex = 2
        Me.NpcCornerGroupBox.TabStop = False
        Me.NpcCornerGroupBox.Text = "方向"
        '
        'NpcCornerRightRadioButton
        '
        Me.NpcCornerRightRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.NpcCornerRightRadioButton.Checked = True
        Me.NpcCornerRightRadioButton.Location = New System.Drawing.Point(46, 46)
        Me.NpcCornerRightRadioButton.Name = "NpcCornerRightRadioButton"
        Me.NpcCornerRightRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.NpcCornerRightRadioButton.TabIndex = 0
        Me.NpcCornerRightRadioButton.TabStop = True
        Me.NpcCornerRightRadioButton.Text = "＼"
        Me.NpcCornerRightRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NpcCornerRightRadioButton.UseVisualStyleBackColor = True
        '
        'NpcCornerBottomRadioButton
        '
        Me.NpcCornerBottomRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.NpcCornerBottomRadioButton.Location = New System.Drawing.Point(9, 46)
        Me.NpcCornerBottomRadioButton.Name = "NpcCornerBottomRadioButton"
        Me.NpcCornerBottomRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.NpcCornerBottomRadioButton.TabIndex = 1
        Me.NpcCornerBottomRadioButton.TabStop = True
        Me.NpcCornerBottomRadioButton.Text = "／"
        Me.NpcCornerBottomRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NpcCornerBottomRadioButton.UseVisualStyleBackColor = True
        '
        'NpcCornerTopRadioButton
        '
        Me.NpcCornerTopRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.NpcCornerTopRadioButton.Location = New System.Drawing.Point(46, 21)
        Me.NpcCornerTopRadioButton.Name = "NpcCornerTopRadioButton"
        Me.NpcCornerTopRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.NpcCornerTopRadioButton.TabIndex = 3
        Me.NpcCornerTopRadioButton.TabStop = True
        Me.NpcCornerTopRadioButton.Text = "／"
        Me.NpcCornerTopRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NpcCornerTopRadioButton.UseVisualStyleBackColor = True
        '
        'NpcCornerLeftRadioButton
        '
        Me.NpcCornerLeftRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.NpcCornerLeftRadioButton.Location = New System.Drawing.Point(9, 21)
        Me.NpcCornerLeftRadioButton.Name = "NpcCornerLeftRadioButton"
        Me.NpcCornerLeftRadioButton.Size = New System.Drawing.Size(37, 25)
        Me.NpcCornerLeftRadioButton.TabIndex = 2
        Me.NpcCornerLeftRadioButton.TabStop = True
        Me.NpcCornerLeftRadioButton.Text = "＼"
        Me.NpcCornerLeftRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NpcCornerLeftRadioButton.UseVisualStyleBackColor = True
        '
        'NpcPoseGroupBox
        '
        Me.NpcPoseGroupBox.Controls.Add(Me.NpcPoseComboBox)
        Me.NpcPoseGroupBox.Controls.Add(Me.NpcPoseRadioButton3)
        Me.NpcPoseGroupBox.Controls.Add(Me.NpcPoseRadioButton2)
        Me.NpcPoseGroupBox.Controls.Add(Me.NpcPoseRadioButton1)
        Me.NpcPoseGroupBox.Location = New System.Drawing.Point(195, 5)
        Me.NpcPoseGroupBox.Name = "NpcPoseGroupBox"
        Me.NpcPoseGroupBox.Size = New System.Drawing.Size(136, 83)
        Me.NpcPoseGroupBox.TabIndex = 1
        Me.NpcPoseGroupBox.TabStop = False
        Me.NpcPoseGroupBox.Text = "ポーズ"
        '
        'NpcPoseComboBox
        '
        Me.NpcPoseComboBox.DropDownWidth = 111
        Me.NpcPoseComboBox.FormattingEnabled = True
        Me.NpcPoseComboBox.Items.AddRange(New Object() {"歩行・通常", "攻撃・動作", "破壊"})
        Me.NpcPoseComboBox.Location = New System.Drawing.Point(13, 20)
        Me.NpcPoseComboBox.Name = "NpcPoseComboBox"
        Me.NpcPoseComboBox.Size = New System.Drawing.Size(112, 20)
        Me.NpcPoseComboBox.TabIndex = 0
        '
        'NpcPoseRadioButton3
        '
        Me.NpcPoseRadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.NpcPoseRadioButton3.Location = New System.Drawing.Point(87, 48)
        Me.NpcPoseRadioButton3.Name = "NpcPoseRadioButton3"
        Me.NpcPoseRadioButton3.Size = New System.Drawing.Size(37, 25)
        Me.NpcPoseRadioButton3.TabIndex = 3
        Me.NpcPoseRadioButton3.Text = "3"
        Me.NpcPoseRadioButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NpcPoseRadioButton3.UseVisualStyleBackColor = True
        '
        'NpcPoseRadioButton2
        '
        Me.NpcPoseRadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.NpcPoseRadioButton2.Location = New System.Drawing.Point(50, 48)
        Me.NpcPoseRadioButton2.Name = "NpcPoseRadioButton2"
        Me.NpcPoseRadioButton2.Size = New System.Drawing.Size(37, 25)
        Me.NpcPoseRadioButton2.TabIndex = 2
        Me.NpcPoseRadioButton2.Text = "2"
        Me.NpcPoseRadioButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NpcPoseRadioButton2.UseVisualStyleBackColor = True
        '
        'NpcPoseRadioButton1
        '
        Me.NpcPoseRadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.NpcPoseRadioButton1.Checked = True
        Me.NpcPoseRadioButton1.Location = New System.Drawing.Point(13, 48)
        Me.NpcPoseRadioButton1.Name = "NpcPoseRadioButton1"
        Me.NpcPoseRadioButton1.Size = New System.Drawing.Size(37, 25)
        Me.NpcPoseRadioButton1.TabIndex = 1
        Me.NpcPoseRadioButton1.TabStop = True
        Me.NpcPoseRadioButton1.Text = "1"
        Me.NpcPoseRadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NpcPoseRadioButton1.UseVisualStyleBackColor = True
        '
        'NpcNameGroupBox
        '
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameOtherComboBox)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameInstitutionComboBox)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameFlagComboBox)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameAnotherComboBox)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameGuildMasterComboBox)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameClerkComboBox)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameOtherLabel)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameInstitutionLabel)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameFlagLabel)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameAnotherLabel)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameGuildMasterLabel)
        Me.NpcNameGroupBox.Controls.Add(Me.NpcNameClerkLabel)
        Me.NpcNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.NpcNameGroupBox.Name = "NpcNameGroupBox"
        Me.NpcNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.NpcNameGroupBox.TabIndex = 0
        Me.NpcNameGroupBox.TabStop = False
        Me.NpcNameGroupBox.Text = "NPC"
        '
        'NpcNameOtherComboBox
        '
        Me.NpcNameOtherComboBox.FormattingEnabled = True
        Me.NpcNameOtherComboBox.Items.AddRange(New Object() {"図書館の本", "洞窟骸骨", "鍛冶台", "機織機", "錬金壷", "クリスマスツリー", "プレゼント", "水晶玉", "祭壇", "カーネリアンの鉱岩石", "カルサイトの鉱岩石", "ターコイズの鉱岩石", "タンザナイトの鉱岩石", "ラピスラズリの鉱岩石", "大型モニター", "ギルドベース表札", "国内3位銅オブジェクト", "国内2位銀オブジェクト", "国内1位金オブジェクト", "全国1位特別オブジェクト（2005）", "カカオの木", "水あめの泉", "全国1位特別オブジェクト（2008）", "全国1位特別オブジェクト（2009）", "全国1位特別オブジェクト（2010）", "全国1位特別オブジェクト（2011）"})
        Me.NpcNameOtherComboBox.Location = New System.Drawing.Point(51, 226)
        Me.NpcNameOtherComboBox.Name = "NpcNameOtherComboBox"
        Me.NpcNameOtherComboBox.Size = New System.Drawing.Size(129, 20)
        Me.NpcNameOtherComboBox.TabIndex = 11
        '
        'NpcNameInstitutionComboBox
        '
        Me.NpcNameInstitutionComboBox.FormattingEnabled = True
        Me.NpcNameInstitutionComboBox.Items.AddRange(New Object() {"掲示板", "地図", "ポスト", "倉庫", "宝箱"})
        Me.NpcNameInstitutionComboBox.Location = New System.Drawing.Point(51, 150)
        Me.NpcNameInstitutionComboBox.Name = "NpcNameInstitutionComboBox"
        Me.NpcNameInstitutionComboBox.Size = New System.Drawing.Size(129, 20)
        Me.NpcNameInstitutionComboBox.TabIndex = 7
        '
        'NpcNameFlagComboBox
        '
        Me.NpcNameFlagComboBox.FormattingEnabled = True
        Me.NpcNameFlagComboBox.Items.AddRange(New Object() {"国家大戦（赤）", "国家大戦（青）", "ベース戦（青）", "ベース戦（赤）"})
        Me.NpcNameFlagComboBox.Location = New System.Drawing.Point(51, 188)
        Me.NpcNameFlagComboBox.Name = "NpcNameFlagComboBox"
        Me.NpcNameFlagComboBox.Size = New System.Drawing.Size(129, 20)
        Me.NpcNameFlagComboBox.TabIndex = 9
        '
        'NpcNameAnotherComboBox
        '
        Me.NpcNameAnotherComboBox.FormattingEnabled = True
        Me.NpcNameAnotherComboBox.Items.AddRange(New Object() {"ガーディアン", "ガーディアン（赤）", "ガーディアン（青）", "兵舎番兵", "役所", "銀行員", "サンタクロース", "審判", "騎士", "侍（赤）", "侍（青）", "神父", "盾交換", "裁縫師ヒヨ", "裁縫師ネコ", "裁縫士ネコ行商中", "裁縫士ヒヨ行商中"})
        Me.NpcNameAnotherComboBox.Location = New System.Drawing.Point(51, 112)
        Me.NpcNameAnotherComboBox.Name = "NpcNameAnotherComboBox"
        Me.NpcNameAnotherComboBox.Size = New System.Drawing.Size(129, 20)
        Me.NpcNameAnotherComboBox.TabIndex = 5
        '
        'NpcNameGuildMasterComboBox
        '
        Me.NpcNameGuildMasterComboBox.FormattingEnabled = True
        Me.NpcNameGuildMasterComboBox.Items.AddRange(New Object() {"盗賊ギルドマスター", "魔法使いギルドマスター", "聖職者ギルドマスター", "戦士ギルドマスター", "剣闘士ギルドマスター", "鍛冶屋ギルドマスター", "バードギルドマスター", "裁縫師ギルドマスター", "錬金術師ギルドマスター"})
        Me.NpcNameGuildMasterComboBox.Location = New System.Drawing.Point(51, 74)
        Me.NpcNameGuildMasterComboBox.Name = "NpcNameGuildMasterComboBox"
        Me.NpcNameGuildMasterComboBox.Size = New System.Drawing.Size(129, 20)
        Me.NpcNameGuildMasterComboBox.TabIndex = 3
        '
        'NpcNameClerkComboBox
        '
        Me.NpcNameClerkComboBox.FormattingEnabled = True
        Me.NpcNameClerkComboBox.Items.AddRange(New Object() {"武器屋", "防具屋", "靴屋", "盾屋", "道具屋", "服屋", "薬屋", "鍛冶屋", "宿屋", "酒場", "ウェイトレス"})
        Me.NpcNameClerkComboBox.Location = New System.Drawing.Point(51, 36)
        Me.NpcNameClerkComboBox.Name = "NpcNameClerkComboBox"
        Me.NpcNameClerkComboBox.Size = New System.Drawing.Size(129, 20)
        Me.NpcNameClerkComboBox.TabIndex = 1
        '
        'NpcNameOtherLabel
        '
        Me.NpcNameOtherLabel.AutoSize = True
        Me.NpcNameOtherLabel.Location = New System.Drawing.Point(6, 230)
        Me.NpcNameOtherLabel.Name = "NpcNameOtherLabel"
        Me.NpcNameOtherLabel.Size = New System.Drawing.Size(17, 12)
        Me.NpcNameOtherLabel.TabIndex = 10
        Me.NpcNameOtherLabel.Text = "他"
        '
        'NpcNameInstitutionLabel
        '
        Me.NpcNameInstitutionLabel.AutoSize = True
        Me.NpcNameInstitutionLabel.Location = New System.Drawing.Point(6, 154)
        Me.NpcNameInstitutionLabel.Name = "NpcNameInstitutionLabel"
        Me.NpcNameInstitutionLabel.Size = New System.Drawing.Size(29, 12)
        Me.NpcNameInstitutionLabel.TabIndex = 6
        Me.NpcNameInstitutionLabel.Text = "施設"
        '
        'NpcNameFlagLabel
        '
        Me.NpcNameFlagLabel.AutoSize = True
        Me.NpcNameFlagLabel.Location = New System.Drawing.Point(6, 192)
        Me.NpcNameFlagLabel.Name = "NpcNameFlagLabel"
        Me.NpcNameFlagLabel.Size = New System.Drawing.Size(17, 12)
        Me.NpcNameFlagLabel.TabIndex = 8
        Me.NpcNameFlagLabel.Text = "旗"
        '
        'NpcNameAnotherLabel
        '
        Me.NpcNameAnotherLabel.AutoSize = True
        Me.NpcNameAnotherLabel.Location = New System.Drawing.Point(6, 116)
        Me.NpcNameAnotherLabel.Name = "NpcNameAnotherLabel"
        Me.NpcNameAnotherLabel.Size = New System.Drawing.Size(29, 12)
        Me.NpcNameAnotherLabel.TabIndex = 4
        Me.NpcNameAnotherLabel.Text = "他人"
        '
        'NpcNameGuildMasterLabel
        '
        Me.NpcNameGuildMasterLabel.AutoSize = True
        Me.NpcNameGuildMasterLabel.Location = New System.Drawing.Point(6, 78)
        Me.NpcNameGuildMasterLabel.Name = "NpcNameGuildMasterLabel"
        Me.NpcNameGuildMasterLabel.Size = New System.Drawing.Size(22, 12)
        Me.NpcNameGuildMasterLabel.TabIndex = 2
        Me.NpcNameGuildMasterLabel.Text = "GM"
        '
        'NpcNameClerkLabel
        '
        Me.NpcNameClerkLabel.AutoSize = True
        Me.NpcNameClerkLabel.Location = New System.Drawing.Point(6, 40)
        Me.NpcNameClerkLabel.Name = "NpcNameClerkLabel"
        Me.NpcNameClerkLabel.Size = New System.Drawing.Size(29, 12)
        Me.NpcNameClerkLabel.TabIndex = 0
        Me.NpcNameClerkLabel.Text = "店員"
        '
        'TabPageEquipment
        '
        Me.TabPageEquipment.Controls.Add(Me.EquipmentSaveGroupBox)
        Me.TabPageEquipment.Controls.Add(Me.EquipmentNameGroupBox)
    End Sub
End Class
