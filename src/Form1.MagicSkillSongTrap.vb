' Builds sprite file paths for the magic, skill, song, trap and other preview tabs from the names
' chosen in the form's combo boxes, then hands each path and a frame index to GodiusCollectionMain
' for display. Magic, song and trap share one frame-stepping sequence. They reset the "n/m" frame
' text box when the file differs from the one recorded in PreViewFile for that tab, then parse the
' box back into a zero-based index and maximum. They add the increment with wrap-around, display
' the frame, rewrite the box from ImageIndexMax, and record the file and index for the next call.
' The skill loaders instead map a name to a fixed frame inside one sprite file per category, and
' GetSkill and GetOther route a combo box event to the matching loader by the sender's control
' name.
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "魔法タブ、ファイル名分岐"
    ''' <summary>
    ''' Resolves MagicName to a four-digit hex file code and steps the frame shown. Each table row
    ''' holds a name, a base code and a level. Level 0 needs no extra choice, level 1 takes a corner
    ''' from the four corner radio buttons (0 to 3), and level 2 takes a pattern (0 or 16, that is
    ''' &amp;H10). The choice is ORed into the base code, so ファイアボール (&amp;H300, level 2) with
    ''' pattern button 2 gives &amp;H310 and file MEas0310, while ファイアミサイル (&amp;H0, level 1) with
    ''' the right corner gives MEas0001.
    ''' </summary>
    Public Sub GetMagic(ByVal IndexIncrement As Integer)
        '魔法レベルを取得
        Dim MagicLevel As Integer
        Dim MagicPattern As Integer
        Dim MagicFileAddition As String
        Dim IndexMax As Integer
        Dim Index As Integer
        ' Left at 0 here, so when the file has changed the reset below writes "1/1" into the box
        ' before GetFrameTextBoxIndex overwrites this value.
        Dim MaxIndex As Integer

        ' Upper bounds for ReDim rather than counts, so the table has 31 rows and 3 columns.
        Const MagicNameIndexMax As Integer = 30
        Const MagicLevelIndexMax As Integer = 2

        ' An empty name loads nothing and leaves this tab's recorded preview file and index
        ' untouched.
        If MagicName = "" Then Exit Sub

        Dim MagicCollection(,) As Object
        ReDim MagicCollection(MagicNameIndexMax, MagicLevelIndexMax)
        MagicCollection(0, 0) = "ファイアミサイル" : MagicCollection(0, 1) = &H0 : MagicCollection(0, 2) = 1
        MagicCollection(1, 0) = "ファイアブレード" : MagicCollection(1, 1) = &H110 : MagicCollection(1, 2) = 0
        MagicCollection(2, 0) = "ファイアソード" : MagicCollection(2, 1) = &H210 : MagicCollection(2, 2) = 0
        MagicCollection(3, 0) = "ファイアボール" : MagicCollection(3, 1) = &H300 : MagicCollection(3, 2) = 2
        MagicCollection(4, 0) = "ファイアシールド" : MagicCollection(4, 1) = &H400 : MagicCollection(4, 2) = 2
        MagicCollection(5, 0) = "ファイアショック" : MagicCollection(5, 1) = &H500 : MagicCollection(5, 2) = 2
        MagicCollection(6, 0) = "ファイアストライク" : MagicCollection(6, 1) = &H600 : MagicCollection(6, 2) = 0
        MagicCollection(7, 0) = "アイスミサイル" : MagicCollection(7, 1) = &H700 : MagicCollection(7, 2) = 1
        MagicCollection(8, 0) = "アイスブレード" : MagicCollection(8, 1) = &H810 : MagicCollection(8, 2) = 0
        MagicCollection(9, 0) = "アイスソード" : MagicCollection(9, 1) = &H910 : MagicCollection(9, 2) = 0
        MagicCollection(10, 0) = "アイスボール" : MagicCollection(10, 1) = &H1000 : MagicCollection(10, 2) = 0
        MagicCollection(11, 0) = "アイスシールド" : MagicCollection(11, 1) = &H1100 : MagicCollection(11, 2) = 2
        MagicCollection(12, 0) = "アイスウェーブ" : MagicCollection(12, 1) = &H1200 : MagicCollection(12, 2) = 0
        MagicCollection(13, 0) = "アイスストライク" : MagicCollection(13, 1) = &H1300 : MagicCollection(13, 2) = 0
        MagicCollection(14, 0) = "マジカルブレード" : MagicCollection(14, 1) = &H1410 : MagicCollection(14, 2) = 0
        MagicCollection(15, 0) = "ホールド" : MagicCollection(15, 1) = &H1510 : MagicCollection(15, 2) = 0
        MagicCollection(16, 0) = "マジカルグロース" : MagicCollection(16, 1) = &H1610 : MagicCollection(16, 2) = 0
        MagicCollection(17, 0) = "マジカルシールド" : MagicCollection(17, 1) = &H1700 : MagicCollection(17, 2) = 2
        MagicCollection(18, 0) = "ウィークネス" : MagicCollection(18, 1) = &H1810 : MagicCollection(18, 2) = 0
        MagicCollection(19, 0) = "アシッドクラウド" : MagicCollection(19, 1) = &H1900 : MagicCollection(19, 2) = 0
        MagicCollection(20, 0) = "バインド" : MagicCollection(20, 1) = &H2010 : MagicCollection(20, 2) = 0
        MagicCollection(21, 0) = "キュア" : MagicCollection(21, 1) = &H2110 : MagicCollection(21, 2) = 0
        MagicCollection(22, 0) = "キュアポイズン" : MagicCollection(22, 1) = &H2210 : MagicCollection(22, 2) = 0
        MagicCollection(23, 0) = "ブレス" : MagicCollection(23, 1) = &H2310 : MagicCollection(23, 2) = 0
        MagicCollection(24, 0) = "ホーリーミサイル" : MagicCollection(24, 1) = &H2400 : MagicCollection(24, 2) = 1
        MagicCollection(25, 0) = "ホーリーブレード" : MagicCollection(25, 1) = &H2510 : MagicCollection(25, 2) = 0
        MagicCollection(26, 0) = "カース" : MagicCollection(26, 1) = &H2610 : MagicCollection(26, 2) = 0
        MagicCollection(27, 0) = "キュアシック" : MagicCollection(27, 1) = &H2710 : MagicCollection(27, 2) = 0
        MagicCollection(28, 0) = "ホーリーボール" : MagicCollection(28, 1) = &H2800 : MagicCollection(28, 2) = 0
        MagicCollection(29, 0) = "リザレクト" : MagicCollection(29, 1) = &H2910 : MagicCollection(29, 2) = 0
        MagicCollection(30, 0) = "リリース" : MagicCollection(30, 1) = &H3010 : MagicCollection(30, 2) = 0

        ' Length counts every cell, 31 × 3 = 93, so dividing by the column count 3 and subtracting
        ' 1 gives the last row index, 30.
        IndexMax = MagicCollection.Length \ (MagicLevelIndexMax + 1) - 1
        MagicPattern = 0
        ' The first pass reads only the level; a name not in the table leaves MagicLevel at 0,
        ' which hides both group boxes, and the second pass then adds nothing, giving code 0000.
        For Index = 0 To IndexMax
            If MagicCollection(Index, 0).ToString = MagicName Then
                MagicLevel = MagicCollection(Index, 2)
                Exit For
            End If
        Next
        'グループボックスに各種設定をさせたため、Magic?で引き出したレベル変数は不要となったので修正といいたいとこだが、、マッジックフレームテキストボックスの数から候補しての制御で便利で可能性があるため、変数レベルは残しておく。
        If MagicLevel = 0 Then
            MagicCornerGroupBox.Visible = False
            MagicPatternGroupBox.Visible = False
        End If
        If MagicLevel = 1 Then
            MagicCornerGroupBox.Visible = True
            MagicPatternGroupBox.Visible = False
            ' For a level 1 magic with no corner button checked the method exits before building a
            ' path, so neither the display nor the recorded preview changes.
            If MagicCornerTopRadioButton.Checked = True Then
                MagicPattern = 0
            ElseIf MagicCornerRightRadioButton.Checked = True Then
                MagicPattern = 1
            ElseIf MagicCornerBottomRadioButton.Checked = True Then
                MagicPattern = 2
            ElseIf MagicCornerLeftRadioButton.Checked = True Then
                MagicPattern = 3
            Else
                Exit Sub
            End If
        End If
        If MagicLevel = 2 Then
            MagicCornerGroupBox.Visible = False
            MagicPatternGroupBox.Visible = True
            ' If neither pattern button is checked, MagicPattern stays 0, the same value as the
            ' first pattern.
            If MagicPatternRadioButton1.Checked = True Then
                MagicPattern = 0
            ElseIf MagicPatternRadioButton2.Checked = True Then
                MagicPattern = 16
            End If
        End If
        ' The second pass ORs in the base code. Every level 1 and level 2 row ends in 00, so the
        ' corner or pattern value added above lands in otherwise empty low digits.
        For Index = 0 To IndexMax
            If MagicCollection(Index, 0).ToString = MagicName Then
                MagicPattern = MagicPattern Or MagicCollection(Index, 1)
                Exit For
            End If
        Next
        ' "x4" gives lowercase hex padded to four digits, so &H310 becomes 0310 and &H1000 stays
        ' 1000.
        MagicFileAddition = MagicPattern.ToString("x4")

        SpriteName = InstallPath & "Data\MEas" & MagicFileAddition & SpriteExtension
        ' A file different from the one last shown on the magic tab resets the frame box, so
        ' stepping starts from the first frame of the new file.
        If SpriteName <> PreViewFile(TAB_CONTROL_INDEX.MAGIC) Then
            'フレームフィールドをクリアするプログラムを入れる。以降のフレームフィールドＣ並びも！
            SetFrameTextBoxIndex(MagicFrameTextBox, 0, MaxIndex)
        End If

        'ボタンでのインデックス番号を設定
        GetFrameTextBoxIndex(MagicFrameTextBox, Index, MaxIndex)
        ' Index and MaxIndex are the zero-based values just read from the box. From "8/8" (7 and
        ' 7), +1 makes 8, which wraps to 0; from "1/8", -1 wraps to 7. After a reset MaxIndex is
        ' 0, so a step of ±1 lands on frame 0.
        Index += IndexIncrement
        If Index < 0 Then Index = MaxIndex
        If Index > MaxIndex Then Index = 0

        ' ImageIndexMax is read only after this call, so the total written to the box reflects
        ' what the call left there rather than the value parsed from the box.
        Call GodiusCollectionMain(SpriteName, Index)

        '表示フレーム数フィールド更新
        MaxIndex = ImageIndexMax - 1
        ' Writes the position back in 1-based form, which the next call parses as its starting
        ' point.
        SetFrameTextBoxIndex(MagicFrameTextBox, Index, MaxIndex)

        ' Recording the file lets the next call tell whether the selection changed and the frame
        ' box must be reset.
        PreViewFile(TAB_CONTROL_INDEX.MAGIC) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.MAGIC) = Index


    End Sub
    ''' <summary>
    ''' Parses the "n/m" text by taking the number before the first slash and the number after the
    ''' last slash, each reduced by 1 to zero-based. "3/8" yields Index 2 and MaxIndex 7, and an
    ''' empty box yields 0 and 0. Text not in this form throws from Left or Integer.Parse.
    ''' </summary>
    Public Sub GetFrameTextBoxIndex(ByVal FrameTextBox As TextBox, ByRef Index As Integer, ByRef MaxIndex As Integer)
        Dim buf As String
        Dim IndexChar As Integer
        Dim MaxIndexChar As Integer

        buf = FrameTextBox.Text
        If buf = "" Then
            IndexChar = 0
            MaxIndexChar = 0
        Else
            ' InStr finds the first slash, so Left keeps only the characters before it.
            IndexChar = Integer.Parse(Strings.Left(buf, InStr(buf, "/") - 1))
            IndexChar = IndexChar - 1
            ' InStrRev finds the last slash and Mid starts one character after it.
            MaxIndexChar = Integer.Parse(Mid(buf, InStrRev(buf, "/") + 1))
            MaxIndexChar = MaxIndexChar - 1
        End If
        Index = IndexChar
        MaxIndex = MaxIndexChar
    End Sub
    ''' <summary>
    ''' Inverse of GetFrameTextBoxIndex: converts a zero-based index and maximum back to 1-based, so
    ''' (2, 7) is written as "3/8".
    ''' </summary>
    Public Sub SetFrameTextBoxIndex(ByVal FrameTextBox As TextBox, ByVal Index As Integer, ByVal MaxIndex As Integer)
        Dim IndexChar As Integer
        Dim MaxIndexChar As Integer
        Dim FrameNumber As String

        IndexChar = Index + 1
        MaxIndexChar = MaxIndex + 1

        FrameNumber = IndexChar & "/" & MaxIndexChar
        FrameTextBox.Text = FrameNumber

    End Sub
#End Region

    ''' <summary>
    ''' Routes a skill combo box change by the sending control's Name. The selected item's text
    ''' becomes SkillName and the loader for that category runs; a sender matching no case does
    ''' nothing.
    ''' </summary>
    Public Sub GetSkill(ByVal SenderName As String)
        Select Case SenderName
            Case SkillNameJobComboBox.Name
                SkillName = SkillNameJobComboBox.SelectedItem.ToString
                Call GetSkillJob()
            Case SkillNameFireComboBox.Name
                SkillName = SkillNameFireComboBox.SelectedItem.ToString
                Call GetSkillMagicFire()
            Case SkillNameIceComboBox.Name
                SkillName = SkillNameIceComboBox.SelectedItem.ToString
                Call GetSkillMagicIce()
            Case SkillNameSupportComboBox.Name
                SkillName = SkillNameSupportComboBox.SelectedItem.ToString
                Call GetSkillMagicSupport()
            Case SkillNameHolyComboBox.Name
                SkillName = SkillNameHolyComboBox.SelectedItem.ToString
                Call GetSkillMagicHoly()
            Case SkillNameSongComboBox.Name
                SkillName = SkillNameSongComboBox.SelectedItem.ToString
                Call GetSkillSong()
        End Select

    End Sub

    ''' <summary>
    ''' Each skill loader maps SkillName to a frame number inside one sprite file per category. Here
    ''' the frame equals the row index, 0 to 23, in JopSkill.spr.NCS, and a name not found leaves
    ''' SkillLevel 0, showing the first frame.
    ''' </summary>
    Public Sub GetSkillJob()
        Dim IndexMax As Integer
        Dim SkillLevel As Integer
        Dim Index As Integer

        ' This loader checks for an empty name before building its table while the others check
        ' after; either way nothing is loaded.
        If SkillName = "" Then Exit Sub

        Dim SkillCollection(,) As Object
        ReDim SkillCollection(23, 1)
        SkillCollection(0, 0) = "剣" : SkillCollection(0, 1) = 0
        SkillCollection(1, 0) = "斧" : SkillCollection(1, 1) = 1
        SkillCollection(2, 0) = "メイス" : SkillCollection(2, 1) = 2
        SkillCollection(3, 0) = "素手" : SkillCollection(3, 1) = 3
        SkillCollection(4, 0) = "回避" : SkillCollection(4, 1) = 4
        SkillCollection(5, 0) = "暗殺" : SkillCollection(5, 1) = 5
        SkillCollection(6, 0) = "槍" : SkillCollection(6, 1) = 6
        SkillCollection(7, 0) = "解体" : SkillCollection(7, 1) = 7
        SkillCollection(8, 0) = "わな発見" : SkillCollection(8, 1) = 8
        SkillCollection(9, 0) = "煙幕" : SkillCollection(9, 1) = 9
        SkillCollection(10, 0) = "プッシュ" : SkillCollection(10, 1) = 10
        SkillCollection(11, 0) = "火炎魔法" : SkillCollection(11, 1) = 11
        SkillCollection(12, 0) = "冷凍魔法" : SkillCollection(12, 1) = 12
        SkillCollection(13, 0) = "援護魔法" : SkillCollection(13, 1) = 13
        SkillCollection(14, 0) = "錬金術" : SkillCollection(14, 1) = 14
        SkillCollection(15, 0) = "応急処置" : SkillCollection(15, 1) = 15
        SkillCollection(16, 0) = "聖魔法" : SkillCollection(16, 1) = 16
        SkillCollection(17, 0) = "服製作" : SkillCollection(17, 1) = 17
        SkillCollection(18, 0) = "服修繕" : SkillCollection(18, 1) = 18
        SkillCollection(19, 0) = "武器製作" : SkillCollection(19, 1) = 19
        SkillCollection(20, 0) = "武器修理" : SkillCollection(20, 1) = 20
        SkillCollection(21, 0) = "歌" : SkillCollection(21, 1) = 21
        SkillCollection(22, 0) = "タイタンチャージ" : SkillCollection(22, 1) = 22
        SkillCollection(23, 0) = "リリース" : SkillCollection(23, 1) = 23

        ' 24 rows × 2 columns = 48 cells, so 48 \ 2 - 1 = 23.
        IndexMax = SkillCollection.Length \ 2 - 1
        For Index = 0 To IndexMax
            If SkillCollection(Index, 0).ToString = SkillName Then
                SkillLevel = SkillCollection(Index, 1)
                Exit For
            End If
        Next
        SpriteName = InstallPath & "Data\JopSkill.spr.NCS"
        Call GodiusCollectionMain(SpriteName, SkillLevel)
        ' Skill previews record their file and frame under the SKILL slot; with no frame box to
        ' reset, no file comparison is made.
        PreViewFile(TAB_CONTROL_INDEX.SKILL) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.SKILL) = SkillLevel
    End Sub
    ''' <summary>
    ''' Fire magic names map to frames 0 to 6 of MagicSkill0.spr.NCS. The ice, support, holy and
    ''' song loaders below repeat these steps with MagicSkill1, MagicSkill2, MagicSkill3 and
    ''' songSkill.
    ''' </summary>
    Public Sub GetSkillMagicFire()
        Dim IndexMax As Integer
        Dim SkillLevel As Integer
        Dim Index As Integer

        Dim SkillCollection(,) As Object
        ReDim SkillCollection(6, 1)
        SkillCollection(0, 0) = "ファイアミサイル" : SkillCollection(0, 1) = 0
        SkillCollection(1, 0) = "ファイアブレード" : SkillCollection(1, 1) = 1
        SkillCollection(2, 0) = "ファイアソード" : SkillCollection(2, 1) = 2
        SkillCollection(3, 0) = "ファイアボール" : SkillCollection(3, 1) = 3
        SkillCollection(4, 0) = "ファイアシールド" : SkillCollection(4, 1) = 4
        SkillCollection(5, 0) = "ファイアショック" : SkillCollection(5, 1) = 5
        SkillCollection(6, 0) = "ファイアストライク" : SkillCollection(6, 1) = 6

        ' 7 rows give 14 cells, so IndexMax is 6.
        IndexMax = SkillCollection.Length \ 2 - 1

        If SkillName = "" Then Exit Sub
        For Index = 0 To IndexMax
            If SkillCollection(Index, 0).ToString = SkillName Then
                SkillLevel = SkillCollection(Index, 1)
                Exit For
            End If
        Next

        SpriteName = InstallPath & "Data\MagicSkill0.spr.NCS"
        Call GodiusCollectionMain(SpriteName, SkillLevel)
        PreViewFile(TAB_CONTROL_INDEX.SKILL) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.SKILL) = SkillLevel
    End Sub
    Public Sub GetSkillMagicIce()
        Dim IndexMax As Integer
        Dim SkillLevel As Integer
        Dim Index As Integer

        Dim SkillCollection(,) As Object
        ReDim SkillCollection(6, 1)
        SkillCollection(0, 0) = "アイスミサイル" : SkillCollection(0, 1) = 0
        SkillCollection(1, 0) = "アイスブレード" : SkillCollection(1, 1) = 1
        SkillCollection(2, 0) = "アイスソード" : SkillCollection(2, 1) = 2
        SkillCollection(3, 0) = "アイスボール" : SkillCollection(3, 1) = 3
        SkillCollection(4, 0) = "アイスシールド" : SkillCollection(4, 1) = 4
        SkillCollection(5, 0) = "アイスウェーブ" : SkillCollection(5, 1) = 5
        SkillCollection(6, 0) = "アイスストライク" : SkillCollection(6, 1) = 6

        IndexMax = SkillCollection.Length \ 2 - 1

        If SkillName = "" Then Exit Sub
        For Index = 0 To IndexMax
            If SkillCollection(Index, 0).ToString = SkillName Then
                SkillLevel = SkillCollection(Index, 1)
                Exit For
            End If
        Next

        SpriteName = InstallPath & "Data\MagicSkill1.spr.NCS"
        Call GodiusCollectionMain(SpriteName, SkillLevel)
        PreViewFile(TAB_CONTROL_INDEX.SKILL) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.SKILL) = SkillLevel
    End Sub
    Public Sub GetSkillMagicSupport()
        Dim IndexMax As Integer
        Dim SkillLevel As Integer
        Dim Index As Integer

        Dim SkillCollection(,) As Object
        ReDim SkillCollection(6, 1)
        SkillCollection(0, 0) = "マジカルブレード" : SkillCollection(0, 1) = 0
        SkillCollection(1, 0) = "ホールド" : SkillCollection(1, 1) = 1
        SkillCollection(2, 0) = "マジカルグロース" : SkillCollection(2, 1) = 2
        SkillCollection(3, 0) = "マジカルシールド" : SkillCollection(3, 1) = 3
        SkillCollection(4, 0) = "ウィークネス" : SkillCollection(4, 1) = 4
        SkillCollection(5, 0) = "アシッドクラウド" : SkillCollection(5, 1) = 5
        SkillCollection(6, 0) = "バインド" : SkillCollection(6, 1) = 6

        IndexMax = SkillCollection.Length \ 2 - 1

        If SkillName = "" Then Exit Sub
        For Index = 0 To IndexMax
            If SkillCollection(Index, 0).ToString = SkillName Then
                SkillLevel = SkillCollection(Index, 1)
                Exit For
            End If
        Next

        SpriteName = InstallPath & "Data\MagicSkill2.spr.NCS"
        Call GodiusCollectionMain(SpriteName, SkillLevel)
        PreViewFile(TAB_CONTROL_INDEX.SKILL) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.SKILL) = SkillLevel
    End Sub
    Public Sub GetSkillMagicHoly()
        Dim IndexMax As Integer
        Dim SkillLevel As Integer
        Dim Index As Integer

        Dim SkillCollection(,) As Object
        ' Ten rows here, so IndexMax works out to 9 and the frames run 0 to 9 of
        ' MagicSkill3.spr.NCS.
        ReDim SkillCollection(9, 1)
        SkillCollection(0, 0) = "キュア" : SkillCollection(0, 1) = 0
        SkillCollection(1, 0) = "キュアポイズン" : SkillCollection(1, 1) = 1
        SkillCollection(2, 0) = "ブレス" : SkillCollection(2, 1) = 2
        SkillCollection(3, 0) = "ホーリーミサイル" : SkillCollection(3, 1) = 3
        SkillCollection(4, 0) = "ホーリーブレード" : SkillCollection(4, 1) = 4
        SkillCollection(5, 0) = "カース" : SkillCollection(5, 1) = 5
        SkillCollection(6, 0) = "キュアシック" : SkillCollection(6, 1) = 6
        SkillCollection(7, 0) = "ホーリーボール" : SkillCollection(7, 1) = 7
        SkillCollection(8, 0) = "リザレクト" : SkillCollection(8, 1) = 8
        SkillCollection(9, 0) = "リリース" : SkillCollection(9, 1) = 9

        IndexMax = SkillCollection.Length \ 2 - 1

        If SkillName = "" Then Exit Sub
        For Index = 0 To IndexMax
            If SkillCollection(Index, 0).ToString = SkillName Then
                SkillLevel = SkillCollection(Index, 1)
                Exit For
            End If
        Next
        SpriteName = InstallPath & "Data\MagicSkill3.spr.NCS"
        Call GodiusCollectionMain(SpriteName, SkillLevel)
        PreViewFile(TAB_CONTROL_INDEX.SKILL) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.SKILL) = SkillLevel
    End Sub
    Public Sub GetSkillSong()
        Dim IndexMax As Integer
        Dim SkillLevel As Integer
        Dim Index As Integer

        Dim SkillCollection(,) As Object
        ' Eight songs including ギルドの歌, so IndexMax is 7; the song tab's own table below lists only
        ' the first seven.
        ReDim SkillCollection(7, 1)
        SkillCollection(0, 0) = "勇気の歌" : SkillCollection(0, 1) = 0
        SkillCollection(1, 0) = "卑怯者の歌" : SkillCollection(1, 1) = 1
        SkillCollection(2, 0) = "恐怖の歌" : SkillCollection(2, 1) = 2
        SkillCollection(3, 0) = "盲目の歌" : SkillCollection(3, 1) = 3
        SkillCollection(4, 0) = "回復の歌" : SkillCollection(4, 1) = 4
        SkillCollection(5, 0) = "不治の歌" : SkillCollection(5, 1) = 5
        SkillCollection(6, 0) = "沈黙の歌" : SkillCollection(6, 1) = 6
        SkillCollection(7, 0) = "ギルドの歌" : SkillCollection(7, 1) = 7
        IndexMax = SkillCollection.Length \ 2 - 1

        If SkillName = "" Then Exit Sub
        For Index = 0 To IndexMax
            If SkillCollection(Index, 0).ToString = SkillName Then
                SkillLevel = SkillCollection(Index, 1)
                Exit For
            End If
        Next


        SpriteName = InstallPath & "Data\songSkill.spr.NCS"
        Call GodiusCollectionMain(SpriteName, SkillLevel)
        PreViewFile(TAB_CONTROL_INDEX.SKILL) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.SKILL) = SkillLevel
    End Sub

