' Looks up the item name held in ItemName in hard-coded name tables to find a sprite file and an
' image index inside it, then shows that image and records it as the ITEM tab's preview.
' GetItemMall maps each name to one of several Web1x item files plus an index, while GetItemKorea
' maps names to indexes within one fixed event item file. Both read the shared ItemName and
' InstallPath fields and write SpriteName. Each then passes the path and index to
' GodiusCollectionMain and stores the same pair in the PreViewFile and PreViewIndex slots for
' TAB_CONTROL_INDEX.ITEM. Neither method does anything when ItemName is empty.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

    ''' <summary>
    ''' Builds the table on every call, finds the first row whose name equals ItemName, and joins
    ''' InstallPath, the Data folder, the row's file base name and SpriteExtension into a sprite
    ''' path. For example, ItemName "髪型変更券" matches row 14, giving ItemFile "Web11item" and
    ''' ItemIndex 0. SpriteName then becomes InstallPath + "Data\Web11item" + SpriteExtension, and
    ''' image 0 of that file is shown.
    ''' </summary>
    Public Sub GetItemMall()
        Dim ItemCount As Integer
        Dim ItemFile As String
        Dim I As Integer
        Dim ItemIndex As Integer
        ' Object elements let each row hold two strings and an integer; the index column is read
        ' back through CInt.
        Dim ItemList(,) As Object

        ' The second bound of 2 gives three columns per row. The count on the ItemCount line depends
        ' on this width.
        ReDim ItemList(75, 2)

        ' Each row holds a name, a sprite file base name and an image index within that file. The
        ' index counts within its own file, so it restarts at 0 whenever the file column changes,
        ' as at rows 14, 23 and 50.
        ItemList(0, 0) = "オーク召喚書"
        ItemList(0, 1) = "Web10item"
        ItemList(0, 2) = 0
        ItemList(1, 0) = "コウアトル召喚書"
        ItemList(1, 1) = "Web10item"
        ItemList(1, 2) = 1
        ItemList(2, 0) = "マンティコア召喚書"
        ItemList(2, 1) = "Web10item"
        ItemList(2, 2) = 2
        ItemList(3, 0) = "サラマンダー召喚書"
        ItemList(3, 1) = "Web10item"
        ItemList(3, 2) = 3
        ItemList(4, 0) = "イエティ召喚書"
        ItemList(4, 1) = "Web10item"
        ItemList(4, 2) = 4
        ItemList(5, 0) = "ナーガ召喚書"
        ItemList(5, 1) = "Web10item"
        ItemList(5, 2) = 5
        ItemList(6, 0) = "フロストナーガ召喚書"
        ItemList(6, 1) = "Web10item"
        ItemList(6, 2) = 6
        ItemList(7, 0) = "ワーム召喚書"
        ItemList(7, 1) = "Web10item"
        ItemList(7, 2) = 7
        ItemList(8, 0) = "ヒドラ召喚書"
        ItemList(8, 1) = "Web10item"
        ItemList(8, 2) = 8
        ItemList(9, 0) = "ウンディーネ召喚書"
        ItemList(9, 1) = "Web10item"
        ItemList(9, 2) = 9
        ItemList(10, 0) = "ドラゴンゾンビ召喚書"
        ItemList(10, 1) = "Web10item"
        ItemList(10, 2) = 10
        ItemList(11, 0) = "ベノムドラゴン召喚書"
        ItemList(11, 1) = "Web10item"
        ItemList(11, 2) = 11
        ItemList(12, 0) = "レッドドラゴン召喚書"
        ItemList(12, 1) = "Web10item"
        ItemList(12, 2) = 12
        ItemList(13, 0) = "ゴールドドラゴン召喚書"
        ItemList(13, 1) = "Web10item"
        ItemList(13, 2) = 13
        ' Web11item images start here at index 0, the same number that named image 0 of Web10item,
        ' so the file column is what tells the two apart.
        ItemList(14, 0) = "髪型変更券"
        ItemList(14, 1) = "Web11item"
        ItemList(14, 2) = 0
        ItemList(15, 0) = "力の玉初期化券"
        ItemList(15, 1) = "Web11item"
        ItemList(15, 2) = 1
        ItemList(16, 0) = "HP初期化券"
        ItemList(16, 1) = "Web11item"
        ItemList(16, 2) = 2
        ItemList(17, 0) = "MP初期化券"
        ItemList(17, 1) = "Web11item"
        ItemList(17, 2) = 3
        ItemList(18, 0) = "SP初期化券"
        ItemList(18, 1) = "Web11item"
        ItemList(18, 2) = 4
        ItemList(19, 0) = "火竜の角"
        ItemList(19, 1) = "Web11item"
        ItemList(19, 2) = 5
        ItemList(20, 0) = "火竜の尻尾"
        ItemList(20, 1) = "Web11item"
        ItemList(20, 2) = 6
        ItemList(21, 0) = "レッドシールド交換券"
        ItemList(21, 1) = "Web11item"
        ItemList(21, 2) = 7
        ItemList(22, 0) = "力の玉1個交換券"
        ItemList(22, 1) = "Web11item"
        ItemList(22, 2) = 8
        ItemList(23, 0) = "パーティ経験値増タイマー"
        ItemList(23, 1) = "Web12item"
        ItemList(23, 2) = 0
        ItemList(24, 0) = "ギルド経験値増タイマー"
        ItemList(24, 1) = "Web12item"
        ItemList(24, 2) = 1
        ItemList(25, 0) = "パーティランス増タイマー"
        ItemList(25, 1) = "Web12item"
        ItemList(25, 2) = 2
        ItemList(26, 0) = "ギルドランス増タイマー"
        ItemList(26, 1) = "Web12item"
        ItemList(26, 2) = 3
        ItemList(27, 0) = "スキン(A)"
        ItemList(27, 1) = "Web12item"
        ItemList(27, 2) = 4
        ItemList(28, 0) = "スキン(B)"
        ItemList(28, 1) = "Web12item"
        ItemList(28, 2) = 5
        ItemList(29, 0) = "スキン(C)"
        ItemList(29, 1) = "Web12item"
        ItemList(29, 2) = 6
        ItemList(30, 0) = "スキン(D)"
        ItemList(30, 1) = "Web12item"
        ItemList(30, 2) = 7
        ItemList(31, 0) = "スキン(E)"
        ItemList(31, 1) = "Web12item"
        ItemList(31, 2) = 8
        ItemList(32, 0) = "感情表現"
        ItemList(32, 1) = "Web12item"
        ItemList(32, 2) = 9
        ItemList(33, 0) = "ラインハート"
        ItemList(33, 1) = "Web12item"
        ItemList(33, 2) = 10
        ItemList(34, 0) = "銀昇竜五段雷"
        ItemList(34, 1) = "Web12item"
        ItemList(34, 2) = 11
        ItemList(35, 0) = "虎の尾万段雷"
        ItemList(35, 1) = "Web12item"
        ItemList(35, 2) = 12
        ItemList(36, 0) = "スキン(F)"
        ItemList(36, 1) = "Web12item"
        ItemList(36, 2) = 13
        ItemList(37, 0) = "経験値増量タイマー(+20%,1日)"
        ItemList(37, 1) = "Web12item"
        ItemList(37, 2) = 14
        ItemList(38, 0) = "経験値増量タイマー(+50%,1日)"
        ItemList(38, 1) = "Web12item"
        ItemList(38, 2) = 15
        ItemList(39, 0) = "経験値増量タイマー(+100%,1日)"
        ItemList(39, 1) = "Web12item"
        ItemList(39, 2) = 16
        ItemList(40, 0) = "経験値増量タイマー(+20%,7日)"
        ItemList(40, 1) = "Web12item"
        ItemList(40, 2) = 17
        ItemList(41, 0) = "経験値増量タイマー(+50%,7日)"
        ItemList(41, 1) = "Web12item"
        ItemList(41, 2) = 18
        ItemList(42, 0) = "経験値増量タイマー(+100%,7日)"
        ItemList(42, 1) = "Web12item"
        ItemList(42, 2) = 19
        ItemList(43, 0) = "経験値増量タイマー(+20%,30日)"
        ItemList(43, 1) = "Web12item"
        ItemList(43, 2) = 20
        ItemList(44, 0) = "経験値増量タイマー(+50%,30日)"
        ItemList(44, 1) = "Web12item"
        ItemList(44, 2) = 21
        ItemList(45, 0) = "経験値増量タイマー(+100%,30日)"
        ItemList(45, 1) = "Web12item"
        ItemList(45, 2) = 22
        ItemList(46, 0) = "天使の祈り(1日)"
        ItemList(46, 1) = "Web12item"
        ItemList(46, 2) = 23
        ItemList(47, 0) = "天使の祈り(7日)"
        ItemList(47, 1) = "Web12item"
        ItemList(47, 2) = 24
        ItemList(48, 0) = "天使の祈り(15日)"
        ItemList(48, 1) = "Web12item"
        ItemList(48, 2) = 25
        ItemList(49, 0) = "天使の祈り(30日)"
        ItemList(49, 1) = "Web12item"
        ItemList(49, 2) = 26
        ' Web13item rows run from index 0 to 9 here, and index 10 for this file appears later at
        ' row 71.
        ItemList(50, 0) = "武器耐久力増加薬"
        ItemList(50, 1) = "Web13item"
        ItemList(50, 2) = 0
        ItemList(51, 0) = "武器耐久力修理薬"
        ItemList(51, 1) = "Web13item"
        ItemList(51, 2) = 1
        ItemList(52, 0) = "服鎧耐久力増加薬"
        ItemList(52, 1) = "Web13item"
        ItemList(52, 2) = 2
        ItemList(53, 0) = "服鎧耐久力回復薬"
        ItemList(53, 1) = "Web13item"
        ItemList(53, 2) = 3
        ItemList(54, 0) = "万能薬"
        ItemList(54, 1) = "Web13item"
        ItemList(54, 2) = 4
        ItemList(55, 0) = "命の贈り物"
        ItemList(55, 1) = "Web13item"
        ItemList(55, 2) = 5
        ItemList(56, 0) = "武器耐久力増加1回薬"
        ItemList(56, 1) = "Web13item"
        ItemList(56, 2) = 6
        ItemList(57, 0) = "武器耐久力修理1回薬"
        ItemList(57, 1) = "Web13item"
        ItemList(57, 2) = 7
        ItemList(58, 0) = "服鎧耐久力増加1回薬"
        ItemList(58, 1) = "Web13item"
        ItemList(58, 2) = 8
        ItemList(59, 0) = "服鎧耐久力回復1回薬"
        ItemList(59, 1) = "Web13item"
        ItemList(59, 2) = 9
        ' Rows 60 to 70 return to Web12item and continue its numbering from 27, after rows 46 to
        ' 49 reached 26. Rows in the table are not grouped by file, so the index has to be read
        ' per row rather than inferred from position.
        ItemList(60, 0) = "エンドレスハート"
        ItemList(60, 1) = "Web12item"
        ItemList(60, 2) = 27
        ItemList(61, 0) = "昇り竜"
        ItemList(61, 1) = "Web12item"
        ItemList(61, 2) = 28
        ItemList(62, 0) = "無限虎の尾万段雷"
        ItemList(62, 1) = "Web12item"
        ItemList(62, 2) = 29
        ItemList(63, 0) = "無限スキン(A)"
        ItemList(63, 1) = "Web12item"
        ItemList(63, 2) = 30
        ItemList(64, 0) = "無限スキン(B)"
        ItemList(64, 1) = "Web12item"
        ItemList(64, 2) = 31
        ItemList(65, 0) = "無限スキン(C)"
        ItemList(65, 1) = "Web12item"
        ItemList(65, 2) = 32
        ItemList(66, 0) = "無限スキン(D)"
        ItemList(66, 1) = "Web12item"
        ItemList(66, 2) = 33
        ItemList(67, 0) = "無限スキン(E)"
        ItemList(67, 1) = "Web12item"
        ItemList(67, 2) = 34
        ItemList(68, 0) = "どこでも倉庫"
        ItemList(68, 1) = "Web12item"
        ItemList(68, 2) = 35
        ItemList(69, 0) = "どこでも倉庫(7日)"
        ItemList(69, 1) = "Web12item"
        ItemList(69, 2) = 36
        ItemList(70, 0) = "どこでも倉庫(30日)"
        ItemList(70, 1) = "Web12item"
        ItemList(70, 2) = 37
        ItemList(71, 0) = "命の贈り物(複数)(仮称)"
        ItemList(71, 1) = "Web13item"
        ItemList(71, 2) = 10
        ' This row's index, 81, stands apart from the other Web11item indexes, which run 0 to 8.
        ' The lookup passes whatever number is stored straight to the display call.
        ItemList(72, 0) = "金竜の角"
        ItemList(72, 1) = "Web11item"
        ItemList(72, 2) = 81
        ' Web12item numbering resumes at 38, following the 37 at row 70.
        ItemList(73, 0) = "経験値増量タイマー(+150%,1日)"
        ItemList(73, 1) = "Web12item"
        ItemList(73, 2) = 38
        ItemList(74, 0) = "経験値増量タイマー(+150%,7日)"
        ItemList(74, 1) = "Web12item"
        ItemList(74, 2) = 39
        ItemList(75, 0) = "経験値増量タイマー(+150%,30日)"
        ItemList(75, 1) = "Web12item"
        ItemList(75, 2) = 40

        ' Length counts every cell, so dividing by the column count gives the number of rows, and
        ' subtracting 1 gives the last row index. Here 76 rows × 3 = 228 cells, 228 \ 3 = 76, and
        ' 76 - 1 = 75, the loop's upper bound.
        ItemCount = ItemList.Length \ 3 - 1

        ItemFile = ""
        ' On an empty name the method returns before touching SpriteName or either preview slot,
        ' so whatever item was recorded earlier stays in place.
        If ItemName = "" Then
            Exit Sub
        End If

        For I = 0 To ItemCount
            ' The first row whose name equals ItemName ends the loop, so if two rows shared a
            ' name, only the earlier one could ever be returned.
            If ItemList(I, 0).ToString() = ItemName Then
                ItemFile = ItemList(I, 1).ToString()
                ' CInt turns the boxed Object back into an Integer for the display call and the
                ' preview slot.
                ItemIndex = CInt(ItemList(I, 2))
                Exit For
            End If
        Next

        ' If no row matched, the base name is empty and ItemIndex keeps its default of 0. The
        ' display call and preview slot still receive that path and index.
        SpriteName = InstallPath + "Data\" + ItemFile + SpriteExtension
        ' The display call runs before the preview slots are written, and both receive the same
        ' path and index.
        GodiusCollectionMain(SpriteName, ItemIndex)
        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = ItemIndex
    End Sub

    ''' <summary>
    ''' Works like GetItemMall, but every item here lives in one sprite file, so each row needs only
    ''' a name and an image index. The path is fixed at InstallPath + "Data\eventitem.spr.NCS" and
    ''' does not use SpriteExtension.
    ''' </summary>
    Public Sub GetItemKorea()
        Dim I As Integer
        Dim ItemIndex As Integer
        Dim ItemCount As Integer
        Dim ItemList(,) As Object

        ' The second bound of 1 gives two columns per row, which the divisor on the ItemCount line
        ' relies on.
        ReDim ItemList(45, 1)

        ' Columns are the name and the image index in eventitem.spr.NCS. Indexes begin at 2, so
        ' images 0 and 1 of that file cannot be reached by name, although the no-match case still
        ' shows image 0.
        ItemList(0, 0) = "クーポン"
        ItemList(0, 1) = 2
        ItemList(1, 0) = "ポイント"
        ItemList(1, 1) = 3
        ItemList(2, 0) = "文字1"
        ItemList(2, 1) = 4
        ItemList(3, 0) = "文字2"
        ItemList(3, 1) = 5
        ItemList(4, 0) = "文字3"
        ItemList(4, 1) = 6
        ItemList(5, 0) = "文字4"
        ItemList(5, 1) = 7
        ItemList(6, 0) = "文字5"
        ItemList(6, 1) = 8
        ItemList(7, 0) = "鱗"
        ItemList(7, 1) = 9
        ItemList(8, 0) = "くもの巣"
        ItemList(8, 1) = 10
        ItemList(9, 0) = "蛙卵"
        ItemList(9, 1) = 11
        ItemList(10, 0) = "蝶卵"
        ItemList(10, 1) = 12
        ItemList(11, 0) = "カマキリ青虫"
        ItemList(11, 1) = 13
        ItemList(12, 0) = "蝉青虫"
        ItemList(12, 1) = 14
        ItemList(13, 0) = "かみきりむし青虫"
        ItemList(13, 1) = 15
        ItemList(14, 0) = "イナゴ卵"
        ItemList(14, 1) = 16
        ItemList(15, 0) = "地図1"
        ItemList(15, 1) = 17
        ItemList(16, 0) = "地図2"
        ItemList(16, 1) = 18
        ItemList(17, 0) = "地図3"
        ItemList(17, 1) = 19
        ItemList(18, 0) = "地図4"
        ItemList(18, 1) = 20
        ItemList(19, 0) = "地図5"
        ItemList(19, 1) = 21
        ItemList(20, 0) = "地図6"
        ItemList(20, 1) = 22
        ItemList(21, 0) = "地図7"
        ItemList(21, 1) = 23
        ItemList(22, 0) = "地図8"
        ItemList(22, 1) = 24
        ItemList(23, 0) = "地図9"
        ItemList(23, 1) = 25
        ItemList(24, 0) = "地図10"
        ItemList(24, 1) = 26
        ItemList(25, 0) = "地図11"
        ItemList(25, 1) = 27
        ItemList(26, 0) = "地図12"
        ItemList(26, 1) = 28
        ItemList(27, 0) = "地図13"
        ItemList(27, 1) = 29
        ItemList(28, 0) = "地図14"
        ItemList(28, 1) = 30
        ItemList(29, 0) = "地図15"
        ItemList(29, 1) = 31
        ItemList(30, 0) = "地図16"
        ItemList(30, 1) = 32
        ItemList(31, 0) = "地図17"
        ItemList(31, 1) = 33
        ItemList(32, 0) = "地図18"
        ItemList(32, 1) = 34
        ItemList(33, 0) = "地図19"
        ItemList(33, 1) = 35
        ItemList(34, 0) = "地図20"
        ItemList(34, 1) = 36
        ItemList(35, 0) = "赤懐"
        ItemList(35, 1) = 37
        ItemList(36, 0) = "だいだい色懐"
        ItemList(36, 1) = 38
        ItemList(37, 0) = "イエロ－懐"
        ItemList(37, 1) = 39
        ItemList(38, 0) = "プール色懐"
        ItemList(38, 1) = 40
        ItemList(39, 0) = "青懐"
        ItemList(39, 1) = 41
        ItemList(40, 0) = "藍懐"
        ItemList(40, 1) = 42
        ItemList(41, 0) = "紫懐"
        ItemList(41, 1) = 43
        ' Indexes jump from 43 to 52 here, so images 44 to 51 have no name in this table.
        ItemList(42, 0) = "ゾングハンス"
        ItemList(42, 1) = 52
        ItemList(43, 0) = "ご飯"
        ItemList(43, 1) = 53
        ItemList(44, 0) = "餠"
        ItemList(44, 1) = 54
        ItemList(45, 0) = "豚頭"
        ItemList(45, 1) = 55

        ' Here 46 rows × 2 = 92 cells, 92 \ 2 = 46, and 46 - 1 = 45, the last row index used as
        ' the loop bound.
        ItemCount = ItemList.Length \ 2 - 1

        ' As in GetItemMall, an empty name leaves SpriteName and the ITEM preview slots holding
        ' their previous values.
        If ItemName = "" Then
            Exit Sub
        End If

        ' First exact match wins. With no match, ItemIndex stays 0, and image 0 of the file is
        ' still shown and stored.
        For I = 0 To ItemCount
            If ItemList(I, 0).ToString() = ItemName Then
                ItemIndex = CInt(ItemList(I, 1))
                Exit For
            End If
        Next

        ' The same file is used whether or not a name matched; only the index varies.
        SpriteName = InstallPath + "Data\eventitem.spr.NCS"
        GodiusCollectionMain(SpriteName, ItemIndex)
        ' This writes the same ITEM slot that GetItemMall fills, so whichever of the two methods
        ' ran last decides the stored preview.
        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = ItemIndex
    End Sub

End Class
