' Turns the current monster, NPC or equipment selection into a sprite file path under InstallPath
' & "Char\" and passes that path and a frame index to GodiusCollectionMain. GetMonster and GetNpc
' share one scheme: a pose radio button gives 0 to 2 and a direction radio button adds 0, 3, 6 or
' 9 to make the frame index. Separately, the pose combo's value is ORed with the name's base value
' from a lookup table and written in hex to name the file. Both store the result in the shared
' SpriteName field and record path and frame in PreViewFile and PreViewIndex under their tab's
' slot. Each entry point returns at once until FormLoadInitFlag is set for its tab, and
' GetEquipment only routes a control name to the matching equipment routine.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing when MonsterName is empty or no pose or direction radio button is checked.
    ''' Names in MonsterRingInf resolve to a fixed file, and all other names resolve to Char\mon
    ''' plus five hex digits.
    ''' </summary>
    Public Sub GetMonster()

        If FormLoadInitFlag(TAB_CONTROL_INDEX.MONSTER) = False Then Exit Sub
        If MonsterName = "" Then Exit Sub

        Dim MonsterIDStr As String
        Dim MonsterPose As Integer
        Dim MonsterPose0 As Integer
        Dim i As Integer

        'モンスターのポーズ指定

        '0x0000 一般系モンスター
        Dim MonsterInf(,) As Object = {{"スライム", 0}, {"バット", 256}, {"ミミック", 512}, {"コボルト", 768}, {"ゴブリン", 1024}, {"オーク", 1280}, {"バンデット", 1536}, {"クラブ", 1792}, {"大ムカデ", 2048}, {"スケルトン", 2304}, {"チョンチョン", 4096}, {"ハーピー", 4352}, {"スコーピオン", 4608}, {"ケンタウロス", 4864}, {"マッドスライム", 5120}, {"ヘルハウンド", 5376}, {"ガーゴイル", 5632}, {"バシリスク", 5888}, {"コウアトル", 6144}, {"グリフォン", 6400}, {"トロル", 8192}, {"マンティコア", 8448}, {"ミノタウロス", 8704}, {"マミー", 8960}, {"ケルベロス", 9216}, {"バーサーカー", 9472}, {"サラマンダー", 9728}, {"ゴーレム", 9984}, {"ドッペルゲンガー", 10240}, {"イエティ", 10496}, {"ハンマーオーク", 12288}, {"オークロード", 12544}, {"オークメイジ", 12800}, {"ブラックドラゴン", 13056}, {"レッドドラゴン", 13312}, {"ゴールドドラゴン", 13568}, {"リッチ", 13824}, {"アークリッチ", 14080}, {"フロストナーガ", 14336}, {"タイタン", 14592}, {"ウォーム", 16384}, {"ウォームキング", 16640}, {"ヒドラ", 16896}, {"ナーガ", 17408}, {"ナーガレディ", 17664}, {"ウンディーネ", 17920}, {"デーモン", 18176}, {"アークデーモン", 18432}, {"デスナイト", 18688}, {"ヘルメイデン", 20480}, {"タランチュラ", 20736}, {"ドラゴンゾンビ", 21248}, {"ダークビショップ", 21504}, {"ゾンビ", 21760}, {"ゴースト", 22016}, {"レイス", 22272}, {"ブラッディバッド", 22528}, {"ストーンゴーレム", 22784}, {"ポイズンオーク", 24576}, {"ファイターキング", 24832}, {"フレイムハウンド", 25088}, {"バトルマスター", 25344}, {"イエローマミー", 25600}, {"ケルベロスキング", 25856}, {"アイスガーゴイル", 26112}, {"サスカッチ", 26368}, {"アイスエレメンタル", 26624}, {"チョンチョン（魔）", 26880}, {"ケルベロス（魔）", 28672}, {"オークロード（魔）", 28928}, {"ウォームキング（魔）", 29184}, {"ナーガ（魔）", 29440}, {"ナーガレディ（魔）", 29696}, {"コウアトル（魔）", 29952}, {"マンティコア（魔）", 30208}, {"アースエレメンタル", 30464}, {"ディブリース", 30720}, {"ティアー", 30976}, {"フィノフェット", 32768}, {"アイネット", 33024}, {"ボニオス", 33280}, {"スライム（赤）", 33536}, {"スライム（紫）", 33792}, {"グリフォン（赤）", 34048}, {"グリフォン（黒）", 34304}, {"スケルトン（緑）", 34560}, {"ミノタウロス（紫）", 34816}, {"ドゥームデーモン", 35072}, {"ボニオス(赤)", 38912}, {"ベノムドラゴン", 39168}, {"ゲイモス", 65536}, {"ディラブリーズ", 65792}, {"ゲノクライ", 66048}, {"アビゴル", 66304}, {"サーメディ", 66560}, {"ティナデイン", 66816}, {"ギィーガー", 67072}, {"悪魔の宝箱", 67328}, {"スモグール", 67584}, {"スモグールキャプテン", 67840}, {"ホワイトドラゴン", 69632}, {"ウィンドエレメンタル", 69888}, {"ゴールドエレメンタル", 70144}, {"ファイアエレメンタル", 70400}, {"ウォータエレメンタル", 70656}, {"ウッドエレメンタル", 70912}, {"ダークサイズ", 71168}, {"ゴールドパンザー", 71424}, {"ブラックプルームス", 71680}, {"エルダーゲイモス", 75008}, {"ディラブレイズ", 75264}, {"ゲノクラウン", 75520}, {"ファルカス", 75776}, {"ンゴール", 76032}, {"ティナミラージュ", 77824}, {"ギィーガグランデ", 78080}, {"アクアマリンゴーレム", 78336}, {"グレーターデーモン", 78592}, {"サクラエレメンタル", 79104}, {"ボルノワル", 82432}, {"メルクルガ", 82688}, {"マルアレス", 82944}, {"ブルハデス", 83200}, {"ジュピタル", 83456}, {"クロノス", 83712}, {"ガイテルス", 83968}, {"ウェヌス", 84224}, {"オブシディアス", 86016}, {"モアイ", 86272}, {"スフィンクス", 86528}, {"アヌビス", 86784}, {"ホルス", 87040}, {"セベク", 87296}, {"スイカフェイス", 87552}, {"ウォームロード", 87808}, {"ミストドラゴン", 88064}, {"スノーサイズ", 88320}, {"プラチナパンザー", 90112}, {"グリーンプルームス", 90368}}
        'MonsterInf(0)=モンスター
        'MonsterInf(1)=ID

        'モンスターのキャラクターインデックス
        Dim MonsterRingInf(,) As Object = {{"スライムリング", "W0101100"}, {"スネークリング", "W0111100"}, {"ビーストリング", "W0121100"}, {"ドラゴンリング", "W0131100"}, {"ミュータントリング", "W0141100"}, {"ミミックリング", "W0151100"}, {"シビライズリング", "W0161100"}, {"ストーンリング", "W0171100"}, {"カースリング", "W0181100"}}
        'MonsterRingInf(0)=モンスター
        'MonsterRingInf(1)=ID

        'モンスターのポーズ
        Dim MonsterPoseInf(,) As Object = {{"歩行", 0}, {"攻撃", 1}, {"ダメージ", 2}, {"死亡", 3}, {"魔法", 4}}
        'MonsterPoseInf(0)=モンスターポーズ
        'MonsterPoseInf(1)=ID

        MonsterPose = 0

        'ポーズを設定
        If MonsterPoseRadioButton1.Checked = True Then
            ' Frame index example: pose button 2 (value 1) with the bottom direction (+6) gives
            ' frame 7. The three poses and four directions cover frames 0 to 11.
            MonsterPose0 = 0
        ElseIf MonsterPoseRadioButton2.Checked = True Then
            MonsterPose0 = 1
        ElseIf MonsterPoseRadioButton3.Checked = True Then
            MonsterPose0 = 2
        Else
            Exit Sub
        End If

        'モンスターの向きを設定
        If MonsterCornerTopRadioButton.Checked = True Then
            MonsterPose0 = MonsterPose0 + 0
        ElseIf MonsterCornerRightRadioButton.Checked = True Then
            MonsterPose0 = MonsterPose0 + 3
        ElseIf MonsterCornerBottomRadioButton.Checked = True Then
            MonsterPose0 = MonsterPose0 + 6
        ElseIf MonsterCornerLeftRadioButton.Checked = True Then
            MonsterPose0 = MonsterPose0 + 9
        Else
            Exit Sub
        End If

        'リング系モンスターか
        For i = 0 To MonsterRingInf.Length \ 2 - 1
            ' Each ring monster has a fixed file name, so the pose combo and MonsterInf are skipped.
            ' The frame index still comes from the radio buttons.
            If MonsterRingInf(i, 0).ToString = MonsterName Then
                ' Only this ring branch and the path at the end of the method set SpriteName and
                ' the preview slots; Exit Sub stops the normal lookup below from overwriting them.
                MonsterIDStr = MonsterRingInf(i, 1).ToString
                SpriteName = InstallPath & "Char\" & MonsterIDStr & SpriteExtension
                GodiusCollectionMain(SpriteName, MonsterPose0)
                ' PreViewFile and PreViewIndex keep the last sprite path and frame shown on each
                ' tab, indexed by TAB_CONTROL_INDEX.
                PreViewFile(TAB_CONTROL_INDEX.MONSTER) = SpriteName
                PreViewIndex(TAB_CONTROL_INDEX.MONSTER) = MonsterPose0
                Exit Sub
            End If
        Next i

        ' Length of a two-column array counts every cell, so Length \ 2 - 1 is the last row index.
        ' The combo text is matched against the pose names, and MonsterPose stays 0 if nothing
        ' matches.
        For i = 0 To MonsterPoseInf.Length \ 2 - 1
            If MonsterPoseInf(i, 0).ToString = MonsterPoseComboBox.SelectedItem.ToString Then
                MonsterPose = CInt(MonsterPoseInf(i, 1))
                Exit For
            End If
        Next i

        ' Every base value here is a multiple of 256 and the pose values are 0 to 4, so the OR
        ' acts as an addition. A name absent from the table leaves only the pose value, so the
        ' file name becomes mon0000 plus that digit.
        For i = 0 To MonsterInf.Length \ 2 - 1
            If MonsterInf(i, 0).ToString = MonsterName Then
                MonsterPose = MonsterPose Or CInt(MonsterInf(i, 1))
                Exit For
            End If
        Next i

        'モンスターのフォルダパス作成とキャラクターインデックスの作成
        MonsterIDStr = MonsterPose.ToString("x5")

        ' Example: バット has base 256; with the 攻撃 pose (1), MonsterPose is 257, "x5" gives "00101"
        ' and the file is Char\mon00101 plus SpriteExtension.
        SpriteName = InstallPath & "Char\mon" & MonsterIDStr & SpriteExtension
        GodiusCollectionMain(SpriteName, MonsterPose0)
        PreViewFile(TAB_CONTROL_INDEX.MONSTER) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.MONSTER) = MonsterPose0

    End Sub

    ''' <summary>
    ''' Follows the same steps as GetMonster, without a ring-style special case, with three poses
    ''' and with a file-name width that depends on the NPC's base value.
    ''' </summary>
    Public Sub GetNpc()

        If FormLoadInitFlag(TAB_CONTROL_INDEX.NPC) = False Then Exit Sub
        If NpcName = "" Then Exit Sub

        Dim NpcIDStr As String
        Dim NpcPose As Integer
        Dim NpcPose0 As Integer
        Dim i As Integer

        'NPCのポーズ指定

        '0x0000 一般系NPC
        Dim NpcInf(,) As Object = {{"ガーディアン", 0}, {"武器屋", 256}, {"防具屋", 512}, {"靴屋", 768}, {"盾屋", 1024}, {"道具屋", 1280}, {"服屋", 1536}, {"薬屋", 1792}, {"鍛冶屋", 2048}, {"宿屋", 2304}, {"酒場", 4096}, {"盗賊ギルドマスター", 4352}, {"魔法使いギルドマスター", 4608}, {"聖職者ギルドマスター", 4864}, {"戦士ギルドマスター", 5120}, {"剣闘士ギルドマスター", 5376}, {"鍛冶屋ギルドマスター", 5632}, {"バードギルドマスター", 5888}, {"裁縫師ギルドマスター", 6144}, {"錬金術師ギルドマスター", 6400}, {"役所", 8192}, {"兵舎番兵", 8448}, {"ウェイトレス", 8704}, {"銀行員", 8960}, {"掲示板", 9216}, {"地図", 9728}, {"ポスト", 9984}, {"図書館の本", 10240}, {"クリスマスツリー", 12544}, {"サンタクロース", 12800}, {"洞窟骸骨", 13056}, {"倉庫", 13568}, {"宝箱", 13824}, {"国家大戦（赤）", 14080}, {"国家大戦（青）", 14336}, {"ベース戦（青）", 14592}, {"ベース戦（赤）", 16384}, {"鍛冶台", 16640}, {"機織機", 16896}, {"錬金壷", 17152}, {"プレゼント", 17408}, {"水晶玉", 17664}, {"審判", 17920}, {"結晶交換", 18432}, {"祭壇", 18688}, {"裁縫士ネコ行商中", 21504}, {"裁縫士ヒヨ行商中", 21760}, {"カーネリアンの鉱岩石", 22016}, {"カルサイトの鉱岩石", 22272}, {"ターコイズの鉱岩石", 22528}, {"タンザナイトの鉱岩石", 22784}, {"ラピスラズリの鉱岩石", 24576}, {"大型モニター", 24832}, {"盾交換", 25088}, {"神父", 36864}, {"裁縫師ヒヨ", 37120}, {"裁縫師ネコ", 37376}, {"ギルドベース表札", 37632}, {"侍（赤）", 37888}, {"侍（青）", 38144}, {"ガーディアン（赤）", 38400}, {"ガーディアン（青）", 38656}, {"騎士", 39168}, {"国内3位銅オブジェクト", 103936}, {"国内2位銀オブジェクト", 104192}, {"国内1位金オブジェクト", 104448}, {"全国1位特別オブジェクト（2005）", 104704}, {"カカオの木", 25856}, {"水あめの泉", 26112}, {"全国1位特別オブジェクト（2008）", 103680}, {"全国1位特別オブジェクト（2009）", 103424}, {"全国1位特別オブジェクト（2010）", 103168}, {"全国1位特別オブジェクト（2011）", 102912}}
        'NpcInf(0)=NPC名
        'NpcInf(1)=ID

        'NPCのポーズ
        Dim NpcPoseInf(,) As Object = {{"歩行・通常", 0}, {"攻撃・動作", 1}, {"破壊", 2}}
        'NpcPoseInf(0)=NPCポーズ
        'NpcPoseInf(1)=ID

        NpcPose = 0

        'ポーズを設定
        If NpcPoseRadioButton1.Checked = True Then
            NpcPose0 = 0
        ElseIf NpcPoseRadioButton2.Checked = True Then
            NpcPose0 = 1
        ElseIf NpcPoseRadioButton3.Checked = True Then
            NpcPose0 = 2
        Else
            Exit Sub
        End If

        'NPCの向きを設定
        If NpcCornerTopRadioButton.Checked = True Then
            NpcPose0 = NpcPose0 + 0
        ElseIf NpcCornerRightRadioButton.Checked = True Then
            NpcPose0 = NpcPose0 + 3
        ElseIf NpcCornerBottomRadioButton.Checked = True Then
            NpcPose0 = NpcPose0 + 6
        ElseIf NpcCornerLeftRadioButton.Checked = True Then
            NpcPose0 = NpcPose0 + 9
        Else
            Exit Sub
        End If

        ' Matches the combo's text against the NPC pose names; NpcPose stays 0 when no name
        ' matches.
        For i = 0 To NpcPoseInf.Length \ 2 - 1
            If NpcPoseInf(i, 0).ToString = NpcPoseComboBox.SelectedItem.ToString Then
                NpcPose = CInt(NpcPoseInf(i, 1))
                Exit For
            End If
        Next i

        For i = 0 To NpcInf.Length \ 2 - 1
            If NpcInf(i, 0).ToString = NpcName Then
                NpcPose = NpcPose Or CInt(NpcInf(i, 1))
                Exit For
            End If
        Next i

        'NPCのフォルダパス作成とキャラクターインデックスの作成

        If CInt(NpcInf(i, 1)) < (256 * 256) Then
            ' Exit For leaves i on the matched row, so the test above reads that NPC's base value.
            ' Bases below 65536 get four hex digits and larger ones get five. Example: 武器屋 (256)
            ' with pose 1 gives npc0101, and 国内3位銅オブジェクト (103936) with pose 2 gives npc19602.
            NpcIDStr = NpcPose.ToString("x4")
        Else
            NpcIDStr = NpcPose.ToString("x5")
        End If

        SpriteName = InstallPath & "Char\npc" & NpcIDStr & SpriteExtension

        ' These two NPCs are always shown at frame 0 whatever radio buttons are checked. The file
        ' name built above still carries the combo's pose value.
        If (NpcName = "カカオの木") OrElse (NpcName = "水あめの泉") Then NpcPose0 = 0

        ' The preview slot records the possibly forced frame, not the one the radio buttons
        ' selected.
        GodiusCollectionMain(SpriteName, NpcPose0)
        PreViewFile(TAB_CONTROL_INDEX.NPC) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.NPC) = NpcPose0

    End Sub

    ''' <summary>
    ''' SenderName is compared with the Name property of each equipment control. A name that matches
    ''' no case leaves everything unchanged, and the tab must have its FormLoadInitFlag set first.
    ''' </summary>
    Public Sub GetEquipment(ByVal SenderName As String)

        If FormLoadInitFlag(TAB_CONTROL_INDEX.EQUIPMENT) = False Then Exit Sub

        Select Case SenderName
            Case EquipmentNameWeaponComboBox.Name
                EquipmentName = EquipmentNameWeaponComboBox.SelectedItem.ToString
                GetEquipmentWeapon()
            Case EquipmentNameShieldComboBox.Name
                EquipmentName = EquipmentNameShieldComboBox.SelectedItem.ToString
                GetEquipmentShield()
            ' Color and gender controls route to the same armor branch, so changing any of them
            ' rereads both the item and color combos before GetEquipmentArmor runs. The gender
            ' radio buttons are not read in this method.
            Case EquipmentNameArmorComboBox.Name, EquipmentNameArmorColorComboBox.Name, EquipmentNameArmorGenderFemaleRadioButton.Name, EquipmentNameArmorGenderMaleRadioButton.Name
                EquipmentName = EquipmentNameArmorComboBox.SelectedItem.ToString
                EquipmentColorName = EquipmentNameArmorColorComboBox.SelectedItem.ToString
                GetEquipmentArmor()
            ' Shoes follow the armor pattern: item and color combos are both read whichever of the
            ' four shoe controls raised the change.
            Case EquipmentNameShoesComboBox.Name, EquipmentNameShoesColorComboBox.Name, EquipmentNameShoesGenderMaleRadioButton.Name, EquipmentNameShoesGenderFemaleRadioButton.Name
                EquipmentName = EquipmentNameShoesComboBox.SelectedItem.ToString
                EquipmentColorName = EquipmentNameShoesColorComboBox.SelectedItem.ToString
                GetEquipmentShoes()
            ' Ring and necklace, like weapon and shield, have no color choice, so only
            ' EquipmentName is set before their routine runs.
            Case EquipmentNameRingComboBox.Name
                EquipmentName = EquipmentNameRingComboBox.SelectedItem.ToString
                GetEquipmentRing()
            Case EquipmentNameNecklaceComboBox.Name
                EquipmentName = EquipmentNameNecklaceComboBox.SelectedItem.ToString
                GetEquipmentNecklace()
        End Select

    End Sub

#Region " Windows フォーム デザイン "

#End Region

End Class
