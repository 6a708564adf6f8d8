' Looks up the shared ItemName in a per-category table of names and sprite frame numbers, draws
' that frame from a sprite file under InstallPath's Data folder, and records the file and frame in
' the item preview slot. Each Get method handles one item category with its own local table, which
' is rebuilt on every call. Every method follows the same order: build the table, return if
' ItemName is empty, scan for the first exact name match, build SpriteName, call the drawing
' routine, then store SpriteName and the frame in PreViewFile and PreViewIndex at
' TAB_CONTROL_INDEX.ITEM. The methods read ItemName and InstallPath and overwrite the shared
' SpriteName, so ItemName has to be set before the category's method is called. Option Strict Off
' lets the Object table cells be assigned straight into Integer locals.
Option Strict Off
Option Explicit On 

Imports System
Imports System.Drawing.Imaging

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rows hold a name, a frame number and a type flag. The flag picks the drawing routine: 0 goes
    ''' to GodiusCollectionMain and 1 goes to GodiusCollectionMainAlchemy. Both branches read the
    ''' same hitem sprite file.
    ''' </summary>
    Public Sub GetItemMedicineAlchemy()

        Dim I As Integer

        Dim ItemCount As Integer

        Dim ItemIndex As Integer

        Dim ItemType As Integer

        Dim ItemList(,) As Object

        ' VB array bounds are inclusive, so (21, 2) gives 22 rows by 3 columns. The row bound must
        ' equal the last filled row, because an unfilled row leaves Nothing in column 0 and the
        ' ToString call in the search loop would throw.
        ReDim ItemList(21, 2)

        ItemList(0, 0) = "解毒薬"
        ItemList(0, 1) = 0
        ItemList(0, 2) = 1

        ItemList(1, 0) = "特効薬"
        ItemList(1, 1) = 1
        ItemList(1, 2) = 1

        ItemList(2, 0) = "毒薬"
        ItemList(2, 1) = 2
        ItemList(2, 2) = 1

        ItemList(3, 0) = "石化治療薬"
        ItemList(3, 1) = 3
        ItemList(3, 2) = 1

        ItemList(4, 0) = "ソードオイル"
        ItemList(4, 1) = 4
        ItemList(4, 2) = 1

        ItemList(5, 0) = "SPカプセル"
        ItemList(5, 1) = 5
        ItemList(5, 2) = 1

        ItemList(6, 0) = "復活の薬"
        ItemList(6, 1) = 7
        ItemList(6, 2) = 1

        ItemList(7, 0) = "アーマーオイル"
        ItemList(7, 1) = 8
        ItemList(7, 2) = 1

        ItemList(8, 0) = "シールドオイル"
        ItemList(8, 1) = 9
        ItemList(8, 2) = 1

        ItemList(9, 0) = "力の薬"
        ItemList(9, 1) = 10
        ItemList(9, 2) = 1

        ItemList(10, 0) = "炎の結晶"
        ItemList(10, 1) = 11
        ItemList(10, 2) = 1

        ItemList(11, 0) = "氷の結晶"
        ItemList(11, 1) = 12
        ItemList(11, 2) = 1

        ItemList(12, 0) = "ウィルスボトル"
        ItemList(12, 1) = 13
        ItemList(12, 2) = 1

        ItemList(13, 0) = "石化治療薬瓶"
        ItemList(13, 1) = 22
        ItemList(13, 2) = 0

        ItemList(14, 0) = "ソードボトル"
        ItemList(14, 1) = 23
        ItemList(14, 2) = 0

        ' The trailing full-width space makes this name differ from row 5. The exact-match search
        ' can then tell the two apart, and each keeps its own frame (5 versus 24).
        ItemList(15, 0) = "SPカプセル　"
        ItemList(15, 1) = 24
        ItemList(15, 2) = 0

        ItemList(16, 0) = "復活の薬箱"
        ItemList(16, 1) = 25
        ItemList(16, 2) = 0

        ItemList(17, 0) = "アーマーボトル"
        ItemList(17, 1) = 26
        ItemList(17, 2) = 0

        ItemList(18, 0) = "シールドボトル"
        ItemList(18, 1) = 27
        ItemList(18, 2) = 0

        ' As with row 15, the trailing full-width space keeps this name distinct from row 9, so
        ' frame 28 is reachable separately from frame 10.
        ItemList(19, 0) = "力の薬　"
        ItemList(19, 1) = 28
        ItemList(19, 2) = 0

        ItemList(20, 0) = "炎の宝珠"
        ItemList(20, 1) = 29
        ItemList(20, 2) = 0

        ItemList(21, 0) = "氷の宝珠"
        ItemList(21, 1) = 30
        ItemList(21, 2) = 0

        ' Length counts every element, so dividing by the column count gives the row count. For
        ' example, 22 rows × 3 = 66, 66 \ 3 = 22, and minus 1 gives 21, the last row index the
        ' loop needs. Adding a row therefore only needs a larger ReDim bound.
        ItemCount = (ItemList.Length \ 3) - 1

        ' An empty name returns before SpriteName and the preview slots are touched, so whatever
        ' preview was recorded earlier stays in place.
        If ItemName = "" Then
            Return
        End If

        ' Exit For makes the first match win, so a duplicate name further down would never be
        ' reached. If nothing matches, ItemIndex and ItemType keep their default 0, and an unknown
        ' name draws frame 0 through the type-0 branch.
        For I = 0 To ItemCount
            If ItemList(I, 0).ToString = ItemName Then
                ' Converting the Object cell to Integer happens implicitly at run time under
                ' Option Strict Off. A non-numeric value in this column would fail here rather
                ' than at compile time.
                ItemIndex = ItemList(I, 1)

                ItemType = ItemList(I, 2)
                Exit For
            End If
        Next


        ' InstallPath is concatenated without adding a separator, so it must already end with one
        ' for the path to land inside Data.
        SpriteName = InstallPath & "Data\hitem.spr.NCS"

        ' For example, row 6 has type 1 and frame 7, so it goes to the alchemy routine with frame
        ' 7. Row 16 has type 0 and frame 25, so it goes to GodiusCollectionMain.
        If ItemType = 0 Then
            GodiusCollectionMain(SpriteName, ItemIndex)

            ' The preview slots are written only after the drawing call returns, so an exception
            ' inside that call leaves the previous preview entry untouched. Both branches store
            ' the same file and frame pair.
            PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
            PreViewIndex(TAB_CONTROL_INDEX.ITEM) = ItemIndex
        Else

            GodiusCollectionMainAlchemy(SpriteName, ItemIndex)

            PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
            PreViewIndex(TAB_CONTROL_INDEX.ITEM) = ItemIndex
        End If

    End Sub

    ''' <summary>
    ''' Uses two columns, name and frame, all drawn from eitem.spr.NCS through GodiusCollectionMain
    ''' with no type branch.
    ''' </summary>
    Public Sub GetItemJewel()

        Dim I As Integer

        Dim ItemCount As Integer

        Dim ItemIndex As Integer

        Dim ItemList(,) As Object

        ReDim ItemList(7, 1)

        ItemList(0, 0) = "ルビー"
        ItemList(0, 1) = 77

        ItemList(1, 0) = "メノウ"
        ItemList(1, 1) = 78

        ItemList(2, 0) = "トパーズ"
        ItemList(2, 1) = 79

        ItemList(3, 0) = "エメラルド"
        ItemList(3, 1) = 80

        ItemList(4, 0) = "アクアマリン"
        ItemList(4, 1) = 81

        ItemList(5, 0) = "サファイア"
        ItemList(5, 1) = 82

        ItemList(6, 0) = "アメジスト"
        ItemList(6, 1) = 83

        ItemList(7, 0) = "オブシディアン(未実装)"
        ItemList(7, 1) = 251

        ' 8 rows × 2 = 16 elements, and 16 \ 2 - 1 = 7. The divisor must match the column count
        ' set by ReDim, or the loop bound would be wrong and the scan would either stop early or
        ' run past the last row.
        ItemCount = (ItemList.Length \ 2) - 1

        If ItemName = "" Then
            Return
        End If

        ' An unmatched name leaves ItemIndex at 0, so frame 0 of eitem is drawn and recorded as
        ' the preview.
        For I = 0 To ItemCount
            If ItemList(I, 0).ToString = ItemName Then
                ItemIndex = ItemList(I, 1)
                Exit For
            End If
        Next

        SpriteName = InstallPath & "Data\eitem.spr.NCS"

        GodiusCollectionMain(SpriteName, ItemIndex)

        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = ItemIndex

    End Sub

    ''' <summary>
    ''' Frames here run consecutively with the rows: frame = row + 154, so row 0 gives 154 and row
    ''' 22 gives 176. The lookup still reads the table, so reordering rows keeps each name's frame.
    ''' </summary>
    Public Sub GetItemSoul()

        Dim I As Integer

        Dim ItemCount As Integer

        Dim ItemIndex As Integer

        Dim ItemList(,) As Object

        ' 23 rows by 2 columns; the row bound must stay equal to the last filled row for the
        ' ToString in the loop to find a value in every row.
        ReDim ItemList(22, 1)

        ItemList(0, 0) = "スライムの魂"
        ItemList(0, 1) = 154

        ItemList(1, 0) = "煉獄犬の魂"
        ItemList(1, 1) = 155

        ItemList(2, 0) = "翼蛇の魂"
        ItemList(2, 1) = 156

        ItemList(3, 0) = "妖鳥の魂"
        ItemList(3, 1) = 157

        ItemList(4, 0) = "魔獣の魂"
        ItemList(4, 1) = 158

        ItemList(5, 0) = "オークの魂"
        ItemList(5, 1) = 159

        ItemList(6, 0) = "泥魔の魂"
        ItemList(6, 1) = 160

        ItemList(7, 0) = "石蜥蜴の魂"
        ItemList(7, 1) = 161

        ItemList(8, 0) = "地龍の魂"
        ItemList(8, 1) = 162

        ItemList(9, 0) = "黒龍の魂"
        ItemList(9, 1) = 163

        ItemList(10, 0) = "鉄巨人の魂"
        ItemList(10, 1) = 164

        ItemList(11, 0) = "雪男の魂"
        ItemList(11, 1) = 165

        ItemList(12, 0) = "魔龍の魂"
        ItemList(12, 1) = 166

        ItemList(13, 0) = "双頭蛇の魂"
        ItemList(13, 1) = 167

        ItemList(14, 0) = "大悪魔の魂"
        ItemList(14, 1) = 168

        ItemList(15, 0) = "魔箱の魂"
        ItemList(15, 1) = 169

        ItemList(16, 0) = "獣人王の魂"
        ItemList(16, 1) = 170

        ItemList(17, 0) = "甲虫王の魂"
        ItemList(17, 1) = 171

        ItemList(18, 0) = "金色魔の魂"
        ItemList(18, 1) = 172

        ItemList(19, 0) = "紅騎士の魂"
        ItemList(19, 1) = 173

        ItemList(20, 0) = "蛇神の魂"
        ItemList(20, 1) = 174

        ItemList(21, 0) = "魔獣王の魂"
        ItemList(21, 1) = 175

        ItemList(22, 0) = "巨人の魂"
        ItemList(22, 1) = 176

        ' 23 × 2 = 46, and 46 \ 2 - 1 = 22, the last row index.
        ItemCount = (ItemList.Length \ 2) - 1

        If ItemName = "" Then
            Return
        End If

        For I = 0 To ItemCount
            If ItemList(I, 0).ToString = ItemName Then
                ItemIndex = ItemList(I, 1)
                Exit For
            End If
        Next

        SpriteName = InstallPath & "Data\eitem.spr.NCS"

        GodiusCollectionMain(SpriteName, ItemIndex)

        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = ItemIndex

    End Sub

    ''' <summary>
    ''' Frame numbers in this table are not contiguous (0–9, 14, 15, 121–124, 240–249). For that
    ''' reason the frame comes only from the table and not from the row position.
    ''' </summary>
    Public Sub GetItemMaterial()

        Dim I As Integer

        Dim ItemCount As Integer

        Dim ItemIndex As Integer

        Dim ItemList(,) As Object

        ' 26 rows by 2 columns; adding an entry means raising this bound by one.
        ReDim ItemList(25, 1)

        ItemList(0, 0) = "朝鮮人参"
        ItemList(0, 1) = 0

        ItemList(1, 0) = "魚のうろこ"
        ItemList(1, 1) = 1

        ItemList(2, 0) = "こうもりの羽"
        ItemList(2, 1) = 2

        ItemList(3, 0) = "硫黄"
        ItemList(3, 1) = 3

        ItemList(4, 0) = "青かび"
        ItemList(4, 1) = 4

        ItemList(5, 0) = "酵母"
        ItemList(5, 1) = 5

        ItemList(6, 0) = "油"
        ItemList(6, 1) = 6

        ItemList(7, 0) = "水酸化カリウム"
        ItemList(7, 1) = 7

        ItemList(8, 0) = "サビた鉄くず"
        ItemList(8, 1) = 8

        ItemList(9, 0) = "塩酸"
        ItemList(9, 1) = 9

        ItemList(10, 0) = "鉄"
        ItemList(10, 1) = 14

        ItemList(11, 0) = "布"
        ItemList(11, 1) = 15

        ItemList(12, 0) = "鉄5個"
        ItemList(12, 1) = 121

        ItemList(13, 0) = "鉄10個"
        ItemList(13, 1) = 122

        ItemList(14, 0) = "布5個"
        ItemList(14, 1) = 123

        ItemList(15, 0) = "布10個"
        ItemList(15, 1) = 124

        ItemList(16, 0) = "朝鮮人参5個"
        ItemList(16, 1) = 240

        ItemList(17, 0) = "魚のうろこ5個"
        ItemList(17, 1) = 241

        ItemList(18, 0) = "こうもりの羽5個"
        ItemList(18, 1) = 242

        ItemList(19, 0) = "硫黄5個"
        ItemList(19, 1) = 243

        ItemList(20, 0) = "青かび5個"
        ItemList(20, 1) = 244

        ItemList(21, 0) = "酵母5個"
        ItemList(21, 1) = 245

        ItemList(22, 0) = "油5個"
        ItemList(22, 1) = 246

        ItemList(23, 0) = "水酸化カリウム5個"
        ItemList(23, 1) = 247

        ItemList(24, 0) = "サビた鉄くず5個"
        ItemList(24, 1) = 248

        ItemList(25, 0) = "塩酸5個"
        ItemList(25, 1) = 249

        ' 26 × 2 = 52, and 52 \ 2 - 1 = 25.
        ItemCount = (ItemList.Length \ 2) - 1

        If ItemName = "" Then
            Return
        End If

        For I = 0 To ItemCount
            If ItemList(I, 0).ToString = ItemName Then
                ItemIndex = ItemList(I, 1)
                Exit For
            End If
        Next

        ' Materials share eitem.spr.NCS with the jewel, soul, dye and general tables, so their
        ' frame numbers index into the same file.
        SpriteName = InstallPath & "Data\eitem.spr.NCS"

        GodiusCollectionMain(SpriteName, ItemIndex)

        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = ItemIndex

    End Sub


    ''' <summary>
    ''' Frames run consecutively from 52 for row 0 to 72 for row 20, but the lookup relies on the
    ''' table, not that pattern.
    ''' </summary>
    Public Sub GetItemDye()

        Dim I As Integer

        Dim ItemCount As Integer

        Dim ItemIndex As Integer

        Dim ItemList(,) As Object

        ' 21 rows by 2 columns.
        ReDim ItemList(20, 1)

        ItemList(0, 0) = "ハニー"
        ItemList(0, 1) = 52

        ItemList(1, 0) = "ピュア"
        ItemList(1, 1) = 53

        ItemList(2, 0) = "ブリーチ"
        ItemList(2, 1) = 54

        ItemList(3, 0) = "クリーム"
        ItemList(3, 1) = 55

        ItemList(4, 0) = "ロイヤル"
        ItemList(4, 1) = 56

        ItemList(5, 0) = "vivaレモン"
        ItemList(5, 1) = 57

        ItemList(6, 0) = "vivaホワイト"
        ItemList(6, 1) = 58

        ItemList(7, 0) = "vivaチェリー"
        ItemList(7, 1) = 59

        ItemList(8, 0) = "vivaブラック"
        ItemList(8, 1) = 60

        ItemList(9, 0) = "vivaブルー"
        ItemList(9, 1) = 61

        ItemList(10, 0) = "vivaココア"
        ItemList(10, 1) = 62

        ItemList(11, 0) = "vivaグリーン"
        ItemList(11, 1) = 63

        ItemList(12, 0) = "vivaワイン"
        ItemList(12, 1) = 64

        ItemList(13, 0) = "vivaバイオレット"
        ItemList(13, 1) = 65

        ItemList(14, 0) = "nikiゴールド"
        ItemList(14, 1) = 66

        ItemList(15, 0) = "nikiシルバー"
        ItemList(15, 1) = 67

        ItemList(16, 0) = "nikiブロンズ"
        ItemList(16, 1) = 68

        ItemList(17, 0) = "nikiレッド"
        ItemList(17, 1) = 69

        ItemList(18, 0) = "nikiブルー"
        ItemList(18, 1) = 70

        ItemList(19, 0) = "nikiブラウン"
        ItemList(19, 1) = 71

        ItemList(20, 0) = "nikiアイアン"
        ItemList(20, 1) = 72


        ' 21 × 2 = 42, and 42 \ 2 - 1 = 20.
        ItemCount = (ItemList.Length \ 2) - 1

        If ItemName = "" Then
            Return
        End If

        For I = 0 To ItemCount
            If ItemList(I, 0).ToString = ItemName Then
                ItemIndex = ItemList(I, 1)
                Exit For
            End If
        Next

        SpriteName = InstallPath & "Data\eitem.spr.NCS"

        GodiusCollectionMain(SpriteName, ItemIndex)

        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = ItemIndex

    End Sub


    ''' <summary>
    ''' Frame order does not follow row order here. For example, row 3 maps to 73 while row 6 maps
    ''' to 75, and row 8 maps to 125 while row 9 maps to 129. Each row's frame must therefore be
    ''' read from the table.
    ''' </summary>
    Public Sub GetItemGeneral()

        Dim I As Integer

        Dim ItemCount As Integer

        Dim ItemIndex As Integer

        Dim ItemList(,) As Object

        ' 29 rows by 2 columns.
        ReDim ItemList(28, 1)

        ItemList(0, 0) = "パン"
        ItemList(0, 1) = 10

        ItemList(1, 0) = "干肉"
        ItemList(1, 1) = 11

        ItemList(2, 0) = "魔法の角笛"
        ItemList(2, 1) = 12

        ItemList(3, 0) = "タウンポータル"
        ItemList(3, 1) = 73

        ItemList(4, 0) = "フィールドポータル"
        ItemList(4, 1) = 127

        ItemList(5, 0) = "ダンジョンポータル"
        ItemList(5, 1) = 128

        ItemList(6, 0) = "悪魔の角"
        ItemList(6, 1) = 75

        ItemList(7, 0) = "竜の鱗"
        ItemList(7, 1) = 76

        ItemList(8, 0) = "チョコレート(2003)"
        ItemList(8, 1) = 125

        ItemList(9, 0) = "チョコレート(2004)"
        ItemList(9, 1) = 129

        ItemList(10, 0) = "キャンディー(2003)"
        ItemList(10, 1) = 126

        ItemList(11, 0) = "キャンディー(2004)"
        ItemList(11, 1) = 131

        ItemList(12, 0) = "３周年記念コイン"
        ItemList(12, 1) = 133

        ItemList(13, 0) = "昇銀竜五段雷"
        ItemList(13, 1) = 134

        ItemList(14, 0) = "虎の尾万花雷"
        ItemList(14, 1) = 135

        ItemList(15, 0) = "ラインハート"
        ItemList(15, 1) = 136

        ItemList(16, 0) = "宝くじ(2004)"
        ItemList(16, 1) = 137

        ItemList(17, 0) = "サイコロ"
        ItemList(17, 1) = 138

        ItemList(18, 0) = "宝くじ(2005)"
        ItemList(18, 1) = 139

        ItemList(19, 0) = "オーラの玉"
        ItemList(19, 1) = 148

        ItemList(20, 0) = "宝石ルーレット"
        ItemList(20, 1) = 250

        ItemList(21, 0) = "ルビータイル"
        ItemList(21, 1) = 252

        ItemList(22, 0) = "メノウタイル"
        ItemList(22, 1) = 253

        ItemList(23, 0) = "トパーズタイル"
        ItemList(23, 1) = 254

        ItemList(24, 0) = "エメラルドタイル"
        ItemList(24, 1) = 255

        ItemList(25, 0) = "アクアタイル"
        ItemList(25, 1) = 256

        ItemList(26, 0) = "サファイアタイル"
        ItemList(26, 1) = 257

        ItemList(27, 0) = "アメジストタイル"
        ItemList(27, 1) = 258

        ItemList(28, 0) = "タイル"
        ItemList(28, 1) = 259

        ' 29 × 2 = 58, and 58 \ 2 - 1 = 28.
        ItemCount = (ItemList.Length \ 2) - 1

        If ItemName = "" Then
            Return
        End If

        For I = 0 To ItemCount
            If ItemList(I, 0).ToString = ItemName Then
                ItemIndex = ItemList(I, 1)
                Exit For
            End If
        Next

        ' The same eitem file as the other two-column tables, so frame numbers here must not
        ' collide with another category's meaning in that file.
        SpriteName = InstallPath & "Data\eitem.spr.NCS"

        GodiusCollectionMain(SpriteName, ItemIndex)

        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = ItemIndex

    End Sub

    ''' <summary>
    ''' Items come from two sprite files. Column 1 holds the file base name and column 2 the frame
    ''' number. Unlike the other methods, the file suffix comes from SpriteExtension rather than a
    ''' literal.
    ''' </summary>
    Public Sub GetItemEvent()

        Dim I As Integer

        Dim ItemCount As Integer

        Dim ItemFile As String = ""

        Dim ItemIndex As Integer

        Dim ItemList(,) As Object

        ' 49 rows by 3 columns. A frame number only has meaning together with the file in column
        ' 1, so moving an item to the other file means changing both columns together.
        ReDim ItemList(48, 2)

        ItemList(0, 0) = "チアホン"
        ' eitem rows are mixed in among eventitem rows (rows 0–7, 32–33 and 38 onward), so the
        ' file is read per row rather than inferred from position.
        ItemList(0, 1) = "eitem"
        ItemList(0, 2) = 140

        ItemList(1, 0) = "ホイッスル"
        ItemList(1, 1) = "eitem"
        ItemList(1, 2) = 141

        ItemList(2, 0) = "和太鼓"
        ItemList(2, 1) = "eitem"
        ItemList(2, 2) = 142

        ItemList(3, 0) = "バチ"
        ItemList(3, 1) = "eitem"
        ItemList(3, 2) = 143

        ItemList(4, 0) = "トランペット"
        ItemList(4, 1) = "eitem"
        ItemList(4, 2) = 144

        ItemList(5, 0) = "銅鑼"
        ItemList(5, 1) = "eitem"
        ItemList(5, 2) = 145

        ItemList(6, 0) = "ほら貝"
        ItemList(6, 1) = "eitem"
        ItemList(6, 2) = 146

        ItemList(7, 0) = "ベル"
        ItemList(7, 1) = "eitem"
        ItemList(7, 2) = 147

        ItemList(8, 0) = "プレゼント"
        ItemList(8, 1) = "eventitem"
        ItemList(8, 2) = 0

        ItemList(9, 0) = "ミーノの糸"
        ItemList(9, 1) = "eventitem"
        ItemList(9, 2) = 1

        ItemList(10, 0) = "六花の結晶"
        ItemList(10, 1) = "eventitem"
        ItemList(10, 2) = 44

        ItemList(11, 0) = "光の結晶"
        ItemList(11, 1) = "eventitem"
        ItemList(11, 2) = 45

        ItemList(12, 0) = "ダイアの結晶"
        ItemList(12, 1) = "eventitem"
        ItemList(12, 2) = 46

        ItemList(13, 0) = "蒼の結晶"
        ItemList(13, 1) = "eventitem"
        ItemList(13, 2) = 47

        ItemList(14, 0) = "星の結晶"
        ItemList(14, 1) = "eventitem"
        ItemList(14, 2) = 48

        ItemList(15, 0) = "銀河の結晶"
        ItemList(15, 1) = "eventitem"
        ItemList(15, 2) = 49

        ItemList(16, 0) = "赤龍のうろこ"
        ItemList(16, 1) = "eventitem"
        ItemList(16, 2) = 50

        ItemList(17, 0) = "金龍のうろこ"
        ItemList(17, 1) = "eventitem"
        ItemList(17, 2) = 51

        ItemList(18, 0) = "カーネリアンの原石"
        ItemList(18, 1) = "eventitem"
        ItemList(18, 2) = 56

        ItemList(19, 0) = "カルサイトの原石"
        ItemList(19, 1) = "eventitem"
        ItemList(19, 2) = 57

        ItemList(20, 0) = "ターコイズの原石"
        ItemList(20, 1) = "eventitem"
        ItemList(20, 2) = 58

        ItemList(21, 0) = "タンザナイトの原石"
        ItemList(21, 1) = "eventitem"
        ItemList(21, 2) = 59

        ItemList(22, 0) = "ラピスラズリの原石"
        ItemList(22, 1) = "eventitem"
        ItemList(22, 2) = 60

        ItemList(23, 0) = "カーネリアン"
        ItemList(23, 1) = "eventitem"
        ItemList(23, 2) = 61

        ItemList(24, 0) = "カルサイト"
        ItemList(24, 1) = "eventitem"
        ItemList(24, 2) = 62

        ItemList(25, 0) = "ターコイズ"
        ItemList(25, 1) = "eventitem"
        ItemList(25, 2) = 63

        ItemList(26, 0) = "タンザナイト"
        ItemList(26, 1) = "eventitem"
        ItemList(26, 2) = 64

        ItemList(27, 0) = "ラピスラズリ"
        ItemList(27, 1) = "eventitem"
        ItemList(27, 2) = 65

        ItemList(28, 0) = "プレゼントボックス"
        ItemList(28, 1) = "eventitem"
        ItemList(28, 2) = 68

        ItemList(29, 0) = "朱の結晶"
        ItemList(29, 1) = "eventitem"
        ItemList(29, 2) = 69

        ItemList(30, 0) = "金の結晶"
        ItemList(30, 1) = "eventitem"
        ItemList(30, 2) = 70

        ItemList(31, 0) = "バロンマント"
        ItemList(31, 1) = "eventitem"
        ItemList(31, 2) = 71

        ItemList(32, 0) = "カカオ"
        ItemList(32, 1) = "eitem"
        ItemList(32, 2) = 217

        ItemList(33, 0) = "水あめ"
        ItemList(33, 1) = "eitem"
        ItemList(33, 2) = 216

        ItemList(34, 0) = "白龍のうろこ"
        ItemList(34, 1) = "eventitem"
        ItemList(34, 2) = 72

        ItemList(35, 0) = "金竜の角"
        ItemList(35, 1) = "eventitem"
        ItemList(35, 2) = 73

        ItemList(36, 0) = "スイカの種"
        ItemList(36, 1) = "eventitem"
        ItemList(36, 2) = 74

        ItemList(37, 0) = "金竜の尻尾"
        ItemList(37, 1) = "eventitem"
        ItemList(37, 2) = 75

        ItemList(38, 0) = "ジャンケン　グー"
        ItemList(38, 1) = "eitem"
        ItemList(38, 2) = 306

        ItemList(39, 0) = "ジャンケン　チョキ"
        ItemList(39, 1) = "eitem"
        ItemList(39, 2) = 305

        ItemList(40, 0) = "ジャンケン　パー"
        ItemList(40, 1) = "eitem"
        ItemList(40, 2) = 307

        ItemList(41, 0) = "○×マーク　マル"
        ItemList(41, 1) = "eitem"
        ItemList(41, 2) = 308

        ItemList(42, 0) = "○×マーク　バツ"
        ItemList(42, 1) = "eitem"
        ItemList(42, 2) = 309

        ItemList(43, 0) = "ウルトラハット"
        ItemList(43, 1) = "eitem"
        ItemList(43, 2) = 330

        ItemList(44, 0) = "トランプ"
        ItemList(44, 1) = "eitem"
        ItemList(44, 2) = 331

        ItemList(45, 0) = "10秒タイマー"
        ItemList(45, 1) = "eitem"
        ItemList(45, 2) = 332

        ItemList(46, 0) = "桜の花びら"
        ItemList(46, 1) = "eitem"
        ItemList(46, 2) = 365

        ItemList(47, 0) = "スマイリーフェイス"
        ItemList(47, 1) = "eitem"
        ItemList(47, 2) = 426

        ItemList(48, 0) = "アングリーフェイス"
        ItemList(48, 1) = "eitem"
        ItemList(48, 2) = 427

        ' 49 × 3 = 147, and 147 \ 3 - 1 = 48. The divisor is 3 here because this table, unlike the
        ' two-column ones, carries a file column.
        ItemCount = (ItemList.Length \ 3) - 1

        ' This repeats the declaration's initial value. It means a name that is not found leaves
        ' ItemFile empty.
        ItemFile = ""

        If ItemName = "" Then
            Return
        End If

        ' If no row matches, ItemFile stays "" and ItemIndex stays 0. The path then becomes
        ' InstallPath & "Data\" & SpriteExtension with frame 0.
        For I = 0 To ItemCount
            If ItemList(I, 0).ToString = ItemName Then
                ' ToString turns the stored Object into the file base name that is joined into the
                ' path below.
                ItemFile = ItemList(I, 1).ToString

                ' Like the other tables, this relies on Option Strict Off to convert the Object
                ' cell to Integer at run time.
                ItemIndex = ItemList(I, 2)

                Exit For
            End If
        Next

        ' For example, the row 8 name gives ItemFile "eventitem" and frame 0, so SpriteName
        ' becomes InstallPath & "Data\eventitem" & SpriteExtension and frame 0 is drawn.
        SpriteName = InstallPath & "Data\" & ItemFile & SpriteExtension
        GodiusCollectionMain(SpriteName, ItemIndex)

        ' The stored path includes the row's own file, so the preview slot pairs the frame with
        ' the file it was actually drawn from.
        PreViewFile(TAB_CONTROL_INDEX.ITEM) = SpriteName
        PreViewIndex(TAB_CONTROL_INDEX.ITEM) = ItemIndex

    End Sub

End Class