#Region "音楽家タブ"
    ''' <summary>
    ''' Picks the effect file for SongName. The first pattern radio button selects column 1 and
    ''' otherwise column 2, so 恐怖の歌 gives Eff009 or Eff016. Frame stepping then works as in
    ''' GetMagic, using the song slots of PreViewFile and PreViewIndex.
    ''' </summary>
    Public Sub GetSong(ByVal IndexIncrement As Integer)
        Dim IndexMax As Integer
        Dim Index As Integer
        Dim EffectPattern As String
        Dim FrameIndexMax As Integer
        Dim FileNameIndex As Integer

        If SongName = "" Then Exit Sub
        ' FileNameIndex is used directly as the column index into SongCollection, which is why it
        ' is 1 or 2 rather than 0 or 1.
        If SongPatternRadioButton1.Checked = True Then
            FileNameIndex = 1
        Else
            FileNameIndex = 2
        End If

        Dim SongCollection(,) As String
        ReDim SongCollection(6, 2)
        SongCollection(0, 0) = "勇気の歌" : SongCollection(0, 1) = "Eff007" : SongCollection(0, 2) = "Eff014"
        SongCollection(1, 0) = "卑怯者の歌" : SongCollection(1, 1) = "Eff008" : SongCollection(1, 2) = "Eff015"
        SongCollection(2, 0) = "恐怖の歌" : SongCollection(2, 1) = "Eff009" : SongCollection(2, 2) = "Eff016"
        SongCollection(3, 0) = "盲目の歌" : SongCollection(3, 1) = "Eff010" : SongCollection(3, 2) = "Eff017"
        SongCollection(4, 0) = "回復の歌" : SongCollection(4, 1) = "Eff011" : SongCollection(4, 2) = "Eff018"
        SongCollection(5, 0) = "不治の歌" : SongCollection(5, 1) = "Eff012" : SongCollection(5, 2) = "Eff019"
        SongCollection(6, 0) = "沈黙の歌" : SongCollection(6, 1) = "Eff013" : SongCollection(6, 2) = "Eff020"

        ' 7 rows × 3 columns = 21 cells, so 21 \ 3 - 1 = 6.
        IndexMax = SongCollection.Length \ 3 - 1

        EffectPattern = ""
        For Index = 0 To IndexMax
            If SongCollection(Index, 0) = SongName Then
                EffectPattern = SongCollection(Index, FileNameIndex)
                Exit For
            End If
        Next
        SpriteName = InstallPath & "Data\" & EffectPattern & SpriteExtension

        ' As on the magic tab, a changed file resets the box; FrameIndexMax is still 0 here, so
        ' the box reads "1/1" before being parsed.
        If SpriteName <> PreViewFile(TAB_CONTROL_INDEX.SONG) Then
            'フレームフィールドをクリアするプログラムを入れる。以降のフレームフィールドＣ並びも！
            SetFrameTextBoxIndex(SongFrameTextBox, 0, FrameIndexMax)
        End If

        'ボタンでのインデックス番号を設定
        GetFrameTextBoxIndex(SongFrameTextBox, Index, FrameIndexMax)
        ' Same wrap rule as GetMagic: below 0 goes to the last frame, past the last goes to 0.
        Index += IndexIncrement
        If Index < 0 Then Index = FrameIndexMax
        If Index > FrameIndexMax Then Index = 0

        ' FrameIndexMax is refreshed from ImageIndexMax only after this call, so the box total
        ' follows what the call left there.
        Call GodiusCollectionMain(SpriteName, Index)

        '表示フレーム数フィールド更新
        FrameIndexMax = ImageIndexMax - 1
        SetFrameTextBoxIndex(SongFrameTextBox, Index, FrameIndexMax)

        PreViewFile(TAB_CONTROL_INDEX.SONG) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.SONG) = Index
    End Sub
#End Region


#Region "罠タブ"
    ''' <summary>
    ''' Maps TrapName to a code (0, 2, 3 or 4), formats it as three hex digits and loads Char\TRAP
    ''' plus that code, so 氷矢 loads TRAP002. Frame stepping and preview recording follow GetMagic,
    ''' using the trap slots.
    ''' </summary>
    Public Sub GetTrap(ByVal IndexIncrement As Integer)
        'ファイル名分岐
        Dim TrapCollection(,) As Object
        Dim FrameIndexMax As Integer
        '初期化に必要なもの
        Dim Index As Integer

        Dim IndexMax As Integer
        Dim TrapPattern As Integer
        Dim TrapFileAddition As String
        If TrapName = "" Then Exit Sub
        ReDim TrapCollection(3, 1)
        TrapCollection(0, 0) = "竹やり" : TrapCollection(0, 1) = &H0
        TrapCollection(1, 0) = "氷矢" : TrapCollection(1, 1) = &H2
        TrapCollection(2, 0) = "火炎" : TrapCollection(2, 1) = &H3
        TrapCollection(3, 0) = "石柱" : TrapCollection(3, 1) = &H4
        IndexMax = TrapCollection.Length \ 2 - 1
        ' A name not in the table keeps code 0, which selects the same file as 竹やり.
        TrapPattern = 0
        For Index = 0 To IndexMax
            If TrapCollection(Index, 0).ToString = TrapName Then
                TrapPattern = TrapCollection(Index, 1)
                Exit For
            End If
        Next
        ' "x3" pads to three lowercase hex digits, so 4 becomes 004.
        TrapFileAddition = TrapPattern.ToString("x3")

        SpriteName = InstallPath & "Char\TRAP" & TrapFileAddition & SpriteExtension

        ' A changed trap file resets the box to "1/1" because FrameIndexMax is still 0 at this
        ' point.
        If SpriteName <> PreViewFile(TAB_CONTROL_INDEX.TRAP) Then
            'フレームフィールドをクリアするプログラムを入れる。以降のフレームフィールドＣ並びも！
            SetFrameTextBoxIndex(TrapFrameTextBox, 0, FrameIndexMax)
        End If

        'ボタンでのインデックス番号を設定
        GetFrameTextBoxIndex(TrapFrameTextBox, Index, FrameIndexMax)
        ' Wraps in both directions against the maximum parsed from the box.
        Index += IndexIncrement
        If Index < 0 Then Index = FrameIndexMax
        If Index > FrameIndexMax Then Index = 0

        Call GodiusCollectionMain(SpriteName, Index)

        '表示フレーム数フィールド更新
        FrameIndexMax = ImageIndexMax - 1
        SetFrameTextBoxIndex(TrapFrameTextBox, Index, FrameIndexMax)

        ' Stored so the next call can compare files and continue from this frame.
        PreViewFile(TAB_CONTROL_INDEX.TRAP) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.TRAP) = Index
    End Sub
