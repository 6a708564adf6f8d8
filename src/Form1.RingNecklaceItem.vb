' Maps a display name chosen in the UI to a sprite number inside a sprite file and hands both to
' GodiusCollectionMain for display. Each lookup routine holds its own table of name and sprite
' number pairs and scans it for the current EquipmentName or ItemName. It then builds the sprite
' file path from InstallPath and stores that path and number in PreViewFile and PreViewIndex under
' its tab's slot. GetItem is the entry point for the item tab: it copies the selected text of the
' combo box that raised the change into ItemName, then calls the matching routine. Rings and
' necklaces share the eitem sprite file, while medicines use hitem.
Imports System.Environment
Imports System.Security.AccessControl

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resolves EquipmentName against the table below, so the caller must set EquipmentName before
    ''' calling.
    ''' </summary>
    Public Sub GetEquipmentRing()
        Dim Index As Integer
        Dim SpriteIndex As Integer
        Dim MaxIndex As Integer

        ' An empty name leaves SpriteName and both preview slots untouched, so the previous
        ' preview stays in place.
        If EquipmentName = "" Then
            Exit Sub
        End If

        ' Each row pairs a name with its sprite number in eitem.spr.NCS. The rows need not be in
        ' numeric order because the scan below is linear, and if a name appeared twice the first
        ' row would win.
        Dim Ring As Object(,) = New Object(,) {{"チャットリング", 13}, {"攻撃の指輪", 16}, {"防御の指輪", 17}, {"炎保護の指輪", 18}, {"氷保護の指輪", 19}, {"炎の指輪", 20}, {"氷の指輪", 21}, {"幸運の指輪", 22}, {"信念の指輪", 23}, {"手さばきの指輪", 24}, {"風の指輪", 25}, {"霧の指輪", 26}, {"援護の指輪", 27}, {"警告の指輪", 28}, {"狂乱の指輪", 29}, {"必殺の指輪", 30}, {"破壊の指輪", 31}, {"回復の指輪", 32}, {"魔法の指輪", 33}, {"移動の指輪", 74}, {"激情の指輪", 85}, {"破砕の指輪", 86}, {"堅固の指輪", 87}, {"護衛の指輪", 88}, _
         {"ウェルリンの指輪（炎）", 89}, {"ウェルリンの指輪（氷）", 90}, {"カイルの指輪（炎）", 91}, {"カイルの指輪（氷）", 92}, {"魔法保護の指輪", 93}, {"エブリンの指輪", 103}, {"エチリンの指輪", 104}, _
         {"攻撃の指輪（店）", 107}, {"防御の指輪（店）", 108}, {"炎保護の指輪（店）", 109}, {"氷保護の指輪（店）", 110}, {"信念の指輪（店）", 111}, {"風の指輪（店）", 112}, {"霧の指輪（店）", 113}, _
         {"暗黒の指輪（炎）", 149}, {"暗黒の指輪（氷）", 150}, {"暗黒の指輪（魔）", 151}, {"暗黒の指輪（聖）", 152}, {"暗黒の指輪（撃）", 153}, _
         {"必殺の心得", 177}, {"氷の心得", 179}, {"炎の心得", 181}, {"魔法の心得", 183}, {"移動の心得", 185}, {"魔法保護のお守り", 187}, {"信念のお守り", 189}, _
         {"手さばきのお守り", 191}, {"幸運のお守り", 193}, {"暗黒守護指輪（炎）", 195}, {"暗黒守護指輪（氷）", 196}, {"暗黒守護指輪（魔）", 197}, _
         {"暗黒守護指輪（聖）", 198}, {"暗黒守護指輪（撃）", 199}, _
         {"突撃の指輪", 200}, {"富豪の指輪", 201}, {"旋風の指輪", 202}, {"陽炎の指輪", 203}, {"狂拳の指輪", 204}, {"瞬殺の指輪", 205}, {"鋼鉄の指輪", 206}, {"用心棒の指輪", 207}, _
         {"必中の指輪", 274}, {"超人の指輪", 280}, {"闘神の指輪", 260}, {"金剛の指輪", 262}, _
         {"炎守護の指輪", 266}, {"氷守護の指輪", 268}, {"援護守護の指輪", 270}, {"信仰の指輪", 272}, _
         {"魔源の指輪", 276}, {"韋駄天の指輪", 264}, {"復活の指輪", 278}, {"経験の指輪", 310}, {"滅殺の指輪", 312}, {"風林火山の指輪", 314}, {"防護の指輪", 322}, {"庇護の指輪", 324}, _
         {"闘神のお守り", 282}, {"金剛のお守り", 284}, {"韋駄天のお守り", 286}, {"炎守護のお守り", 288}, {"氷守護のお守り", 290}, {"援護守護のお守り", 292}, _
         {"信仰のお守り", 294}, {"必中のお守り", 296}, {"魔源のお守り", 298}, {"復活のお守り", 300}, {"超人のお守り", 302}, {"経験のお守り", 316}, _
         {"滅殺のお守り", 318}, {"風林火山のお守り", 320}, {"防護のお守り", 326}, {"庇護のお守り", 328}, {"大魔法の指輪", 333}, {"抗魔の指輪", 335}, {"大魔法のお守り", 337}, _
         {"抗魔のお守り", 339}, {"白金の指輪", 341}, {"白銀の指輪", 343}, {"炎侵攻の指輪", 345}, {"氷侵攻の指輪", 347}, {"援護侵攻の指輪", 349}, {"邪信の指輪", 351}, {"白金のお守り", 353}, {"白銀のお守り", 355}, _
         {"炎侵攻のお守り", 357}, {"氷侵攻のお守り", 359}, {"援護侵攻のお守り", 361}, {"邪信のお守り", 363}, _
         {"移動の腕輪", 366}, {"炎の腕輪", 367}, {"氷の腕輪", 368}, {"必殺の腕輪", 369}, _
         {"魔法の腕輪", 370}, {"魔法保護の腕輪", 371}, {"富豪の腕輪", 372}, {"瞬殺の腕輪", 373}, _
         {"必中の腕輪", 374}, {"超人の腕輪", 375}, {"魔源の腕輪", 376}, {"闘神の腕輪", 377}, _
         {"金剛の腕輪", 378}, {"韋駄天の腕輪", 379}, {"炎守護の腕輪", 380}, {"氷守護の腕輪", 381}, {"援護守護の腕輪", 382}, _
         {"信仰の腕輪", 383}, {"復活の腕輪", 384}, {"経験の腕輪", 385}, {"滅殺の腕輪", 386}, {"風林火山の腕輪", 387}, _
         {"大魔法の腕輪", 388}, {"抗魔の腕輪", 389}, {"白金の腕輪", 390}, {"白銀の腕輪", 391}, {"炎侵攻の腕輪", 392}, _
         {"氷侵攻の腕輪", 393}, {"援護侵攻の腕輪", 394}, {"邪信の腕輪", 395}, _
         {"移動のブレス", 396}, {"炎のブレス", 397}, {"氷のブレス", 398}, {"必殺のブレス", 399}, _
         {"魔法のブレス", 400}, {"魔法保護のブレス", 401}, {"富豪のブレス", 402}, {"瞬殺のブレス", 403}, _
         {"必中のブレス", 404}, {"超人のブレス", 405}, {"魔源のブレス", 406}, {"闘神のブレス", 407}, _
         {"金剛のブレス", 408}, {"韋駄天のブレス", 409}, {"炎守護のブレス", 410}, {"氷守護のブレス", 411}, {"援護守護のブレス", 412}, {"信仰のブレス", 413}, _
         {"復活のブレス", 414}, {"経験のブレス", 415}, {"滅殺のブレス", 416}, {"風林火山のブレス", 417}, {"大魔法のブレス", 418}, {"抗魔のブレス", 419}, _
         {"白金のブレス", 420}, {"白銀のブレス", 421}, {"炎侵攻のブレス", 422}, {"氷侵攻のブレス", 423}, {"援護侵攻のブレス", 424}, {"邪信のブレス", 425}}

        ' Length counts every cell of the two-column array, so halving it gives the row count.
        ' With 3 rows Length is 6, and MaxIndex is 6 \ 2 - 1 = 2, the last row.
        MaxIndex = Ring.Length \ 2 - 1
        For Index = 0 To MaxIndex
            If Ring(Index, 0).ToString = EquipmentName Then
                ' Exit For stops at the first match. When no row matches, SpriteIndex keeps its
                ' default of 0 and sprite 0 is still loaded below.
                SpriteIndex = CInt(Ring(Index, 1))
                Exit For
            End If
        Next

        ' SpriteName is shared form state and is overwritten on every call. The relative part is
        ' appended directly, so InstallPath needs its trailing separator for the path to resolve.
        SpriteName = InstallPath & "Data\eitem.spr.NCS"
        GodiusCollectionMain(SpriteName, SpriteIndex)
        ' The preview slots are written only after GodiusCollectionMain returns, and they record
        ' the file and number just passed to it.
        PreViewFile(TAB_CONTROL_INDEX.EQUIPMENT) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.EQUIPMENT) = SpriteIndex

    End Sub


    ''' <summary>
    ''' Works like GetEquipmentRing but uses the necklace table. Both routines write the same
    ''' EQUIPMENT preview slot, so whichever runs last decides what that slot holds.
    ''' </summary>
    Public Sub GetEquipmentNecklace()
        Dim Index As Integer
        Dim SpriteIndex As Integer
        Dim MaxIndex As Integer

        If EquipmentName = "" Then
            Exit Sub
        End If

        ' Sprite numbers here point into the same eitem.spr.NCS file as the ring table. The first
        ' row whose name equals EquipmentName decides the number.
        Dim Necklace As Object(,) = New Object(,) {{"攻撃のネックレス", 34}, {"防御のネックレス", 35}, {"炎保護のネックレス", 36}, {"氷保護のネックレス", 37}, {"炎のネックレス", 38}, {"氷のネックレス", 39}, {"幸運のネックレス", 40}, {"信念のネックレス", 41}, {"手さばきのネックレス", 42}, {"風のネックレス", 43}, {"霧のネックレス", 44}, {"援護のネックレス", 45}, {"警告のネックレス", 46}, {"狂乱のネックレス", 47}, {"必殺のネックレス", 48}, {"破壊のネックレス", 49}, {"回復のネックレス", 50}, {"魔法のネックレス", 51}, {"移動のネックレス", 84}, {"激情のネックレス", 94}, {"破砕のネックレス", 95}, {"堅固のネックレス", 96}, {"護衛のネックレス", 97}, {"ウェルリンネックレス（炎）", 98}, _
         {"ウェルリンネックレス（氷）", 99}, {"カイルネックレス（炎）", 100}, {"カイルネックレス（氷）", 101}, {"魔法保護のネックレス", 102}, {"エブリンのネックレス", 105}, {"エチリンのネックレス", 106}, _
         {"攻撃のネックレス（店）", 114}, {"防御のネックレス（店）", 115}, {"炎保護のネックレス（店）", 116}, {"氷保護のネックレス（店）", 117}, {"信念のネックレス（店）", 118}, {"風のネックレス（店）", 119}, {"霧のネックレス（店）", 120}, _
         {"必殺の誓い", 178}, {"氷の誓い", 180}, {"炎の誓い", 182}, {"魔法の誓い", 184}, {"移動の誓い", 186}, {"魔法保護の首飾り", 188}, {"信念の首飾り", 190}, {"手さばきの首飾り", 192}, _
         {"幸運の首飾り", 194}, {"突撃のネックレス", 208}, {"富豪のネックレス", 209}, {"旋風のネックレス", 210}, {"陽炎のネックレス", 211}, {"狂拳のネックレス", 212}, {"瞬殺のネックレス", 213}, _
         {"鋼鉄のネックレス", 214}, {"用心棒のネックレス", 215}, _
         {"必中のネックレス", 275}, {"超人のネックレス", 281}, {"闘神のネックレス", 261}, {"金剛のネックレス", 263}, {"炎守護のネックレス", 267}, {"氷守護のネックレス", 269}, _
         {"援護守護のネックレス", 271}, {"信仰のネックレス", 273}, {"魔源のネックレス", 277}, {"韋駄天のネックレス", 265}, {"復活のネックレス", 279}, {"経験のネックレス", 311}, _
         {"滅殺のネックレス", 313}, {"風林火山のネックレス", 315}, {"防護のネックレス", 323}, {"庇護のネックレス", 325}, {"闘神の首飾り", 283}, {"金剛の首飾り", 285}, _
         {"韋駄天の首飾り", 287}, {"炎守護の首飾り", 289}, {"氷守護の首飾り", 291}, {"援護守護の首飾り", 293}, {"信仰の首飾り", 295}, {"必中の首飾り", 297}, _
         {"魔源の首飾り", 299}, {"復活の首飾り", 301}, {"超人の首飾り", 303}, {"経験の首飾り", 317}, {"滅殺の首飾り", 319}, {"風林火山の首飾り", 321}, {"防護の首飾り", 327}, {"庇護の首飾り", 329}, _
         {"大魔法のネックレス", 334}, _
         {"抗魔の指輪", 335}, {"抗魔のネックレス", 336}, {"大魔法のお守り", 337}, _
         {"大魔法の首飾り", 338}, {"抗魔のお守り", 339}, {"抗魔の首飾り", 340}, {"白金の指輪", 341}, {"白金のネックレス", 342}, {"白銀の指輪", 343}, {"白銀のネックレス", 344}, _
         {"炎侵攻の指輪", 345}, {"炎侵攻のネックレス", 346}, {"氷侵攻の指輪", 347}, {"氷侵攻のネックレス", 348}, {"援護侵攻の指輪", 349}, {"援護侵攻のネックレス", 350}, _
         {"邪信の指輪", 351}, {"邪信のネックレス", 352}, {"白金のお守り", 353}, _
         {"白金の首飾り", 354}, {"白銀のお守り", 355}, {"白銀の首飾り", 356}, {"炎侵攻のお守り", 357}, {"炎侵攻の首飾り", 358}, _
         {"氷侵攻のお守り", 359}, {"氷侵攻の首飾り", 360}, {"援護侵攻のお守り", 361}, {"援護侵攻の首飾り", 362}, {"邪信のお守り", 363}, {"邪信の首飾り", 364}}

        ' Same row-count derivation as for rings: rows equal Length \ 2, and the last row is one
        ' less.
        MaxIndex = Necklace.Length \ 2 - 1
        For Index = 0 To MaxIndex
            If Necklace(Index, 0).ToString = EquipmentName Then
                SpriteIndex = CInt(Necklace(Index, 1))
                Exit For
            End If
        Next
        ' Same fallback as for rings: an unmatched name reaches this point with SpriteIndex 0.
        SpriteName = InstallPath & "Data\eitem.spr.NCS"
        GodiusCollectionMain(SpriteName, SpriteIndex)
        PreViewFile(TAB_CONTROL_INDEX.EQUIPMENT) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.EQUIPMENT) = SpriteIndex
    End Sub

    '以下のGetItem〜処理はバッグ　コンボによって使用スプライトが異なる
    'GetItem* * *については、マスタースプライトファイル名を全て個別設定
    Public Sub GetItem(ByVal SenderName As String)
        ' SenderName is compared with each combo box's Name, so it must be the Name of the control
        ' that raised the change. A name that matches no Case falls through, and nothing is
        ' loaded.
        Select Case SenderName
            'まずはコンボボックスセレクト処理
            Case ItemNameMedicineComboBox.Name
                ' SelectedItem must not be Nothing here, because calling ToString on it would
                ' throw. The text is stored in ItemName before the lookup routine reads it, and
                ' each Case below follows the same order.
                ItemName = ItemNameMedicineComboBox.SelectedItem.ToString
                GetItemMedicine()
            Case ItemNameMedicineAlchemyComboBox.Name
                ItemName = ItemNameMedicineAlchemyComboBox.SelectedItem.ToString
                GetItemMedicineAlchemy()
            Case ItemNameJewelComboBox.Name
                ItemName = ItemNameJewelComboBox.SelectedItem.ToString
                GetItemJewel()
            Case ItemNameSoulComboBox.Name
                ItemName = ItemNameSoulComboBox.SelectedItem.ToString
                GetItemSoul()
            Case ItemNameMaterialComboBox.Name
                ItemName = ItemNameMaterialComboBox.SelectedItem.ToString
                GetItemMaterial()
            Case ItemNameDyeComboBox.Name
                ItemName = ItemNameDyeComboBox.SelectedItem.ToString
                GetItemDye()
            Case ItemNameGeneralComboBox.Name
                ItemName = ItemNameGeneralComboBox.SelectedItem.ToString
                GetItemGeneral()
            Case ItemNameEventComboBox.Name
                ItemName = ItemNameEventComboBox.SelectedItem.ToString
                GetItemEvent()
            Case ItemNameMallComboBox.Name
                ItemName = ItemNameMallComboBox.SelectedItem.ToString
                GetItemMall()
            Case ItemNameKoreaComboBox.Name
                ItemName = ItemNameKoreaComboBox.SelectedItem.ToString
                GetItemKorea()
        End Select
    End Sub

    ''' <summary>
    ''' Looks up ItemName in the medicine table and loads the sprite from hitem.spr.NCS instead of
    ''' the equipment file.
    ''' </summary>
    Public Sub GetItemMedicine()
        Dim Index As Integer
        Dim SpriteIndex As Integer
        Dim MaxIndex As Integer

        ' Same empty-name guard as for equipment: nothing is loaded, and the ITEM preview slot
        ' keeps its earlier values.
        If ItemName = "" Then
            Exit Sub
        End If

        '和名-番号を設定
        Dim Medicine As Object(,) = New Object(,) {{"解毒薬", 0}, {"特効薬", 1}, {"毒薬", 2}, {"石化治療薬", 3}, {"ソードオイル", 4}, {"SPカプセル", 5}, _
                                       {"復活の薬", 7}, {"アーマーオイル", 8}, {"シールドオイル", 9}, {"力の薬", 10}, {"炎の結晶", 11}, {"氷の結晶", 12}, {"ウィルスボトル", 13}, {"聖水", 14}, {"爆弾", 15}, _
                                       {"おとそ", 16}, {"もち", 17}, {"本命チョコ", 18}, {"義理チョコ", 19}, {"本命キャンディー", 20}, {"義理キャンディー", 21}}

        '和名を確定
        MaxIndex = Medicine.Length \ 2 - 1
        ' MaxIndex is derived as for rings. The 21-row table gives a Length of 42 and a MaxIndex
        ' of 20.
        For Index = 0 To MaxIndex
            If Medicine(Index, 0).ToString = ItemName Then
                ' The sprite numbers skip 6, so no name maps to it. An unmatched name leaves
                ' SpriteIndex at 0, which is also the number of the first row.
                SpriteIndex = CInt(Medicine(Index, 1))
                Exit For
            End If
        Next

        ' The item sprite file is chosen per routine rather than shared, so each GetItem routine
        ' names its own file.
        SpriteName = InstallPath & "Data\hitem.spr.NCS"
        GodiusCollectionMain(SpriteName, SpriteIndex)

        ' Unlike the equipment routines, the result goes to the ITEM preview slot, which leaves
        ' the equipment preview unchanged.
        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = SpriteIndex
    End Sub

End Class
