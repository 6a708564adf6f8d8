' Helpers on the main form that pick a sprite file for the map-object and guild-mark previews,
' read the player options from radio buttons as enum numbers, check a data signature, and hold the
' enums and sprite record the preview code uses. GetMap and GetGuildMark each build a path from
' InstallPath, a folder and SpriteExtension into the shared SpriteName, then pass it to the load
' call. Only if that call returns True do they record the path in PreViewFile and reset
' PreViewIndex, in the slot given by TAB_CONTROL_INDEX. On failure, the earlier preview for that
' tab stays as it was.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'インストール先のパス

    'プレビューするファイルの名前
    'プレビューするファイル内での位置

    'マップオブジェクトの取得
    Sub GetMap()
        ' With no object name chosen there is nothing to look up, so the method leaves the current
        ' preview alone.
        If MapName = "" Then Exit Sub
        Dim MapInfIndexMax As Integer
        Dim Cnt As Integer
        Dim MapFile As String

        ' Each row pairs a display name, which is compared with MapName, with a file base name
        ' under the Object folder.
        Dim MapInf(,) As String = {
        {"草１", "h-woodt12"},
        {"草２", "h-woodt13"},
        {"草３", "h-woodt40"},
        {"草４", "s-t2"},
        {"花１", "s-t3"},
        {"花２", "s-t4"},
        {"花３", "s-t5"},
        {"花壇１", "OFM1"},
        {"花壇２", "OFM2"},
        {"花壇３", "OFM3"},
        {"花壇４", "OFM4"},
        {"木１", "h-woodt1"},
        {"木２", "h-woodt11"},
        {"木３", "h-woodt2"},
        {"木４", "h-woodt21"},
        {"木５", "h-woodt22"},
        {"木６", "h-woodt27"},
        {"木７", "h-woodt28"},
        {"木８", "h-woodt29"},
        {"木９", "h-woodt3"},
        {"木１０", "h-woodt31"},
        {"木１１", "h-woodt32"},
        {"木１２", "h-woodt33"},
        {"木１３", "h-woodt34"},
        {"木１４", "h-woodt35"},
        {"木１５", "h-woodt36"},
        {"木１６", "h-woodt37"},
        {"木１７", "h-woodt4"},
        {"木１８", "h-woodt5"},
        {"木１９", "h-woodt6"},
        {"木２０", "h-woodt7"},
        {"木２１", "t1"},
        {"木２２", "t2"},
        {"木２３", "t3"},
        {"木２４", "t4"},
        {"木２５", "t5"},
        {"木２６", "t6"},
        {"木２７", "t7"},
        {"木２８", "t8"},
        {"林１", "20t-1"},
        {"林２", "20t-2"},
        {"赤竜像", "0B036-2"},
        {"人物像", "abd1"},
        {"死神像１", "ABSB1"},
        {"死神像２", "ABSR1"},
        {"銅像台", "ABTB1"},
        {"竜像", "ABTBD1"},
        {"半人半馬像", "ABTHH1"},
        {"美女像池", "ABWW1"},
        {"鳥像池", "ABWW2"},
        {"魔物像１", "ADD01"},
        {"魔物像２", "ADD02"},
        {"二輪車１", "sure01"},
        {"二輪車２", "sure02"},
        {"二輪車３", "sure03"},
        {"二輪車４", "sure04"},
        {"二輪車５", "sure05"},
        {"荷台１", "OWUL1"},
        {"荷台２", "OWUL2"},
        {"荷台３", "SASH01"},
        {"荷台４", "SASH02"},
        {"樽１", "SASWP01"},
        {"樽２", "ODS1"},
        {"樽３", "ODS2"},
        {"樽４", "ODS3"},
        {"樽５", "ODM1"},
        {"樽６", "ODM2"},
        {"樽７", "ODM3"},
        {"樽積１", "ODPM1"},
        {"樽積２", "ODPS1"},
        {"箱１", "SASB01"},
        {"箱２", "SASB02"},
        {"柵１", "FWFM21"},
        {"柵２", "FWFM22"},
        {"柵３", "SASFR01"},
        {"柵４", "SASFR02"},
        {"シャベル１", "sap01"},
        {"シャベル２", "sap02"},
        {"シャベル３", "OIS1"},
        {"シャベル４", "OIS2"},
        {"ピッケル１", "OIH1"},
        {"ピッケル２", "OIH2"},
        {"ホウキ１", "OIC1"},
        {"ホウキ２", "OIC2"},
        {"桶１", "OWS1"},
        {"桶２", "OWS2"},
        {"桶３", "OWS3"},
        {"井戸", "SASW01"},
        {"小屋１", "SASV01"},
        {"小屋２", "SASV02"},
        {"小屋３", "SASD01"},
        {"小屋４", "SASD02"},
        {"十字架１", "SAC1"},
        {"十字架２", "SAC2"},
        {"十字架３", "OSCT1"},
        {"街灯１", "OOHL1"},
        {"街灯２", "OOHL2"},
        {"街灯３", "OOHL3"},
        {"街灯４", "OOHS1"},
        {"錬金調合鍋", "OITF1"},
        {"道しるべ１", "OI1"},
        {"道しるべ２", "OI2"},
        {"道しるべ３", "OI3"}}
        ' Length on a two-dimensional array counts every cell, so it is halved to get the row
        ' count. Three rows give a Length of 6 and a last index of 6 \ 2 - 1 = 2.
        MapInfIndexMax = MapInf.Length \ 2 - 1
        MapFile = ""
        For Cnt = 0 To MapInfIndexMax
            ' A linear search where the first matching row wins. If no row matches, MapFile stays
            ' empty and the path becomes the bare Object folder plus the extension.
            If MapInf(Cnt, 0) = MapName Then
                MapFile = MapInf(Cnt, 1)
                Exit For
            End If
        Next Cnt
        SpriteName = InstallPath + "Object\" + MapFile + SpriteExtension
        ' The second argument is 0. On success, the preview is pointed at this file and restarts
        ' at position 0.
        If GodiusCollectionMain(SpriteName, 0) = True Then
            PreViewFile(TAB_CONTROL_INDEX.MAP) = SpriteName
            PreViewIndex(TAB_CONTROL_INDEX.MAP) = 0
        End If
    End Sub

    'ギルドマークの取得
    Sub GetGuildMark(ByVal Index As Integer)
        ' A negative index, such as -1 when nothing is selected, would make Items(Index) throw, so
        ' it is rejected here.
        If Index < 0 Then Exit Sub
        ' The list text is used directly as the file base name under the Data folder.
        SpriteName = InstallPath + "Data\" + GuildMarkNameListBox.Items(Index).ToString + SpriteExtension
        If GodiusCollectionMain(SpriteName, 0) = True Then
            PreViewFile(TAB_CONTROL_INDEX.GUILDMARK) = SpriteName
            PreViewIndex(TAB_CONTROL_INDEX.GUILDMARK) = 0
        End If
    End Sub

    'キャラクター情報（陣営と姿勢)の取得
    Enum CORNER_NUM
        ''' <summary>
        ''' These members take the values 0 to 3 in this order, and GetPlayerSubCorner returns those
        ''' numbers.
        ''' </summary>
        TOP
        RIGHT
        BOTTOM
        LEFT
    End Enum
    Enum GENDER_NUM
        MALE    '男
        FEMALE  '女
    End Enum
    ''' <summary>
    ''' MOTION and ATTRIBUTE_ICE share the value 8, and 10 to 15 are unused, so a number maps back
    ''' to more than one name.
    ''' </summary>
    Enum POSE_INDEX
        WALK = 0
        ONE_HAND = 1
        TWO_HAND = 2
        LANCE = 3
        ATTACK_MAGIC = 4
        SUPPORT_MAGIC = 5
        DAMAGE = 6
        DEATH = 7
        MOTION = 8
        ATTRIBUTE_ICE = 8
        ATTRIBUTE_FIRE = 9
        ATTRIBUTE_SUPPORT = 16
        ATTRIBUTE_HOLY = 17
    End Enum

    '目的のデーターフォーマットか否か
    Function CheckFileType(ByVal ReadData() As Byte) As Boolean
        ' Reads indexes 0 to 4, so the array needs at least five bytes. A shorter array throws
        ' IndexOutOfRangeException rather than returning False.
        If ReadData(0) = Asc("E") Then
            If ReadData(1) = Asc("A") Then
                If ReadData(2) = Asc("S") Then
                    If ReadData(3) = Asc("T") Then
                        If ReadData(4) = Asc("0") Then
                            Return True
                        End If
                    End If
                End If
            End If
        End If

        Return False
    End Function

    '========= キャラクター情報 ステータス 取得 =========
    Function GetPlayerSubGender() As Integer
        ' 性別
        If PlayerGenderMaleRadioButton.Checked Then
            ' The enum is returned as Integer: 0 for male and 1 for female.
            Return GENDER_NUM.MALE
        Else
            Return GENDER_NUM.FEMALE
        End If
    End Function
    ''' <summary>
    ''' Pose number from the radio buttons: 0 for the first button, 1 for the second and 2
    ''' otherwise. These match WALK, ONE_HAND and TWO_HAND in POSE_INDEX.
    ''' </summary>
    Function GetPlayerSubOrder() As Integer
        '姿勢
        If PlayerPoseRadioButton1.Checked Then
            Return POSE_INDEX.WALK
        ElseIf PlayerPoseRadioButton2.Checked Then
            Return 1
        Else
            Return 2
        End If
    End Function

    ''' <summary>
    ''' Any state not matched by the first three buttons falls to LEFT, so the result is always 0 to
    ''' 3.
    ''' </summary>
    Function GetPlayerSubCorner() As Integer
        '陣営
        If PlayerCornerTopRadioButton.Checked Then
            Return CORNER_NUM.TOP
        ElseIf PlayerCornerRightRadioButton.Checked Then
            Return CORNER_NUM.RIGHT
        ElseIf PlayerCornerBottomRadioButton.Checked Then
            Return CORNER_NUM.BOTTOM
        Else
            Return CORNER_NUM.LEFT
        End If
    End Function

    '========= フォームデータ ===================================================================
    ' 表示させている画面部品に対応したデータ格納領域
    '

    Structure SpriteInf
        ''' <summary>
        ''' Raw sprite bytes, apart from DrawData below.
        ''' </summary>
        Public ReadData() As Byte           'スプライトデータ
        Public ImageNum As Integer
        Public OffsetCnt As Integer
        Public OffsetMax As Integer
        Public Current As Integer           'スプライトの位置
        Public Height As Integer            '高さ
        Public Width As Integer             '幅
        Public DrawData() As Byte           '表示するスプライトデータ
    End Structure
    'タブコントロールの番号
    Enum TAB_CONTROL_INDEX
        ''' <summary>
        ''' The members run 0 to 12 in this order and are used as slot numbers in PreViewFile and
        ''' PreViewIndex, so GUILDMARK is 5 and MAP is 6.
        ''' </summary>
        PLAYER      'キャラクター
        MONSTER     '敵キャラ
        NPC         '街の人達
        EQUIPMENT   '装備品
        ITEM        'アイテム
        GUILDMARK   'ギルドマーク
        MAP         'マップチップ
        OBJ         'マップオブジェクト
        MAGIC       '魔法
        SONG        '歌
        TRAP        '罠
        SKILL       'とくぎのうりょく
        OTHER       'なんでも
    End Enum

End Class
