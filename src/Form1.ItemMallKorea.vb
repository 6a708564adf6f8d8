Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

    ''' <summary>
    ''' Looks up ItemName in the shop table, then shows and stores the matching image. Each row
    ''' holds an item name, the sprite file's base name, and the image index within that file.
    ''' </summary>
    Public Sub GetItemMall()
        Dim colList As Integer
        Dim strSpriteName As String
        Dim wkIndex As Integer
        Dim intColIndex As Integer
        Dim objList(,) As Object

        ' The second bound of 2 gives three columns per row. The count on the colList line depends
        ' on this width.
        ReDim objList(75, 2)

        ' Indexes restart at 0 for each sprite file, and rows for one file need not be contiguous.
        ' Web12item resumes at 27 further down, so a new row takes the next unused index for its
        ' file, not its row number.
        objList(0, 0) = "オーク召喚書"
        objList(0, 1) = "Web10item"
        objList(0, 2) = 0
        objList(1, 0) = "コウアトル召喚書"
        objList(1, 1) = "Web10item"
        objList(1, 2) = 1
        objList(2, 0) = "マンティコア召喚書"
        objList(2, 1) = "Web10item"
        objList(2, 2) = 2
        objList(3, 0) = "サラマンダー召喚書"
        objList(3, 1) = "Web10item"
        objList(3, 2) = 3
        objList(4, 0) = "イエティ召喚書"
        objList(4, 1) = "Web10item"
        objList(4, 2) = 4
        objList(5, 0) = "ナーガ召喚書"
        objList(5, 1) = "Web10item"
        objList(5, 2) = 5
        objList(6, 0) = "フロストナーガ召喚書"
        objList(6, 1) = "Web10item"
        objList(6, 2) = 6
        objList(7, 0) = "ワーム召喚書"
        objList(7, 1) = "Web10item"
        objList(7, 2) = 7
        objList(8, 0) = "ヒドラ召喚書"
        objList(8, 1) = "Web10item"
        objList(8, 2) = 8
        objList(9, 0) = "ウンディーネ召喚書"
        objList(9, 1) = "Web10item"
        objList(9, 2) = 9
        objList(10, 0) = "ドラゴンゾンビ召喚書"
        objList(10, 1) = "Web10item"
        objList(10, 2) = 10
        objList(11, 0) = "ベノムドラゴン召喚書"
        objList(11, 1) = "Web10item"
        objList(11, 2) = 11
        objList(12, 0) = "レッドドラゴン召喚書"
        objList(12, 1) = "Web10item"
        objList(12, 2) = 12
        objList(13, 0) = "ゴールドドラゴン召喚書"
        objList(13, 1) = "Web10item"
        objList(13, 2) = 13
        objList(14, 0) = "髪型変更券"
        objList(14, 1) = "Web11item"
        objList(14, 2) = 0
        objList(15, 0) = "力の玉初期化券"
        objList(15, 1) = "Web11item"
        objList(15, 2) = 1
        objList(16, 0) = "HP初期化券"
        objList(16, 1) = "Web11item"
        objList(16, 2) = 2
        objList(17, 0) = "MP初期化券"
        objList(17, 1) = "Web11item"
        objList(17, 2) = 3
        objList(18, 0) = "SP初期化券"
        objList(18, 1) = "Web11item"
        objList(18, 2) = 4
        objList(19, 0) = "火竜の角"
        objList(19, 1) = "Web11item"
        objList(19, 2) = 5
        objList(20, 0) = "火竜の尻尾"
        objList(20, 1) = "Web11item"
        objList(20, 2) = 6
        objList(21, 0) = "レッドシールド交換券"
        objList(21, 1) = "Web11item"
        objList(21, 2) = 7
        objList(22, 0) = "力の玉1個交換券"
        objList(22, 1) = "Web11item"
        objList(22, 2) = 8
        objList(23, 0) = "パーティ経験値増タイマー"
        objList(23, 1) = "Web12item"
        objList(23, 2) = 0
        objList(24, 0) = "ギルド経験値増タイマー"
        objList(24, 1) = "Web12item"
        objList(24, 2) = 1
        objList(25, 0) = "パーティランス増タイマー"
        objList(25, 1) = "Web12item"
        objList(25, 2) = 2
        objList(26, 0) = "ギルドランス増タイマー"
        objList(26, 1) = "Web12item"
        objList(26, 2) = 3
        objList(27, 0) = "スキン(A)"
        objList(27, 1) = "Web12item"
        objList(27, 2) = 4
        objList(28, 0) = "スキン(B)"
        objList(28, 1) = "Web12item"
        objList(28, 2) = 5
        objList(29, 0) = "スキン(C)"
        objList(29, 1) = "Web12item"
        objList(29, 2) = 6
        objList(30, 0) = "スキン(D)"
        objList(30, 1) = "Web12item"
        objList(30, 2) = 7
        objList(31, 0) = "スキン(E)"
        objList(31, 1) = "Web12item"
        objList(31, 2) = 8
        objList(32, 0) = "感情表現"
        objList(32, 1) = "Web12item"
        objList(32, 2) = 9
        objList(33, 0) = "ラインハート"
        objList(33, 1) = "Web12item"
        objList(33, 2) = 10
        objList(34, 0) = "銀昇竜五段雷"
        objList(34, 1) = "Web12item"
        objList(34, 2) = 11
        objList(35, 0) = "虎の尾万段雷"
        objList(35, 1) = "Web12item"
        objList(35, 2) = 12
        objList(36, 0) = "スキン(F)"
        objList(36, 1) = "Web12item"
        objList(36, 2) = 13
        objList(37, 0) = "経験値増量タイマー(+20%,1日)"
        objList(37, 1) = "Web12item"
        objList(37, 2) = 14
        objList(38, 0) = "経験値増量タイマー(+50%,1日)"
        objList(38, 1) = "Web12item"
        objList(38, 2) = 15
        objList(39, 0) = "経験値増量タイマー(+100%,1日)"
        objList(39, 1) = "Web12item"
        objList(39, 2) = 16
        objList(40, 0) = "経験値増量タイマー(+20%,7日)"
        objList(40, 1) = "Web12item"
        objList(40, 2) = 17
        objList(41, 0) = "経験値増量タイマー(+50%,7日)"
        objList(41, 1) = "Web12item"
        objList(41, 2) = 18
        objList(42, 0) = "経験値増量タイマー(+100%,7日)"
        objList(42, 1) = "Web12item"
        objList(42, 2) = 19
        objList(43, 0) = "経験値増量タイマー(+20%,30日)"
        objList(43, 1) = "Web12item"
        objList(43, 2) = 20
        objList(44, 0) = "経験値増量タイマー(+50%,30日)"
        objList(44, 1) = "Web12item"
        objList(44, 2) = 21
        objList(45, 0) = "経験値増量タイマー(+100%,30日)"
        objList(45, 1) = "Web12item"
        objList(45, 2) = 22
        objList(46, 0) = "天使の祈り(1日)"
        objList(46, 1) = "Web12item"
        objList(46, 2) = 23
        objList(47, 0) = "天使の祈り(7日)"
        objList(47, 1) = "Web12item"
        objList(47, 2) = 24
        objList(48, 0) = "天使の祈り(15日)"
        objList(48, 1) = "Web12item"
        objList(48, 2) = 25
        objList(49, 0) = "天使の祈り(30日)"
        objList(49, 1) = "Web12item"
        objList(49, 2) = 26
        objList(50, 0) = "武器耐久力増加薬"
        objList(50, 1) = "Web13item"
        objList(50, 2) = 0
        objList(51, 0) = "武器耐久力修理薬"
        objList(51, 1) = "Web13item"
        objList(51, 2) = 1
        objList(52, 0) = "服鎧耐久力増加薬"
        objList(52, 1) = "Web13item"
        objList(52, 2) = 2
        objList(53, 0) = "服鎧耐久力回復薬"
        objList(53, 1) = "Web13item"
        objList(53, 2) = 3
        objList(54, 0) = "万能薬"
        objList(54, 1) = "Web13item"
        objList(54, 2) = 4
        objList(55, 0) = "命の贈り物"
        objList(55, 1) = "Web13item"
        objList(55, 2) = 5
        objList(56, 0) = "武器耐久力増加1回薬"
        objList(56, 1) = "Web13item"
        objList(56, 2) = 6
        objList(57, 0) = "武器耐久力修理1回薬"
        objList(57, 1) = "Web13item"
        objList(57, 2) = 7
        objList(58, 0) = "服鎧耐久力増加1回薬"
        objList(58, 1) = "Web13item"
        objList(58, 2) = 8
        objList(59, 0) = "服鎧耐久力回復1回薬"
        objList(59, 1) = "Web13item"
        objList(59, 2) = 9
        objList(60, 0) = "エンドレスハート"
        objList(60, 1) = "Web12item"
        objList(60, 2) = 27
        objList(61, 0) = "昇り竜"
        objList(61, 1) = "Web12item"
        objList(61, 2) = 28
        objList(62, 0) = "無限虎の尾万段雷"
        objList(62, 1) = "Web12item"
        objList(62, 2) = 29
        objList(63, 0) = "無限スキン(A)"
        objList(63, 1) = "Web12item"
        objList(63, 2) = 30
        objList(64, 0) = "無限スキン(B)"
        objList(64, 1) = "Web12item"
        objList(64, 2) = 31
        objList(65, 0) = "無限スキン(C)"
        objList(65, 1) = "Web12item"
        objList(65, 2) = 32
        objList(66, 0) = "無限スキン(D)"
        objList(66, 1) = "Web12item"
        objList(66, 2) = 33
        objList(67, 0) = "無限スキン(E)"
        objList(67, 1) = "Web12item"
        objList(67, 2) = 34
        objList(68, 0) = "どこでも倉庫"
        objList(68, 1) = "Web12item"
        objList(68, 2) = 35
        objList(69, 0) = "どこでも倉庫(7日)"
        objList(69, 1) = "Web12item"
        objList(69, 2) = 36
        objList(70, 0) = "どこでも倉庫(30日)"
        objList(70, 1) = "Web12item"
        objList(70, 2) = 37
        objList(71, 0) = "命の贈り物(複数)(仮称)"
        objList(71, 1) = "Web13item"
        objList(71, 2) = 10
        objList(72, 0) = "金竜の角"
        objList(72, 1) = "Web11item"
        objList(72, 2) = 81
        objList(73, 0) = "経験値増量タイマー(+150%,1日)"
        objList(73, 1) = "Web12item"
        objList(73, 2) = 38
        objList(74, 0) = "経験値増量タイマー(+150%,7日)"
        objList(74, 1) = "Web12item"
        objList(74, 2) = 39
        objList(75, 0) = "経験値増量タイマー(+150%,30日)"
        objList(75, 1) = "Web12item"
        objList(75, 2) = 40

        ' Rows are derived from the total element count. For example, 76 rows × 3 columns = 228,
        ' 228 \ 3 = 76, and 76 - 1 = 75 is the last row. The divisor must match the column count.
        colList = objList.Length \ 3 - 1

        ' An empty ItemName leaves the preview slot and SpriteName exactly as they were.
        strSpriteName = ""
        If ItemName = "" Then
            Exit Sub
        End If

        ' The match is an exact, case-sensitive string compare. With duplicate names, the first
        ' row wins.
        For wkIndex = 0 To colList
            If objList(wkIndex, 0).ToString() = ItemName Then
                strSpriteName = objList(wkIndex, 1).ToString()
                intColIndex = CInt(objList(wkIndex, 2))
                Exit For
            End If
        Next

        ' If no row matched, the base name is empty and intColIndex keeps its default of 0. The
        ' display call and preview slot still receive that path and index.
        SpriteName = InstallPath + "Data\" + strSpriteName + SpriteExtension
        GodiusCollectionMain(SpriteName, intColIndex)
        ' The stored preview always mirrors what was just passed for display, so the two stay in
        ' step.
        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = intColIndex
    End Sub

    ''' <summary>
    ''' Looks up ItemName in the event-item table. Every entry lives in a single fixed sprite file,
    ''' so each row holds only a name and an image index.
    ''' </summary>
    Public Sub GetItemKorea()
        Dim wkIndex As Integer
        Dim intColIndex As Integer
        Dim colList As Integer
        Dim objList(,) As Object

        ' The second bound of 1 gives two columns per row, which the divisor on the colList line
        ' relies on.
        ReDim objList(45, 1)

        ' Indexes start at 2 and jump from 43 to 52. Each value is a position in
        ' eventitem.spr.NCS, not a row number.
        objList(0, 0) = "クーポン"
        objList(0, 1) = 2
        objList(1, 0) = "ポイント"
        objList(1, 1) = 3
        objList(2, 0) = "文字1"
        objList(2, 1) = 4
        objList(3, 0) = "文字2"
        objList(3, 1) = 5
        objList(4, 0) = "文字3"
        objList(4, 1) = 6
        objList(5, 0) = "文字4"
        objList(5, 1) = 7
        objList(6, 0) = "文字5"
        objList(6, 1) = 8
        objList(7, 0) = "鱗"
        objList(7, 1) = 9
        objList(8, 0) = "くもの巣"
        objList(8, 1) = 10
        objList(9, 0) = "蛙卵"
        objList(9, 1) = 11
        objList(10, 0) = "蝶卵"
        objList(10, 1) = 12
        objList(11, 0) = "カマキリ青虫"
        objList(11, 1) = 13
        objList(12, 0) = "蝉青虫"
        objList(12, 1) = 14
        objList(13, 0) = "かみきりむし青虫"
        objList(13, 1) = 15
        objList(14, 0) = "イナゴ卵"
        objList(14, 1) = 16
        objList(15, 0) = "地図1"
        objList(15, 1) = 17
        objList(16, 0) = "地図2"
        objList(16, 1) = 18
        objList(17, 0) = "地図3"
        objList(17, 1) = 19
        objList(18, 0) = "地図4"
        objList(18, 1) = 20
        objList(19, 0) = "地図5"
        objList(19, 1) = 21
        objList(20, 0) = "地図6"
        objList(20, 1) = 22
        objList(21, 0) = "地図7"
        objList(21, 1) = 23
        objList(22, 0) = "地図8"
        objList(22, 1) = 24
        objList(23, 0) = "地図9"
        objList(23, 1) = 25
        objList(24, 0) = "地図10"
        objList(24, 1) = 26
        objList(25, 0) = "地図11"
        objList(25, 1) = 27
        objList(26, 0) = "地図12"
        objList(26, 1) = 28
        objList(27, 0) = "地図13"
        objList(27, 1) = 29
        objList(28, 0) = "地図14"
        objList(28, 1) = 30
        objList(29, 0) = "地図15"
        objList(29, 1) = 31
        objList(30, 0) = "地図16"
        objList(30, 1) = 32
        objList(31, 0) = "地図17"
        objList(31, 1) = 33
        objList(32, 0) = "地図18"
        objList(32, 1) = 34
        objList(33, 0) = "地図19"
        objList(33, 1) = 35
        objList(34, 0) = "地図20"
        objList(34, 1) = 36
        objList(35, 0) = "赤懐"
        objList(35, 1) = 37
        objList(36, 0) = "だいだい色懐"
        objList(36, 1) = 38
        objList(37, 0) = "イエロ－懐"
        objList(37, 1) = 39
        objList(38, 0) = "プール色懐"
        objList(38, 1) = 40
        objList(39, 0) = "青懐"
        objList(39, 1) = 41
        objList(40, 0) = "藍懐"
        objList(40, 1) = 42
        objList(41, 0) = "紫懐"
        objList(41, 1) = 43
        objList(42, 0) = "ゾングハンス"
        objList(42, 1) = 52
        objList(43, 0) = "ご飯"
        objList(43, 1) = 53
        objList(44, 0) = "餠"
        objList(44, 1) = 54
        objList(45, 0) = "豚頭"
        objList(45, 1) = 55

        ' For example, 46 rows × 2 columns = 92, 92 \ 2 = 46, and 46 - 1 = 45 is the last row.
        colList = objList.Length \ 2 - 1

        ' An empty name leaves SpriteName and the preview slot unchanged.
        If ItemName = "" Then
            Exit Sub
        End If

        ' First exact match wins. With no match, intColIndex stays 0, and image 0 of the file is
        ' still shown and stored.
        For wkIndex = 0 To colList
            If objList(wkIndex, 0).ToString() = ItemName Then
                intColIndex = CInt(objList(wkIndex, 1))
                Exit For
            End If
        Next

        ' The file name is fixed here, so SpriteExtension has no effect on this lookup.
        SpriteName = InstallPath + "Data\eventitem.spr.NCS"
        GodiusCollectionMain(SpriteName, intColIndex)
        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = intColIndex
    End Sub

End Class
