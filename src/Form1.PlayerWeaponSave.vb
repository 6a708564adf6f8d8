' Builds sprite file paths and a draw-layer number for the player preview, and saves the rendered
' preview as an image. GetPlayerWeaponFile packs gender, weapon code and pose or attribute into
' one integer whose seven-digit hex form names a W-prefixed file under the Char folder;
' CheckMotionWeapon decides one extra bit for the motion pose. GetPlayerDrawLayer reads the same
' pose combo plus the gender, corner, order, weapon and shield controls to pick 0, 1 or 2.
' SaveBitmapFile sizes PictureBox1 to the sprite, fills a locked bitmap buffer with background and
' sprite pixels, and writes BMP or PNG. A map combo handler stores the chosen map name and reloads
' the map.
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " プレイヤー関連 "

#End Region

#Region " プレイヤーデータ "

    ''' <summary>
    ''' Returns the weapon sprite path, or "" for "なし". SayaFileName is always reset, so callers get
    ''' "" unless a ムラマサ sheath file applies. The pose comes from PlayerPoseComboBox, not from a
    ''' parameter. The gender bit 0x1000000 never collides with the weapon bits: the largest
    ''' shift-16 code gives 0x99 &lt;&lt; 16 = 0x990000 and the largest shift-12 code gives 0x411
    ''' &lt;&lt; 12 = 0x411000, both below it.
    ''' </summary>
    Public Function GetPlayerWeaponFile(ByVal SelectedItem As String, ByVal Gender As Integer, ByRef SayaFileName As String) As String
        Dim FileHex As Integer
        Dim i As Integer
        Dim SayaFileHex As Integer
        Dim WeaponFile As String
        Dim Pose As Integer
        Dim AttributeFlag As Integer
        Dim MotionWeaponFlag As Integer
        Dim WeaponTypeItemIndexMax As Integer
        Dim AttributeTypeItemIndexMax As Integer


        ' Rows of display name and numeric code, searched by exact name. Codes repeat between rows
        ' (ショートソード and ゲイモスクロー are both &H1), and the different shift applied later keeps their
        ' file names apart: 0x10000 versus 0x1000.
        Dim WeaponTypeItem(,) As Object = {{"なし", &HFF}, _
                                 {"ダガー", &H0}, _
                                 {"ショートソード", &H1}, _
                                 {"レイピア", &H2}, _
                                 {"プレートソード", &H4}, _
                                 {"ファルシオン", &H5}, _
                                 {"ロングソード", &H3}, _
                                 {"ブロードソード", &H6}, _
                                 {"バスタードソード", &H7}, _
                                 {"ナーガブレード", &H40}, _
                                 {"テラブレード", &H45}, _
                                 {"ビスター", &H53}, _
                                 {"古代ビスター", &H67}, _
                                 {"ティナブレード", &H65}, _
                                 {"スタッフ", &H18}, _
                                 {"クラブ", &H11}, _
                                 {"メイス", &H12}, _
                                 {"ロングメイス", &H13}, _
                                 {"ウォーハンマ", &H29}, _
                                 {"フレイル", &H14}, _
                                 {"モール", &H25}, _
                                 {"ヘビーモール", &H26}, _
                                 {"オークハンマー", &H41}, _
                                 {"スパイクフレイル", &H46}, _
                                 {"バトルハンマー", &H54}, _
                                 {"古代バトルハンマー", &H68}, _
                                 {"ギィーガーメイス", &H66}, _
                                 {"ハンドアクス", &H8}, _
                                 {"スモールアクス", &H9}, _
                                 {"バトルアクス", &H10}, _
                                 {"クレセントアクス", &H30}, _
                                 {"ラージアクス", &H17}, _
                                 {"グレートアクス", &H31}, _
                                 {"バーサーカーアクス", &H39}, _
                                 {"ウォーアクス", &H50}, _
                                 {"ジェニックス", &H57}, _
                                 {"古代ジェニックス", &H71}, _
                                 {"ディラーアクス", &H61}, _
                                 {"シャムシェール", &H24}, _
                                 {"クレイモア", &H15}, _
                                 {"ツーハンドソード", &H16}, _
                                 {"タイタンソード", &H36}, _
                                 {"サージソード", &H47}, _
                                 {"エクスソード", &H55}, _
                                 {"古代エクスソード", &H69}, _
                                 {"サーメディソード", &H64}, _
                                 {"スピア", &H19}, _
                                 {"トライデント", &H20}, _
                                 {"ランス", &H21}, _
                                 {"パイク", &H22}, _
                                 {"ハルベルド", &H23}, _
                                 {"サラマンダーパイク", &H37}, _
                                 {"バーブスピア", &H52}, _
                                 {"エックスハルバード", &H59}, _
                                 {"古代エクスハルバード", &H73}, _
                                 {"アビゴルランス", &H63}, _
                                 {"グラブ", &H32}, _
                                 {"フィスト", &H33}, _
                                 {"ガントレット", &H34}, _
                                 {"パタ", &H35}, _
                                 {"ゴーレムフィスト", &H38}, _
                                 {"ソーンズフィスト", &H51}, _
                                 {"スクリューパタ", &H58}, _
                                 {"古代スクリューパタ", &H72}, _
                                 {"ゲイモスフィスト", &H60}, _
                                 {"フレイムタン", &H27}, _
                                 {"アイスブランド", &H28}, _
                                 {"イフリート", &H42}, _
                                 {"マーメイド", &H43}, _
                                 {"ドラゴンブレス", &H74}, _
                                 {"シルフィードリング", &H84}, _
                                 {"魔法の杖", &H44}, _
                                 {"クライズロッド", &H62}, _
                                 {"魂の杖（炎）", &H48}, _
                                 {"魂の杖（氷）", &H49}, _
                                 {"クリスタルスタッフ", &H56}, _
                                 {"古代クリスタルロッド", &H70}, _
                                 {"ティンクルスター", &H85}, _
                                 {"大司祭の杖", &H86}, _
                                 {"フェンリルの杖", &H87}, _
                                 {"フェニクスの杖", &H88}, _
                                 {"のぼり", &H75}, _
                                 {"ブーケ", &H76}, _
                                 {"シルフィードソード", &H89}, _
                                 {"シルフィードブレード", &H90}, _
                                 {"シルフィードランス", &H91}, _
                                 {"シルフィードメイス", &H92}, _
                                 {"シルフィードアックス", &H93}, _
                                 {"シルフィードフィスト", &H94}, _
                                 {"シルフィードスタッフ", &H95}, _
                                 {"ギィーガチェイン", &H96}, _
                                 {"ティナカトラス", &H97}, _
                                 {"ディーラーチョップ", &H98}, _
                                 {"ファルスピアー", &H99}, _
                                 {"ゲイモスクロー", &H1}, _
                                 {"ンゴールファング", &H11}, _
                                 {"クラウンロッド", &H21}, _
                                 {"ブレイジングダガー", &H31}, _
                                 {"クロスガーディアン", &H41}, _
                                 {"グレイブボム", &H51}, _
                                 {"トールハンマー", &H61}, _
                                 {"デスサイズ", &H71}, _
                                 {"ムラマサ", &H81}, _
                                 {"サクラソード", &H91}, _
                                 {"スライムリング", &H101}, _
                                 {"スネークリング", &H111}, _
                                 {"ビーストリング", &H121}, _
                                 {"ドラゴンリング", &H131}, _
                                 {"ミュータントリング", &H141}, _
                                 {"ミミックリング", &H151}, _
                                 {"シビライズリング", &H161}, _
                                 {"ストーンリング", &H171}, _
                                 {"カースリング", &H181}, _
                                 {"バグキャッチャー", &H191}, _
                                 {"アニバーサリーテン", &H201}, _
                                 {"大司教の杖", &H211}, _
                                 {"ガーゴイルロッド", &H221}, _
                                 {"スレイプニルロッド", &H231}, _
                                 {"スラッシュダガー(炎)", &H241}, _
                                 {"スラッシュダガー(氷)", &H251}, _
                                 {"スラッシュダガー(聖)", &H261}, _
                                 {"クロスシューター(炎)", &H271}, _
                                 {"クロスシューター(氷)", &H281}, _
                                 {"クロスシューター(聖)", &H291}, _
                                 {"グレイブボム(炎)", &H301}, _
                                 {"グレイブボム(氷)", &H311}, _
                                 {"グレイブボム(聖)", &H321}, _
                                 {"トールハンマー(炎)", &H331}, _
                                 {"トールハンマー(氷)", &H341}, _
                                 {"トールハンマー(聖)", &H351}, _
                                 {"デスサイズ(炎)", &H361}, _
                                 {"デスサイズ(氷)", &H371}, _
                                 {"デスサイズ(聖)", &H381}, _
                                 {"ムラマサ(炎)", &H391}, _
                                 {"ムラマサ(氷)", &H401}, _
                                 {"ムラマサ(聖)", &H411}}
        ' Length of a two-dimensional array counts every element, so halving it gives the row
        ' count. Example: five rows give Length 10, so the last index is 4.
        WeaponTypeItemIndexMax = WeaponTypeItem.Length \ 2 - 1


        ' Attribute codes come from POSE_INDEX because a chosen attribute replaces the pose value
        ' in the low bits of the file number.
        Dim AttributeTypeItem(,) As Object = {{"なし", &HFF}, _
                                   {"氷", POSE_INDEX.ATTRIBUTE_ICE}, _
                                   {"炎", POSE_INDEX.ATTRIBUTE_FIRE}, _
                                   {"援護", POSE_INDEX.ATTRIBUTE_SUPPORT}, _
                                   {"聖", POSE_INDEX.ATTRIBUTE_HOLY}}
        AttributeTypeItemIndexMax = AttributeTypeItem.Length \ 2 - 1

        MotionWeaponFlag = 0
        AttributeFlag = 0
        SayaFileName = ""

        ' Only FEMALE is tested; any other Gender value leaves FileHex at VB's default of 0.
        If Gender = GENDER_NUM.FEMALE Then
            FileHex = &H1000000
        End If

        '順番大丈夫だよね
        For i = 0 To WeaponTypeItemIndexMax
            ' The first name that matches wins. If nothing matches, FileHex keeps only the gender
            ' bit and a file name is still built.
            If WeaponTypeItem(i, 0).ToString = SelectedItem Then
                ' The excluded names are exactly the rows from ゲイモスクロー to the end of the table.
                ' Those rows are shifted by 12 instead of 16. Example: スライムリング &H101 << 12 =
                ' 0x101000, while イフリート &H42 << 16 = 0x420000.
                If SelectedItem <> "ゲイモスクロー" AndAlso _
                SelectedItem <> "ンゴールファング" AndAlso _
                SelectedItem <> "クラウンロッド" AndAlso _
                SelectedItem <> "ブレイジングダガー" AndAlso _
                SelectedItem <> "クロスガーディアン" AndAlso _
        SelectedItem <> "グレイブボム" AndAlso _
        SelectedItem <> "トールハンマー" AndAlso _
        SelectedItem <> "デスサイズ" AndAlso _
        SelectedItem <> "ムラマサ" AndAlso _
        SelectedItem <> "サクラソード" AndAlso _
        SelectedItem <> "スライムリング" AndAlso _
        SelectedItem <> "スネークリング" AndAlso _
        SelectedItem <> "ビーストリング" AndAlso _
        SelectedItem <> "ドラゴンリング" AndAlso _
        SelectedItem <> "ミュータントリング" AndAlso _
        SelectedItem <> "ミミックリング" AndAlso _
        SelectedItem <> "シビライズリング" AndAlso _
        SelectedItem <> "ストーンリング" AndAlso _
        SelectedItem <> "カースリング" AndAlso _
        SelectedItem <> "バグキャッチャー" AndAlso _
        SelectedItem <> "アニバーサリーテン" AndAlso _
        SelectedItem <> "大司教の杖" AndAlso _
        SelectedItem <> "ガーゴイルロッド" AndAlso _
        SelectedItem <> "スレイプニルロッド" AndAlso _
        SelectedItem <> "スラッシュダガー(炎)" AndAlso _
        SelectedItem <> "スラッシュダガー(氷)" AndAlso _
        SelectedItem <> "スラッシュダガー(聖)" AndAlso _
        SelectedItem <> "クロスシューター(炎)" AndAlso _
        SelectedItem <> "クロスシューター(氷)" AndAlso _
        SelectedItem <> "クロスシューター(聖)" AndAlso _
        SelectedItem <> "グレイブボム(炎)" AndAlso _
        SelectedItem <> "グレイブボム(氷)" AndAlso _
        SelectedItem <> "グレイブボム(聖)" AndAlso _
        SelectedItem <> "トールハンマー(炎)" AndAlso _
        SelectedItem <> "トールハンマー(氷)" AndAlso _
        SelectedItem <> "トールハンマー(聖)" AndAlso _
        SelectedItem <> "デスサイズ(炎)" AndAlso _
        SelectedItem <> "デスサイズ(氷)" AndAlso _
        SelectedItem <> "デスサイズ(聖)" AndAlso _
        SelectedItem <> "ムラマサ(炎)" AndAlso _
        SelectedItem <> "ムラマサ(氷)" AndAlso _
                SelectedItem <> "ムラマサ(聖)" Then
                    FileHex = FileHex Or (CInt(WeaponTypeItem(i, 1)) << 16)
                Else
                    FileHex = FileHex Or (CInt(WeaponTypeItem(i, 1)) << 12)
                End If
                Exit For
            End If
        Next

        ' Checked after the loop, so for "なし" the FileHex just built is thrown away and the empty
        ' string means no weapon file.
        If SelectedItem = "なし" Then
            Return ""
        End If

        ' The selected index is compared against POSE_INDEX values, so the combo's item order must
        ' match that enum.
        Pose = PlayerPoseComboBox.SelectedIndex
        Select Case Pose
            Case POSE_INDEX.MOTION
                ' In the motion pose, only weapons listed by CheckMotionWeapon get bit 0x100.
                ' Other weapons keep the low byte at zero, so no pose number is added for motion.
                MotionWeaponFlag = CheckMotionWeapon(SelectedItem)
                If MotionWeaponFlag = 1 Then
                    FileHex = FileHex Or 256
                Else
                    FileHex = FileHex Or 0
                End If
            Case Else
                ' Only poses from ONE_HAND to LANCE consult the attribute combo. This needs an
                ' item selected there, because SelectedItem.ToString is called on it.
                If Pose >= POSE_INDEX.ONE_HAND AndAlso Pose <= POSE_INDEX.LANCE Then
                    For i = 0 To AttributeTypeItemIndexMax
                        ' The match is by display text. A text absent from the table leaves Pose
                        ' unchanged, the same as "なし".
                        If AttributeTypeItem(i, 0).ToString = PlayerTwoHandAttributeComboBox.SelectedItem.ToString Then
                            If PlayerTwoHandAttributeComboBox.SelectedItem.ToString = "なし" Then
                                Exit For
                            Else
                                Pose = CInt(AttributeTypeItem(i, 1))
                                AttributeFlag = 1
                                Exit For
                            End If
                        End If
                    Next
                End If
                ' Holds either the raw pose index or the attribute code that replaced it. If
                ' SelectedIndex is -1, Or sets every bit of FileHex.
                FileHex = FileHex Or Pose
        End Select


        ' "x7" gives lowercase hex padded to seven digits. Example: male, イフリート, motion pose gives
        ' 0x420000 Or 0x100 = 0x420100, so the file is W0420100 plus SpriteExtension under
        ' InstallPath\Char.
        WeaponFile = FileHex.ToString("x7")
        WeaponFile = InstallPath + "Char\" + "W" + WeaponFile + SpriteExtension

        ' Only the four ムラマサ names can produce a sheath file. For any other weapon, SayaFileName
        ' stays "".
        If SelectedItem = "ムラマサ" OrElse _
            SelectedItem = "ムラマサ(炎)" OrElse _
            SelectedItem = "ムラマサ(氷)" OrElse _
            SelectedItem = "ムラマサ(聖)" Then
            ' Pose is 2 only when pose index 2 was chosen with no attribute, because an
            ' attribute replaces it with 8 or more. AttributeFlag covers poses 1 to 3 with an
            ' attribute.
            If Pose = POSE_INDEX.TWO_HAND OrElse AttributeFlag = 1 Then
                ' And binds tighter than Or, so this clears the low byte (the pose or attribute
                ' code) and puts 0x100 there. Example: female, ムラマサ, pose index 2 gives FileHex
                ' 0x1081002, so SayaFileHex is 0x1081100 and the sheath file is W1081100.
                SayaFileHex = FileHex And &HFFFFF00 Or &H100
                SayaFileName = SayaFileHex.ToString("x7")
                SayaFileName = InstallPath + "Char\" + "W" + SayaFileName + SpriteExtension
            End If
        End If

        ' The path is built whether or not the file exists; nothing here checks the disk.
        Return WeaponFile

    End Function

    ''' <summary>
    ''' Returns 1 when the name exactly matches one of the listed weapons, otherwise 0.
    ''' GetPlayerWeaponFile uses the result to add bit 0x100 in the motion pose.
    ''' </summary>
    Public Function CheckMotionWeapon(ByVal SelectedItem As String) As Integer

        Dim i As Integer
        Dim Flag As Integer
        Dim WeaponMax As Integer
        Dim TwoHandWeapons() As String = {"イフリート", "マーメイド", _
                                          "シルフィードリング", "シルフィードソード", _
                                          "シルフィードブレード", "シルフィードランス", _
                                          "シルフィードメイス", "シルフィードアックス", _
                                          "シルフィードフィスト", _
                                          "シルフィードスタッフ"}
        ' Upper bound for the linear search; an empty or unmatched name falls through with Flag 0.
        WeaponMax = TwoHandWeapons.Length - 1

        Flag = 0
        For i = 0 To WeaponMax
            If TwoHandWeapons(i) = SelectedItem Then
                Flag = 1
                Exit For
            End If
        Next

        Return Flag

    End Function

    ''' <summary>
    ''' Picks a layer number (0, 1 or 2) from the current UI state, returning at the first rule that
    ''' applies; the last line's 2 is the default. Rules run in this order: male fist weapon, then
    ''' ムラマサ in movement poses, then the gender-specific pose and corner rules.
    ''' </summary>
    Public Function GetPlayerDrawLayer() As Integer

        Dim i As Integer
        Dim Corner As Integer
        Dim Order As Integer
        Dim FistFlag As Integer
        Dim FistMax As Integer
        Dim TailFlag As Integer
        Dim TailMax As Integer
        Dim Gender As Integer
        Dim Pose As Integer
        Dim TwoHandWeapon As String
        Dim TwoHandShield As String

        ' Weapons treated as fist-type. For a male they force 0 immediately; for a female they
        ' force 1 only after the magic and movement-pose rules.
        Dim FistTwoWeaponList() As String = {"グラブ", "フィスト", _
                                              "ガントレット", "パタ", _
                                              "ゴーレムフィスト", "ソーンズフィスト", _
                                              "スクリューパタ", "古代スクリューパタ", _
                                              "ゲイモスフィスト", "シルフィードフィスト", _
                                              "ゲイモスクロー", "グレイブボム", _
                                              "スライムリング", "ミミックリング", _
                                              "ストーンリング"}
        FistMax = FistTwoWeaponList.Length - 1

        FistFlag = 0

        ' Shields that change the female one-hand rule below. For a male, TailFlag is set but
        ' never read.
        Dim TailList() As String = {"ドラゴンテイル", "ドラゴンテイル改", "回避の盾"}
        TailMax = TailList.Length - 1

        TailFlag = 0
        If PlayerGenderMaleRadioButton.Checked = True Then
            Gender = GENDER_NUM.MALE
        Else
            Gender = GENDER_NUM.FEMALE
        End If

        ' Requires a selected weapon item; the lookups compare its display text exactly.
        TwoHandWeapon = PlayerTwoHandWeaponComboBox.SelectedItem.ToString()

        ' The loop does not exit for a female match, so FistFlag is simply set to 1 and later
        ' checks decide the result.
        For i = 0 To FistMax
            If TwoHandWeapon = FistTwoWeaponList(i) Then
                FistFlag = 1
                If Gender = GENDER_NUM.MALE Then
                    Return 0
                End If
            End If
        Next

        TwoHandShield = PlayerTwoHandShieldComboBox.SelectedItem.ToString()
        For i = 0 To TailMax
            If TwoHandShield = TailList(i) Then
                TailFlag = 1
                If Gender = GENDER_NUM.MALE Then
                    Exit For
                End If
            End If
        Next

        ' The corner falls back to LEFT when none of the other three radio buttons is checked;
        ' Order likewise falls back to 2.
        If PlayerCornerTopRadioButton.Checked = True Then
            Corner = CORNER_NUM.TOP
        ElseIf PlayerCornerRightRadioButton.Checked = True Then
            Corner = CORNER_NUM.RIGHT
        ElseIf PlayerCornerBottomRadioButton.Checked = True Then
            Corner = CORNER_NUM.BOTTOM
        Else
            Corner = CORNER_NUM.LEFT
        End If

        If PlayerPoseRadioButton1.Checked = True Then
            Order = 0
        ElseIf PlayerPoseRadioButton2.Checked = True Then
            Order = 1
        Else
            Order = 2
        End If

        Pose = PlayerPoseComboBox.SelectedIndex

        ' Comes before the gender rules, so for a female ムラマサ in walk, damage, death or motion
        ' this returns 2 on the right or bottom corner instead of the female rule's 1.
        If TwoHandWeapon = "ムラマサ" OrElse _
            TwoHandWeapon = "ムラマサ(炎)" OrElse _
            TwoHandWeapon = "ムラマサ(氷)" OrElse _
            TwoHandWeapon = "ムラマサ(聖)" Then
            Select Case Pose
                Case POSE_INDEX.WALK, POSE_INDEX.DAMAGE, POSE_INDEX.DEATH, POSE_INDEX.MOTION
                    If (Corner = CORNER_NUM.RIGHT OrElse Corner = CORNER_NUM.BOTTOM) Then
                        Return 2
                    Else
                        Return 1
                    End If
            End Select
        End If

        If Gender = GENDER_NUM.FEMALE Then
            If Pose = POSE_INDEX.ATTACK_MAGIC OrElse Pose = POSE_INDEX.SUPPORT_MAGIC Then
                If Corner <> CORNER_NUM.TOP AndAlso Corner <> CORNER_NUM.LEFT Then
                    Return 1
                End If
            End If
            ' This range check relies on DAMAGE through MOTION being consecutive values in
            ' POSE_INDEX.
            If Pose = POSE_INDEX.WALK OrElse (POSE_INDEX.DAMAGE <= Pose AndAlso Pose <= POSE_INDEX.MOTION) Then
                Return 1
            End If
            If FistFlag = 1 Then
                Return 1
            End If
            ' The one-hand pose returns 1 unless a listed shield, order 0 and a right or bottom
            ' corner all coincide. Example: female, one-hand pose, ドラゴンテイル, order radio 1, right
            ' corner skips this, passes the TWO_HAND and LANCE checks, and ends at 2.
            If TailFlag = 0 OrElse Order <> 0 OrElse Corner = CORNER_NUM.TOP OrElse Corner = CORNER_NUM.LEFT Then
                If Pose = POSE_INDEX.ONE_HAND Then
                    Return 1
                End If
            End If

            If Pose = POSE_INDEX.TWO_HAND Then
                Return 1
            End If

            If Pose = POSE_INDEX.LANCE Then
                If Corner <> CORNER_NUM.TOP AndAlso Corner <> CORNER_NUM.LEFT Then
                    Return 1
                End If
            End If

        ElseIf Gender = GENDER_NUM.MALE Then
            ' For a male, two-hand and magic poses use 1 only on the right or bottom corner, while
            ' lance is always 1.
            If Pose = POSE_INDEX.TWO_HAND Then
                If Corner = CORNER_NUM.RIGHT OrElse Corner = CORNER_NUM.BOTTOM Then
                    Return 1
                End If
            End If

            If Pose = POSE_INDEX.LANCE Then
                Return 1
            End If

            If Pose = POSE_INDEX.ATTACK_MAGIC OrElse Pose = POSE_INDEX.SUPPORT_MAGIC Then
                If Corner = CORNER_NUM.RIGHT OrElse Corner = CORNER_NUM.BOTTOM Then
                    Return 1
                End If
            End If
        End If

        Return 2

    End Function

    ''' <summary>
    ''' Renders the current sprite into BmpName and returns False only when GetSpriteInf fails. The
    ''' player branch is chosen by TabControl1's current tab, while the preview arrays and the
    ''' alchemy flag are indexed by TabControlIndex. Errors from Save are not caught here.
    ''' </summary>
    Public Function SaveBitmapFile(ByVal BmpName As String, ByVal TabControlIndex As Integer) As Boolean

        Dim PlayerOrder As Integer
        Dim PlayerGender, PlayerCorner As Integer
        Dim ByteCount As Integer
        Dim bmData As System.Drawing.Imaging.BitmapData
        Dim PictureBoxImage As System.Drawing.Bitmap
        Dim Bmp As System.Drawing.Bitmap
        Dim Grp As System.Drawing.Graphics
        Dim ptr As System.IntPtr
        Dim rgbValues() As Byte
        Dim GetSpriteResult As Boolean
        Dim SaveFileExtension As String
        Dim PlayerSub As SpriteInf
        Dim PlayerSubNum As Integer
        Dim PlayerHairFile As String
        Dim WeaponMotionFlag As Integer
        Dim PlayerPose As Integer

        PlayerSub = New SpriteInf

        If TabControl1.SelectedIndex = TAB_CONTROL_INDEX.PLAYER Then
            PlayerGender = GetPlayerSubGender()
            PlayerOrder = GetPlayerSubOrder()
            PlayerCorner = GetPlayerSubCorner()

            ' Each corner owns three consecutive frames, one per order. Example: if
            ' GetPlayerSubCorner returns 2 and GetPlayerSubOrder returns 1, the frame is 7; in the
            ' motion pose the order is ignored, giving 6.
            PlayerSubNum = PlayerCorner * 3 + PlayerOrder
            PlayerPose = PlayerPoseComboBox.SelectedIndex
            WeaponMotionFlag = CheckMotionWeapon(PlayerTwoHandWeaponComboBox.SelectedItem.ToString)

            If PlayerPose = POSE_INDEX.MOTION Then
                PlayerSubNum = PlayerCorner * 3
            End If

            ' The hair style label must hold integer text, or Integer.Parse throws before any
            ' sprite is read.
            PlayerHairFile = GetPlayerHairFile(Integer.Parse(PlayerHairStyleLabel.Text), PlayerGender)
            ' GetSpriteInf fills PlayerSub, whose Width and Height size everything below; it must
            ' succeed before the picture box is resized.
            GetSpriteResult = GetSpriteInf(PlayerHairFile, PlayerSubNum, PlayerSub)
        Else
            GetSpriteResult = GetSpriteInf(PreViewFile(TabControlIndex), _
                                                        PreViewIndex(TabControlIndex), PlayerSub)
        End If

        If GetSpriteResult = False Then
            Return GetSpriteResult
        End If

        With PictureBox1
            ' With the alchemy flag, the picture box and bitmaps are 2 pixels wider and taller
            ' than the sprite, and the background below is filled at that larger size.
            If PreViewAlchemyFlag(TabControlIndex) = True Then
                .Width = PlayerSub.Width + 2
                .Height = PlayerSub.Height + 2
            Else
                .Width = PlayerSub.Width
                .Height = PlayerSub.Height
            End If
        End With

        ' Made after the resize, so the saved picture has the sprite's size.
        PictureBoxImage = New Bitmap(PictureBox1.Width, PictureBox1.Height, BitmapPixelFormat)
        Grp = Graphics.FromImage(PictureBoxImage)

        Bmp = New Bitmap(PictureBox1.Width, PictureBox1.Height, BitmapPixelFormat)

        bmData = Bmp.LockBits(New Rectangle(0, 0, PictureBox1.Width, PictureBox1.Height), _
                                                ImageLockMode.WriteOnly, BitmapPixelFormat)

        ' Stride can include row padding, so the buffer is sized from stride times height, not
        ' width times bytes per pixel.
        ByteCount = bmData.Stride * bmData.Height

        ptr = bmData.Scan0

        ReDim rgbValues(ByteCount - 1)


        ' The background is written into rgbValues first, so the sprite routines that follow draw
        ' over it.
        If TabControl1.SelectedIndex = TAB_CONTROL_INDEX.PLAYER Then
            If BackgroundType = 0 Then
                SetBackgroundColor(PlayerSub.Width, PlayerSub.Height, rgbValues, bmData.Stride)
            Else
                SetBackgroundImage(PlayerSub.Width, PlayerSub.Height, rgbValues, bmData.Stride)
            End If

            GetPlayerSub(rgbValues, bmData.Stride, ptr)

        Else
            If PreViewAlchemyFlag(TabControlIndex) = True Then
                If BackgroundType = 0 Then
                    SetBackgroundColor(PlayerSub.Width + 2, PlayerSub.Height + 2, _
                                                            rgbValues, bmData.Stride)

                Else
                    SetBackgroundImage(PlayerSub.Width + 2, PlayerSub.Height + 2, _
                                                            rgbValues, bmData.Stride)

                End If

                GodiusCollectionSubAlchemy(PreViewFile(TabControlIndex), _
                                           PreViewIndex(TabControlIndex), PlayerSub, rgbValues, _
                                                                    bmData.Stride, ptr)

            Else
                GodiusCollectionSub(PreViewFile(TabControlIndex), _
                                           PreViewIndex(TabControlIndex), PlayerSub, rgbValues, _
                                                                    bmData.Stride, ptr)

            End If
        End If

        ' The whole buffer is copied into the locked pixels before UnlockBits, because Scan0 is
        ' only valid while the bits are locked.
        Marshal.Copy(rgbValues, 0, ptr, rgbValues.Length)
        Bmp.UnlockBits(bmData)

        ' Bmp is drawn onto PictureBoxImage, and that second bitmap is the one saved.
        Grp.DrawImage(Bmp, 0, 0)


        SaveFileExtension = GetSaveFileExtension(TabControlIndex)

        ' Only an exact ".bmp" selects BMP; any other extension string saves as PNG.
        If SaveFileExtension = ".bmp" Then
            PictureBoxImage.Save(BmpName, System.Drawing.Imaging.ImageFormat.Bmp)
        Else
            PictureBoxImage.Save(BmpName, System.Drawing.Imaging.ImageFormat.Png)
        End If


        ' All three GDI+ objects are disposed only on the success path after saving.
        Bmp.Dispose()
        Grp.Dispose()
        PictureBoxImage.Dispose()

        Return True

    End Function

#End Region

#Region " 地図タブUI "

    ''' <summary>
    ''' Shared by four map combo boxes. Whichever one changed supplies the name, and GetMap then
    ''' reloads from MapName. It requires a selected item, since SelectedItem.ToString is called.
    ''' </summary>
    Private Sub MapNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapNameBuildingComboBox.SelectedIndexChanged, MapNameToolComboBox.SelectedIndexChanged, MapNameFigureComboBox.SelectedIndexChanged, MapNamePlantComboBox.SelectedIndexChanged
        MapName = DirectCast(sender, System.Windows.Forms.ComboBox).SelectedItem.ToString

        Call GetMap()

    End Sub

#End Region

End Class