#End Region

#Region "その他タブ"
    ''' <summary>
    ''' Routes an event from the other tab's combo boxes by sender name and passes IndexIncrement
    ''' unchanged to the chosen loader. Effect and mouse cursor entries show the frame group box and
    ''' record the sender in PreSelectSenderObjectName. DropItem and Etcetra entries hide the box
    ''' and record nothing there.
    ''' </summary>
    Public Sub GetOther(ByVal SenderName As String, ByVal IndexIncrement As Integer)

        Select Case SenderName
            Case OtherNameEffectComboBox.Name
                OtherFrameGroupBox.Visible = True
                OtherName = OtherNameEffectComboBox.SelectedItem.ToString
                Call GetOtherEffect(IndexIncrement)
                PreSelectSenderObjectName(TAB_CONTROL_INDEX.OTHER) = SenderName
            Case OtherNameMouseCursorComboBox.Name
                OtherFrameGroupBox.Visible = True
                OtherName = OtherNameMouseCursorComboBox.SelectedItem.ToString
                Call GetOtherMouseCursor(IndexIncrement)
                PreSelectSenderObjectName(TAB_CONTROL_INDEX.OTHER) = SenderName
            Case OtherNameDropItemComboBox.Name
                OtherFrameGroupBox.Visible = False
                OtherName = OtherNameDropItemComboBox.SelectedItem.ToString
                Call GetOtherDropItem(IndexIncrement)
            Case OtherNameEtcetraComboBox.Name
                OtherFrameGroupBox.Visible = False
                OtherName = OtherNameEtcetraComboBox.SelectedItem.ToString
                Call GetOtherEtcetra(IndexIncrement)
        End Select
    End Sub
#End Region

End Class
