' Looks up and draws frames for the Other tab, and routes the selection, arrow and save events of
' many tabs to the loaders that draw a sprite frame. Each Other lookup matches OtherName against a
' fixed table to get a sprite file under InstallPath & "Data\" and a frame index. It passes both
' to GodiusCollectionMain and records them in PreViewFile and PreViewIndex at
' TAB_CONTROL_INDEX.OTHER. TabControl1_SelectedIndexChanged reads those per-tab slots back: an
' empty slot gets a default list selection, and a filled slot has its stored frame redrawn
' directly. Arrow buttons pass -1 or 1 into the loaders, and a save copies the tab's file name and
' index into shared fields before starting BackgroundWorker1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the sprite path for the effect named in OtherName, steps the frame index by
    ''' IndexIncrement with wrap-around, draws that frame and returns GodiusCollectionMain's result.
    ''' An empty OtherName returns False before anything is drawn or stored.
    ''' </summary>
    Function GetOtherEffect(ByVal IndexIncrement As Integer) As Boolean
        'その他/エフェクト
        'スプライト名 ＝ 本体スプライト＋インデックス
        Dim Effect(64, 1) As String
        Dim EffectLen As Integer
        Dim SpriteFileName As String
        Dim OtherFrameTextBoxIndex As Integer
        Dim OtherFrameTextBoxIndexMax As Integer
        Dim Result As Boolean

        If OtherName = "" Then Return False
        ' Row i holds a display name in column 0 and a sprite base name in column 1. The search
        ' below compares OtherName with column 0 exactly, so OtherName must equal one of these
        ' strings character for character to find its file.
        Effect(0, 0) = "クリティカル" : Effect(0, 1) = "Eff000"
        Effect(1, 0) = "キラキラ" : Effect(1, 1) = "Eff001"
        Effect(2, 0) = "毒" : Effect(2, 1) = "Eff002"
        Effect(3, 0) = "病気" : Effect(3, 1) = "Eff003"
        Effect(4, 0) = "MISS" : Effect(4, 1) = "Eff004"
        Effect(5, 0) = "タイタンチャージ" : Effect(5, 1) = "Eff005"
        Effect(6, 0) = "雪" : Effect(6, 1) = "Eff006"
        Effect(7, 0) = "煙幕" : Effect(7, 1) = "Eff021"
        Effect(8, 0) = "スラッシュ" : Effect(8, 1) = "Eff023"
        Effect(9, 0) = "サクリファイス" : Effect(9, 1) = "Eff024"
        Effect(10, 0) = "リリース(スキル)" : Effect(10, 1) = "Eff026"
        Effect(11, 0) = "3周年記念コイン表" : Effect(11, 1) = "Eff028"
        Effect(12, 0) = "3周年記念コイン裏" : Effect(12, 1) = "Eff029"
        Effect(13, 0) = "昇銀竜五段雷" : Effect(13, 1) = "Eff030"
        Effect(14, 0) = "虎の尾万花雷" : Effect(14, 1) = "Eff031"
        Effect(15, 0) = "ラインハート" : Effect(15, 1) = "Eff032"
        Effect(16, 0) = "サイコロ" : Effect(16, 1) = "Eff033"
        Effect(17, 0) = "オーラの玉（緑）" : Effect(17, 1) = "Eff034"
        Effect(18, 0) = "オーラの玉（青）" : Effect(18, 1) = "Eff035"
        Effect(19, 0) = "オーラの玉（茶）" : Effect(19, 1) = "Eff036"
        Effect(20, 0) = "オーラの玉（紫）" : Effect(20, 1) = "Eff037"
        Effect(21, 0) = "オーラの玉（赤）" : Effect(21, 1) = "Eff038"
        Effect(22, 0) = "レベルアップ" : Effect(22, 1) = "Lvup"
        Effect(23, 0) = "タウンポータル（足元）" : Effect(23, 1) = "Cme000"
        Effect(24, 0) = "タウンポータル（上）" : Effect(24, 1) = "Cme010"
        Effect(25, 0) = "宝石ルーレット" : Effect(25, 1) = "Eff039"
        Effect(26, 0) = "グレイブボム" : Effect(26, 1) = "Eff043"
        Effect(27, 0) = "トールハンマー" : Effect(27, 1) = "Eff044"
        Effect(28, 0) = "デスサイズ" : Effect(28, 1) = "Eff045"
        Effect(29, 0) = "ムラマサ1" : Effect(29, 1) = "Eff046"
        Effect(30, 0) = "ムラマサ2" : Effect(30, 1) = "Eff047"
        Effect(31, 0) = "魂武器（足元）" : Effect(31, 1) = "Eff048"
        Effect(32, 0) = "ドラゴンリング" : Effect(32, 1) = "Eff053"
        Effect(33, 0) = "ミミックリング（石化）" : Effect(33, 1) = "Eff049"
        Effect(34, 0) = "ミミックリング（病気）" : Effect(34, 1) = "Eff050"
        Effect(35, 0) = "ミミックリング（毒）" : Effect(35, 1) = "Eff054"
        Effect(36, 0) = "ジャンケン　グー" : Effect(36, 1) = "Eff052"
        Effect(37, 0) = "ジャンケン　チョキ" : Effect(37, 1) = "Eff051"
        Effect(38, 0) = "ジャンケン　パー" : Effect(38, 1) = "Eff055"
        Effect(39, 0) = "○×マーク　マル" : Effect(39, 1) = "Eff056"
        Effect(40, 0) = "○×マーク　バツ" : Effect(40, 1) = "Eff057"
        Effect(41, 0) = "ウルトラハット1" : Effect(41, 1) = "Eff058"
        Effect(42, 0) = "ウルトラハット2" : Effect(42, 1) = "Eff059"
        Effect(43, 0) = "トランプ" : Effect(43, 1) = "Eff060"
        Effect(44, 0) = "トランプ（左）" : Effect(44, 1) = "Eff061"
        Effect(45, 0) = "トランプ（右）" : Effect(45, 1) = "Eff062"
        Effect(46, 0) = "10秒タイマー" : Effect(46, 1) = "Eff063"
        Effect(47, 0) = "ガーゴイルロッド" : Effect(47, 1) = "Eff064"
        Effect(48, 0) = "グレイブボム(炎)" : Effect(48, 1) = "Eff065"
        Effect(49, 0) = "グレイブボム(氷)" : Effect(49, 1) = "Eff066"
        Effect(50, 0) = "グレイブボム(聖)" : Effect(50, 1) = "Eff067"
        Effect(51, 0) = "トールハンマー(炎)" : Effect(51, 1) = "Eff068"
        Effect(52, 0) = "トールハンマー(氷)" : Effect(52, 1) = "Eff069"
        Effect(53, 0) = "トールハンマー(聖)" : Effect(53, 1) = "Eff070"
        Effect(54, 0) = "デスサイズ(炎)" : Effect(54, 1) = "Eff071"
        Effect(55, 0) = "デスサイズ(氷)" : Effect(55, 1) = "Eff072"
        Effect(56, 0) = "デスサイズ(聖)" : Effect(56, 1) = "Eff073"
        Effect(57, 0) = "ムラマサ(炎)1" : Effect(57, 1) = "Eff074"
        Effect(58, 0) = "ムラマサ(氷)1" : Effect(58, 1) = "Eff075"
        Effect(59, 0) = "ムラマサ(聖)1" : Effect(59, 1) = "Eff076"
        Effect(60, 0) = "ムラマサ(炎)2" : Effect(60, 1) = "Eff077"
        Effect(61, 0) = "ムラマサ(氷)2" : Effect(61, 1) = "Eff078"
        Effect(62, 0) = "ムラマサ(聖)2" : Effect(62, 1) = "Eff079"
        Effect(63, 0) = "スマイリーフェイス" : Effect(63, 1) = "Eff080"
        Effect(64, 0) = "アングリーフェイス" : Effect(64, 1) = "Eff081"

        ' Length counts every element of the two-dimensional array: 65 rows × 2 columns = 130, and
        ' 130 \ 2 - 1 = 64 is the last row index. The divisor must stay equal to the column count.
        EffectLen = Effect.Length \ 2 - 1
        SpriteFileName = ""
        ' Linear search where the first matching row wins. With no match SpriteFileName stays
        ' empty, so the path below is only the Data folder plus SpriteExtension.
        For EffectIndex As Integer = 0 To EffectLen
            If Effect(EffectIndex, 0) = OtherName Then
                SpriteFileName = Effect(EffectIndex, 1)
                Exit For
            End If
        Next EffectIndex
        ' SpriteName is a form-level field, so the path built here is still readable by other
        ' members after this call returns.
        SpriteName = InstallPath & "Data\" & SpriteFileName & SpriteExtension

        '前回のスプライトファイル名とスプライト画像枚数を異なる場合
        If SpriteName <> PreViewFile(TAB_CONTROL_INDEX.OTHER) Then
            ' When the file differs from the last one drawn on this tab, the frame box is reset
            ' with index 0 and max 0, because the local OtherFrameTextBoxIndexMax is still at its
            ' default here. If GetFrameTextBoxIndex then reads back 0 and 0, an increment of 1
            ' gives 1, exceeds 0 and wraps to 0, so a newly chosen effect opens on its first
            ' frame.
            SetFrameTextBoxIndex(OtherFrameTextBox, 0, OtherFrameTextBoxIndexMax)
        End If
        '現在設定されているフレームテキストボックス値を取得し現在のインデックスとスプライトファイルの最大フレーム数を取得
        GetFrameTextBoxIndex(OtherFrameTextBox, OtherFrameTextBoxIndex, OtherFrameTextBoxIndexMax)

        '現在のインデックス＋インデックス増分
        OtherFrameTextBoxIndex = OtherFrameTextBoxIndex + IndexIncrement
        ' Wraps against the max read from the box before this draw. With max 7, index 7 plus 1
        ' becomes 8 and wraps to 0, and index 0 minus 1 becomes -1 and wraps to 7.
        If OtherFrameTextBoxIndex < 0 Then OtherFrameTextBoxIndex = OtherFrameTextBoxIndexMax
        If OtherFrameTextBoxIndex > OtherFrameTextBoxIndexMax Then OtherFrameTextBoxIndex = 0
        ' Draws the chosen frame; the Boolean result is returned to the caller unchanged.
        Result = GodiusCollectionMain(SpriteName, OtherFrameTextBoxIndex)
        '新スプライトファイル名とスプライト画像枚数をテキストボックスへ設定
        OtherFrameTextBoxIndexMax = ImageIndexMax - 1
        SetFrameTextBoxIndex(OtherFrameTextBox, OtherFrameTextBoxIndex, OtherFrameTextBoxIndexMax)
        ' Storing the file and frame lets TabControl1_SelectedIndexChanged redraw this exact frame
        ' when the Other tab is shown again. It also lets the next call detect a file change at
        ' the comparison above.
        PreViewFile(TAB_CONTROL_INDEX.OTHER) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.OTHER) = OtherFrameTextBoxIndex

        Return Result
    End Function

    ''' <summary>
    ''' Follows the same flow as GetOtherEffect for mouse cursors, but each row also carries a frame
    ''' index. The カーソル row is a single fixed frame: it hides OtherFrameGroupBox, skips the frame
    ''' stepping and the frame box updates, and draws frame 110 of its file.
    ''' </summary>
    Function GetOtherMouseCursor(ByVal IndexIncrement As Integer) As Boolean
        'その他/マウスカーソル
        Dim MouseCursor(7, 2) As Object
        Dim MouseCursorLen As Integer
        Dim SpriteFileName As String
        Dim SpriteIndex As Integer
        Dim OtherFrameTextBoxIndexMax As Integer
        Dim Result As Boolean

        'スプライト名 ＝ 本体スプライト＋インデックス
        MouseCursor(0, 0) = "カーソル" : MouseCursor(0, 1) = "PlayMenuJ8x6" : MouseCursor(0, 2) = 110
        MouseCursor(1, 0) = "マウス（剣）" : MouseCursor(1, 1) = "mouse0000" : MouseCursor(1, 2) = 0
        MouseCursor(2, 0) = "マウス（手）" : MouseCursor(2, 1) = "mouse0001" : MouseCursor(2, 2) = 0
        MouseCursor(3, 0) = "マウス（杖）" : MouseCursor(3, 1) = "mouse0002" : MouseCursor(3, 2) = 0
        MouseCursor(4, 0) = "マウス（時計）" : MouseCursor(4, 1) = "mouse0003" : MouseCursor(4, 2) = 0
        MouseCursor(5, 0) = "マウス（聖）" : MouseCursor(5, 1) = "mouse0004" : MouseCursor(5, 2) = 0
        MouseCursor(6, 0) = "マウス（歌）" : MouseCursor(6, 1) = "mouse0005" : MouseCursor(6, 2) = 0
        MouseCursor(7, 0) = "マウス（注射）" : MouseCursor(7, 1) = "mouse0006" : MouseCursor(7, 2) = 0

        ' 8 rows × 3 columns = 24 elements, and 24 \ 3 - 1 = 7 is the last row index.
        MouseCursorLen = MouseCursor.Length \ 3 - 1
        SpriteFileName = ""

        ' The check comes after the table is filled; an empty name returns False without drawing
        ' or touching the preview slots.
        If OtherName = "" Then Return False
        For MouseCursorIndex As Integer = 0 To MouseCursorLen
            If MouseCursor(MouseCursorIndex, 0).ToString = OtherName Then
                SpriteFileName = MouseCursor(MouseCursorIndex, 1).ToString
                SpriteIndex = DirectCast(MouseCursor(MouseCursorIndex, 2), Integer)
                ' The group box is hidden for this entry only; the stepping and the frame box
                ' writes below are also skipped for it.
                If OtherName = "カーソル" Then
                    OtherFrameGroupBox.Visible = False
                End If
                Exit For
            End If
        Next MouseCursorIndex
        SpriteName = InstallPath & "Data\" & SpriteFileName & SpriteExtension
        ' For the other cursors the table's 0 is only a starting value. GetFrameTextBoxIndex
        ' supplies the frame currently in the box, which is then stepped and wrapped exactly as in
        ' GetOtherEffect.
        If OtherName <> "カーソル" Then
            '前回のスプライトファイル名とスプライト画像枚数を異なる場合
            If SpriteName <> PreViewFile(TAB_CONTROL_INDEX.OTHER) Then
                ' A different cursor file restarts the box at index 0 with max 0, the local's
                ' default, as in GetOtherEffect.
                SetFrameTextBoxIndex(OtherFrameTextBox, 0, OtherFrameTextBoxIndexMax)
            End If
            '現在設定されているフレームテキストボックス値を取得し現在のインデックスとスプライトファイルの最大フレーム数を取得
            GetFrameTextBoxIndex(OtherFrameTextBox, SpriteIndex, OtherFrameTextBoxIndexMax)

            '現在のインデックス＋インデックス増分
            SpriteIndex = SpriteIndex + IndexIncrement
            ' Same wrap rule: below 0 goes to the last frame, and above the last frame goes back
            ' to 0.
            If SpriteIndex < 0 Then SpriteIndex = OtherFrameTextBoxIndexMax
            If SpriteIndex > OtherFrameTextBoxIndexMax Then SpriteIndex = 0
        End If

        ' For the カーソル entry SpriteIndex is still the table's 110, since the block above was
        ' skipped.
        Result = GodiusCollectionMain(SpriteName, SpriteIndex)
        If OtherName <> "カーソル" Then
            '新スプライトファイル名とスプライト画像枚数をテキストボックスへ設定
            OtherFrameTextBoxIndexMax = ImageIndexMax - 1
            SetFrameTextBoxIndex(OtherFrameTextBox, SpriteIndex, OtherFrameTextBoxIndexMax)
        End If
        ' Stored for every entry, including カーソル, so showing the tab again redraws frame 110
        ' directly.
        PreViewFile(TAB_CONTROL_INDEX.OTHER) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.OTHER) = SpriteIndex

        Return Result
    End Function

    ''' <summary>
    ''' Shows one drop-item icon. Every row points into the same sprite file with a fixed frame
    ''' number, so the lookup only picks the frame, and the frame text box is neither read nor
    ''' written. With no match SpriteIndex stays at 0.
    ''' </summary>
    Sub GetOtherDropItem(ByVal IndexIncrement As Integer)
        'その他/ドロップアイテム
        Dim DropItem(13, 1) As Object
        Dim DropItemLen As Integer
        Dim SpriteIndex As Integer

        'スプライト名 ＝ 本体スプライト＋インデックス
        DropItem(0, 0) = "武器" : DropItem(0, 1) = 104
        DropItem(1, 0) = "衣類" : DropItem(1, 1) = 105
        DropItem(2, 0) = "靴" : DropItem(2, 1) = 106
        DropItem(3, 0) = "盾" : DropItem(3, 1) = 107
        DropItem(4, 0) = "道具" : DropItem(4, 1) = 108
        DropItem(5, 0) = "ランス" : DropItem(5, 1) = 109
        DropItem(6, 0) = "ルビータイル" : DropItem(6, 1) = 259
        DropItem(7, 0) = "メノウタイル" : DropItem(7, 1) = 260
        DropItem(8, 0) = "トパーズタイル" : DropItem(8, 1) = 261
        DropItem(9, 0) = "エメラルドタイル" : DropItem(9, 1) = 262
        DropItem(10, 0) = "アクアタイル" : DropItem(10, 1) = 263
        DropItem(11, 0) = "サファイアタイル" : DropItem(11, 1) = 264
        DropItem(12, 0) = "アメジストタイル" : DropItem(12, 1) = 265
        DropItem(13, 0) = "タイル" : DropItem(13, 1) = 266

        ' 14 rows × 2 columns = 28 elements, and 28 \ 2 - 1 = 13 is the last row index.
        DropItemLen = DropItem.Length \ 2 - 1

        ' An empty name leaves the current picture and the Other preview slots unchanged.
        If OtherName = "" Then Exit Sub
        For DropItemIndex As Integer = 0 To DropItemLen
            If DropItem(DropItemIndex, 0).ToString = OtherName Then
                SpriteIndex = DirectCast(DropItem(DropItemIndex, 1), Integer)
                Exit For
            End If
        Next DropItemIndex
        ' The file name and extension are written out in full rather than built from
        ' SpriteExtension; every row uses this one file.
        SpriteName = InstallPath & "Data\PlayMenuJ8x6.spr.NCS"
        ' The Boolean result is discarded, since this is a Sub.
        GodiusCollectionMain(SpriteName, SpriteIndex)
        PreViewFile(TAB_CONTROL_INDEX.OTHER) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.OTHER) = SpriteIndex

    End Sub

    ''' <summary>
    ''' Works like GetOtherDropItem, except each row names its own sprite file as well as a fixed
    ''' frame. The path is built from the row's base name and SpriteExtension, and the frame is
    ''' shown as listed, with no stepping or frame box update.
    ''' </summary>
    Sub GetOtherEtcetra(ByVal IndexIncrement As Integer)
        ' Several rows share a file and differ only in frame, for example MarkSide frames 0 to 4
        ' and PlayMenuJ8x6 frames 25 to 30.
        Dim Etcetra(16, 2) As Object
        Dim EtcetraLen As Integer
        Dim SpriteFileName As String
        Dim SpriteIndex As Integer

        'スプライト名 ＝ 本体スプライト＋インデックス
        Etcetra(0, 0) = "ギルドマーク表示枠" : Etcetra(0, 1) = "MarkSide" : Etcetra(0, 2) = 0
        Etcetra(1, 0) = "エンチャ（火）" : Etcetra(1, 1) = "MarkSide" : Etcetra(1, 2) = 1
        Etcetra(2, 0) = "エンチャ（氷）" : Etcetra(2, 1) = "MarkSide" : Etcetra(2, 2) = 2
        Etcetra(3, 0) = "エンチャ（援護）" : Etcetra(3, 1) = "MarkSide" : Etcetra(3, 2) = 3
        Etcetra(4, 0) = "エンチャ（聖）" : Etcetra(4, 1) = "MarkSide" : Etcetra(4, 2) = 4
        Etcetra(5, 0) = "戦争マーク" : Etcetra(5, 1) = "GuildMenuJ8x6" : Etcetra(5, 2) = 61
        Etcetra(6, 0) = "メンバー" : Etcetra(6, 1) = "PlayMenuJ8x6" : Etcetra(6, 2) = 25
        Etcetra(7, 0) = "マスター" : Etcetra(7, 1) = "PlayMenuJ8x6" : Etcetra(7, 2) = 26
        Etcetra(8, 0) = "ジェネラル" : Etcetra(8, 1) = "PlayMenuJ8x6" : Etcetra(8, 2) = 27
        Etcetra(9, 0) = "リーダー" : Etcetra(9, 1) = "PlayMenuJ8x6" : Etcetra(9, 2) = 28
        Etcetra(10, 0) = "マーク(ベルク)" : Etcetra(10, 1) = "PlayMenuJ8x6" : Etcetra(10, 2) = 29
        Etcetra(11, 0) = "マーク(タペリ)" : Etcetra(11, 1) = "PlayMenuJ8x6" : Etcetra(11, 2) = 30
        Etcetra(12, 0) = "ゲームマスター" : Etcetra(12, 1) = "PlayMenuJ8x6" : Etcetra(12, 2) = 152
        Etcetra(13, 0) = "白PK" : Etcetra(13, 1) = "PlayMenuJ8x6" : Etcetra(13, 2) = 160
        Etcetra(14, 0) = "黄PK" : Etcetra(14, 1) = "PlayMenuJ8x6" : Etcetra(14, 2) = 161
        Etcetra(15, 0) = "赤PK" : Etcetra(15, 1) = "PlayMenuJ8x6" : Etcetra(15, 2) = 162
        Etcetra(16, 0) = "サブマスター" : Etcetra(16, 1) = "PlayMenuJ8x6" : Etcetra(16, 2) = 211

        ' 17 rows × 3 columns = 51 elements, and 51 \ 3 - 1 = 16 is the last row index.
        EtcetraLen = Etcetra.Length \ 3 - 1
        SpriteFileName = ""

        If OtherName = "" Then Exit Sub
        ' With no match the path is just the Data folder plus SpriteExtension, and the frame is 0.
        For EtcetraIndex As Integer = 0 To EtcetraLen
            If Etcetra(EtcetraIndex, 0).ToString = OtherName Then
                SpriteFileName = Etcetra(EtcetraIndex, 1).ToString
                SpriteIndex = DirectCast(Etcetra(EtcetraIndex, 2), Integer)
                Exit For
            End If
        Next EtcetraIndex
        SpriteName = InstallPath & "Data\" & SpriteFileName & SpriteExtension
        GodiusCollectionMain(SpriteName, SpriteIndex)
        ' Recorded so that showing the Other tab again redraws this icon.
        PreViewFile(TAB_CONTROL_INDEX.OTHER) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.OTHER) = SpriteIndex

    End Sub

    ''' <summary>
    ''' Runs each time the selected tab changes. A tab with a stored preview is redrawn straight
    ''' from PreViewFile and PreViewIndex; a tab not yet drawn gets a default selection in one of
    ''' its lists instead of a direct draw. Afterwards every tab's save name box and image format
    ''' buttons are set from the shared values.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        'タブコントロールをクリック時に選択されているタブの
        'インデックスを取得(Index実行初期値=0)
        Dim Index As Integer = TabControl1.SelectedIndex

        ' SenderObjectName holds TabControl1's name from here until a list or button handler
        ' overwrites it.
        SenderObjectName = CType(sender, TabControl).Name
        ToolStripStatusLabel1.Text = ""

        'テンポラリコントロールにデータ値格納
        Select Case Index
            ' The player tab always goes through GetPlayerMain; no stored preview is checked for
            ' it here.
            Case TAB_CONTROL_INDEX.PLAYER
                GetPlayerMain()

            Case TAB_CONTROL_INDEX.MONSTER
                ' An empty slot means this tab has never drawn. SelectedIndexChanged fires only
                ' when the selection actually changes, so the name is set first and the pose last.
                ' FormLoadInitFlag is raised between them, so it is already True when the pose
                ' change calls GetMonster.
                If PreViewFile(Index) = "" Then
                    MonsterNameSaComboBox.SelectedItem = "スライム"
                    FormLoadInitFlag(Index) = True
                    MonsterPoseComboBox.SelectedItem = "歩行"
                Else
                    ' Redraws the stored file and frame directly; the lists are not read again.
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

            Case TAB_CONTROL_INDEX.NPC
                If PreViewFile(Index) = "" Then
                    NpcNameAnotherComboBox.SelectedItem = "ガーディアン"
                    ' Same order as the monster tab: name, then flag, then pose.
                    FormLoadInitFlag(Index) = True
                    NpcPoseComboBox.SelectedItem = "歩行・通常"
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

            Case TAB_CONTROL_INDEX.EQUIPMENT
                ' The shield, armour and shoe lists are reset first and the weapon list last.
                ' FormLoadInitFlag is set after the first five resets and before the weapon reset.
                If PreViewFile(Index) = "" Then
                    EquipmentNameShieldComboBox.SelectedIndex = 0
                    EquipmentNameArmorComboBox.SelectedIndex = 0
                    EquipmentNameArmorColorComboBox.SelectedIndex = 0
                    EquipmentNameShoesComboBox.SelectedIndex = 0
                    EquipmentNameShoesColorComboBox.SelectedIndex = 0
                    FormLoadInitFlag(Index) = True
                    EquipmentNameWeaponComboBox.SelectedIndex = 0
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

            Case TAB_CONTROL_INDEX.ITEM
                If PreViewFile(Index) = "" Then
                    ItemNameMedicineComboBox.SelectedItem = "解毒薬"
                ElseIf PreViewAlchemyFlag(TabControl1.SelectedIndex) Then
                    ' PreViewAlchemyFlag for this tab chooses GodiusCollectionMainAlchemy over
                    ' GodiusCollectionMain. TabControl1.SelectedIndex equals Index at this point.
                    GodiusCollectionMainAlchemy(PreViewFile(Index), PreViewIndex(Index))
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

            Case TAB_CONTROL_INDEX.GUILDMARK
                If PreViewFile(Index) = "" Then
                    GuildMarkNameListBox.SelectedItem = "GBY"
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

            Case TAB_CONTROL_INDEX.MAP
                If PreViewFile(Index) = "" Then
                    MapNamePlantComboBox.SelectedItem = "草１"
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

            Case TAB_CONTROL_INDEX.OBJ
                If PreViewFile(Index) = "" Then
                    'オブジェクト一覧に１件もない場合は処理を行わない
                    If ObjectNameListBox.Items.Count > 0 Then
                        ' Setting SelectedIndex to 0 on an empty list would throw
                        ' ArgumentOutOfRangeException, hence the count check. An existing
                        ' selection is kept rather than reset to the first object.
                        If ObjectNameListBox.SelectedIndex = -1 Then
                            ObjectNameListBox.SelectedIndex = 0
                        End If
                    End If
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If
                ' Focus goes to the object list whichever branch ran, so keystrokes reach that
                ' list right after the tab switch.
                ObjectNameListBox.Focus()

            Case TAB_CONTROL_INDEX.MAGIC
                If PreViewFile(Index) = "" Then
                    MagicNameFireComboBox.SelectedItem = "ファイアミサイル"
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

            Case TAB_CONTROL_INDEX.SONG
                If PreViewFile(Index) = "" Then
                    SongNameComboBox.SelectedItem = "勇気の歌"
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

            Case TAB_CONTROL_INDEX.TRAP
                If PreViewFile(Index) = "" Then
                    TrapNameComboBox.SelectedItem = "竹やり"
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

            Case TAB_CONTROL_INDEX.SKILL
                If PreViewFile(Index) = "" Then
                    SkillNameJobComboBox.SelectedItem = "剣"
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

            Case TAB_CONTROL_INDEX.OTHER
                If PreViewFile(Index) = "" Then
                    ' Selecting the first effect raises that list's change event, whose handler
                    ' below calls GetOther with an increment of 0.
                    OtherNameEffectComboBox.SelectedItem = "クリティカル"
                Else
                    GodiusCollectionMain(PreViewFile(Index), PreViewIndex(Index))
                End If

        End Select

        'セーブ対象名称表示コントロールにファイル名を表示
        PlayerSaveTextBox.Text = SaveFileTextBoxText
        ' SaveFileTextBoxText is one shared value, so after any tab switch every tab's save box
        ' shows the same name.
        MonsterSaveTextBox.Text = SaveFileTextBoxText
        NpcSaveTextBox.Text = SaveFileTextBoxText
        EquipmentSaveTextBox.Text = SaveFileTextBoxText
        ItemSaveTextBox.Text = SaveFileTextBoxText
        GuildMarkSaveTextBox.Text = SaveFileTextBoxText
        MapSaveTextBox.Text = SaveFileTextBoxText
        ObjectSaveTextBox.Text = SaveFileTextBoxText
        MagicSaveTextBox.Text = SaveFileTextBoxText
        SongSaveTextBox.Text = SaveFileTextBoxText
        TrapSaveTextBox.Text = SaveFileTextBoxText
        SkillSaveTextBox.Text = SaveFileTextBoxText
        OtherSaveTextBox.Text = SaveFileTextBoxText

        'セーブ画像形式を前回と同じ画像形式ボタンに設定する
        PlayerSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        ' Each pair is set to opposite values from one shared Boolean, so exactly one format
        ' button is checked on each tab and all tabs agree.
        PlayerSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        MonsterSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        MonsterSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        NpcSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        NpcSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        EquipmentSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        EquipmentSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        ItemSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        ItemSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        GuildMarkSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        GuildMarkSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        MapSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        MapSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        ObjectSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        ObjectSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        MagicSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        MagicSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        SongSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        SongSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        TrapSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        TrapSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        SkillSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        SkillSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
        OtherSaveBmpRadioButton.Checked = SaveBmpRadioButtonChecked
        OtherSavePngRadioButton.Checked = Not SaveBmpRadioButtonChecked
    End Sub

    ''' <summary>
    ''' One handler serves ten name lists, and the sender tells which list changed. SelectedItem
    ''' must not be Nothing here, because ToString on Nothing raises NullReferenceException.
    ''' </summary>
    Private Sub MonsterNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonsterNameAComboBox.SelectedIndexChanged, MonsterNameSaComboBox.SelectedIndexChanged, MonsterNameHaComboBox.SelectedIndexChanged, MonsterNameWaComboBox.SelectedIndexChanged, MonsterNameMaComboBox.SelectedIndexChanged, MonsterNameKaComboBox.SelectedIndexChanged, MonsterNameTaComboBox.SelectedIndexChanged, MonsterNameRaComboBox.SelectedIndexChanged, MonsterNameNaComboBox.SelectedIndexChanged, MonsterNameSoulComboBox.SelectedIndexChanged
        'グループボックスでの選択項目が変化した場合・イベント
        Dim MonsterNameComboBoxBuffer As System.Windows.Forms.ComboBox

        '渡されたコントロールの種類をコンバートする
        MonsterNameComboBoxBuffer = CType(sender, System.Windows.Forms.ComboBox)
        ' MonsterName is a form field and is set before GetMonster runs.
        MonsterName = MonsterNameComboBoxBuffer.SelectedItem.ToString

        GetMonster()
    End Sub

    Private Sub MonsterPoseComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonsterPoseComboBox.SelectedIndexChanged
        GetMonster()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both for the button losing its check and for the one gaining it, so one
    ''' click within a group calls GetMonster twice.
    ''' </summary>
    Private Sub MonsterPoseRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonsterCornerRightRadioButton.CheckedChanged, MonsterCornerBottomRadioButton.CheckedChanged, MonsterCornerTopRadioButton.CheckedChanged, MonsterCornerLeftRadioButton.CheckedChanged, MonsterPoseRadioButton3.CheckedChanged, MonsterPoseRadioButton2.CheckedChanged, MonsterPoseRadioButton1.CheckedChanged
        GetMonster()
    End Sub

    Private Sub SkillNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkillNameSongComboBox.SelectedIndexChanged, SkillNameSupportComboBox.SelectedIndexChanged, SkillNameIceComboBox.SelectedIndexChanged, SkillNameFireComboBox.SelectedIndexChanged, SkillNameHolyComboBox.SelectedIndexChanged, SkillNameJobComboBox.SelectedIndexChanged
        'グループボックスでの選択項目が変化した場合・イベント
        SenderObjectName = CType(sender, System.Windows.Forms.ComboBox).Name
        ' The sending list's name, not its item, is passed to GetSkill, and it is also kept in
        ' SenderObjectName.
        GetSkill(SenderObjectName)
    End Sub

    Private Sub TrapNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrapNameComboBox.SelectedIndexChanged
        'トラップ名称取得
        TrapName = TrapNameComboBox.SelectedItem.ToString
        ' 0 is the no-step value here; the arrow handlers pass -1 and 1 to the same method.
        GetTrap(0)
    End Sub

    Private Sub OtherNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherNameEffectComboBox.SelectedIndexChanged, OtherNameMouseCursorComboBox.SelectedIndexChanged, OtherNameDropItemComboBox.SelectedIndexChanged, OtherNameEtcetraComboBox.SelectedIndexChanged
        SenderObjectName = CType(sender, ComboBox).Name

        ' Passes the sending list's name with 0. The Other arrow handlers call GetOther with -1 or
        ' 1 and the name kept in PreSelectSenderObjectName instead.
        GetOther(SenderObjectName, 0)
    End Sub

    Private Sub ItemNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemNameGeneralComboBox.SelectedIndexChanged, ItemNameDyeComboBox.SelectedIndexChanged, ItemNameSoulComboBox.SelectedIndexChanged, ItemNameMaterialComboBox.SelectedIndexChanged, ItemNameEventComboBox.SelectedIndexChanged, ItemNameJewelComboBox.SelectedIndexChanged, ItemNameMedicineComboBox.SelectedIndexChanged, ItemNameMedicineAlchemyComboBox.SelectedIndexChanged, ItemNameMallComboBox.SelectedIndexChanged, ItemNameKoreaComboBox.SelectedIndexChanged
        'コンボボックス名取得
        SenderObjectName = CType(sender, System.Windows.Forms.ComboBox).Name

        GetItem(SenderObjectName)
    End Sub

    Private Sub SongNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SongNameComboBox.SelectedIndexChanged
        '曲名一覧リストの選択項目が変更された場合
        SongName = SongNameComboBox.SelectedItem.ToString
        GetSong(0)
    End Sub

    Private Sub SongPatternRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SongPatternRadioButton1.CheckedChanged, SongPatternRadioButton2.CheckedChanged
        ' One click within the pattern group raises two CheckedChanged events, and so makes two
        ' GetSong calls.
        GetSong(0)
    End Sub

    Private Sub EquipmentNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipmentNameWeaponComboBox.SelectedIndexChanged, EquipmentNameRingComboBox.SelectedIndexChanged, EquipmentNameNecklaceComboBox.SelectedIndexChanged, EquipmentNameShoesComboBox.SelectedIndexChanged, EquipmentNameArmorComboBox.SelectedIndexChanged, EquipmentNameShieldComboBox.SelectedIndexChanged, EquipmentNameShoesColorComboBox.SelectedIndexChanged, EquipmentNameArmorColorComboBox.SelectedIndexChanged
        '一覧リストの選択項目が変更されるか、チェックタブの状態が変化した場合・イベント
        'コンボボックス名取得
        SenderObjectName = CType(sender, System.Windows.Forms.ComboBox).Name
        GetEquipment(SenderObjectName)
    End Sub

    Private Sub EquipmentNameArmorGenderRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipmentNameArmorGenderMaleRadioButton.CheckedChanged, EquipmentNameArmorGenderFemaleRadioButton.CheckedChanged, EquipmentNameShoesGenderMaleRadioButton.CheckedChanged, EquipmentNameShoesGenderFemaleRadioButton.CheckedChanged
        'ラジオボタン名取得
        SenderObjectName = CType(sender, System.Windows.Forms.RadioButton).Name
        GetEquipment(SenderObjectName)
    End Sub

    ''' <summary>
    ''' Matching the sender's Name against each list lets four lists share one handler. The changed
    ''' list's item is copied into MagicName before GetMagic(0).
    ''' </summary>
    Private Sub MagicNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MagicNameFireComboBox.SelectedIndexChanged, MagicNameIceComboBox.SelectedIndexChanged, MagicNameSupportComboBox.SelectedIndexChanged, MagicNameHolyComboBox.SelectedIndexChanged
        '魔法一覧リストの選択項目が変更されるか、チェックタブの状態が変化した場合・イベント
        'コンボボックス名取得
        SenderObjectName = CType(sender, System.Windows.Forms.ComboBox).Name
        '名称ー別テンポラリコントロールにデータ値格納
        Select Case SenderObjectName
            Case MagicNameFireComboBox.Name
                MagicName = MagicNameFireComboBox.SelectedItem.ToString
            Case MagicNameIceComboBox.Name
                MagicName = MagicNameIceComboBox.SelectedItem.ToString
            Case MagicNameSupportComboBox.Name
                MagicName = MagicNameSupportComboBox.SelectedItem.ToString
            Case MagicNameHolyComboBox.Name
                MagicName = MagicNameHolyComboBox.SelectedItem.ToString
        End Select

        GetMagic(0)
    End Sub

    Private Sub MagicPatternRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MagicPatternRadioButton1.CheckedChanged, MagicPatternRadioButton2.CheckedChanged, MagicCornerTopRadioButton.CheckedChanged, MagicCornerBottomRadioButton.CheckedChanged, MagicCornerLeftRadioButton.CheckedChanged, MagicCornerRightRadioButton.CheckedChanged
        GetMagic(0)
    End Sub

    ''' <summary>
    ''' Steps back one frame on five tabs. Each Case compares the sender's Name string with a
    ''' button's Name, so these button names must stay distinct.
    ''' </summary>
    Private Sub LeftArrowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObjectFrameLeftArrowButton.Click, MagicFrameLeftArrowButton.Click, SongFrameLeftArrowButton.Click, TrapFrameLeftArrowButton.Click, OtherFrameLeftArrowButton.Click
        'コントロール名取得
        Dim SenderButtonName As String = CType(sender, Button).Name
        '対象コントロールー別に実行
        Select Case SenderButtonName
            Case ObjectFrameLeftArrowButton.Name
                GetObject(-1)
            Case MagicFrameLeftArrowButton.Name
                GetMagic(-1)
            Case SongFrameLeftArrowButton.Name
                GetSong(-1)
            Case TrapFrameLeftArrowButton.Name
                GetTrap(-1)
            ' The button's own name cannot tell GetOther which of the four Other lists is active.
            ' So the name stored in PreSelectSenderObjectName for the Other tab goes into
            ' SenderObjectName, and GetOther is dispatched as if that list had sent the event.
            Case OtherFrameLeftArrowButton.Name
                'その他コントロールー別テンポラリコントロールに取得
                SenderObjectName = PreSelectSenderObjectName(TAB_CONTROL_INDEX.OTHER)
                'グループボックスの種類ー別・処理を実行
                GetOther(SenderObjectName, -1)
        End Select
    End Sub

    ''' <summary>
    ''' Mirror of LeftArrowButton_Click with an increment of 1. In the Other loaders above, stepping
    ''' past the last frame wraps back to 0.
    ''' </summary>
    Private Sub RightArrowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObjectFrameRightArrowButton.Click, MagicFrameRightArrowButton.Click, SongFrameRightArrowButton.Click, TrapFrameRightArrowButton.Click, OtherFrameRightArrowButton.Click
        'コントロール名取得
        Dim SenderButtonName As String = CType(sender, Button).Name
        '対象コントロールー別に実行
        Select Case SenderButtonName
            Case ObjectFrameRightArrowButton.Name
                GetObject(1)
            Case MagicFrameRightArrowButton.Name
                GetMagic(1)
            Case SongFrameRightArrowButton.Name
                GetSong(1)
            Case TrapFrameRightArrowButton.Name
                GetTrap(1)
            Case OtherFrameRightArrowButton.Name
                'その他コントロールー別テンポラリコントロールに取得
                SenderObjectName = PreSelectSenderObjectName(TAB_CONTROL_INDEX.OTHER)
                'グループボックスの種類ー別・処理を実行
                GetOther(SenderObjectName, 1)
        End Select
    End Sub

    Private Sub NpcNameComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NpcNameOtherComboBox.SelectedIndexChanged, NpcNameInstitutionComboBox.SelectedIndexChanged, NpcNameFlagComboBox.SelectedIndexChanged, NpcNameAnotherComboBox.SelectedIndexChanged, NpcNameGuildMasterComboBox.SelectedIndexChanged, NpcNameClerkComboBox.SelectedIndexChanged
        Dim NpcNameComboBoxBuffer As System.Windows.Forms.ComboBox
        'グループボックスでの選択項目が変化した場合・イベント

        '渡されたコントロールの種類をコンバートする
        NpcNameComboBoxBuffer = CType(sender, System.Windows.Forms.ComboBox)
        ' Same rule as the monster lists: SelectedItem must be set when the event fires.
        NpcName = NpcNameComboBoxBuffer.SelectedItem.ToString

        GetNpc()
    End Sub

    ''' <summary>
    ''' One handler serves the pose list and seven radio buttons. Each radio click within a group
    ''' raises two CheckedChanged events, and so makes two GetNpc calls.
    ''' </summary>
    Private Sub NpcPoseComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NpcPoseComboBox.SelectedIndexChanged, NpcPoseRadioButton3.CheckedChanged, NpcPoseRadioButton2.CheckedChanged, NpcPoseRadioButton1.CheckedChanged, NpcCornerTopRadioButton.CheckedChanged, NpcCornerRightRadioButton.CheckedChanged, NpcCornerLeftRadioButton.CheckedChanged, NpcCornerBottomRadioButton.CheckedChanged
        GetNpc()
    End Sub

    ''' <summary>
    ''' One handler serves all thirteen save buttons. The tab is taken from
    ''' TabControl1.SelectedIndex rather than from the sender, and that one index picks both the
    ''' name box and the extension.
    ''' </summary>
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerSaveButton.Click, MonsterSaveButton.Click, NpcSaveButton.Click, EquipmentSaveButton.Click, ItemSaveButton.Click, GuildMarkSaveButton.Click, MapSaveButton.Click, ObjectSaveButton.Click, MagicSaveButton.Click, SongSaveButton.Click, TrapSaveButton.Click, SkillSaveButton.Click, OtherSaveButton.Click
        Dim SaveFileName As String = ""
        Dim TabControlIndex As Integer
        Dim SaveFileExtension As String = ""

        'タブコントロールで選択されているインデックスを取得(Index実行初期値=0)
        TabControlIndex = TabControl1.SelectedIndex

        SaveFileName = GetSaveTextBoxFileName(TabControlIndex)
        ' GetSaveFileExtension is keyed by the same tab index. A False result from SetSaveFileName
        ' below ends the click before the worker is checked or started.
        SaveFileExtension = GetSaveFileExtension(TabControlIndex)
        'フォルダの作成、フォルダ名、ファイル名、保存先、ファイル比較を行う
        If Not SetSaveFileName(SaveFileName, SaveFileExtension) Then Exit Sub

        'スレッドを起動していない場合は起動する
        ' RunWorkerAsync throws InvalidOperationException while the worker is running, so a click
        ' during a save starts nothing new and leaves the running save's fields alone.
        If BackgroundWorker1.IsBusy = True Then Exit Sub

        ' These two fields are the worker's inputs and are written before RunWorkerAsync, because
        ' the worker can read them as soon as it starts.
        ThreadIFBitmapFile = SaveFileName
        ThreadIFTabControl = TabControlIndex

        BackgroundWorker1.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Returns the text of the given tab's save box. An index matching none of the listed
    ''' TAB_CONTROL_INDEX cases returns an empty string.
    ''' </summary>
    Function GetSaveTextBoxFileName(ByVal Index As Integer) As String
        Dim FileName As String
        '対象タブーコントロールー別に処理を実施。
        FileName = ""
        Select Case Index
            Case TAB_CONTROL_INDEX.PLAYER
                FileName = PlayerSaveTextBox.Text
            Case TAB_CONTROL_INDEX.MONSTER
                FileName = MonsterSaveTextBox.Text
            Case TAB_CONTROL_INDEX.NPC
                FileName = NpcSaveTextBox.Text
            Case TAB_CONTROL_INDEX.EQUIPMENT
                FileName = EquipmentSaveTextBox.Text
            Case TAB_CONTROL_INDEX.ITEM
                FileName = ItemSaveTextBox.Text
            Case TAB_CONTROL_INDEX.GUILDMARK
                FileName = GuildMarkSaveTextBox.Text
            Case TAB_CONTROL_INDEX.MAP
                FileName = MapSaveTextBox.Text
            Case TAB_CONTROL_INDEX.OBJ
                FileName = ObjectSaveTextBox.Text
            Case TAB_CONTROL_INDEX.MAGIC
                FileName = MagicSaveTextBox.Text
            Case TAB_CONTROL_INDEX.SONG
                FileName = SongSaveTextBox.Text
            Case TAB_CONTROL_INDEX.TRAP
                FileName = TrapSaveTextBox.Text
            Case TAB_CONTROL_INDEX.SKILL
                FileName = SkillSaveTextBox.Text
            Case TAB_CONTROL_INDEX.OTHER
                FileName = OtherSaveTextBox.Text
        End Select
        Return FileName
    End Function

End Class
