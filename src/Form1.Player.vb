' Builds the player-character preview and the save-name helpers for a multi-tab sprite viewer
' form. Every player control leads to GetPlayerMain. It sizes the picture box from the hair
' sprite, fills a pixel buffer with the background, then hands the buffer to GetPlayerSub, which
' stacks leg, body, hair, weapon and shield sprites in an order chosen by GetPlayerDrawLayer. The
' buffer is then copied into a locked bitmap and drawn. Each part's sprite path comes from a
' Get…File function that packs gender, part type, colour and pose into a seven-digit hex name
' under InstallPath's Char folder, while the save helpers pick .bmp or .png per tab and cache the
' current tab's settings in shared form fields.
Option Strict On
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps a tab index to that tab's format radio button and returns ".bmp" only when that tab's
    ''' BMP button is checked, so a PNG choice or an index that matches no case gives ".png".
    ''' </summary>
    Public Function GetSaveFileExtension(ByVal Index As Integer) As String
        Dim BmpRadioButtonChecked As Boolean = False
        Select Case Index
            Case TAB_CONTROL_INDEX.PLAYER
                BmpRadioButtonChecked = PlayerSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.MONSTER
                BmpRadioButtonChecked = MonsterSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.NPC
                BmpRadioButtonChecked = NpcSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.EQUIPMENT
                BmpRadioButtonChecked = EquipmentSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.ITEM
                BmpRadioButtonChecked = ItemSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.GUILDMARK
                BmpRadioButtonChecked = GuildMarkSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.MAP
                BmpRadioButtonChecked = MapSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.OBJ
                BmpRadioButtonChecked = ObjectSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.MAGIC
                BmpRadioButtonChecked = MagicSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.SONG
                BmpRadioButtonChecked = SongSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.TRAP
                BmpRadioButtonChecked = TrapSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.SKILL
                BmpRadioButtonChecked = SkillSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.OTHER
                BmpRadioButtonChecked = OtherSaveBmpRadioButton.Checked
        End Select

        If BmpRadioButtonChecked Then
            Return ".bmp"
        End If
        Return ".png"
    End Function


    ''' <summary>
    ''' Checks a save name and appends the extension to the caller's variable through ByRef,
    ''' returning True when the caller may write. The extension is added before the overwrite
    ''' prompt, so even when the user refuses and False comes back, the caller's string already ends
    ''' with the extension.
    ''' </summary>
    Public Function SetSaveFileName(ByRef BmpName As String, ByVal SaveFileExtension As String) As Boolean

        ' An empty name shows an error box and returns False before anything is appended, leaving
        ' the caller's string unchanged.
        If BmpName = "" Then
            MsgBox("ファイル名が空白です。", , "ERROR")
            Return False
        End If

        BmpName += SaveFileExtension 'ファイル拡張子追加

        ' The existence check runs on the name with its extension, so "a" plus ".png" asks about
        ' "a.png"; a file that does not exist skips the prompt and returns True.
        If File.Exists(BmpName) Then
            ' MsgBox returns a MsgBoxResult, compared here as an integer; any answer other than No
            ' (only Yes is offered) lets the save go ahead.
            Dim ret As Integer = MsgBox("上書きしてよろしいですか？", MsgBoxStyle.YesNo, "上書き確認")
            If ret = MsgBoxResult.No Then
                Return False
            End If
        End If
        Return True
    End Function


    ''' <summary>
    ''' One handler serves every tab's save-name box. It ignores sender and copies the text of the
    ''' box on the currently selected tab into the shared SaveFileTextBoxText, so the cached value
    ''' follows whichever tab is visible when focus leaves; an index that matches no case leaves the
    ''' previous value.
    ''' </summary>
    Private Sub SaveTextBox_LostFocus(sender As Object, e As EventArgs) Handles PlayerSaveTextBox.LostFocus, MonsterSaveTextBox.LostFocus, NpcSaveTextBox.LostFocus, EquipmentSaveTextBox.LostFocus, ItemSaveTextBox.LostFocus, GuildMarkSaveTextBox.LostFocus, MapSaveTextBox.LostFocus, ObjectSaveTextBox.LostFocus, MagicSaveTextBox.LostFocus, SongSaveTextBox.LostFocus, TrapSaveTextBox.LostFocus, SkillSaveTextBox.LostFocus, OtherSaveTextBox.LostFocus
        Select Case TabControl1.SelectedIndex
            Case TAB_CONTROL_INDEX.PLAYER
                SaveFileTextBoxText = PlayerSaveTextBox.Text
            Case TAB_CONTROL_INDEX.MONSTER
                SaveFileTextBoxText = MonsterSaveTextBox.Text
            Case TAB_CONTROL_INDEX.NPC
                SaveFileTextBoxText = NpcSaveTextBox.Text
            Case TAB_CONTROL_INDEX.EQUIPMENT
                SaveFileTextBoxText = EquipmentSaveTextBox.Text
            Case TAB_CONTROL_INDEX.ITEM
                SaveFileTextBoxText = ItemSaveTextBox.Text
            Case TAB_CONTROL_INDEX.GUILDMARK
                SaveFileTextBoxText = GuildMarkSaveTextBox.Text
            Case TAB_CONTROL_INDEX.MAP
                SaveFileTextBoxText = MapSaveTextBox.Text
            Case TAB_CONTROL_INDEX.OBJ
                SaveFileTextBoxText = ObjectSaveTextBox.Text
            Case TAB_CONTROL_INDEX.MAGIC
                SaveFileTextBoxText = MagicSaveTextBox.Text
            Case TAB_CONTROL_INDEX.SONG
                SaveFileTextBoxText = SongSaveTextBox.Text
            Case TAB_CONTROL_INDEX.TRAP
                SaveFileTextBoxText = TrapSaveTextBox.Text
            Case TAB_CONTROL_INDEX.SKILL
                SaveFileTextBoxText = SkillSaveTextBox.Text
            Case TAB_CONTROL_INDEX.OTHER
                SaveFileTextBoxText = OtherSaveTextBox.Text
        End Select
    End Sub

    ''' <summary>
    ''' Same pattern for the format radio buttons: losing focus on either the BMP or the PNG button
    ''' of any tab stores whether the selected tab's BMP button is checked in the shared
    ''' SaveBmpRadioButtonChecked, and an index that matches no case keeps the old value.
    ''' </summary>
    Private Sub SaveBmpRadioButton_LostFocus(sender As Object, e As EventArgs) Handles PlayerSaveBmpRadioButton.LostFocus, PlayerSavePngRadioButton.LostFocus, MonsterSaveBmpRadioButton.LostFocus, MonsterSavePngRadioButton.LostFocus, NpcSaveBmpRadioButton.LostFocus, NpcSavePngRadioButton.LostFocus, EquipmentSaveBmpRadioButton.LostFocus, EquipmentSavePngRadioButton.LostFocus, ItemSaveBmpRadioButton.LostFocus, ItemSavePngRadioButton.LostFocus, GuildMarkSaveBmpRadioButton.LostFocus, GuildMarkSavePngRadioButton.LostFocus, MapSaveBmpRadioButton.LostFocus, MapSavePngRadioButton.LostFocus, ObjectSaveBmpRadioButton.LostFocus, ObjectSavePngRadioButton.LostFocus, MagicSaveBmpRadioButton.LostFocus, MagicSavePngRadioButton.LostFocus, SongSaveBmpRadioButton.LostFocus, SongSavePngRadioButton.LostFocus, TrapSaveBmpRadioButton.LostFocus, TrapSavePngRadioButton.LostFocus, SkillSaveBmpRadioButton.LostFocus, SkillSavePngRadioButton.LostFocus, OtherSaveBmpRadioButton.LostFocus, OtherSavePngRadioButton.LostFocus
        Select Case TabControl1.SelectedIndex
            Case TAB_CONTROL_INDEX.PLAYER
                SaveBmpRadioButtonChecked = PlayerSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.MONSTER
                SaveBmpRadioButtonChecked = MonsterSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.NPC
                SaveBmpRadioButtonChecked = NpcSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.EQUIPMENT
                SaveBmpRadioButtonChecked = EquipmentSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.ITEM
                SaveBmpRadioButtonChecked = ItemSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.GUILDMARK
                SaveBmpRadioButtonChecked = GuildMarkSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.MAP
                SaveBmpRadioButtonChecked = MapSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.OBJ
                SaveBmpRadioButtonChecked = ObjectSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.MAGIC
                SaveBmpRadioButtonChecked = MagicSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.SONG
                SaveBmpRadioButtonChecked = SongSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.TRAP
                SaveBmpRadioButtonChecked = TrapSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.SKILL
                SaveBmpRadioButtonChecked = SkillSaveBmpRadioButton.Checked
            Case TAB_CONTROL_INDEX.OTHER
                SaveBmpRadioButtonChecked = OtherSaveBmpRadioButton.Checked
        End Select
    End Sub

    ''' <summary>
    ''' Steps the hair style shown in the label down by one, wrapping from 0 to HAIR_INDEX_MAX, then
    ''' redraws. The label text is the only store of the style, so it must always parse as an
    ''' integer.
    ''' </summary>
    Private Sub PlayerHairStyleLeftArrowButton_Click(sender As Object, e As EventArgs) Handles PlayerHairStyleLeftArrowButton.Click
        Dim HairStyle As Integer = Integer.Parse(PlayerHairStyleLabel.Text)
        If HairStyle = 0 Then
            HairStyle = HAIR_INDEX_MAX
        Else
            HairStyle -= 1
        End If
        PlayerHairStyleLabel.Text = HairStyle.ToString()
        GetPlayerMain()
    End Sub

    ''' <summary>
    ''' Mirror of the left arrow: HAIR_INDEX_MAX wraps to 0, any other value goes up by one, then
    ''' GetPlayerMain redraws.
    ''' </summary>
    Private Sub PlayerHairStyleRightArrowButton_Click(sender As Object, e As EventArgs) Handles PlayerHairStyleRightArrowButton.Click
        Dim HairStyle As Integer = Integer.Parse(PlayerHairStyleLabel.Text)
        If HairStyle = HAIR_INDEX_MAX Then
            HairStyle = 0
        Else
            HairStyle += 1
        End If
        PlayerHairStyleLabel.Text = HairStyle.ToString()
        GetPlayerMain()
    End Sub

    ''' <summary>
    ''' Shared handler for every player appearance control, so any change of pose, gender, part,
    ''' colour, weapon, shield or corner redraws the preview. Switching within a radio group raises
    ''' CheckedChanged on both the button losing and the button gaining the check, so such a switch
    ''' redraws twice.
    ''' </summary>
    Private Sub PlayerGenderRadioButton_CheckedChanged(sender As Object, e As EventArgs) Handles PlayerCornerRadioButtonLeft.CheckedChanged, PlayerPoseComboBox.SelectedIndexChanged, PlayerPoseRadioButton3.CheckedChanged, PlayerPoseRadioButton2.CheckedChanged, PlayerPoseRadioButton1.CheckedChanged, PlayerGenderFemaleRadioButton.CheckedChanged, PlayerGenderMaleRadioButton.CheckedChanged, PlayerHairColorComboBox.SelectedIndexChanged, PlayerLegTypeComboBox.SelectedIndexChanged, PlayerLegColorComboBox.SelectedIndexChanged, PlayerBodyTypeComboBox.SelectedIndexChanged, PlayerBodyColorComboBox.SelectedIndexChanged, PlayerTwoHandWeaponComboBox.SelectedIndexChanged, PlayerTwoHandShieldComboBox.SelectedIndexChanged, PlayerCornerRightRadioButton.CheckedChanged, PlayerTwoHandAttributeComboBox.SelectedIndexChanged, PlayerCornerTopRadioButton.CheckedChanged, PlayerCornerBottomRadioButton.CheckedChanged
        GetPlayerMain()
    End Sub

    ''' <summary>
    ''' Renders the player preview straight onto PictureBox1 and reports the render time in the
    ''' status bar. Until FormLoadInitFlag for the player tab is set, every call returns at once and
    ''' draws nothing.
    ''' </summary>
    Public Sub GetPlayerMain()
        If FormLoadInitFlag(TAB_CONTROL_INDEX.PLAYER) = False Then
            Exit Sub
        End If

        ' The timing covers the sprite lookup, background fill, compositing and the screen draw.
        Dim WatchTime As Stopwatch = New Stopwatch()
        WatchTime.Start()

        Dim SpriteInf As SpriteInf = New SpriteInf

        Dim Gender As Integer = GetPlayerSubGender()
        Dim Order As Integer = GetPlayerSubOrder()
        Dim Corner As Integer = GetPlayerSubCorner()
        ' There are three sprites per corner: Corner 2 with Order 1 gives sprite 7. In the MOTION
        ' pose the order is dropped, so the same corner gives sprite 6.
        Dim SpriteNum As Integer = Corner * 3 + Order
        Dim Pose As Integer = PlayerPoseComboBox.SelectedIndex
        Dim Pose2handed As Integer
        Dim HairFile As String
        Dim Result As Boolean
        Pose2handed = CheckMotionWeapon(PlayerTwoHandWeaponComboBox.SelectedItem.ToString())  '持つ右手位置が変わると手の位置もかわるニコ
        If Pose = POSE_INDEX.MOTION Then
            SpriteNum = Corner * 3 '炎と震斬りは向き３種類だけニコ
        End If
        ' Only the hair sprite is looked up here, and its size sets the canvas. A failed hair
        ' lookup exits before the picture box is touched, leaving the last preview on screen.
        HairFile = GetPlayerHairFile(Integer.Parse(PlayerHairStyleLabel.Text), Gender)   'Hair取得
        Result = GetSpriteInf(HairFile, SpriteNum, SpriteInf)    'Hair確認
        If Result = False Then 'Hair画像がない時
            Exit Sub
        End If

        'ピクチャ―エリアをキャラの画像の大きさに合わせる
        With PictureBox1
            ' The resize must come first because the bitmap and the lock rectangle below take
            ' their size from the picture box.
            .Width = SpriteInf.Width
            .Height = SpriteInf.Height
        End With

        Dim G As Graphics = PictureBox1.CreateGraphics()
        ' BitmapPixelFormat is used both for the bitmap and for LockBits, so the stride and byte
        ' layout that the background and layer routines write match the bitmap itself.
        Dim CharBitmap As Bitmap = New Bitmap(PictureBox1.Width, PictureBox1.Height, BitmapPixelFormat)
        Dim BitmapData As BitmapData = CharBitmap.LockBits(New Rectangle(0, 0, PictureBox1.Width, PictureBox1.Height), ImageLockMode.WriteOnly, BitmapPixelFormat)
        ' Stride is the padded row width in bytes, so the managed buffer covers every row
        ' including padding; for example, stride 400 and height 120 give 48000 bytes, indices 0 to
        ' 47999.
        Dim BitmapDataLength As Integer = BitmapData.Stride * BitmapData.Height
        Dim BitmapPtr As IntPtr = BitmapData.Scan0
        Dim BitmapBuffer(BitmapDataLength - 1) As Byte

        '背景色の設定ニコ
        If BackgroundType = 0 Then
            ' BackgroundType 0 fills the buffer with a colour and any other value uses an image;
            ' either way the fill runs before any sprite layer is added to the same buffer.
            SetBackgroundColor(SpriteInf.Width, SpriteInf.Height, BitmapBuffer, BitmapData.Stride) '←背景色を入れたいニコ
        Else
            SetBackgroundImage(SpriteInf.Width, SpriteInf.Height, BitmapBuffer, BitmapData.Stride) '←背景画像を入れたいニコ
        End If

        ' Layers are composited into the managed buffer. Marshal.Copy then pushes the whole buffer
        ' into the locked bitmap memory in one step, and it has to come before UnlockBits, since
        ' Scan0 is valid only while the bits are locked.
        GetPlayerSub(BitmapBuffer, BitmapData.Stride, BitmapPtr)
        Marshal.Copy(BitmapBuffer, 0, BitmapPtr, BitmapBuffer.Length)
        CharBitmap.UnlockBits(BitmapData)
        ' CreateGraphics paints the control surface directly rather than setting
        ' PictureBox1.Image; the bitmap and the graphics object are disposed right after.
        G.DrawImage(CharBitmap, 0, 0)
        CharBitmap.Dispose()
        G.Dispose()

        WatchTime.Stop()

        ' Ticks divided by Frequency give seconds, and multiplying by 1000 gives milliseconds.
        ' Left keeps the first five characters, so 12.3456789 shows as "12.34ms" and 0.5 shows as
        ' "0.5ms".
        Dim ElapsedTime As Double = WatchTime.ElapsedTicks / Stopwatch.Frequency * 1000.0
        ToolStripStatusLabel1.Text = Strings.Left(ElapsedTime.ToString, 5) + "ms"

    End Sub

    ''' <summary>
    ''' Works out every part's file and sprite index from the current controls, apart from what
    ''' GetPlayerMain computed. It then passes each part to GodiusCollectionSub with the shared
    ''' buffer, in the layer order that GetPlayerDrawLayer picks. BitmapPtr is handed along, but the
    ''' caller copies the finished buffer to it afterwards.
    ''' </summary>
    Public Sub GetPlayerSub(ByVal BitmapBuffer() As Byte, ByVal BitmapDataStride As Integer, ByVal BitmapPtr As IntPtr)

        Dim BodyFile As String
        Dim Corner As Integer
        Dim Gender As Integer
        Dim HairFile As String
        Dim LegFile As String
        Dim SpriteNum As Integer
        Dim Order As Integer
        Dim ShieldFile As String
        ' Starts empty; only a non-empty value after the weapon lookup adds the extra weapon layer
        ' below.
        Dim WeaponFileInFrontOfFlug As String = "" '前に表示する盾
        Dim WeaponFileForMusic As String
        Dim DrawLayer As Integer
        Dim SpriteInfBody As SpriteInf = New SpriteInf
        Dim SpriteInfWaponForMusic As SpriteInf = New SpriteInf
        Dim SpriteInfShield As SpriteInf = New SpriteInf
        Dim Pose As Integer
        Dim ShieldSpriteNum As Integer
        Dim Pose2handed As Integer

        Dim SpriteInfWeaponDrawInFrontOfFlug As SpriteInf = New SpriteInf
        Dim SpriteInfHair As SpriteInf = New SpriteInf
        Dim SpriteInfLeg As SpriteInf = New SpriteInf

        ' Gender, order and corner are read again from the controls, so they agree with
        ' GetPlayerMain only because both read the same control state.
        Gender = GetPlayerSubGender()
        Order = GetPlayerSubOrder()
        Corner = GetPlayerSubCorner()
        SpriteNum = Corner * 3 + Order
        ' ShieldSpriteNum is the sprite index used for both weapon files, while the shield itself
        ' uses SpriteNum.
        ShieldSpriteNum = SpriteNum
        Pose = PlayerPoseComboBox.SelectedIndex
        Pose2handed = CheckMotionWeapon(PlayerTwoHandWeaponComboBox.SelectedItem.ToString())  '持つ右手位置が変わると手の位置もかわるニコ
        ' In MOTION only three sprites exist per corner. With Pose2handed 1 the weapon keeps its
        ' full index: Corner 1 and Order 2 give sprite 3 for body, hair, leg and shield but sprite
        ' 5 for the weapon. With any other value the weapon moves to sprite 3 as well.
        If Pose = POSE_INDEX.MOTION Then
            If Pose2handed = 1 Then 'この場合は、右手の位置のみ３方向になるニコ
                SpriteNum = Corner * 3
            Else
                SpriteNum = Corner * 3
                ShieldSpriteNum = SpriteNum
            End If
        End If
        ' Each combo box needs a selected item here, since SelectedItem.ToString() is called on it
        ' directly.
        BodyFile = GetPlayerBodyFile(PlayerBodyTypeComboBox.SelectedItem.ToString(), Gender) 'Body取得
        HairFile = GetPlayerHairFile(Integer.Parse(PlayerHairStyleLabel.Text), Gender)  'Hair取得
        LegFile = GetPlayerLegFile(PlayerLegTypeComboBox.SelectedItem.ToString(), Gender)  'Leg取得
        ShieldFile = GetPlayerShieldFile(PlayerTwoHandShieldComboBox.SelectedItem.ToString(), Gender) 'Shield取得
        ' The weapon lookup returns the main weapon file and also receives
        ' WeaponFileInFrontOfFlug; the code after it treats a non-empty value as a second weapon
        ' image.
        WeaponFileForMusic = GetPlayerWeaponFile(PlayerTwoHandWeaponComboBox.SelectedItem.ToString(), Gender, WeaponFileInFrontOfFlug) 'Weapon取得

        ' DrawLayer picks one of three orders below: 0, 1, or any other value.
        DrawLayer = GetPlayerDrawLayer()

        ' The Boolean results are ignored here; each SpriteInf goes on to its matching
        ' GodiusCollectionSub call as GetSpriteInf left it.
        GetSpriteInf(BodyFile, SpriteNum, SpriteInfBody) 'Body確認
        GetSpriteInf(HairFile, SpriteNum, SpriteInfHair)    'Hair確認
        GetSpriteInf(LegFile, SpriteNum, SpriteInfLeg)    'Leg確認
        GetSpriteInf(ShieldFile, SpriteNum, SpriteInfShield) 'Shield確認
        GetSpriteInf(WeaponFileForMusic, ShieldSpriteNum, SpriteInfWaponForMusic)    'Weapon確認
        If WeaponFileInFrontOfFlug <> "" Then '盾前描画画像がある場合
            GetSpriteInf(WeaponFileInFrontOfFlug, ShieldSpriteNum, SpriteInfWeaponDrawInFrontOfFlug)
        End If

        'ここから下は書きなれてないプログラムですまぬ( ´ー`)ニコ
        If DrawLayer = 0 Then
            ' Layer 0 runs leg, body, hair, weapon, then shield, and never draws the front weapon
            ' image, even when one exists.
            GodiusCollectionSub(LegFile, SpriteNum, SpriteInfLeg, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Leg描画
            GodiusCollectionSub(BodyFile, SpriteNum, SpriteInfBody, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Body描画
            GodiusCollectionSub(HairFile, SpriteNum, SpriteInfHair, BitmapBuffer, BitmapDataStride, BitmapPtr)  'Hair描画
            GodiusCollectionSub(WeaponFileForMusic, ShieldSpriteNum, SpriteInfWaponForMusic, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Weapon描画
            GodiusCollectionSub(ShieldFile, SpriteNum, SpriteInfShield, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Shield描画
        ElseIf DrawLayer = 1 Then
            ' Layer 1 starts with the shield, preceded by the front weapon image when one exists,
            ' then runs leg, body and hair, with the main weapon last.
            If WeaponFileInFrontOfFlug <> "" Then '盾前描画画像がある場合
                GodiusCollectionSub(WeaponFileInFrontOfFlug, ShieldSpriteNum, SpriteInfWeaponDrawInFrontOfFlug, BitmapBuffer, BitmapDataStride, BitmapPtr)
                GodiusCollectionSub(ShieldFile, SpriteNum, SpriteInfShield, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Shield描画
                GodiusCollectionSub(LegFile, SpriteNum, SpriteInfLeg, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Leg描画
                GodiusCollectionSub(BodyFile, SpriteNum, SpriteInfBody, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Body描画
                GodiusCollectionSub(HairFile, SpriteNum, SpriteInfHair, BitmapBuffer, BitmapDataStride, BitmapPtr)  'Hair描画
                GodiusCollectionSub(WeaponFileForMusic, ShieldSpriteNum, SpriteInfWaponForMusic, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Weapon描画
            Else '盾前描画画像がない場合
                GodiusCollectionSub(ShieldFile, SpriteNum, SpriteInfShield, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Shield描画
                GodiusCollectionSub(LegFile, SpriteNum, SpriteInfLeg, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Leg描画
                GodiusCollectionSub(BodyFile, SpriteNum, SpriteInfBody, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Body描画
                GodiusCollectionSub(HairFile, SpriteNum, SpriteInfHair, BitmapBuffer, BitmapDataStride, BitmapPtr)  'Hair描画
                GodiusCollectionSub(WeaponFileForMusic, ShieldSpriteNum, SpriteInfWaponForMusic, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Weapon描画
            End If
        Else
            ' Any other layer value starts with the main weapon and ends with the shield; when a
            ' front weapon image exists, it runs just before the shield.
            If WeaponFileInFrontOfFlug <> "" Then '盾前描画画像がある場合
                GodiusCollectionSub(WeaponFileForMusic, ShieldSpriteNum, SpriteInfWaponForMusic, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Weapon描画
                GodiusCollectionSub(LegFile, SpriteNum, SpriteInfLeg, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Leg描画
                GodiusCollectionSub(BodyFile, SpriteNum, SpriteInfBody, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Body描画
                GodiusCollectionSub(HairFile, SpriteNum, SpriteInfHair, BitmapBuffer, BitmapDataStride, BitmapPtr)  'Hair描画
                GodiusCollectionSub(WeaponFileInFrontOfFlug, ShieldSpriteNum, SpriteInfWeaponDrawInFrontOfFlug, BitmapBuffer, BitmapDataStride, BitmapPtr)
                GodiusCollectionSub(ShieldFile, SpriteNum, SpriteInfShield, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Shield描画
            Else '盾前描画画像がない場合
                GodiusCollectionSub(WeaponFileForMusic, ShieldSpriteNum, SpriteInfWaponForMusic, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Weapon描画
                GodiusCollectionSub(LegFile, SpriteNum, SpriteInfLeg, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Leg描画
                GodiusCollectionSub(BodyFile, SpriteNum, SpriteInfBody, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Body描画
                GodiusCollectionSub(HairFile, SpriteNum, SpriteInfHair, BitmapBuffer, BitmapDataStride, BitmapPtr)  'Hair描画
                GodiusCollectionSub(ShieldFile, SpriteNum, SpriteInfShield, BitmapBuffer, BitmapDataStride, BitmapPtr) 'Shield描画
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds the body sprite path from a packed integer: bit 24 marks female, bits 16–23 hold the
    ''' body type value from the table, bits 8–15 hold the colour index and bits 0–7 hold the pose
    ''' index.
    ''' </summary>
    Public Function GetPlayerBodyFile(ByVal SelectedItem As String, ByVal Gender As Integer) As String
        ' Pairs each combo box label with the type value that goes into the file name. There are
        ' 76 rows, 0 to 75, so BodyTypeItemIndexMax works out to 152 \ 2 - 1 = 75; a new body
        ' needs both a larger first bound and a new row.
        Dim BodyTypeItem(,) As Object = New Object(75, 1) {} '体タイプの全部の数を数えるニコ 76だけど0から数えるから75になるニコ 2次元目0:体タイプ　1:体タイプのインデックス番号
        Dim BodyTypeItemIndexMax As Integer = (BodyTypeItem.Length \ 2) - 1
        Dim FileHex As Integer
        Dim Index As Integer
        Dim BodyFile As String
        Dim Pose As Integer

        'オブジェクトBodyTypeItemにデータを突っ込んでいくニコ
        BodyTypeItem(0, 0) = "下着" : BodyTypeItem(0, 1) = &H0 + &H0
        BodyTypeItem(1, 0) = "ノーマルアーマー" : BodyTypeItem(1, 1) = &H1 + &H0
        BodyTypeItem(2, 0) = "レザーアーマー" : BodyTypeItem(2, 1) = &H2 + &H0
        BodyTypeItem(3, 0) = "リベットアーマー" : BodyTypeItem(3, 1) = &H3 + &H0
        BodyTypeItem(4, 0) = "スケイルアーマー" : BodyTypeItem(4, 1) = &H4 + &H0
        BodyTypeItem(5, 0) = "チェインアーマー" : BodyTypeItem(5, 1) = &H5 + &H0
        BodyTypeItem(6, 0) = "チタンアーマー" : BodyTypeItem(6, 1) = &H6 + &H0
        BodyTypeItem(7, 0) = "プレートアーマー" : BodyTypeItem(7, 1) = &H7 + &H0
        BodyTypeItem(8, 0) = "テブートアーマー" : BodyTypeItem(8, 1) = &H12 + &H0
        BodyTypeItem(9, 0) = "ブリガンディ" : BodyTypeItem(9, 1) = &H8 + &H0
        BodyTypeItem(10, 0) = "ミスリルアーマー" : BodyTypeItem(10, 1) = &H9 + &H0
        BodyTypeItem(11, 0) = "ヘビーアーマー" : BodyTypeItem(11, 1) = &H10 + &H0
        BodyTypeItem(12, 0) = "タルロスアーマー" : BodyTypeItem(12, 1) = &H26 + &H0
        BodyTypeItem(13, 0) = "レイダンアーマー" : BodyTypeItem(13, 1) = &H32 + &H0
        BodyTypeItem(14, 0) = "ローブ" : BodyTypeItem(14, 1) = &H11 + &H0
        BodyTypeItem(15, 0) = "ヒップホップ" : BodyTypeItem(15, 1) = &H15 + &H0
        BodyTypeItem(16, 0) = "マント" : BodyTypeItem(16, 1) = &H13 + &H0
        BodyTypeItem(17, 0) = "ケープ" : BodyTypeItem(17, 1) = &H14 + &H0
        BodyTypeItem(18, 0) = "タキシード" : BodyTypeItem(18, 1) = &H17 + &H0
        BodyTypeItem(19, 0) = "ドレス" : BodyTypeItem(19, 1) = &H20 + &H0
        BodyTypeItem(20, 0) = "レオタード" : BodyTypeItem(20, 1) = &H18 + &H0
        BodyTypeItem(21, 0) = "道着" : BodyTypeItem(21, 1) = &H16 + &H0
        BodyTypeItem(22, 0) = "パンク" : BodyTypeItem(22, 1) = &H19 + &H0
        BodyTypeItem(23, 0) = "ミニスカート" : BodyTypeItem(23, 1) = &H21 + &H0
        BodyTypeItem(24, 0) = "チョガ" : BodyTypeItem(24, 1) = &H23 + &H0
        BodyTypeItem(25, 0) = "ストライプ" : BodyTypeItem(25, 1) = &H34 + &H0
        BodyTypeItem(26, 0) = "チーパオ" : BodyTypeItem(26, 1) = &H37 + &H0
        BodyTypeItem(27, 0) = "ホイ" : BodyTypeItem(27, 1) = &H24 + &H0
        BodyTypeItem(28, 0) = "テクノ" : BodyTypeItem(28, 1) = &H22 + &H0
        BodyTypeItem(29, 0) = "キルト" : BodyTypeItem(29, 1) = &H25 + &H0
        BodyTypeItem(30, 0) = "ロイヤルガード" : BodyTypeItem(30, 1) = &H45 + &H0
        BodyTypeItem(31, 0) = "ウィボス" : BodyTypeItem(31, 1) = &H27 + &H0
        BodyTypeItem(32, 0) = "エシーロ" : BodyTypeItem(32, 1) = &H29 + &H0
        BodyTypeItem(33, 0) = "リフラン" : BodyTypeItem(33, 1) = &H33 + &H0
        BodyTypeItem(34, 0) = "アイウェス" : BodyTypeItem(34, 1) = &H35 + &H0
        BodyTypeItem(35, 0) = "マシーヴ" : BodyTypeItem(35, 1) = &H36 + &H0
        BodyTypeItem(36, 0) = "羽織袴" : BodyTypeItem(36, 1) = &H30 + &H0
        BodyTypeItem(37, 0) = "振袖" : BodyTypeItem(37, 1) = &H31 + &H0
        BodyTypeItem(38, 0) = "ユニフォーム（青）" : BodyTypeItem(38, 1) = &H28 + &H0
        BodyTypeItem(39, 0) = "ユニフォーム（赤）" : BodyTypeItem(39, 1) = &H43 + &H0
        BodyTypeItem(40, 0) = "ユニフォーム（緑）" : BodyTypeItem(40, 1) = &H69 + &H0
        BodyTypeItem(41, 0) = "パヂチョゴリ" : BodyTypeItem(41, 1) = &H38 + &H0
        BodyTypeItem(42, 0) = "チマチョゴリ" : BodyTypeItem(42, 1) = &H39 + &H0
        BodyTypeItem(43, 0) = "ハウスメイドクロウズ" : BodyTypeItem(43, 1) = &H40 + &H0
        BodyTypeItem(44, 0) = "プティ・ソンム" : BodyTypeItem(44, 1) = &H41 + &H0
        BodyTypeItem(45, 0) = "アルショコラ" : BodyTypeItem(45, 1) = &H42 + &H0
        BodyTypeItem(46, 0) = "サンタクロウズ" : BodyTypeItem(46, 1) = &H44 + &H0
        BodyTypeItem(47, 0) = "ウェディングスーツ" : BodyTypeItem(47, 1) = &H46 + &H0
        BodyTypeItem(48, 0) = "ウェディングドレス" : BodyTypeItem(48, 1) = &H47 + &H0
        BodyTypeItem(49, 0) = "法衣" : BodyTypeItem(49, 1) = &H48 + &H0
        BodyTypeItem(50, 0) = "モールヒップホップ" : BodyTypeItem(50, 1) = &H49 + &H0
        BodyTypeItem(51, 0) = "モールケープ" : BodyTypeItem(51, 1) = &H50 + &H0
        BodyTypeItem(52, 0) = "モールパンク" : BodyTypeItem(52, 1) = &H51 + &H0
        BodyTypeItem(53, 0) = "モールミニスカート" : BodyTypeItem(53, 1) = &H52 + &H0
        BodyTypeItem(54, 0) = "モールチョガ" : BodyTypeItem(54, 1) = &H53 + &H0
        BodyTypeItem(55, 0) = "モールホイ" : BodyTypeItem(55, 1) = &H54 + &H0
        BodyTypeItem(56, 0) = "モールテクノ" : BodyTypeItem(56, 1) = &H55 + &H0
        BodyTypeItem(57, 0) = "モールキルト" : BodyTypeItem(57, 1) = &H56 + &H0
        BodyTypeItem(58, 0) = "モールウィボス" : BodyTypeItem(58, 1) = &H57 + &H0
        BodyTypeItem(59, 0) = "モールエシーロ" : BodyTypeItem(59, 1) = &H58 + &H0
        BodyTypeItem(60, 0) = "モールリフラン" : BodyTypeItem(60, 1) = &H59 + &H0
        BodyTypeItem(61, 0) = "モールアイウェス" : BodyTypeItem(61, 1) = &H60 + &H0
        BodyTypeItem(62, 0) = "バロンアーマー" : BodyTypeItem(62, 1) = &H61 + &H0
        BodyTypeItem(63, 0) = "モールマシーヴ" : BodyTypeItem(63, 1) = &H62 + &H0
        BodyTypeItem(64, 0) = "バロンプレート" : BodyTypeItem(64, 1) = &H63 + &H0
        BodyTypeItem(65, 0) = "モールバロンプレート" : BodyTypeItem(65, 1) = &H64 + &H0
        BodyTypeItem(66, 0) = "ライトプリンス" : BodyTypeItem(66, 1) = &H65 + &H0
        BodyTypeItem(67, 0) = "ライトプリンセス" : BodyTypeItem(67, 1) = &H66 + &H0
        BodyTypeItem(68, 0) = "モールライトプリンス" : BodyTypeItem(68, 1) = &H67 + &H0
        BodyTypeItem(69, 0) = "モールライトプリンセス" : BodyTypeItem(69, 1) = &H68 + &H0
        BodyTypeItem(70, 0) = "ドラゴンメイル" : BodyTypeItem(70, 1) = &H70 + &H0
        BodyTypeItem(71, 0) = "源氏の鎧" : BodyTypeItem(71, 1) = &H71 + &H0
        BodyTypeItem(72, 0) = "カイザークロス" : BodyTypeItem(72, 1) = &H72 + &H0
        BodyTypeItem(73, 0) = "モールドラゴンメイル" : BodyTypeItem(73, 1) = &H73 + &H0
        BodyTypeItem(74, 0) = "モール源氏の鎧" : BodyTypeItem(74, 1) = &H74 + &H0
        BodyTypeItem(75, 0) = "モールカイザークロス" : BodyTypeItem(75, 1) = &H75 + &H0

        ' Any Gender other than FEMALE leaves FileHex at 0, so bit 24 stays clear.
        If Gender = GENDER_NUM.FEMALE Then '女性
            FileHex = &H1000000
        Else '男性
            '何もしないニコ
        End If

        '選択されているBodyのインデックス番号を検索して、その値をFileHexに足すニコ
        For Index = 0 To BodyTypeItemIndexMax Step 1
            ' A linear search by exact label text, where the first match wins. A label not in the
            ' table adds nothing and so gives the same type byte as the 下着 row.
            If BodyTypeItem(Index, 0).ToString() = SelectedItem Then
                FileHex = FileHex Or (CInt(BodyTypeItem(Index, 1)) << 16) '型の宣言も兼ねてるニコ!
                Exit For
            End If
        Next

        Select Case SelectedItem
            ' These bodies ignore the colour combo, so their colour byte stays 0.
            Case "下着", "ユニフォーム（青）", "ユニフォーム（赤）", "ユニフォーム（緑）", "パヂチョゴリ", "チマチョゴリ", "ハウスメイドクロウズ", "プティ・ソンム", "アルショコラ", "サンタクロウズ", "ウェディングスーツ", "ウェディングドレス", "法衣"
                FileHex = FileHex Or 0
            Case Else
                ' Every other body puts the colour index into bits 8–15; index 2, for example,
                ' adds &H200.
                FileHex = FileHex Or (PlayerBodyColorComboBox.SelectedIndex << 8)
        End Select

        Pose = PlayerPoseComboBox.SelectedIndex
        ' The MOTION pose leaves the pose byte at 0; every other pose ORs its combo index into the
        ' low byte.
        If Pose = POSE_INDEX.MOTION Then
        Else
            FileHex = FileHex Or Pose
        End If

        ' Formats seven lower-case hex digits with leading zeros. Male, type &H5, colour 2 and
        ' pose 1 give &H50201, or "0050201", and the same female body gives "1050201"; the path is
        ' InstallPath + "Char\B" + digits + SpriteExtension.
        BodyFile = FileHex.ToString("x7") 'Bodyファイル名完成ニコ!!!
        BodyFile = InstallPath + "Char\" + "B" + BodyFile + SpriteExtension 'いちいちGetInstallPath()を呼ぶと処理の無駄なのでInstallPathを直接利用してるニコ

        Return BodyFile

    End Function

    ''' <summary>
    ''' Uses the same packing as the body name but with no lookup table: the style number from the
    ''' label becomes the type byte directly, and the colour index always applies.
    ''' </summary>
    Public Function GetPlayerHairFile(ByVal SelectedIndex As Integer, ByVal Gender As Integer) As String

        Dim FileHex As Integer
        Dim HairFile As String
        Dim Pose As Integer

        If Gender = GENDER_NUM.FEMALE Then '女性
            FileHex = &H1000000
        Else '男性
        End If

        ' Adds 6 for each full ten so that the hex digits read as the decimal style number: 9
        ' stays 9 (&H09), 12 becomes 18 (&H12), and 25 becomes 37 (&H25).
        SelectedIndex = SelectedIndex + (SelectedIndex \ 10) * 6
        FileHex = FileHex Or (SelectedIndex << 16)
        ' Hair colour goes into bits 8–15 for every style, with no exceptions as there are for
        ' body and leg.
        FileHex = FileHex Or (PlayerHairColorComboBox.SelectedIndex << 8)
        Pose = PlayerPoseComboBox.SelectedIndex
        If Pose = POSE_INDEX.MOTION Then
        Else
            FileHex = FileHex Or Pose
        End If

        HairFile = FileHex.ToString("x7")
        ' Hair files sit in the same Char folder with an "H" prefix.
        HairFile = InstallPath + "Char\" + "H" + HairFile + SpriteExtension
        Return HairFile
    End Function

    ''' <summary>
    ''' Builds the leg path like the body path, from a 23-row table (0 to 22) and with an "L"
    ''' prefix.
    ''' </summary>
    Public Function GetPlayerLegFile(ByVal SelectedItem As String, ByVal Gender As Integer) As String

        Dim LegTypeItem(,) As Object = New Object(22, 1) {} 'Legの総数
        Dim LegTypeItemIndexMax As Integer = (LegTypeItem.Length \ 2) - 1
        Dim FileHex As Integer
        Dim Index As Integer
        Dim LegFile As String
        Dim Pose As Integer

        LegTypeItem(0, 0) = "裸足" : LegTypeItem(0, 1) = &H0 + &H0
        LegTypeItem(1, 0) = "ビギナーシューズ" : LegTypeItem(1, 1) = &H18 + &H0
        LegTypeItem(2, 0) = "レザーブーツ" : LegTypeItem(2, 1) = &H1 + &H0
        LegTypeItem(3, 0) = "ロングブーツ" : LegTypeItem(3, 1) = &H4 + &H0
        LegTypeItem(4, 0) = "チェインブーツ" : LegTypeItem(4, 1) = &H2 + &H0
        LegTypeItem(5, 0) = "グリーブシューズ" : LegTypeItem(5, 1) = &H3 + &H0
        LegTypeItem(6, 0) = "スチールブーツ" : LegTypeItem(6, 1) = &H5 + &H0
        LegTypeItem(7, 0) = "パワーブーツ" : LegTypeItem(7, 1) = &H6 + &H0
        LegTypeItem(8, 0) = "ウィングブーツ" : LegTypeItem(8, 1) = &H9 + &H0
        LegTypeItem(9, 0) = "チェインシューズ" : LegTypeItem(9, 1) = &H12 + &H0
        LegTypeItem(10, 0) = "チタンシューズ" : LegTypeItem(10, 1) = &H16 + &H0
        LegTypeItem(11, 0) = "プレートシューズ" : LegTypeItem(11, 1) = &H14 + &H0
        LegTypeItem(12, 0) = "ライトシューズ" : LegTypeItem(12, 1) = &H17 + &H0
        LegTypeItem(13, 0) = "ミスリルシューズ" : LegTypeItem(13, 1) = &H13 + &H0
        LegTypeItem(14, 0) = "ヘビーシューズ" : LegTypeItem(14, 1) = &H15 + &H0
        LegTypeItem(15, 0) = "タルロスシューズ" : LegTypeItem(15, 1) = &H7 + &H0
        LegTypeItem(16, 0) = "レイダンシューズ" : LegTypeItem(16, 1) = &H11 + &H0
        LegTypeItem(17, 0) = "サッカー靴（青）" : LegTypeItem(17, 1) = &H8 + &H0
        LegTypeItem(18, 0) = "サッカー靴（赤）" : LegTypeItem(18, 1) = &H19 + &H0
        LegTypeItem(19, 0) = "サッカー靴（緑）" : LegTypeItem(19, 1) = &H22 + &H0
        LegTypeItem(20, 0) = "草履" : LegTypeItem(20, 1) = &H10 + &H0
        LegTypeItem(21, 0) = "疾風草履" : LegTypeItem(21, 1) = &H20 + &H0
        LegTypeItem(22, 0) = "バロンシューズ" : LegTypeItem(22, 1) = &H21 + &H0

        If Gender = GENDER_NUM.FEMALE Then '女性
            FileHex = &H1000000
        Else '男性
            '何もしないニコ
        End If

        '選択されているLegのインデックス番号を検索して、その値をFileHexに足すニコ
        For Index = 0 To LegTypeItemIndexMax Step 1
            ' The first exact label match sets bits 16–23; an unmatched label leaves them at 0,
            ' the same value as 裸足.
            If LegTypeItem(Index, 0).ToString() = SelectedItem.ToString() Then
                FileHex = FileHex Or (CInt(LegTypeItem(Index, 1)) << 16) '型の宣言も兼ねてるニコ!
                Exit For
            End If
        Next

        Select Case SelectedItem
            ' Barefoot and the three football shoes skip the colour byte, and every other leg
            ' takes the leg colour index.
            Case "裸足", "サッカー靴（青）", "サッカー靴（赤）", "サッカー靴（緑）"
                FileHex = FileHex Or 0
            Case Else
                FileHex = FileHex Or (PlayerLegColorComboBox.SelectedIndex << 8)
        End Select


        Pose = PlayerPoseComboBox.SelectedIndex
        If Pose = POSE_INDEX.MOTION Then
        Else
            FileHex = FileHex Or Pose
        End If

        ' For example, female, type &H18, colour 3 and pose 2 give &H1180302, which formats as
        ' "1180302".
        LegFile = FileHex.ToString("x7")
        LegFile = InstallPath + "Char\" + "L" + LegFile + SpriteExtension
        Return LegFile
    End Function

    ''' <summary>
    ''' Builds the shield path with the same gender, type and pose bits but no colour byte and with
    ''' an "S" prefix, from a 19-row table (0 to 18).
    ''' </summary>
    Public Function GetPlayerShieldFile(ByVal SelectedItem As String, ByVal Gender As Integer) As String

        Dim ShieldTypeItem(,) As Object = New Object(18, 1) {}
        Dim ShieldTypeItemIndexMax As Integer = (ShieldTypeItem.Length \ 2) - 1
        Dim FileHex As Integer
        Dim ShieldFile As String
        Dim Index As Integer
        Dim Pose As Integer


        ShieldTypeItem(0, 0) = "なし" : ShieldTypeItem(0, 1) = &HFF + &H0
        ShieldTypeItem(1, 0) = "ウッドシールド" : ShieldTypeItem(1, 1) = &H0 + &H0
        ShieldTypeItem(2, 0) = "ラウンドシールド" : ShieldTypeItem(2, 1) = &H2 + &H0
        ShieldTypeItem(3, 0) = "カイトシールド" : ShieldTypeItem(3, 1) = &H3 + &H0
        ShieldTypeItem(4, 0) = "タワーシールド" : ShieldTypeItem(4, 1) = &H1 + &H0
        ShieldTypeItem(5, 0) = "リーフシールド" : ShieldTypeItem(5, 1) = &H5 + &H0
        ShieldTypeItem(6, 0) = "ゴシックシールド" : ShieldTypeItem(6, 1) = &H4 + &H0
        ShieldTypeItem(7, 0) = "アイアンシールド" : ShieldTypeItem(7, 1) = &H7 + &H0
        ShieldTypeItem(8, 0) = "ホワイトシールド" : ShieldTypeItem(8, 1) = &H8 + &H0
        ShieldTypeItem(9, 0) = "レッドシールド" : ShieldTypeItem(9, 1) = &H6 + &H0
        ShieldTypeItem(10, 0) = "ドラゴンテイル" : ShieldTypeItem(10, 1) = &H9 + &H0
        ShieldTypeItem(11, 0) = "アイアンシールド改" : ShieldTypeItem(11, 1) = &H10 + &H0
        ShieldTypeItem(12, 0) = "ホワイトシールド改" : ShieldTypeItem(12, 1) = &H11 + &H0
        ShieldTypeItem(13, 0) = "タイタンシールド" : ShieldTypeItem(13, 1) = &H12 + &H0
        ShieldTypeItem(14, 0) = "レッドシールド改" : ShieldTypeItem(14, 1) = &H13 + &H0
        ShieldTypeItem(15, 0) = "ドラゴンテイル改" : ShieldTypeItem(15, 1) = &H14 + &H0
        ShieldTypeItem(16, 0) = "回避の盾" : ShieldTypeItem(16, 1) = &H15 + &H0
        ShieldTypeItem(17, 0) = "ドリームガーダー" : ShieldTypeItem(17, 1) = &H16 + &H0
        ShieldTypeItem(18, 0) = "サクラシールド" : ShieldTypeItem(18, 1) = &H17 + &H0

        If Gender = GENDER_NUM.FEMALE Then            ' female
            FileHex = &H1000000
        Else
        End If

        '選択されているShieldのインデックス番号を検索して、その値をFileHexに足すニコ
        For Index = 0 To ShieldTypeItemIndexMax Step 1
            ' The なし row maps to &HFF, but that value never reaches a file name because なし returns
            ' before formatting.
            If ShieldTypeItem(Index, 0).ToString() = SelectedItem.ToString() Then
                FileHex = FileHex Or (CInt(ShieldTypeItem(Index, 1)) << 16) '型の宣言も兼ねてるニコ!
                Exit For
            End If
        Next

        ' No shield yields an empty string rather than a path, and GetPlayerSub passes that string
        ' to GetSpriteInf and GodiusCollectionSub like any other file.
        If SelectedItem = "なし" Then
            ShieldFile = ""
            Return ShieldFile
        End If
        Pose = PlayerPoseComboBox.SelectedIndex
        If Pose = POSE_INDEX.MOTION Then
        Else
            FileHex = FileHex Or Pose
        End If

        ' For example, male, type &H3 and pose 1 give &H30001, which formats as "0030001".
        ShieldFile = FileHex.ToString("x7")
        ShieldFile = InstallPath + "Char\" + "S" + ShieldFile + SpriteExtension
        Return ShieldFile

    End Function

End Class
