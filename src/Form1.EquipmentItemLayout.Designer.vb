Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 次のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeEquipmentItemLayout()
        '
        'TabPageEquipment
        '
        Me.TabPageEquipment.Location = New System.Drawing.Point(4, 24)
        Me.TabPageEquipment.Name = "TabPageEquipment"
        Me.TabPageEquipment.Size = New System.Drawing.Size(645, 419)
        Me.TabPageEquipment.TabIndex = 3
        Me.TabPageEquipment.Text = "装備"
        Me.TabPageEquipment.UseVisualStyleBackColor = True
        '
        'EquipmentSaveGroupBox
        '
        Me.EquipmentSaveGroupBox.Controls.Add(Me.EquipmentSavePanel)
        Me.EquipmentSaveGroupBox.Controls.Add(Me.EquipmentSaveButton)
        Me.EquipmentSaveGroupBox.Controls.Add(Me.EquipmentSaveTextBox)
        Me.EquipmentSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.EquipmentSaveGroupBox.Name = "EquipmentSaveGroupBox"
        Me.EquipmentSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.EquipmentSaveGroupBox.TabIndex = 1
        Me.EquipmentSaveGroupBox.TabStop = False
        Me.EquipmentSaveGroupBox.Text = "保存"
        '
        'EquipmentSavePanel
        '
        Me.EquipmentSavePanel.Controls.Add(Me.EquipmentSaveBmpRadioButton)
        Me.EquipmentSavePanel.Controls.Add(Me.EquipmentSavePngRadioButton)
        Me.EquipmentSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.EquipmentSavePanel.Name = "EquipmentSavePanel"
        Me.EquipmentSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.EquipmentSavePanel.TabIndex = 11
        '
        'EquipmentSaveBmpRadioButton
        '
        Me.EquipmentSaveBmpRadioButton.AutoSize = True
        Me.EquipmentSaveBmpRadioButton.Checked = True
        Me.EquipmentSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.EquipmentSaveBmpRadioButton.Name = "EquipmentSaveBmpRadioButton"
        Me.EquipmentSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.EquipmentSaveBmpRadioButton.TabIndex = 0
        Me.EquipmentSaveBmpRadioButton.TabStop = True
        Me.EquipmentSaveBmpRadioButton.Text = "BMP"
        Me.EquipmentSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'EquipmentSavePngRadioButton
        '
        Me.EquipmentSavePngRadioButton.AutoSize = True
        Me.EquipmentSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.EquipmentSavePngRadioButton.Name = "EquipmentSavePngRadioButton"
        Me.EquipmentSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.EquipmentSavePngRadioButton.TabIndex = 1
        Me.EquipmentSavePngRadioButton.Text = "PNG"
        Me.EquipmentSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'EquipmentSaveButton
        '
        Me.EquipmentSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.EquipmentSaveButton.Name = "EquipmentSaveButton"
        Me.EquipmentSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.EquipmentSaveButton.TabIndex = 2
        Me.EquipmentSaveButton.Text = "撮影"
        Me.EquipmentSaveButton.UseVisualStyleBackColor = True
        '
        'EquipmentSaveTextBox
        '
        Me.EquipmentSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.EquipmentSaveTextBox.Name = "EquipmentSaveTextBox"
        Me.EquipmentSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.EquipmentSaveTextBox.TabIndex = 0
        '
        'EquipmentNameGroupBox
        '
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameShoesColorComboBox)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameArmorColorComboBox)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameShoesComboBox)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameNecklaceComboBox)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameRingComboBox)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameArmorComboBox)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameShieldComboBox)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameShoesColorLabel)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameWeaponComboBox)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameArmorColorLabel)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameNecklaceLabel)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameRingLabel)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameShoesLabel)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameArmorLabel)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameShieldLabel)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameWeaponLabel)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameArmorColorPanel)
        Me.EquipmentNameGroupBox.Controls.Add(Me.EquipmentNameShoesColorPanel)
        Me.EquipmentNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.EquipmentNameGroupBox.Name = "EquipmentNameGroupBox"
        Me.EquipmentNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.EquipmentNameGroupBox.TabIndex = 0
        Me.EquipmentNameGroupBox.TabStop = False
        Me.EquipmentNameGroupBox.Text = "装備"
        '
        'EquipmentNameShoesColorComboBox
        '
        Me.EquipmentNameShoesColorComboBox.FormattingEnabled = True
        Me.EquipmentNameShoesColorComboBox.Items.AddRange(New Object() {"ゴールド", "シルバー", "ブロンズ", "レッド", "ブルー", "ブラウン", "アイアン"})
        Me.EquipmentNameShoesColorComboBox.Location = New System.Drawing.Point(51, 264)
        Me.EquipmentNameShoesColorComboBox.Name = "EquipmentNameShoesColorComboBox"
        Me.EquipmentNameShoesColorComboBox.Size = New System.Drawing.Size(129, 20)
        Me.EquipmentNameShoesColorComboBox.TabIndex = 12
        '
        'EquipmentNameArmorColorComboBox
        '
        Me.EquipmentNameArmorColorComboBox.FormattingEnabled = True
        Me.EquipmentNameArmorColorComboBox.Items.AddRange(New Object() {"ハニー", "ピュア", "ブリーチ", "クリーム", "ロイヤル"})
        Me.EquipmentNameArmorColorComboBox.Location = New System.Drawing.Point(51, 150)
        Me.EquipmentNameArmorColorComboBox.Name = "EquipmentNameArmorColorComboBox"
        Me.EquipmentNameArmorColorComboBox.Size = New System.Drawing.Size(129, 20)
        Me.EquipmentNameArmorColorComboBox.TabIndex = 7
        '
        'EquipmentNameShoesComboBox
        '
        Me.EquipmentNameShoesComboBox.FormattingEnabled = True
        Me.EquipmentNameShoesComboBox.Items.AddRange(New Object() {"ビギナーシューズ", "レザーブーツ", "ロングブーツ", "チェインブーツ", "グリーブシューズ", "スチールブーツ", "パワーブーツ", "ウィングブーツ", "チェインシューズ", "チタンシューズ", "プレートシューズ", "ライトシューズ", "ミスリルシューズ", "ヘビーシューズ", "タルロスシューズ", "レイダンシューズ", "サッカー靴（青）", "サッカー靴（赤）", "サッカー靴（緑）", "草履", "疾風草履", "バロンシューズ"})
        Me.EquipmentNameShoesComboBox.Location = New System.Drawing.Point(51, 226)
        Me.EquipmentNameShoesComboBox.Name = "EquipmentNameShoesComboBox"
        Me.EquipmentNameShoesComboBox.Size = New System.Drawing.Size(129, 20)
        Me.EquipmentNameShoesComboBox.TabIndex = 10
        '
        'EquipmentNameNecklaceComboBox
        '
        Me.EquipmentNameNecklaceComboBox.FormattingEnabled = True
        Me.EquipmentNameNecklaceComboBox.Items.AddRange(New Object() {"攻撃のネックレス", "防御のネックレス", "炎保護のネックレス", "氷保護のネックレス", "炎のネックレス", "氷のネックレス", "幸運のネックレス", "信念のネックレス", "手さばきのネックレス", "風のネックレス", "霧のネックレス", "援護のネックレス", "警告のネックレス", "狂乱のネックレス", "必殺のネックレス", "破壊のネックレス", "回復のネックレス", "魔法のネックレス", "移動のネックレス", "激情のネックレス", "破砕のネックレス", "堅固のネックレス", "護衛のネックレス", "ウェルリンネックレス（炎）", "ウェルリンネックレス（氷）", "カイルネックレス（炎）", "カイルネックレス（氷）", "魔法保護のネックレス", "エブリンのネックレス", "エチリンのネックレス", "攻撃のネックレス（店）", "防御のネックレス（店）", "炎保護のネックレス（店）", "氷保護のネックレス（店）", "信念のネックレス（店）", "風のネックレス（店）", "霧のネックレス（店）", "必殺の誓い", "氷の誓い", "炎の誓い", "魔法の誓い", "移動の誓い", "魔法保護の首飾り", "信念の首飾り", "手さばきの首飾り", "幸運の首飾り", "突撃のネックレス", "富豪のネックレス", "旋風のネックレス", "陽炎のネックレス", "狂拳のネックレス", "瞬殺のネックレス", "鋼鉄のネックレス", "用心棒のネックレス", "必中のネックレス", "超人のネックレス", "闘神のネックレス", "金剛のネックレス", "炎守護のネックレス", "氷守護のネックレス", "援護守護のネックレス", "信仰のネックレス", "魔源のネックレス", "韋駄天のネックレス", "復活のネックレス", "経験のネックレス", "滅殺のネックレス", "風林火山のネックレス", "防護のネックレス", "庇護のネックレス", "闘神の首飾り", "金剛の首飾り", "韋駄天の首飾り", "炎守護の首飾り", "氷守護の首飾り", "援護守護の首飾り", "信仰の首飾り", "必中の首飾り", "魔源の首飾り", "復活の首飾り", "超人の首飾り", "経験の首飾り", "滅殺の首飾り", "風林火山の首飾り", "防護の首飾り", "庇護の首飾り", "大魔法のネックレス", "抗魔のネックレス", "白金のネックレス", "白銀のネックレス", "炎侵攻のネックレス", "氷侵攻のネックレス", "援護侵攻のネックレス", "邪信のネックレス", "大魔法の首飾り", "抗魔の首飾り", "白金の首飾り", "白銀の首飾り", "炎侵攻の首飾り", "氷侵攻の首飾り", "援護侵攻の首飾り", "邪信の首飾り"})
        Me.EquipmentNameNecklaceComboBox.Location = New System.Drawing.Point(51, 378)
        Me.EquipmentNameNecklaceComboBox.Name = "EquipmentNameNecklaceComboBox"
        Me.EquipmentNameNecklaceComboBox.Size = New System.Drawing.Size(129, 20)
        Me.EquipmentNameNecklaceComboBox.TabIndex = 17
        '
        'EquipmentNameRingComboBox
        '
        Me.EquipmentNameRingComboBox.FormattingEnabled = True
        Me.EquipmentNameRingComboBox.Items.AddRange(New Object() {"チャットリング", "攻撃の指輪", "防御の指輪", "炎保護の指輪", "氷保護の指輪", "炎の指輪", "氷の指輪", "幸運の指輪", "信念の指輪", "手さばきの指輪", "風の指輪", "霧の指輪", "援護の指輪", "警告の指輪", "狂乱の指輪", "必殺の指輪", "破壊の指輪", "回復の指輪", "魔法の指輪", "移動の指輪", "激情の指輪", "破砕の指輪", "堅固の指輪", "護衛の指輪", "ウェルリンの指輪（炎）", "ウェルリンの指輪（氷）", "カイルの指輪（炎）", "カイルの指輪（氷）", "魔法保護の指輪", "エブリンの指輪", "エチリンの指輪", "攻撃の指輪（店）", "防御の指輪（店）", "炎保護の指輪（店）", "氷保護の指輪（店）", "信念の指輪（店）", "風の指輪（店）", "霧の指輪（店）", "暗黒の指輪（炎）", "暗黒の指輪（氷）", "暗黒の指輪（魔）", "暗黒の指輪（聖）", "暗黒の指輪（撃）", "必殺の心得", "氷の心得", "炎の心得", "魔法の心得", "移動の心得", "魔法保護のお守り", "信念のお守り", "手さばきのお守り", "幸運のお守り", "暗黒守護指輪（炎）", "暗黒守護指輪（氷）", "暗黒守護指輪（魔）", "暗黒守護指輪（聖）", "暗黒守護指輪（撃）", "突撃の指輪", "富豪の指輪", "旋風の指輪", "陽炎の指輪", "狂拳の指輪", "瞬殺の指輪", "鋼鉄の指輪", "用心棒の指輪", "必中の指輪", "超人の指輪", "闘神の指輪", "金剛の指輪", "炎守護の指輪", "氷守護の指輪", "援護守護の指輪", "信仰の指輪", "魔源の指輪", "韋駄天の指輪", "復活の指輪", "経験の指輪", "滅殺の指輪", "風林火山の指輪", "防護の指輪", "庇護の指輪", "闘神のお守り", "金剛のお守り", "韋駄天のお守り", "炎守護のお守り", "氷守護のお守り", "援護守護のお守り", "信仰のお守り", "必中のお守り", "魔源のお守り", "復活のお守り", "超人のお守り", "経験のお守り", "滅殺のお守り", "風林火山のお守り", "防護のお守り", "庇護のお守り", "大魔法の指輪", "抗魔の指輪", "白金の指輪", "白銀の指輪", "炎侵攻の指輪", "氷侵攻の指輪", "援護侵攻の指輪", "邪信の指輪", "大魔法のお守り", "抗魔のお守り", "白金のお守り", "白銀のお守り", "炎侵攻のお守り", "氷侵攻のお守り", "援護侵攻のお守り", "邪信のお守り", "移動の腕輪", "炎の腕輪", "氷の腕輪", "必殺の腕輪", "魔法の腕輪", "魔法保護の腕輪", "富豪の腕輪", "必中の腕輪", "魔源の腕輪", "炎守護の腕輪", "氷守護の腕輪", "援護守護の腕輪", "信仰の腕輪", "超人の腕輪", "闘神の腕輪", "金剛の腕輪", "韋駄天の腕輪", "復活の腕輪", "経験の腕輪", "風林火山の腕輪", "大魔法の腕輪", "白金の腕輪", "白銀の腕輪", "瞬殺の腕輪", "滅殺の腕輪", "抗魔の腕輪", "炎侵攻の腕輪", "氷侵攻の腕輪", "援護侵攻の腕輪", "邪信の腕輪", "移動のブレス", "炎のブレス", "氷のブレス", "必殺のブレス", "魔法のブレス", "魔法保護のブレス", "富豪のブレス", "必中のブレス", "魔源のブレス", "炎守護のブレス", "氷守護のブレス", "援護守護のブレス", "信仰のブレス", "超人のブレス", "闘神のブレス", "金剛のブレス", "韋駄天のブレス", "復活のブレス", "経験のブレス", "風林火山のブレス", "大魔法のブレス", "白金のブレス", "白銀のブレス", "瞬殺のブレス", "滅殺のブレス", "抗魔のブレス", "炎侵攻のブレス", "氷侵攻のブレス", "援護侵攻のブレス", "邪信のブレス"})
        Me.EquipmentNameRingComboBox.Location = New System.Drawing.Point(51, 340)
        Me.EquipmentNameRingComboBox.Name = "EquipmentNameRingComboBox"
        Me.EquipmentNameRingComboBox.Size = New System.Drawing.Size(129, 20)
        Me.EquipmentNameRingComboBox.TabIndex = 15
        '
        'EquipmentNameArmorComboBox
        '
        Me.EquipmentNameArmorComboBox.FormattingEnabled = True
        Me.EquipmentNameArmorComboBox.Items.AddRange(New Object() {"ノーマルアーマー", "レザーアーマー", "リベットアーマー", "スケイルアーマー", "チェインアーマー", "チタンアーマー", "プレートアーマー", "テブートアーマー", "ブリガンディ", "ミスリルアーマー", "ヘビーアーマー", "タルロスアーマー", "レイダンアーマー", "ローブ", "ヒップホップ", "マント", "ケープ", "タキシード", "ドレス", "レオタード", "道着", "パンク", "ミニスカート", "チョガ", "ストライプ", "チーパオ", "ホイ", "テクノ", "キルト", "ロイヤルガード", "ウィボス", "エシーロ", "リフラン", "アイウェス", "マシーヴ", "羽織袴", "振袖", "ユニフォーム（青）", "ユニフォーム（赤）", "ユニフォーム（緑）", "パヂチョゴリ", "チマチョゴリ", "ハウスメイドクロウズ", "プティ・ソンム", "アルショコラ", "サンタクロウズ", "ウェディングスーツ", "ウェディングドレス", "法衣", "モールヒップホップ", "モールケープ", "モールパンク", "モールミニスカート", "モールチョガ", "モールホイ", "モールテクノ", "モールキルト", "モールウィボス", "モールエシーロ", "モールリフラン", "モールアイウェス", "モールマシーヴ", "バロンアーマー", "バロンプレート", "モールバロンプレート", "ライトプリンス", "ライトプリンセス", "モールライトプリンス", "モールライトプリンセス", "ドラゴンメイル", "源氏の鎧", "カイザークロス", "モールドラゴンメイル", "モール源氏の鎧", "モールカイザークロス"})
        Me.EquipmentNameArmorComboBox.Location = New System.Drawing.Point(51, 112)
        Me.EquipmentNameArmorComboBox.Name = "EquipmentNameArmorComboBox"
        Me.EquipmentNameArmorComboBox.Size = New System.Drawing.Size(129, 20)
        Me.EquipmentNameArmorComboBox.TabIndex = 5
        '
        'EquipmentNameShieldComboBox
        '
        Me.EquipmentNameShieldComboBox.FormattingEnabled = True
        Me.EquipmentNameShieldComboBox.Items.AddRange(New Object() {"ウッドシールド", "ラウンドシールド", "カイトシールド", "タワーシールド", "リーフシールド", "ゴシックシールド", "アイアンシールド", "ホワイトシールド", "レッドシールド", "ドラゴンテイル", "アイアンシールド改", "ホワイトシールド改", "タイタンシールド", "レッドシールド改", "ドラゴンテイル改", "回避の盾", "ドリームガーダー", "サクラシールド"})
        Me.EquipmentNameShieldComboBox.Location = New System.Drawing.Point(51, 74)
        Me.EquipmentNameShieldComboBox.Name = "EquipmentNameShieldComboBox"
        Me.EquipmentNameShieldComboBox.Size = New System.Drawing.Size(129, 20)
        Me.EquipmentNameShieldComboBox.TabIndex = 3
        '
        'EquipmentNameShoesColorLabel
        '
        Me.EquipmentNameShoesColorLabel.AutoSize = True
        Me.EquipmentNameShoesColorLabel.Location = New System.Drawing.Point(6, 268)
        Me.EquipmentNameShoesColorLabel.Name = "EquipmentNameShoesColorLabel"
        Me.EquipmentNameShoesColorLabel.Size = New System.Drawing.Size(17, 12)
        Me.EquipmentNameShoesColorLabel.TabIndex = 11
        Me.EquipmentNameShoesColorLabel.Text = "色"
        '
        'EquipmentNameWeaponComboBox
        '
        Me.EquipmentNameWeaponComboBox.FormattingEnabled = True
        Me.EquipmentNameWeaponComboBox.Items.AddRange(New Object() {"ダガー", "ショートソード", "レイピア", "プレートソード", "ファルシオン", "ロングソード", "ブロードソード", "バスタードソード", "ナーガブレード", "テラブレード", "ビスター", "古代ビスター", "ティナブレード", "スタッフ", "クラブ", "メイス", "ロングメイス", "ウォーハンマ", "フレイル", "モール", "ヘビーモール", "オークハンマー", "スパイクフレイル", "バトルハンマー", "古代バトルハンマー", "ギィーガーメイス", "ハンドアクス", "スモールアクス", "バトルアクス", "クレセントアクス", "ラージアクス", "グレートアクス", "バーサーカーアクス", "ウォーアクス", "ジェニックス", "古代ジェニックス", "ディラーアクス", "シャムシェール", "クレイモア", "ツーハンドソード", "タイタンソード", "サージソード", "エクスソード", "古代エクスソード", "サーメディソード", "スピア", "トライデント", "ランス", "パイク", "ハルベルド", "サラマンダーパイク", "バーブスピア", "エックスハルバード", "古代エクスハルバード", "アビゴルランス", "グラブ", "フィスト", "ガントレット", "パタ", "ゴーレムフィスト", "ソーンズフィスト", "スクリューパタ", "古代スクリューパタ", "ゲイモスフィスト", "フレイムタン", "アイスブランド", "イフリート", "マーメイド", "ドラゴンブレス", "シルフィードリング", "魔法の杖", "クライズロッド", "魂の杖（炎）", "魂の杖（氷）", "クリスタルスタッフ", "古代クリスタルロッド", "ティンクルスター", "大司祭の杖", "フェンリルの杖", "フェニクスの杖", "のぼり", "ブーケ", "シルフィードソード", "シルフィードブレード", "シルフィードランス", "シルフィードメイス", "シルフィードアックス", "シルフィードフィスト", "シルフィードスタッフ", "ギィーガチェイン", "ティナカトラス", "ディーラーチョップ", "ファルスピアー", "ゲイモスクロー", "ンゴールファング", "クラウンロッド", "ブレイジングダガー", "スラッシュダガー(炎)", "スラッシュダガー(氷)", "スラッシュダガー(聖)", "クロスガーディアン", "クロスシューター(炎)", "クロスシューター(氷)", "クロスシューター(聖)", "グレイブボム", "グレイブボム(炎)", "グレイブボム(氷)", "グレイブボム(聖)", "トールハンマー", "トールハンマー(炎)", "トールハンマー(氷)", "トールハンマー(聖)", "デスサイズ", "デスサイズ(炎)", "デスサイズ(氷)", "デスサイズ(聖)", "ムラマサ", "ムラマサ(炎)", "ムラマサ(氷)", "ムラマサ(聖)", "サクラソード", "スライムリング", "スネークリング", "ビーストリング", "ドラゴンリング", "ミュータントリング", "ミミックリング", "シビライズリング", "ストーンリング", "カースリング", "バグキャッチャー", "アニバーサリーテン", "大司教の杖", "ガーゴイルロッド", "スレイプニルロッド"})
        Me.EquipmentNameWeaponComboBox.Location = New System.Drawing.Point(51, 36)
        Me.EquipmentNameWeaponComboBox.Name = "EquipmentNameWeaponComboBox"
        Me.EquipmentNameWeaponComboBox.Size = New System.Drawing.Size(129, 20)
        Me.EquipmentNameWeaponComboBox.TabIndex = 1
        '
        'EquipmentNameArmorColorLabel
        '
        Me.EquipmentNameArmorColorLabel.AutoSize = True
        Me.EquipmentNameArmorColorLabel.Location = New System.Drawing.Point(6, 154)
        Me.EquipmentNameArmorColorLabel.Name = "EquipmentNameArmorColorLabel"
        Me.EquipmentNameArmorColorLabel.Size = New System.Drawing.Size(17, 12)
        Me.EquipmentNameArmorColorLabel.TabIndex = 6
        Me.EquipmentNameArmorColorLabel.Text = "色"
        '
        'EquipmentNameNecklaceLabel
        '
        Me.EquipmentNameNecklaceLabel.AutoSize = True
        Me.EquipmentNameNecklaceLabel.Location = New System.Drawing.Point(6, 382)
        Me.EquipmentNameNecklaceLabel.Name = "EquipmentNameNecklaceLabel"
        Me.EquipmentNameNecklaceLabel.Size = New System.Drawing.Size(17, 12)
        Me.EquipmentNameNecklaceLabel.TabIndex = 16
        Me.EquipmentNameNecklaceLabel.Text = "首"
        '
        'EquipmentNameRingLabel
        '
        Me.EquipmentNameRingLabel.AutoSize = True
        Me.EquipmentNameRingLabel.Location = New System.Drawing.Point(6, 344)
        Me.EquipmentNameRingLabel.Name = "EquipmentNameRingLabel"
        Me.EquipmentNameRingLabel.Size = New System.Drawing.Size(29, 12)
        Me.EquipmentNameRingLabel.TabIndex = 14
        Me.EquipmentNameRingLabel.Text = "指輪"
        '
        'EquipmentNameShoesLabel
        '
        Me.EquipmentNameShoesLabel.AutoSize = True
        Me.EquipmentNameShoesLabel.Location = New System.Drawing.Point(6, 230)
        Me.EquipmentNameShoesLabel.Name = "EquipmentNameShoesLabel"
        Me.EquipmentNameShoesLabel.Size = New System.Drawing.Size(17, 12)
        Me.EquipmentNameShoesLabel.TabIndex = 9
        Me.EquipmentNameShoesLabel.Text = "靴"
        '
        'EquipmentNameArmorLabel
        '
        Me.EquipmentNameArmorLabel.AutoSize = True
        Me.EquipmentNameArmorLabel.Location = New System.Drawing.Point(6, 116)
        Me.EquipmentNameArmorLabel.Name = "EquipmentNameArmorLabel"
        Me.EquipmentNameArmorLabel.Size = New System.Drawing.Size(35, 12)
        Me.EquipmentNameArmorLabel.TabIndex = 4
        Me.EquipmentNameArmorLabel.Text = "鎧・服"
        '
        'EquipmentNameShieldLabel
        '
        Me.EquipmentNameShieldLabel.AutoSize = True
        Me.EquipmentNameShieldLabel.Location = New System.Drawing.Point(6, 78)
        Me.EquipmentNameShieldLabel.Name = "EquipmentNameShieldLabel"
        Me.EquipmentNameShieldLabel.Size = New System.Drawing.Size(17, 12)
        Me.EquipmentNameShieldLabel.TabIndex = 2
        Me.EquipmentNameShieldLabel.Text = "盾"
        '
        'EquipmentNameWeaponLabel
        '
        Me.EquipmentNameWeaponLabel.AutoSize = True
        Me.EquipmentNameWeaponLabel.Location = New System.Drawing.Point(6, 40)
        Me.EquipmentNameWeaponLabel.Name = "EquipmentNameWeaponLabel"
        Me.EquipmentNameWeaponLabel.Size = New System.Drawing.Size(29, 12)
        Me.EquipmentNameWeaponLabel.TabIndex = 0
        Me.EquipmentNameWeaponLabel.Text = "武器"
        '
        'EquipmentNameArmorColorPanel
        '
        Me.EquipmentNameArmorColorPanel.Controls.Add(Me.EquipmentNameArmorGenderMaleRadioButton)
        Me.EquipmentNameArmorColorPanel.Controls.Add(Me.EquipmentNameArmorGenderFemaleRadioButton)
        Me.EquipmentNameArmorColorPanel.Location = New System.Drawing.Point(51, 188)
        Me.EquipmentNameArmorColorPanel.Name = "EquipmentNameArmorColorPanel"
        Me.EquipmentNameArmorColorPanel.Size = New System.Drawing.Size(115, 25)
        Me.EquipmentNameArmorColorPanel.TabIndex = 8
        '
        'EquipmentNameArmorGenderMaleRadioButton
        '
        Me.EquipmentNameArmorGenderMaleRadioButton.AutoSize = True
        Me.EquipmentNameArmorGenderMaleRadioButton.Checked = True
        Me.EquipmentNameArmorGenderMaleRadioButton.Location = New System.Drawing.Point(13, 3)
        Me.EquipmentNameArmorGenderMaleRadioButton.Name = "EquipmentNameArmorGenderMaleRadioButton"
        Me.EquipmentNameArmorGenderMaleRadioButton.Size = New System.Drawing.Size(35, 16)
        Me.EquipmentNameArmorGenderMaleRadioButton.TabIndex = 0
        Me.EquipmentNameArmorGenderMaleRadioButton.TabStop = True
        Me.EquipmentNameArmorGenderMaleRadioButton.Text = "男"
        Me.EquipmentNameArmorGenderMaleRadioButton.UseVisualStyleBackColor = True
        '
        'EquipmentNameArmorGenderFemaleRadioButton
        '
        Me.EquipmentNameArmorGenderFemaleRadioButton.AutoSize = True
        Me.EquipmentNameArmorGenderFemaleRadioButton.Location = New System.Drawing.Point(68, 3)
        Me.EquipmentNameArmorGenderFemaleRadioButton.Name = "EquipmentNameArmorGenderFemaleRadioButton"
        Me.EquipmentNameArmorGenderFemaleRadioButton.Size = New System.Drawing.Size(35, 16)
        Me.EquipmentNameArmorGenderFemaleRadioButton.TabIndex = 1
        Me.EquipmentNameArmorGenderFemaleRadioButton.Text = "女"
        Me.EquipmentNameArmorGenderFemaleRadioButton.UseVisualStyleBackColor = True
        '
        'EquipmentNameShoesColorPanel
        '
        Me.EquipmentNameShoesColorPanel.Controls.Add(Me.EquipmentNameShoesGenderMaleRadioButton)
        Me.EquipmentNameShoesColorPanel.Controls.Add(Me.EquipmentNameShoesGenderFemaleRadioButton)
        Me.EquipmentNameShoesColorPanel.Location = New System.Drawing.Point(51, 302)
        Me.EquipmentNameShoesColorPanel.Name = "EquipmentNameShoesColorPanel"
        Me.EquipmentNameShoesColorPanel.Size = New System.Drawing.Size(118, 27)
        Me.EquipmentNameShoesColorPanel.TabIndex = 13
        '
        'EquipmentNameShoesGenderMaleRadioButton
        '
        Me.EquipmentNameShoesGenderMaleRadioButton.AutoSize = True
        Me.EquipmentNameShoesGenderMaleRadioButton.Checked = True
        Me.EquipmentNameShoesGenderMaleRadioButton.Location = New System.Drawing.Point(19, 3)
        Me.EquipmentNameShoesGenderMaleRadioButton.Name = "EquipmentNameShoesGenderMaleRadioButton"
        Me.EquipmentNameShoesGenderMaleRadioButton.Size = New System.Drawing.Size(35, 16)
        Me.EquipmentNameShoesGenderMaleRadioButton.TabIndex = 0
        Me.EquipmentNameShoesGenderMaleRadioButton.TabStop = True
        Me.EquipmentNameShoesGenderMaleRadioButton.Text = "男"
        Me.EquipmentNameShoesGenderMaleRadioButton.UseVisualStyleBackColor = True
        '
        'EquipmentNameShoesGenderFemaleRadioButton
        '
        Me.EquipmentNameShoesGenderFemaleRadioButton.AutoSize = True
        Me.EquipmentNameShoesGenderFemaleRadioButton.Location = New System.Drawing.Point(74, 3)
        Me.EquipmentNameShoesGenderFemaleRadioButton.Name = "EquipmentNameShoesGenderFemaleRadioButton"
        Me.EquipmentNameShoesGenderFemaleRadioButton.Size = New System.Drawing.Size(35, 16)
        Me.EquipmentNameShoesGenderFemaleRadioButton.TabIndex = 1
        Me.EquipmentNameShoesGenderFemaleRadioButton.Text = "女"
        Me.EquipmentNameShoesGenderFemaleRadioButton.UseVisualStyleBackColor = True
        '
        'TabPageItem
        '
        Me.TabPageItem.Controls.Add(Me.ItemSaveGroupBox)
        Me.TabPageItem.Controls.Add(Me.ItemNameGroupBox)
        Me.TabPageItem.Location = New System.Drawing.Point(4, 24)
        Me.TabPageItem.Name = "TabPageItem"
        Me.TabPageItem.Size = New System.Drawing.Size(645, 419)
        Me.TabPageItem.TabIndex = 4
        Me.TabPageItem.Text = "アイテム"
        Me.TabPageItem.UseVisualStyleBackColor = True
        '
        'ItemSaveGroupBox
        '
        Me.ItemSaveGroupBox.Controls.Add(Me.ItemSavePanel)
        Me.ItemSaveGroupBox.Controls.Add(Me.ItemSaveButton)
        Me.ItemSaveGroupBox.Controls.Add(Me.ItemSaveTextBox)
        Me.ItemSaveGroupBox.Location = New System.Drawing.Point(427, 5)
        Me.ItemSaveGroupBox.Name = "ItemSaveGroupBox"
        Me.ItemSaveGroupBox.Size = New System.Drawing.Size(215, 83)
        Me.ItemSaveGroupBox.TabIndex = 18
        Me.ItemSaveGroupBox.TabStop = False
        Me.ItemSaveGroupBox.Text = "保存"
        '
        'ItemSavePanel
        '
        Me.ItemSavePanel.Controls.Add(Me.ItemSaveBmpRadioButton)
        Me.ItemSavePanel.Controls.Add(Me.ItemSavePngRadioButton)
        Me.ItemSavePanel.Location = New System.Drawing.Point(6, 52)
        Me.ItemSavePanel.Name = "ItemSavePanel"
        Me.ItemSavePanel.Size = New System.Drawing.Size(115, 25)
        Me.ItemSavePanel.TabIndex = 11
        '
        'ItemSaveBmpRadioButton
        '
        Me.ItemSaveBmpRadioButton.AutoSize = True
        Me.ItemSaveBmpRadioButton.Checked = True
        Me.ItemSaveBmpRadioButton.Location = New System.Drawing.Point(3, 3)
        Me.ItemSaveBmpRadioButton.Name = "ItemSaveBmpRadioButton"
        Me.ItemSaveBmpRadioButton.Size = New System.Drawing.Size(47, 16)
        Me.ItemSaveBmpRadioButton.TabIndex = 0
        Me.ItemSaveBmpRadioButton.TabStop = True
        Me.ItemSaveBmpRadioButton.Text = "BMP"
        Me.ItemSaveBmpRadioButton.UseVisualStyleBackColor = True
        '
        'ItemSavePngRadioButton
        '
        Me.ItemSavePngRadioButton.AutoSize = True
        Me.ItemSavePngRadioButton.Location = New System.Drawing.Point(58, 3)
        Me.ItemSavePngRadioButton.Name = "ItemSavePngRadioButton"
        Me.ItemSavePngRadioButton.Size = New System.Drawing.Size(46, 16)
        Me.ItemSavePngRadioButton.TabIndex = 1
        Me.ItemSavePngRadioButton.Text = "PNG"
        Me.ItemSavePngRadioButton.UseVisualStyleBackColor = True
        '
        'ItemSaveButton
        '
        Me.ItemSaveButton.Location = New System.Drawing.Point(143, 28)
        Me.ItemSaveButton.Name = "ItemSaveButton"
        Me.ItemSaveButton.Size = New System.Drawing.Size(66, 27)
        Me.ItemSaveButton.TabIndex = 2
        Me.ItemSaveButton.Text = "撮影"
        Me.ItemSaveButton.UseVisualStyleBackColor = True
        '
        'ItemSaveTextBox
        '
        Me.ItemSaveTextBox.Location = New System.Drawing.Point(6, 32)
        Me.ItemSaveTextBox.Name = "ItemSaveTextBox"
        Me.ItemSaveTextBox.Size = New System.Drawing.Size(131, 19)
        Me.ItemSaveTextBox.TabIndex = 0
        '
        'ItemNameGroupBox
        '
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameKoreaComboBox)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameMallComboBox)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameMaterialComboBox)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameEventComboBox)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameSoulComboBox)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameJewelComboBox)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameGeneralComboBox)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameMedicineAlchemyComboBox)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameDyeComboBox)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameMedicineComboBox)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameKoreaLabel)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameMallLabel)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameMaterialLabel)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameEventLabel)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameSoulLabel)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameJewelLabel)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameGeneralLabel)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameMedicineAlchemyLabel)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameDyeLabel)
        Me.ItemNameGroupBox.Controls.Add(Me.ItemNameMedicineLabel)
        Me.ItemNameGroupBox.Location = New System.Drawing.Point(3, 5)
        Me.ItemNameGroupBox.Name = "ItemNameGroupBox"
        Me.ItemNameGroupBox.Size = New System.Drawing.Size(186, 413)
        Me.ItemNameGroupBox.TabIndex = 0
        Me.ItemNameGroupBox.TabStop = False
        Me.ItemNameGroupBox.Text = "アイテム"
        '
        'ItemNameKoreaComboBox
        '
        Me.ItemNameKoreaComboBox.FormattingEnabled = True
        Me.ItemNameKoreaComboBox.Items.AddRange(New Object() {"クーポン", "ポイント", "文字1", "文字2", "文字3", "文字4", "文字5", "鱗", "くもの巣", "蛙卵", "蝶卵", "カマキリ青虫", "蝉青虫", "かみきりむし青虫", "イナゴ卵", "地図1", "地図2", "地図3", "地図4", "地図5", "地図6", "地図7", "地図8", "地図9", "地図10", "地図11", "地図12", "地図13", "地図14", "地図15", "地図16", "地図17", "地図18", "地図19", "地図20", "赤懐", "だいだい色懐", "イエロ－懐", "プール色懐", "青懐", "藍懐", "紫懐", "ゾングハンス", "ご飯", "餠", "豚頭"})
        Me.ItemNameKoreaComboBox.Location = New System.Drawing.Point(51, 378)
        Me.ItemNameKoreaComboBox.Name = "ItemNameKoreaComboBox"
        Me.ItemNameKoreaComboBox.Size = New System.Drawing.Size(129, 20)
        Me.ItemNameKoreaComboBox.TabIndex = 19
        '
        'ItemNameMallComboBox
        '
        Me.ItemNameMallComboBox.FormattingEnabled = True
        Me.ItemNameMallComboBox.Items.AddRange(New Object() {"オーク召喚書", "コウアトル召喚書", "マンティコア召喚書", "サラマンダー召喚書", "イエティ召喚書", "ナーガ召喚書", "フロストナーガ召喚書", "ワーム召喚書", "ヒドラ召喚書", "ウンディーネ召喚書", "ドラゴンゾンビ召喚書", "ベノムドラゴン召喚書", "レッドドラゴン召喚書", "ゴールドドラゴン召喚書", "髪型変更券", "力の玉初期化券", "HP初期化券", "MP初期化券", "SP初期化券", "火竜の角", "火竜の尻尾", "レッドシールド交換券", "力の玉1個交換券", "パーティ経験値増タイマー", "ギルド経験値増タイマー", "パーティランス増タイマー", "ギルドランス増タイマー", "スキン(A)", "スキン(B)", "スキン(C)", "スキン(D)", "スキン(E)", "感情表現", "ラインハート", "銀昇竜五段雷", "虎の尾万段雷", "スキン(F)", "経験値増量タイマー(+20%,1日)", "経験値増量タイマー(+50%,1日)", "経験値増量タイマー(+100%,1日)", "経験値増量タイマー(+20%,7日)", "経験値増量タイマー(+50%,7日)", "経験値増量タイマー(+100%,7日)", "経験値増量タイマー(+20%,30日)", "経験値増量タイマー(+50%,30日)", "経験値増量タイマー(+100%,30日)", "天使の祈り(1日)", "天使の祈り(7日)", "天使の祈り(15日)", "天使の祈り(30日)", "武器耐久力増加薬", "武器耐久力修理薬", "服鎧耐久力増加薬", "服鎧耐久力回復薬", "万能薬", "命の贈り物", "武器耐久力増加1回薬", "武器耐久力修理1回薬", "服鎧耐久力増加1回薬", "服鎧耐久力回復1回薬", "エンドレスハート", "昇り竜", "無限虎の尾万段雷", "無限スキン(A)", "無限スキン(B)", "無限スキン(C)", "無限スキン(D)", "無限スキン(E)", "どこでも倉庫", "どこでも倉庫(7日)", "どこでも倉庫(30日)", "命の贈り物(複数)(仮称)", "金竜の角", "経験値増量タイマー(+150%,1日)", "経験値増量タイマー(+150%,7日)", "経験値増量タイマー(+150%,30日)"})
        Me.ItemNameMallComboBox.Location = New System.Drawing.Point(51, 340)
        Me.ItemNameMallComboBox.Name = "ItemNameMallComboBox"
        Me.ItemNameMallComboBox.Size = New System.Drawing.Size(129, 20)
        Me.ItemNameMallComboBox.TabIndex = 17
        '
        'ItemNameMaterialComboBox
        '
        Me.ItemNameMaterialComboBox.FormattingEnabled = True
        Me.ItemNameMaterialComboBox.Items.AddRange(New Object() {"朝鮮人参", "魚のうろこ", "こうもりの羽", "硫黄", "青かび", "酵母", "油", "水酸化カリウム", "サビた鉄くず", "塩酸", "鉄", "布", "鉄5個", "鉄10個", "布5個", "布10個", "朝鮮人参5個", "魚のうろこ5個", "こうもりの羽5個", "硫黄5個", "青かび5個", "酵母5個", "油5個", "水酸化カリウム5個", "サビた鉄くず5個", "塩酸5個"})
        Me.ItemNameMaterialComboBox.Location = New System.Drawing.Point(51, 188)
        Me.ItemNameMaterialComboBox.Name = "ItemNameMaterialComboBox"
        Me.ItemNameMaterialComboBox.Size = New System.Drawing.Size(129, 20)
        Me.ItemNameMaterialComboBox.TabIndex = 9
        '
        'ItemNameEventComboBox
        '
        Me.ItemNameEventComboBox.FormattingEnabled = True
        Me.ItemNameEventComboBox.Items.AddRange(New Object() {"チアホン", "ホイッスル", "和太鼓", "バチ", "トランペット", "銅鑼", "ほら貝", "ベル", "プレゼント", "ミーノの糸", "六花の結晶", "光の結晶", "ダイアの結晶", "蒼の結晶", "星の結晶", "銀河の結晶", "赤龍のうろこ", "金龍のうろこ", "カーネリアンの原石", "カルサイトの原石", "ターコイズの原石", "タンザナイトの原石", "ラピスラズリの原石", "カーネリアン", "カルサイト", "ターコイズ", "タンザナイト", "ラピスラズリ", "プレゼントボックス", "朱の結晶", "金の結晶", "バロンマント", "カカオ", "水あめ", "白龍のうろこ", "金竜の角", "スイカの種", "金竜の尻尾", "ジャンケン　グー", "ジャンケン　チョキ", "ジャンケン　パー", "○×マーク　マル", "○×マーク　バツ", "ウルトラハット", "トランプ", "10秒タイマー", "桜の花びら", "スマイリーフェイス", "アングリーフェイス"})
        Me.ItemNameEventComboBox.Location = New System.Drawing.Point(51, 302)
        Me.ItemNameEventComboBox.Name = "ItemNameEventComboBox"
        Me.ItemNameEventComboBox.Size = New System.Drawing.Size(129, 20)
        Me.ItemNameEventComboBox.TabIndex = 15
        '
        'ItemNameSoulComboBox
        '
        Me.ItemNameSoulComboBox.FormattingEnabled = True
        Me.ItemNameSoulComboBox.Items.AddRange(New Object() {"スライムの魂", "煉獄犬の魂", "翼蛇の魂", "妖鳥の魂", "魔獣の魂", "オークの魂", "泥魔の魂", "石蜥蜴の魂", "地龍の魂", "黒龍の魂", "鉄巨人の魂", "雪男の魂", "魔龍の魂", "双頭蛇の魂", "大悪魔の魂", "魔箱の魂", "獣人王の魂", "甲虫王の魂", "金色魔の魂", "紅騎士の魂", "蛇神の魂", "魔獣王の魂", "巨人の魂"})
        Me.ItemNameSoulComboBox.Location = New System.Drawing.Point(51, 150)
        Me.ItemNameSoulComboBox.Name = "ItemNameSoulComboBox"
        Me.ItemNameSoulComboBox.Size = New System.Drawing.Size(129, 20)
        Me.ItemNameSoulComboBox.TabIndex = 7
        '
        'ItemNameJewelComboBox
        '
        Me.ItemNameJewelComboBox.FormattingEnabled = True
        Me.ItemNameJewelComboBox.Items.AddRange(New Object() {"ルビー", "メノウ", "トパーズ", "エメラルド", "アクアマリン", "サファイア", "アメジスト", "オブシディアン(未実装)"})
        Me.ItemNameJewelComboBox.Location = New System.Drawing.Point(51, 112)
        Me.ItemNameJewelComboBox.Name = "ItemNameJewelComboBox"
        Me.ItemNameJewelComboBox.Size = New System.Drawing.Size(129, 20)
        Me.ItemNameJewelComboBox.TabIndex = 5
        '
        'ItemNameGeneralComboBox
        '
        Me.ItemNameGeneralComboBox.FormattingEnabled = True
        Me.ItemNameGeneralComboBox.Items.AddRange(New Object() {"パン", "干肉", "魔法の角笛", "タウンポータル", "フィールドポータル", "ダンジョンポータル", "悪魔の角", "竜の鱗", "チョコレート(2003)", "チョコレート(2004)", "キャンディー(2003)", "キャンディー(2004)", "３周年記念コイン", "昇銀竜五段雷", "虎の尾万花雷", "ラインハート", "宝くじ(2004)", "サイコロ", "宝くじ(2005)", "オーラの玉", "宝石ルーレット", "ルビータイル", "メノウタイル", "トパーズタイル", "エメラルドタイル", "アクアタイル", "サファイアタイル", "アメジストタイル", "タイル"})
        Me.ItemNameGeneralComboBox.Location = New System.Drawing.Point(51, 264)
        Me.ItemNameGeneralComboBox.Name = "ItemNameGeneralComboBox"
        Me.ItemNameGeneralComboBox.Size = New System.Drawing.Size(129, 20)
        Me.ItemNameGeneralComboBox.TabIndex = 13
        '
        'ItemNameMedicineAlchemyComboBox
        '
        Me.ItemNameMedicineAlchemyComboBox.FormattingEnabled = True
        Me.ItemNameMedicineAlchemyComboBox.Items.AddRange(New Object() {"解毒薬", "特効薬", "毒薬", "石化治療薬", "ソードオイル", "SPカプセル", "復活の薬", "アーマーオイル", "シールドオイル", "力の薬", "炎の結晶", "氷の結晶", "ウィルスボトル", "石化治療薬瓶", "ソードボトル", "SPカプセル　", "復活の薬箱", "アーマーボトル", "シールドボトル", "力の薬　", "炎の宝珠", "氷の宝珠"})
        Me.ItemNameMedicineAlchemyComboBox.Location = New System.Drawing.Point(51, 74)
        Me.ItemNameMedicineAlchemyComboBox.Name = "ItemNameMedicineAlchemyComboBox"
        Me.ItemNameMedicineAlchemyComboBox.Size = New System.Drawing.Size(129, 20)
        Me.ItemNameMedicineAlchemyComboBox.TabIndex = 3
        '
        'ItemNameDyeComboBox
        '
        Me.ItemNameDyeComboBox.FormattingEnabled = True
        Me.ItemNameDyeComboBox.Items.AddRange(New Object() {"ハニー", "ピュア", "ブリーチ", "クリーム", "ロイヤル", "vivaレモン", "vivaホワイト", "vivaチェリー", "vivaブラック", "vivaブルー", "vivaココア", "vivaグリーン", "vivaワイン", "vivaバイオレット", "nikiゴールド", "nikiシルバー", "nikiブロンズ", "nikiレッド", "nikiブルー", "nikiブラウン", "nikiアイアン"})
        Me.ItemNameDyeComboBox.Location = New System.Drawing.Point(51, 226)
        Me.ItemNameDyeComboBox.Name = "ItemNameDyeComboBox"
        Me.ItemNameDyeComboBox.Size = New System.Drawing.Size(129, 20)
        Me.ItemNameDyeComboBox.TabIndex = 11
        '
        'ItemNameMedicineComboBox
        '
        Me.ItemNameMedicineComboBox.FormattingEnabled = True
        Me.ItemNameMedicineComboBox.Items.AddRange(New Object() {"解毒薬", "特効薬", "毒薬", "石化治療薬", "ソードオイル", "SPカプセル", "復活の薬", "アーマーオイル", "シールドオイル", "力の薬", "炎の結晶", "氷の結晶", "ウィルスボトル", "聖水", "爆弾", "おとそ", "もち", "本命チョコ", "義理チョコ", "本命キャンディー", "義理キャンディー"})
        Me.ItemNameMedicineComboBox.Location = New System.Drawing.Point(51, 36)
        Me.ItemNameMedicineComboBox.Name = "ItemNameMedicineComboBox"
        Me.ItemNameMedicineComboBox.Size = New System.Drawing.Size(129, 20)
        Me.ItemNameMedicineComboBox.TabIndex = 1
        '
        'ItemNameKoreaLabel
        '
        Me.ItemNameKoreaLabel.AutoSize = True
        Me.ItemNameKoreaLabel.Location = New System.Drawing.Point(6, 382)
        Me.ItemNameKoreaLabel.Name = "ItemNameKoreaLabel"
        Me.ItemNameKoreaLabel.Size = New System.Drawing.Size(29, 12)
        Me.ItemNameKoreaLabel.TabIndex = 18
        Me.ItemNameKoreaLabel.Text = "韓国"
        '
        'ItemNameMallLabel
        '
        Me.ItemNameMallLabel.AutoSize = True
        Me.ItemNameMallLabel.Location = New System.Drawing.Point(6, 344)
        Me.ItemNameMallLabel.Name = "ItemNameMallLabel"
        Me.ItemNameMallLabel.Size = New System.Drawing.Size(34, 12)
        Me.ItemNameMallLabel.TabIndex = 16
        Me.ItemNameMallLabel.Text = "モール"
        '
        'ItemNameMaterialLabel
        '
        Me.ItemNameMaterialLabel.AutoSize = True
        Me.ItemNameMaterialLabel.Location = New System.Drawing.Point(6, 192)
    End Sub

End Class
