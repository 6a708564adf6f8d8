' Turns the equipment name chosen on the form into a sprite file path and a frame index, then
' hands both to GodiusCollectionMain; armor and shoes also use a color name and a gender choice.
' Each of the four methods searches its own fixed name-to-index table and writes the path into the
' shared SpriteName field. Afterwards it records the same path and index in the EQUIPMENT slots of
' PreViewFile and PreViewIndex. Weapons and shields each read one fixed file, while armor and
' shoes pick one file per color and gender. A blank name stops a method before any shared value is
' changed.
Imports System
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "VALDEVIK構造体宣言"

#End Region

#Region "データセクション描画サンプル"

    ''' <summary>
    ''' All weapon sprites sit in one file, so only the frame index changes with the chosen name.
    ''' </summary>
    Public Sub GetEquipmentWeapon()

        ' Checked first so that no path or preview entry is written for an empty selection.
        If EquipmentName = "" Then Exit Sub

        ' Each row pairs a display name with its frame index in the weapon file; rows follow
        ' display order rather than index order, so ロングソード (3) comes after ファルシオン (5).
        Dim WeaponNamePar As Object(,) = New Object(,) {{"ダガー", 0}, {"ショートソード", 1}, {"レイピア", 2}, {"プレートソード", 4}, {"ファルシオン", 5}, {"ロングソード", 3}, {"ブロードソード", 6}, {"バスタードソード", 7}, {"ナーガブレード", 40}, {"テラブレード", 45}, {"ビスター", 53}, {"古代ビスター", 67}, {"ティナブレード", 65}, {"スタッフ", 18}, {"クラブ", 11}, {"メイス", 12}, {"ロングメイス", 13}, {"ウォーハンマ", 29}, {"フレイル", 14}, {"モール", 25}, {"ヘビーモール", 26}, {"オークハンマー", 41}, {"スパイクフレイル", 46}, {"バトルハンマー", 54}, {"古代バトルハンマー", 68}, {"ギィーガーメイス", 66}, {"ハンドアクス", 8}, {"スモールアクス", 9}, {"バトルアクス", 10}, {"クレセントアクス", 30}, {"ラージアクス", 17}, {"グレートアクス", 31}, {"バーサーカーアクス", 39}, {"ウォーアクス", 50}, {"ジェニックス", 57}, {"古代ジェニックス", 71}, {"ディラーアクス", 61}, {"シャムシェール", 24}, {"クレイモア", 15}, {"ツーハンドソード", 16}, {"タイタンソード", 36}, {"サージソード", 47}, {"エクスソード", 55}, {"古代エクスソード", 69}, {"サーメディソード", 64}, {"スピア", 19}, {"トライデント", 20}, {"ランス", 21}, {"パイク", 22}, {"ハルベルド", 23}, {"サラマンダーパイク", 37}, {"バーブスピア", 52}, {"エックスハルバード", 59}, {"古代エクスハルバード", 73}, {"アビゴルランス", 63}, {"グラブ", 32}, {"フィスト", 33}, {"ガントレット", 34}, {"パタ", 35}, {"ゴーレムフィスト", 38}, {"ソーンズフィスト", 51}, {"スクリューパタ", 58}, {"古代スクリューパタ", 72}, {"ゲイモスフィスト", 60}, {"フレイムタン", 27}, {"アイスブランド", 28}, {"イフリート", 42}, {"マーメイド", 43}, {"ドラゴンブレス", 74}, {"シルフィードリング", 84}, {"魔法の杖", 44}, {"クライズロッド", 62}, {"魂の杖（炎）", 48}, {"魂の杖（氷）", 49}, {"クリスタルスタッフ", 56}, {"古代クリスタルロッド", 70}, {"ティンクルスター", 85}, {"大司祭の杖", 86}, {"フェンリルの杖", 87}, {"フェニクスの杖", 88}, {"のぼり", 75}, {"ブーケ", 76}, {"シルフィードソード", 89}, {"シルフィードブレード", 90}, {"シルフィードランス", 91}, {"シルフィードメイス", 92}, {"シルフィードアックス", 93}, {"シルフィードフィスト", 94}, {"シルフィードスタッフ", 95}, {"ギィーガチェイン", 96}, {"ティナカトラス", 97}, {"ディーラーチョップ", 98}, {"ファルスピアー", 99}, {"ゲイモスクロー", 100}, {"ンゴールファング", 101}, {"クラウンロッド", 102}, {"ブレイジングダガー", 103}, {"クロスガーディアン", 104}, {"グレイブボム", 105}, {"トールハンマー", 106}, {"デスサイズ", 107}, {"ムラマサ", 108}, {"サクラソード", 109}, {"スライムリング", 110}, {"スネークリング", 111}, {"ビーストリング", 112}, {"ドラゴンリング", 113}, {"ミュータントリング", 114}, {"ミミックリング", 115}, {"シビライズリング", 116}, {"ストーンリング", 117}, {"カースリング", 118}, {"バグキャッチャー", 119}, {"アニバーサリーテン", 120}, {"大司教の杖", 121}, {"ガーゴイルロッド", 122}, {"スレイプニルロッド", 123}, {"スラッシュダガー(炎)", 124}, {"スラッシュダガー(氷)", 125}, {"スラッシュダガー(聖)", 126}, {"クロスシューター(炎)", 127}, {"クロスシューター(氷)", 128}, {"クロスシューター(聖)", 129}, {"グレイブボム(炎)", 130}, {"グレイブボム(氷)", 131}, {"グレイブボム(聖)", 132}, {"トールハンマー(炎)", 133}, {"トールハンマー(氷)", 134}, {"トールハンマー(聖)", 135}, {"デスサイズ(炎)", 136}, {"デスサイズ(氷)", 137}, {"デスサイズ(聖)", 138}, {"ムラマサ(炎)", 139}, {"ムラマサ(氷)", 140}, {"ムラマサ(聖)", 141}}
        ' Length counts every cell of the two-column table, so halving it gives the row count and
        ' subtracting one gives the last row index; for the 18-row shield table this is 36 \ 2 - 1
        ' = 17.
        Dim WeaponCount As Integer = WeaponNamePar.Length \ 2 - 1
        Dim i As Integer
        Dim WeaponIndex As Integer
        ' Linear search that stops at the first matching name; if no row matches, WeaponIndex
        ' keeps its default of 0 and index 0 is passed on.
        For i = 0 To WeaponCount
            If WeaponNamePar(i, 0).ToString = EquipmentName Then
                WeaponIndex = WeaponNamePar(i, 1)
                Exit For
            End If
        Next
        ' SpriteName is set before the call so the same shared path is both passed on and stored
        ' for the preview.
        SpriteName = InstallPath & "Data\Weapon.spr.NCS"
        GodiusCollectionMain(SpriteName, WeaponIndex)

        ' Written after the call so the EQUIPMENT tab's preview slots hold exactly the path and
        ' frame just passed to GodiusCollectionMain.
        PreViewFile(TAB_CONTROL_INDEX.EQUIPMENT) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.EQUIPMENT) = WeaponIndex
    End Sub

    '*****************************************************
    '汎用
    '*****************************************************

    Public Sub GetEquipmentShield()


        ' Maps shield names to frame indices within the single shield sprite file.
        Dim ShieldNamePar As Object(,) = New Object(,) {{"ウッドシールド", 0}, {"ラウンドシールド", 2}, {"カイトシールド", 3}, {"タワーシールド", 1}, {"リーフシールド", 5}, {"ゴシックシールド", 4}, {"アイアンシールド", 7}, {"ホワイトシールド", 8}, {"レッドシールド", 6}, {"ドラゴンテイル", 9}, {"アイアンシールド改", 10}, {"ホワイトシールド改", 11}, {"タイタンシールド", 12}, {"レッドシールド改", 13}, {"ドラゴンテイル改", 14}, {"回避の盾", 15}, {"ドリームガーダー", 16}, {"サクラシールド", 17}}
        Dim ShieldCount As Integer = ShieldNamePar.Length \ 2 - 1
        Dim i As Integer
        Dim ShieldIndex As Integer

        ' Here the table is built before the check, but an empty name still leaves SpriteName and
        ' the preview slots untouched.
        If EquipmentName = "" Then Exit Sub
        ' An unmatched name leaves ShieldIndex at 0.
        For i = 0 To ShieldCount
            If ShieldNamePar(i, 0).ToString = EquipmentName Then
                ShieldIndex = ShieldNamePar(i, 1)
                Exit For
            End If
        Next
        SpriteName = InstallPath & "Data\Shields.spr.NCS"
        GodiusCollectionMain(SpriteName, ShieldIndex)
        PreViewFile(TAB_CONTROL_INDEX.EQUIPMENT) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.EQUIPMENT) = ShieldIndex

    End Sub

    ''' <summary>
    ''' The armor name picks the frame, while the color and gender together pick the file.
    ''' </summary>
    Public Sub GetEquipmentArmor()

        Dim ArmorNamePar As Object(,) = New Object(,) {{"ノーマルアーマー", 0}, {"レザーアーマー", 1}, {"リベットアーマー", 2}, {"スケイルアーマー", 3}, {"チェインアーマー", 4}, {"チタンアーマー", 5}, {"プレートアーマー", 6}, {"テブートアーマー", 11}, {"ブリガンディ", 7}, {"ミスリルアーマー", 8}, {"ヘビーアーマー", 9}, {"タルロスアーマー", 25}, {"レイダンアーマー", 31}, {"ローブ", 10}, {"ヒップホップ", 14}, {"マント", 12}, {"ケープ", 13}, {"タキシード", 16}, {"ドレス", 19}, {"レオタード", 17}, {"道着", 15}, {"パンク", 18}, {"ミニスカート", 20}, {"チョガ", 22}, {"ストライプ", 33}, {"チーパオ", 36}, {"ホイ", 23}, {"テクノ", 21}, {"キルト", 24}, {"ロイヤルガード", 44}, {"ウィボス", 26}, {"エシーロ", 28}, {"リフラン", 32}, {"アイウェス", 34}, {"マシーヴ", 35}, {"羽織袴", 29}, {"振袖", 30}, {"ユニフォーム（青）", 27}, {"ユニフォーム（赤）", 42}, {"ユニフォーム（緑）", 68}, {"パヂチョゴリ", 37}, {"チマチョゴリ", 38}, {"ハウスメイドクロウズ", 39}, {"プティ・ソンム", 40}, {"アルショコラ", 41}, {"サンタクロウズ", 43}, {"ウェディングスーツ", 45}, {"ウェディングドレス", 46}, {"法衣", 47}, {"モールヒップホップ", 48}, {"モールケープ", 49}, {"モールパンク", 50}, {"モールミニスカート", 51}, {"モールチョガ", 52}, {"モールホイ", 53}, {"モールテクノ", 54}, {"モールキルト", 55}, {"モールウィボス", 56}, {"モールエシーロ", 57}, {"モールリフラン", 58}, {"モールアイウェス", 59}, {"バロンアーマー", 60}, {"モールマシーヴ", 61}, {"バロンプレート", 62}, {"モールバロンプレート", 63}, {"ライトプリンス", 64}, {"ライトプリンセス", 65}, {"モールライトプリンス", 66}, {"モールライトプリンセス", 67}, {"ドラゴンメイル", 69}, {"源氏の鎧", 70}, {"カイザークロス", 71}, {"モールドラゴンメイル", 72}, {"モール源氏の鎧", 73}, {"モールカイザークロス", 74}}
        ' Each color value becomes the low part of the number in the armor file name.
        Dim ColorNamePar As Object(,) = New Object(,) {{"ハニー", 0}, {"ピュア", 1}, {"ブリーチ", 2}, {"クリーム", 3}, {"ロイヤル", 4}}
        Dim ArmorCount As Integer = ArmorNamePar.Length \ 2 - 1
        Dim ColorCount As Integer = ColorNamePar.Length \ 2 - 1
        Dim ColorIndex As Integer = 0
        Dim ColorFile As String
        Dim i As Integer
        Dim ArmorIndex As Integer

        ' Both a name and a color are required; if either is blank, the method exits before
        ' writing anything.
        If EquipmentName = "" Then Exit Sub
        If EquipmentColorName = "" Then Exit Sub

        For i = 0 To ArmorCount
            If ArmorNamePar(i, 0).ToString = EquipmentName Then
                ArmorIndex = ArmorNamePar(i, 1)
                Exit For
            End If
        Next

        ' An unmatched color keeps ColorIndex at 0, so the first color's file is used.
        For i = 0 To ColorCount
            If ColorNamePar(i, 0).ToString = EquipmentColorName Then
                ColorIndex = ColorNamePar(i, 1)
                Exit For
            End If
        Next

        ' Female files are numbered 256 above the male ones; if neither button is checked, the
        ' method exits without calling GodiusCollectionMain or updating the preview.
        If EquipmentNameArmorGenderMaleRadioButton.Checked = True Then
            ColorIndex = ColorIndex + 0
        ElseIf EquipmentNameArmorGenderFemaleRadioButton.Checked = True Then
            ColorIndex = ColorIndex + 256
        Else
            Exit Sub
        End If

        ' Three-digit lowercase hex gives the file suffix. For example, ロイヤル (4) with female gives
        ' 4 + 256 = 260, written "104", while ピュア (1) with male gives "001".
        ColorFile = ColorIndex.ToString("x3")

        ' Appends SpriteExtension, whereas the weapon and shield paths use the literal ".spr.NCS".
        SpriteName = InstallPath & "Data\Armor" & ColorFile & SpriteExtension
        GodiusCollectionMain(SpriteName, ArmorIndex)

        PreViewFile(TAB_CONTROL_INDEX.EQUIPMENT) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.EQUIPMENT) = ArmorIndex

    End Sub

    ''' <summary>
    ''' Follows the armor method's steps, using its own name and color tables and the shoe gender
    ''' buttons.
    ''' </summary>
    Public Sub GetEquipmentShoes()


        ' Rows are in display order, so ビギナーシューズ comes first even though its frame is 17.
        Dim ShoesNamePar As Object(,) = New Object(,) {{"ビギナーシューズ", 17}, {"レザーブーツ", 0}, {"ロングブーツ", 3}, {"チェインブーツ", 1}, {"グリーブシューズ", 2}, {"スチールブーツ", 4}, {"パワーブーツ", 5}, {"ウィングブーツ", 8}, {"チェインシューズ", 11}, {"チタンシューズ", 15}, {"プレートシューズ", 13}, {"ライトシューズ", 16}, {"ミスリルシューズ", 12}, {"ヘビーシューズ", 14}, {"タルロスシューズ", 6}, {"レイダンシューズ", 10}, {"サッカー靴（青）", 7}, {"サッカー靴（赤）", 18}, {"サッカー靴（緑）", 21}, {"草履", 9}, {"疾風草履", 19}, {"バロンシューズ", 20}}
        Dim ColorNamePar As Object(,) = New Object(,) {{"ゴールド", 0}, {"シルバー", 1}, {"ブロンズ", 2}, {"レッド", 3}, {"ブルー", 4}, {"ブラウン", 5}, {"アイアン", 6}}
        Dim ShoesCount As Integer = ShoesNamePar.Length \ 2 - 1
        Dim ColorCount As Integer = ColorNamePar.Length \ 2 - 1
        Dim ColorIndex As Integer = 0
        Dim ColorFile As String
        Dim i As Integer
        Dim ShoesIndex As Integer

        If EquipmentName = "" Then Exit Sub
        If EquipmentColorName = "" Then Exit Sub

        For i = 0 To ShoesCount
            If ShoesNamePar(i, 0).ToString = EquipmentName Then
                ShoesIndex = ShoesNamePar(i, 1)
                Exit For
            End If
        Next

        For i = 0 To ColorCount
            If ColorNamePar(i, 0).ToString = EquipmentColorName Then
                ColorIndex = ColorNamePar(i, 1)
                Exit For
            End If
        Next

        If EquipmentNameShoesGenderMaleRadioButton.Checked = True Then
            ColorIndex = ColorIndex + 0
        ElseIf EquipmentNameShoesGenderFemaleRadioButton.Checked = True Then
            ColorIndex = ColorIndex + 256
        Else
            Exit Sub
        End If

        ' For example, アイアン (6) with the female button gives 262, written "106", so the file is
        ' Shoes106 plus SpriteExtension.
        ColorFile = ColorIndex.ToString("x3")

        SpriteName = InstallPath & "Data\Shoes" & ColorFile & SpriteExtension
        GodiusCollectionMain(SpriteName, ShoesIndex)

        ' All four equipment methods write the same preview slots, so whichever ran last decides
        ' what the EQUIPMENT tab holds.
        PreViewFile(TAB_CONTROL_INDEX.EQUIPMENT) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.EQUIPMENT) = ShoesIndex

    End Sub

#End Region

End Class
