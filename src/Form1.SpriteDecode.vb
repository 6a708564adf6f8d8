' Finds the game's install folder and its .spr.NCS sprite files, decodes one sprite frame at a
' time into the pixel bytes of a locked Bitmap, and shows the result in PictureBox1. GetSpriteInf
' parses the file header and the chosen frame's height, row bits and width into a SpriteInf.
' GodiusCollectionSub or GodiusCollectionSubAlchemy then expands the run-length rows into a byte
' buffer laid out with BitmapData.Stride, which the callers copy into the bitmap before unlocking
' and drawing it. BackgroundType chooses between BgColor and a tiled BgImage, both set by the
' background buttons. PreViewFile, PreViewIndex and PreViewAlchemyFlag are indexed by tab and
' remember what each tab last showed, so Paint and the background buttons can redraw it with the
' same decoder.
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits Form

    '-----------------------------------------------------------------------------------------------------
    'フォームロード関連
    '-----------------------------------------------------------------------------------------------------

    'ガディウスのインストールフォルダをセットする
    Function SetGodiusInstallPath(ByVal InstallPathFile As String) As Boolean
        ' Tells the user no install path was found, lets them pick a folder, and returns True only
        ' when that folder has a Char\*.spr.NCS file. Cancelling the dialog returns False. So does
        ' choosing a folder without such a file. The shared InstallPath is assigned as soon as a
        ' folder is chosen, even when the check then fails.
        Dim Ret As Boolean
        Dim Trg As String
        Dim fbd As New FolderBrowserDialog

        SetGodiusInstallPath = False

        Call MsgBox("ガディウスのインストールパスが見つかりませんでした。" & vbCrLf & _
                     "ガディウスをインストールしたフォルダを指定してください。")

        fbd.Description = "インストールしたフォルダは下記方法で確認できます。" & vbCrLf & _
                          "　1ガディウスのショートカットを右クリック→プロパティ" & vbCrLf & _
                          "　2.作業フォルダ欄のパス"

        ' ルートフォルダの指定 "マイコンピュータ"
        fbd.RootFolder = Environment.SpecialFolder.MyComputer

        ' This is only the folder the dialog opens on; with RootFolder set to MyComputer the user
        ' can still browse to any drive.
        fbd.SelectedPath = "C:\Program Files"

        ' [新しいフォルダ作成]ボタン ×
        fbd.ShowNewFolderButton = False

        If fbd.ShowDialog(Me) = DialogResult.OK Then

            ' The trailing backslash lets the Char subfolder pattern below be appended directly.
            InstallPath = fbd.SelectedPath & "\"

            ' Dir returns the first matching file name or an empty string, so a single hit is
            ' enough to accept the folder.
            Trg = Dir(InstallPath & "Char\*.spr.NCS")

            If Trg = "" Then

                Call MsgBox("ガディウスのインストールパスが見つかりませんでした。" & vbCrLf & _
                             "処理を終了します。")

                Ret = False
            Else

                Ret = True

            End If

        Else

            Ret = False

        End If

        SetGodiusInstallPath = Ret

    End Function

    'スプライトファイルの絶対パスとファイル名のリストを返す
    Function GetSpriteFileList(ByVal InstallPath As String) As String()

        ' Searches InstallPath and all its subfolders for *.spr.NCS files. It keeps the full paths
        ' in the shared DirListFullPath and returns the bare names in the same order, so entry i
        ' of the result and DirListFullPath(i) name the same file. GetObject depends on that
        ' pairing when it maps a list selection back to a path.
        Dim FileList() As String

        Dim i As Integer

        DirListFullPath = System.IO.Directory.GetFiles(InstallPath, "*.spr.NCS", System.IO.SearchOption.AllDirectories)

        ' With no matches GetFiles gives an empty array, so this becomes ReDim FileList(-1), an
        ' empty array, and the loop does not run.
        ReDim FileList(DirListFullPath.Length - 1)

        For i = 0 To DirListFullPath.Length - 1

            ' InStrRev with start -1 finds the last backslash, and Mid from one past it keeps the
            ' name. For C:\G\Char\a.spr.NCS the last backslash is at position 10, so Mid from 11
            ' gives a.spr.NCS.
            FileList(i) = Mid(DirListFullPath(i), InStrRev(DirListFullPath(i), "\", -1, CompareMethod.Binary) + 1)

        Next

        GetSpriteFileList = FileList

    End Function

    '-----------------------------------------------------------------------------------------------------
    'オブジェクトタブ関連Sub
    '-----------------------------------------------------------------------------------------------------

    Private Sub ObjectNameListBox_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObjectNameListBox.SelectedIndexChanged

        ' An increment of 0 redraws the selected file without stepping the frame; GetObject
        ' restarts a newly chosen file at frame 0.
        Call GetObject(0)

    End Sub

    'ガディウスコレクションボタン押下時の処理
    Function GodiusCollectionMain(ByVal FileName As String, ByVal Index As Integer) As Boolean

        ' Renders one frame of FileName with the plain decoder. GetSpriteInf parses it,
        ' PictureBox1 is resized to the sprite, and a bitmap of that size is locked for writing.
        ' GodiusCollectionSub fills a managed copy of its bytes, which is written back, unlocked
        ' and drawn. The function returns the GetSpriteInf result, not the decoder's.
        Dim SpriteInf As SpriteInf

        Dim GraphicsValue As Graphics
        Dim BitmapValue As Bitmap
        Dim BitmapData As Drawing.Imaging.BitmapData
        Dim BitmapSize As Integer
        Dim BitmapBuffer() As Byte
        Dim BitmapPtr As IntPtr

        Dim SpriteInfRet As Boolean
        Dim GdicolRet As Boolean

        Dim ProcessingTime As Double

        '処理時間計測開始
        Dim Sw As New System.Diagnostics.Stopwatch()
        Sw.Start()

        'スプライトの情報を取り出す
        SpriteInfRet = GetSpriteInf(FileName, Index, SpriteInf)

        '戻り値がFalseでPictureBoxのサイズを1にして返す
        If SpriteInfRet = False Then
            ' A failed parse shrinks the preview to 1 by 1 pixel instead of keeping the previous
            ' sprite's size.
            PictureBox1.Width = 1
            PictureBox1.Height = 1
            Return SpriteInfRet
        End If

        'PictureBoxのサイズ変更
        With PictureBox1
            .Width = SpriteInf.Width
            .Height = SpriteInf.Height
        End With

        'ビットマップ変換処理用変数宣言
        GraphicsValue = PictureBox1.CreateGraphics()
        ' The bitmap takes its size from PictureBox1 after the resize, so here it matches
        ' SpriteInf.Width by SpriteInf.Height.
        BitmapValue = New Bitmap(PictureBox1.Width, PictureBox1.Height, BitmapPixelFormat)

        BitmapData = BitmapValue.LockBits( _
                                New Rectangle(0, 0, PictureBox1.Width, PictureBox1.Height), _
                                Drawing.Imaging.ImageLockMode.WriteOnly, _
                                BitmapPixelFormat)

        ' Stride is the byte length of one row including any padding, so the buffer covers exactly
        ' the locked memory and one Marshal.Copy moves all of it.
        BitmapSize = BitmapData.Stride * BitmapData.Height
        BitmapPtr = BitmapData.Scan0

        'ビットマップデータ配列生成
        ReDim BitmapBuffer(BitmapSize - 1)

        'ビットマップデータ生成
        GdicolRet = GodiusCollectionSub(FileName, Index, SpriteInf, BitmapBuffer, BitmapData.Stride, BitmapPtr)

        'ビットマップデータをコピー
        Marshal.Copy(BitmapBuffer, 0, BitmapPtr, BitmapBuffer.Length)

        'ビットマップデータのロック解除
        BitmapValue.UnlockBits(BitmapData)

        'ビットマップの作成
        GraphicsValue.DrawImage(BitmapValue, 0, 0)

        'リソース解放
        BitmapValue.Dispose()
        GraphicsValue.Dispose()

        '処理時間計測終了
        Sw.Stop()
        ' Ticks divided by Stopwatch.Frequency give seconds, and times 1000 give milliseconds.
        ' Left keeps five characters, so 3.456789 is shown as 3.456ms.
        ProcessingTime = Sw.ElapsedTicks / Stopwatch.Frequency * 1000
        ToolStripStatusLabel1.Text = Strings.Left(ProcessingTime.ToString(), 5) & "ms"

        Return SpriteInfRet

    End Function

    '錬金アイコンボタン押下時の処理
    Function GodiusCollectionMainAlchemy(ByVal FileName As String, ByVal Index As Integer) As Boolean

        ' Follows the same steps as GodiusCollectionMain but builds the outlined preview. The
        ' canvas is two pixels wider and taller and is painted with the current background before
        ' decoding. GodiusCollectionSubAlchemy then draws the sprite plus a shifted copy. On a
        ' parse failure it returns False without resizing PictureBox1.
        Dim SpriteInf As SpriteInf

        Dim GraphicsValue As Graphics
        Dim BitmapValue As Bitmap
        Dim BitmapData As Drawing.Imaging.BitmapData
        Dim BitmapSize As Integer
        Dim BitmapBuffer() As Byte
        Dim BitmapPtr As IntPtr

        Dim SpriteInfRet As Boolean
        Dim GdicolRet As Boolean

        Dim ProcessingTime As Double

        '処理時間計測開始
        Dim Sw As New System.Diagnostics.Stopwatch()
        Sw.Start()

        'スプライトの情報を取り出す
        SpriteInfRet = GetSpriteInf(FileName, Index, SpriteInf)

        '戻り値がFalseの場合はそのまま返す
        If SpriteInfRet = False Then
            Return SpriteInfRet
        End If

        'PictureBoxのサイズ変更(線分の分、2を足す)
        With PictureBox1
            ' The extra two columns and rows give room for the copy GodiusCollectionSubAlchemy
            ' places one row down and two columns right of each opaque pixel.
            .Width = SpriteInf.Width + 2
            .Height = SpriteInf.Height + 2
        End With

        'ビットマップ変換処理用変数宣言
        GraphicsValue = PictureBox1.CreateGraphics()
        BitmapValue = New Bitmap(PictureBox1.Width, PictureBox1.Height, BitmapPixelFormat)

        BitmapData = BitmapValue.LockBits( _
                                New Rectangle(0, 0, PictureBox1.Width, PictureBox1.Height), _
                                Drawing.Imaging.ImageLockMode.WriteOnly, _
                                BitmapPixelFormat)

        BitmapSize = BitmapData.Stride * BitmapData.Height
        BitmapPtr = BitmapData.Scan0

        'ビットマップデータ配列生成
        ReDim BitmapBuffer(BitmapSize - 1)

        '背景をセット
        If BackgroundType = 0 Then

            ' The background goes down first because the alchemy decoder writes only opaque pixels
            ' and leaves skip runs as they are.
            Call SetBackgroundColor(SpriteInf.Width + 2, SpriteInf.Height + 2, BitmapBuffer, BitmapData.Stride)

        Else

            Call SetBackgroundImage(SpriteInf.Width + 2, SpriteInf.Height + 2, BitmapBuffer, BitmapData.Stride)

        End If

        'ビットマップデータ生成
        GdicolRet = GodiusCollectionSubAlchemy(FileName, Index, SpriteInf, BitmapBuffer, BitmapData.Stride, BitmapPtr)

        'ビットマップデータをコピー
        Marshal.Copy(BitmapBuffer, 0, BitmapPtr, BitmapBuffer.Length)

        'ビットマップデータのロック解除
        BitmapValue.UnlockBits(BitmapData)

        'ビットマップの作成
        GraphicsValue.DrawImage(BitmapValue, 0, 0)

        'リソース解放
        BitmapValue.Dispose()
        GraphicsValue.Dispose()

        '処理時間計測終了
        Sw.Stop()
        ProcessingTime = Sw.ElapsedTicks / Stopwatch.Frequency * 1000
        ToolStripStatusLabel1.Text = Strings.Left(ProcessingTime.ToString(), 5) & "ms"

        Return SpriteInfRet

    End Function

    'ビットマップデータ生成
    Function GodiusCollectionSub(ByVal FileName As String, _
                                 ByVal Index As Integer, _
                                 ByVal SpriteInf As SpriteInf, _
                                 ByVal BitmapBuffer() As Byte, _
                                 ByVal BitmapDataStride As Integer, _
                                 ByVal BitmapPtr As IntPtr) As Boolean

        ' Expands the frame GetSpriteInf located into BitmapBuffer, which has BitmapDataStride
        ' bytes per row and PictureBox1.Width pixels per row. A row whose DrawData bit is set is
        ' encoded as one count byte followed by pairs of a 2-byte skip length and a 2-byte run
        ' length, each run followed by that many palette bytes. Rows with a clear bit carry no
        ' data. On success it sets ImageIndex and ImageIndexMax.
        Dim ReadData() As Byte
        Dim DrawData() As Byte

        Dim ImageNum As Integer
        Dim ImageOffsetMax As Integer
        Dim ImageOffsetIndex As Integer

        Dim WindowHeight As Integer
        Dim WindowWidth As Integer

        Dim HeightCnt As Integer    'クロマ&レングス設定フラグ発生回数
        Dim WidthCnt As Integer     '横の長さカウンタ

        Dim SkipLen As Integer      '透過スキップバイト数 
        Dim LengthLen As Integer    'CGチップ長さ

        Dim Current As Integer          '現在の処理場所
        Dim HeightCntMax As Byte        'クロマ&レングス設定フラグ発生回数の最大値

        Dim InkNum As Byte
        Dim PaletteIndex As Integer

        Dim BitmapDataIndex As Integer
        Dim BitmapBufferIndex As Integer

        Dim Offset As Integer
        Dim BgOffset As Integer
        Dim BgBufferIndex As Integer

        Dim BgStrideSub As Integer
        Dim BufferStrideSub As Integer
        Dim PictureBoxWidthByte As Integer

        ' An exception, such as an index past the end of ReadData from a malformed file, lands in
        ' the Catch and returns False, and rows already written stay in BitmapBuffer.
        Try
            '呼び出し元から渡された情報をセットする
            ReadData = SpriteInf.ReadData
            ImageNum = SpriteInf.ImageNum
            ' OffsetCnt already counts the frame's 4-byte lead, its 2-byte height and its row-bit
            ' bytes. ImageOffsetIndex keeps counting consumed frame bytes from there toward
            ' OffsetMax, the frame's total byte size.
            ImageOffsetIndex = SpriteInf.OffsetCnt
            ImageOffsetMax = SpriteInf.OffsetMax
            Current = SpriteInf.Current
            WindowHeight = SpriteInf.Height
            WindowWidth = SpriteInf.Width
            DrawData = SpriteInf.DrawData

            'NCSデータ以外が渡された場合、FALSEを返す
            If Current = 0 Then

                ' GetSpriteInf sets Current only once it reaches the first encoded row, so a
                ' SpriteInf it did not fill that far still holds 0 here.
                GodiusCollectionSub = False
                Exit Function

            End If

            'プレビューが崩れてる場合
            PreViewAlchemyFlag(TabControl1.SelectedIndex) = False

            'PictureBoxの幅(バイト)
            PictureBoxWidthByte = PictureBox1.Width * BitmapPixelFormatByte

            'ビットマップ(描画先)の行数あたりのバイト長さ
            BufferStrideSub = BitmapDataStride - PictureBoxWidthByte

            'ビットマップ(背景)の行数あたりのバイト長さ
            BgStrideSub = 0 - BufferStrideSub

            '--------------------------------------------------------------------------------
            ' ビットマップデータ生成
            '--------------------------------------------------------------------------------
            For HeightCnt = 0 To WindowHeight - 1

                'ビットマップ(描画先)の1行あたりの長さ(ピクセル)
                BitmapBufferIndex = HeightCnt * PictureBox1.Width

                '行数加算
                BgStrideSub = BgStrideSub + BufferStrideSub

                '線描画フラグ
                InkNum = GetDrawBit(HeightCnt, DrawData)

                ' GetDrawBit is nonzero when this row has encoded data. A clear bit makes the
                ' whole row transparent: outside the PLAYER tab the row is filled with background
                ' here, and on the PLAYER tab it is left as it is.
                If InkNum = 0 Then

                    'タブが初期表示状態以外の場合の処理
                    If Not TabControl1.SelectedIndex = TAB_CONTROL_INDEX.PLAYER Then

                        '背景画像セット
                        If BackgroundType = 1 Then

                            '背景の折り返し位置の算出
                            BgOffset = HeightCnt Mod BgImage.Height
                            ' Offset is the pixel index of the background row repeated at this
                            ' height. With a 32 by 32 image, row 40 uses image row 8, so the
                            ' offset is 256.
                            Offset = BgOffset * BgImage.Width

                        End If

                        '線描画がOFFの場合
                        For WidthCnt = 0 To WindowWidth - 1

                            ' BgStrideSub starts one padding step below zero and grows by the row
                            ' padding (Stride minus Width times bytes per pixel) each row, so it
                            ' equals HeightCnt times the padding. The index therefore equals
                            ' HeightCnt*Stride plus WidthCnt times bytes per pixel. With width 5,
                            ' 3 bytes per pixel and stride 16, row 2 column 1 gives (10+1)*3 + 2 =
                            ' 35 = 2*16 + 3.
                            BitmapDataIndex = (BitmapBufferIndex + WidthCnt) * BitmapPixelFormatByte + BgStrideSub

                            '背景色セット
                            If BackgroundType = 0 Then

                                ' BackgroundType 0 writes the chosen color in blue, green, red
                                ' byte order; any other value tiles BgBitmapBuffer.
                                BitmapBuffer(BitmapDataIndex) = BgColor.B
                                BitmapBuffer(BitmapDataIndex + 1) = BgColor.G
                                BitmapBuffer(BitmapDataIndex + 2) = BgColor.R

                            Else

                                ' The column wraps the same way, so on a 32 by 32 image row 40
                                ' column 70 reads image pixel 256 + 6.
                                BgOffset = WidthCnt Mod BgImage.Width
                                BgBufferIndex = (Offset + BgOffset) * BitmapPixelFormatByte
                                BitmapBuffer(BitmapDataIndex) = BgBitmapBuffer(BgBufferIndex)
                                BitmapBuffer(BitmapDataIndex + 1) = BgBitmapBuffer(BgBufferIndex + 1)
                                BitmapBuffer(BitmapDataIndex + 2) = BgBitmapBuffer(BgBufferIndex + 2)

                            End If

                        Next WidthCnt

                    End If

                ElseIf ImageOffsetIndex < ImageOffsetMax Then

                    'クロマチップ&CGチップのバイト数を数えるのに使用
                    HeightCntMax = ReadData(Current)
                    ' The count byte is read only to step past it; the loop below ends on width,
                    ' not on this count.
                    Current += 1

                    ' One byte for the count, four for each skip/run header and one per palette
                    ' byte are added here. Once a frame's OffsetMax bytes are used up, later rows
                    ' with a set bit are no longer decoded.
                    ImageOffsetIndex += 1
                    ' WidthCnt is the X position in pixels. The loop reads skip/run pairs until it
                    ' reaches WindowWidth, the width GetSpriteInf summed from the first encoded
                    ' row.
                    WidthCnt = 0

                    'CGチップ描画
                    Do Until WidthCnt >= WindowWidth

                        ' Passing Current as both the start and the ByRef result reads the 2-byte
                        ' value at Current and moves Current past it.
                        SkipLen = ByteToShort(ReadData, Current, Current)

                        'クロマキータブの処理
                        If TabControl1.SelectedIndex = TAB_CONTROL_INDEX.PLAYER Then

                            'クロマキータブの場合X座標をカウントアップして以降の処理は行わない
                            WidthCnt += SkipLen

                        Else

                            'レイヤータブの場合の処理
                            'ビットマップ(描画先)の1行あたりの長さ(ピクセル)
                            BitmapBufferIndex = HeightCnt * PictureBox1.Width

                            'タブが初期表示状態以外の場合の処理
                            '背景画像セット
                            If BackgroundType = 1 Then

                                '背景の折り返し位置の算出
                                BgOffset = HeightCnt Mod BgImage.Height
                                Offset = BgOffset * BgImage.Width

                            End If

                            '透過部分に背景をセット
                            For WidthCnt = WidthCnt To WidthCnt + SkipLen - 1

                                ' The For uses WidthCnt as its counter and fixes its bounds on
                                ' entry, so it covers exactly SkipLen pixels and leaves WidthCnt
                                ' at its old value plus SkipLen. With SkipLen 0 the body is
                                ' skipped and WidthCnt is unchanged.
                                BitmapDataIndex = (BitmapBufferIndex + WidthCnt) * BitmapPixelFormatByte + BgStrideSub

                                '背景色セット
                                If BackgroundType = 0 Then

                                    BitmapBuffer(BitmapDataIndex) = BgColor.B
                                    BitmapBuffer(BitmapDataIndex + 1) = BgColor.G
                                    BitmapBuffer(BitmapDataIndex + 2) = BgColor.R

                                Else

                                    BgOffset = WidthCnt Mod BgImage.Width
                                    BgBufferIndex = (Offset + BgOffset) * BitmapPixelFormatByte
                                    BitmapBuffer(BitmapDataIndex) = BgBitmapBuffer(BgBufferIndex)
                                    BitmapBuffer(BitmapDataIndex + 1) = BgBitmapBuffer(BgBufferIndex + 1)
                                    BitmapBuffer(BitmapDataIndex + 2) = BgBitmapBuffer(BgBufferIndex + 2)

                                End If

                            Next WidthCnt

                        End If

                        ' The run length always follows its skip length, even when the skip was
                        ' zero.
                        LengthLen = ByteToShort(ReadData, Current, Current)

                        'オフセットカウンタ加算
                        ImageOffsetIndex += 4

                        'クロマチップ描画
                        If Not LengthLen = 0 Then

                            For WidthCnt = WidthCnt To WidthCnt + LengthLen - 1

                                ' Each run pixel takes one palette byte, so Current advances by
                                ' exactly LengthLen over the run.
                                PaletteIndex = ReadData(Current)
                                Current += 1

                                BitmapDataIndex = (BitmapBufferIndex + WidthCnt) * BitmapPixelFormatByte + BgStrideSub
                                ' ColorPallet columns 2, 1 and 0 go to bytes 0, 1 and 2, which is
                                ' GDI+'s blue, green, red byte order, so column 0 holds red.
                                ' PaletteIndex ranges from 0 to 255 and indexes the first dimension
                                ' directly.
                                BitmapBuffer(BitmapDataIndex) = ColorPallet(PaletteIndex, 2)
                                BitmapBuffer(BitmapDataIndex + 1) = ColorPallet(PaletteIndex, 1)
                                BitmapBuffer(BitmapDataIndex + 2) = ColorPallet(PaletteIndex, 0)

                            Next WidthCnt

                            'オフセットカウンタ加算
                            ImageOffsetIndex += LengthLen

                        End If

                    Loop

                End If

            Next HeightCnt

            ' Only a finished decode sets the frame index and frame count that GetObject reads
            ' back for its frame box and wrap-around limit.
            ImageIndex = Index
            ImageIndexMax = ImageNum
            GodiusCollectionSub = True

        Catch ex As Exception

            GodiusCollectionSub = False

        End Try

    End Function

    'ビットマップデータ生成
    Function GodiusCollectionSubAlchemy(ByVal FileName As String, _
                                        ByVal Index As Integer, _
                                        ByVal SpriteInf As SpriteInf, _
                                        ByVal BitmapBuffer() As Byte, _
                                        ByVal BitmapDataStride As Integer, _
                                        ByVal BitmapPtr As IntPtr) As Boolean

        ' Decodes the frame like GodiusCollectionSub but writes only opaque pixels, relying on the
        ' caller having painted the background over the whole Width+2 by Height+2 canvas, and
        ' marks each written pixel in FlagBuffer. A second pass copies every marked pixel, taken
        ' from a snapshot of the first pass, one row down and two columns right. It sets
        ' PreViewAlchemyFlag for the current tab so later redraws use this path again.
        Dim ReadData() As Byte
        Dim DrawData() As Byte

        Dim ImageNum As Integer
        Dim ImageOffsetMax As Integer
        Dim ImageOffsetIndex As Integer

        Dim WindowHeight As Integer
        Dim WindowWidth As Integer

        Dim HeightCnt As Integer    'クロマ&レングス設定フラグ発生回数
        Dim WidthCnt As Integer     '横の長さカウンタ

        Dim SkipLen As Integer      '透過スキップバイト数 
        Dim LengthLen As Integer    'CGチップ長さ

        Dim Current As Integer          '現在の処理場所
        Dim HeightCntMax As Byte        'クロマ&レングス設定フラグ発生回数の最大値

        Dim InkNum As Byte
        Dim PaletteIndex As Integer

        Dim BitmapBufferIndex As Integer

        Dim StrideSub As Integer
        Dim BufferStride As Integer
        Dim PictureBoxWidthByte As Integer

        '背景線のための計算用変数
        Dim BackBitmapBuffer() As Byte
        Dim DataStrideSub As Integer
        Dim BuffIndexCalc As Integer
        Dim BuffIndexBack As Integer
        Dim DataIndex As Integer
        Dim BuffIndex As Integer
        ' After the ReDim below, rows run 0 to Height+1 and columns 0 to Width+1, the size of the
        ' enlarged canvas. The second pass can therefore test every canvas pixel without going out
        ' of range.
        Dim FlagBuffer(,) As Boolean

        Try
            ReadData = SpriteInf.ReadData
            ImageNum = SpriteInf.ImageNum
            ImageOffsetIndex = SpriteInf.OffsetCnt
            ImageOffsetMax = SpriteInf.OffsetMax
            Current = SpriteInf.Current
            WindowHeight = SpriteInf.Height
            WindowWidth = SpriteInf.Width
            DrawData = SpriteInf.DrawData

            '初期化：背景線作成用配列(行, 列)
            ReDim FlagBuffer(WindowHeight + 1, WindowWidth + 1)

            'NCSデータ以外が渡された場合、FALSEを返す
            If Current = 0 Then

                GodiusCollectionSubAlchemy = False
                Exit Function

            End If

            'プレビューが正常に行われてる場合
            PreViewAlchemyFlag(TabControl1.SelectedIndex) = True

            'PictureBoxの幅(バイト)
            PictureBoxWidthByte = PictureBox1.Width * BitmapPixelFormatByte

            'ビットマップ(描画先)の行数あたりのバイト長さ
            BufferStride = BitmapDataStride - PictureBoxWidthByte

            ' This starts one padding step below zero, so after the per-row increment it equals
            ' HeightCnt times the row padding.
            DataStrideSub = 0 - BufferStride

            'ビットマップデータ生成
            For HeightCnt = 0 To WindowHeight - 1

                'ビットマップ(描画先)の1行あたりの長さ(ピクセル)
                BitmapBufferIndex = HeightCnt * PictureBox1.Width

                '行数加算
                DataStrideSub = DataStrideSub + BufferStride

                '線描画フラグ
                InkNum = GetDrawBit(HeightCnt, DrawData)

                ' Rows with a clear bit are skipped entirely, and the background the caller
                ' painted shows through.
                If Not InkNum = 0 Then

                    If ImageOffsetIndex < ImageOffsetMax Then

                        'クロマチップ&CGチップのバイト数を数えるのに使用
                        HeightCntMax = ReadData(Current)
                        Current += 1

                        ImageOffsetIndex += 1
                        WidthCnt = 0

                        'CGチップ描画
                        While WidthCnt < WindowWidth

                            'クロマチップ読出
                            SkipLen = ByteToShort(ReadData, Current, Current)
                            ' Skip runs only move X, because the background under them is already
                            ' in place.
                            WidthCnt += SkipLen

                            'CGチップ読込
                            LengthLen = ByteToShort(ReadData, Current, Current)

                            'オフセットカウンタ加算
                            ImageOffsetIndex += 4

                            'クロマチップ描画
                            If Not LengthLen = 0 Then

                                For WidthCnt = WidthCnt To WidthCnt + LengthLen - 1

                                    'クロマチップ読込
                                    PaletteIndex = ReadData(Current)
                                    Current += 1

                                    'ビットマップデータ生成
                                    BuffIndex = (BitmapBufferIndex + WidthCnt) * BitmapPixelFormatByte + DataStrideSub
                                    BitmapBuffer(BuffIndex) = ColorPallet(PaletteIndex, 2)
                                    BitmapBuffer(BuffIndex + 1) = ColorPallet(PaletteIndex, 1)
                                    BitmapBuffer(BuffIndex + 2) = ColorPallet(PaletteIndex, 0)

                                    ' The flag uses the row and column of the pixel just written,
                                    ' which lie within the sprite's own Height by Width area.
                                    FlagBuffer(HeightCnt, WidthCnt) = True

                                Next WidthCnt

                                'オフセットカウンタ加算
                                ImageOffsetIndex += LengthLen

                            End If

                        End While

                    End If

                End If

            Next HeightCnt

            'ビットマップデータ複製
            BackBitmapBuffer = BitmapBuffer.Clone

            ' The second pass reads from BackBitmapBuffer, a clone of the first-pass result, so
            ' pixels it writes into BitmapBuffer are never read back and copies do not cascade.
            ' DataStrideSub now follows the destination row, one below the source, and starts at 0
            ' so its first increment gives one row of padding.
            DataStrideSub = 0
            ' BuffIndexBack follows the source row; it starts one step below zero so it reaches 0
            ' on the first row.
            BuffIndexBack = 0 - BufferStride

            '---------------------------------------------------------------------------
            '背景線作成
            '---------------------------------------------------------------------------
            'ビットマップデータ生成
            For HeightCnt = 0 To PictureBox1.Height - 1

                'ビットマップ(描画先)の1行あたりの長さ(ピクセル)
                BuffIndexCalc = (HeightCnt + 1) * PictureBox1.Width
                ' BuffIndexCalc is the pixel index at the start of the next row, the destination.
                ' StrideSub is the start of this row, the source.
                StrideSub = HeightCnt * PictureBox1.Width

                '行数加算
                DataStrideSub = DataStrideSub + BufferStride
                BuffIndexBack = BuffIndexBack + BufferStride

                For WidthCnt = 0 To PictureBox1.Width - 1

                    If FlagBuffer(HeightCnt, WidthCnt) Then

                        'ビットマップデータ生成
                        BuffIndex = (BuffIndexCalc + (WidthCnt + 2)) * BitmapPixelFormatByte + DataStrideSub
                        ' The destination is (row+1)*Stride + (column+2) times bytes per pixel,
                        ' and the source is row*Stride + column times bytes per pixel. With canvas
                        ' width 7, 3 bytes per pixel and stride 24, pixel (0,0) copies from byte 0
                        ' to byte 24 + 6 = 30.
                        DataIndex = (StrideSub + WidthCnt) * BitmapPixelFormatByte + BuffIndexBack

                        BitmapBuffer(BuffIndex) = BackBitmapBuffer(DataIndex)
                        BitmapBuffer(BuffIndex + 1) = BackBitmapBuffer(DataIndex + 1)
                        BitmapBuffer(BuffIndex + 2) = BackBitmapBuffer(DataIndex + 2)

                    End If

                Next WidthCnt

            Next HeightCnt

            ImageIndex = Index
            ImageIndexMax = ImageNum
            GodiusCollectionSubAlchemy = True

        Catch ex As Exception

            GodiusCollectionSubAlchemy = False

        End Try

    End Function

    'スプライト情報取得
    Function GetSpriteInf(ByVal FileName As String, _
                          ByVal SpriteIndex As Integer, _
                          ByRef SpriteInf As SpriteInf) As Boolean

        ' Parses FileName into SpriteInf for frame SpriteIndex. It checks the size and type, reads
        ' the frame count at byte 6 and the table of frame offsets after it, then reads the chosen
        ' frame's height and row bits and measures its width from the first encoded row. ReadData
        ' and ImageNum are stored before the later checks, so they can be set even when it returns
        ' False.
        Dim ReadData() As Byte
        ' 255 bytes of row bits cover heights up to 2040 rows; a taller frame overflows this
        ' array, and the Catch returns False.
        Dim HeightData(254) As Byte

        Dim i As Integer

        Dim ImageNum As Integer
        ' The table has ImageNum+1 entries, so 511 slots hold up to 510 frames; more frames make
        ' the loop throw and return False.
        Dim ImageOffset(510) As Integer
        Dim ImageOffsetMax As Integer
        Dim ImageOffsetIndex As Integer
        Dim ImageOffsetCnt As Integer

        Dim Current1 As Integer
        Dim Current2 As Integer

        Dim WindowHeight As Integer
        Dim CntSet As Integer

        Dim HeightCnt As Integer    'クロマ&レングス設定フラグ発生回数

        Dim SkipLen As Integer      '透過スキップバイト数 
        Dim LengthLen As Integer    'CGチップ長さ

        Dim HeightCntMax As Byte        'クロマ&レングス設定フラグ発生回数の最大値

        Try
            'ファイルが見つからない場合FALSEを返す
            If Not System.IO.File.Exists(FileName) Then

                GetSpriteInf = False
                Exit Function

            End If

            '全ファイル読込
            ReadData = System.IO.File.ReadAllBytes(FileName)

            '返り値用変数に読込データを格納
            SpriteInf.ReadData = ReadData

            'NCSファイルじゃない場合FALSEを返す
            If ReadData.Length < 120 Then

                ' Files under 120 bytes are rejected before CheckFileType is called.
                GetSpriteInf = False
                Exit Function

            End If

            'NCSファイルじゃない場合FALSEを返す
            If Not CheckFileType(ReadData) Then

                GetSpriteInf = False
                Exit Function

            End If

            'スプライト数取得
            ImageOffsetIndex += 6
            ' The frame count is a 4-byte little-endian value at offset 6. Current1 comes back as
            ' 10, where the offset table begins, and ImageOffsetIndex holds the same position.
            ImageNum = ByteToInteger(ReadData, 6, Current1)
            ImageOffsetIndex += 4

            '返り値変数にスプライト数を設定
            SpriteInf.ImageNum = ImageNum

            'スプライト数より大きいインデックス番号が指定された場合
            If SpriteIndex > ImageNum - 1 Then

                ' Valid indexes run from 0 to ImageNum-1.
                GetSpriteInf = False
                Exit Function

            End If

            'インデックス分のスプライト開始位置を取得
            For i = 0 To ImageNum
                ' ImageNum+1 entries are read, so entry SpriteIndex+1 always exists and marks the
                ' end of the chosen frame. With ImageNum 3 the table takes bytes 10 to 25 and
                ' ImageOffsetIndex ends at 26.
                CntSet = ByteToInteger(ReadData, Current1, Current1)
                ImageOffset(i) = CntSet
                ImageOffsetIndex += 4
            Next i

            '画像のバイト数を算出
            ImageOffsetMax = ImageOffset(SpriteIndex + 1) - ImageOffset(SpriteIndex)

            '返り値変数に画像のバイト数を設定
            SpriteInf.OffsetMax = ImageOffsetMax

            'インデックスにより取り出したスプライトの開始位置バイト数
            CntSet = ByteToInteger(ReadData, ImageOffset(SpriteIndex) + ImageOffsetIndex, Current1)

            'スプライトのバイト数情報を格納
            'この先は4 * インデックス数毎にデータが入る
            ImageOffsetCnt += 4

            'スプライトの高さを読込
            WindowHeight = ByteToShort(ReadData, Current1, Current1)
            ' Table offsets count from the end of the table, so the frame starts at
            ' ImageOffset(SpriteIndex) + ImageOffsetIndex. Its first 4 bytes are read only to move
            ' Current1 past them, and the 2-byte height follows. ImageOffsetCnt counts these
            ' frame-local bytes for the decoders.
            ImageOffsetCnt += 2
            SpriteInf.Height = WindowHeight

            'スプライトの描画方法情報の総バイト数(Y座標用)の計算
            CntSet = WindowHeight Mod 8

            ' One bit per row, rounded up to whole bytes. Height 20 leaves remainder 4 and gives
            ' (20+8)\8 = 3 bytes; height 16 gives 16\8 = 2.
            If Not CntSet = 0 Then

                CntSet = (WindowHeight + 8) \ 8

            Else

                CntSet = WindowHeight \ 8

            End If

            'スプライトの描画方法情報(Y座標用)
            For i = 0 To CntSet - 1

                ' Only the first CntSet bytes of HeightData are filled, and GetDrawBit never reads
                ' past byte (Height-1)\8.
                HeightData(i) = ReadData(Current1)
                Current1 += 1

            Next i

            ImageOffsetCnt += CntSet

            'スプライトの幅を計算
            Current2 = 0
            HeightCnt = 0
            ' Current now points at the count byte of the first encoded row, where both decoders
            ' start.
            SpriteInf.Current = Current1
            HeightCntMax = ReadData(Current1)
            Current1 += 1

            ' Do...Loop While runs at least once, so a count byte of 0 still reads one skip/run
            ' pair. The width is the sum of the skip and run lengths in the first encoded row,
            ' stepping over each run's palette bytes; a count of 2 with pairs (3,4) and (1,0)
            ' gives 8.
            Do

                'クロマチップ長さ読込
                SkipLen = ByteToShort(ReadData, Current1, Current1)

                'CGチップ長さ読込(スキップ用)
                LengthLen = ByteToShort(ReadData, Current1, Current1)
                Current1 += LengthLen

                Current2 += (SkipLen + LengthLen)
                HeightCnt += 1

            Loop While HeightCnt < HeightCntMax

            ' OffsetCnt equals 4 + 2 + the row-bit byte count, the frame bytes consumed before the
            ' first row; the decoders add to it and compare it with OffsetMax.
            SpriteInf.OffsetCnt = ImageOffsetCnt
            SpriteInf.Width = Current2
            SpriteInf.DrawData = HeightData

            GetSpriteInf = True

        Catch ex As Exception

            GetSpriteInf = False

        End Try

    End Function

    '4Byteデータを数値に変換
    Function ByteToInteger(ByVal ReadData() As Byte, _
                           ByVal StartIndex As Integer, _
                           ByRef Current As Integer) As Integer

        ' Combines four bytes little-endian, lowest first, so bytes 0x10, 0x01, 0, 0 give 0x110 =
        ' 272. A top byte of 0x80 or more sets the sign bit and makes the result negative. Current
        ' becomes StartIndex + 4, so callers pass the same variable for both to advance through
        ' the data.
        Dim Ret As Integer
        Dim Buf As Integer

        Ret = Ret Or ReadData(StartIndex)
        Buf = ReadData(StartIndex + 1)
        Ret = Ret Or Buf << 8
        Buf = ReadData(StartIndex + 2)
        Ret = Ret Or Buf << 16
        Buf = ReadData(StartIndex + 3)
        Ret = Ret Or Buf << 24

        Current = StartIndex
        Current += 4

        ByteToInteger = Ret

    End Function

    '2Byteデータを数値に変換
    Function ByteToShort(ByVal ReadData() As Byte, _
                         ByVal StartIndex As Integer, _
                         ByRef Current As Integer) As Integer

        ' Works in Short, so the two bytes form a signed 16-bit value: 0x05, 0x01 gives 261, and a
        ' second byte of 0x80 or more gives a negative number, for example 0xFF, 0xFF gives -1.
        ' The value comes back widened to Integer, and Current becomes StartIndex + 2.
        Dim Ret As Short
        Dim Buf As Short

        Ret = Ret Or ReadData(StartIndex)
        Buf = ReadData(StartIndex + 1)
        Ret = Ret Or Buf << 8

        Current = StartIndex
        Current += 2

        ByteToShort = Ret

    End Function

    Function GetDrawBit(ByVal Line As Integer, _
                        ByVal DrawData() As Byte) As Byte

        Dim Ret As Byte

        ' Row Line is stored in byte Line\8 at bit Line Mod 8, lowest bit first, and Mod binds
        ' tighter than <<, so row 10 tests byte 1 with mask 4. The result is the masked bit value
        ' from 1 to 128, not 0 or 1, so callers only compare it with 0.
        Ret = DrawData(Line \ 8) And CByte(1 << Line Mod 8)

        GetDrawBit = Ret

    End Function

    Sub SetBackgroundColor(ByVal Width As Integer, _
                           ByVal Height As Integer, _
                           ByVal BitmapBuffer() As Byte, _
                           ByVal BitmapDataStride As Integer)

        ' Fills the top-left Width by Height pixels of BitmapBuffer with BgColor in blue, green,
        ' red order. It uses the decoders' padding sum so each row starts at y*Stride.
        ' PictureBox1.Width sets the row layout, and Width and Height may be smaller than it.
        Dim BitmapDataIndex As Integer
        Dim x, y As Integer

        Dim BufferStride As Integer
        Dim BuffersSubStride As Integer
        Dim BuffersStride As Integer
        Dim PictureBoxWidthByte As Integer

        'PictureBoxの幅(バイト)
        PictureBoxWidthByte = PictureBox1.Width * BitmapPixelFormatByte

        'ビットマップ(描画先)の行数あたりのバイト長さ
        BufferStride = BitmapDataStride - PictureBoxWidthByte

        BuffersSubStride = 0 - BufferStride

        'ビットマップデータ生成
        For y = 0 To Height - 1

            BuffersStride = y * PictureBox1.Width

            'ビットマップ(描画先)の1行あたりの長さ(ピクセル)
            BuffersSubStride = BuffersSubStride + BufferStride

            For x = 0 To Width - 1

                BitmapDataIndex = (BuffersStride + x) * BitmapPixelFormatByte + BuffersSubStride

                BitmapBuffer(BitmapDataIndex) = BgColor.B
                BitmapBuffer(BitmapDataIndex + 1) = BgColor.G
                BitmapBuffer(BitmapDataIndex + 2) = BgColor.R

            Next x

        Next y

    End Sub

    Sub SetBackgroundImage(ByVal Width As Integer, _
                           ByVal Height As Integer, _
                           ByVal BitmapBuffer() As Byte, _
                           ByVal BitmapDataStride As Integer)

        ' Tiles BgImage over the top-left Width by Height pixels by reading BgBitmapBuffer at
        ' image row y Mod height and column x Mod width. BgBitmapBuffer must already hold
        ' BgImage's pixels in BitmapPixelFormat, which BackgroundImageButton_Click sets up
        ' together with BgImage.
        Dim BitmapDataIndex As Integer
        Dim BufferIndex As Integer
        Dim BitmapBufferLine As Integer
        Dim Offset As Integer
        Dim BgBufferIndex As Integer

        Dim y, x As Integer
        Dim BuffersStride As Integer
        Dim BuffersSubStride As Integer
        Dim PictureBoxWidthByte As Integer

        'PictureBoxの幅(バイト)
        PictureBoxWidthByte = PictureBox1.Width * BitmapPixelFormatByte

        'ビットマップ(描画先)の行数あたりのバイト長さ
        BuffersStride = BitmapDataStride - PictureBoxWidthByte

        BuffersSubStride = 0 - BuffersStride

        'ビットマップデータ生成
        For y = 0 To Height - 1

            'ビットマップ(描画先)の1行あたりの長さ(ピクセル)
            BitmapBufferLine = y * PictureBox1.Width

            '背景の折り返し位置の算出
            BufferIndex = y Mod BgImage.Height
            ' This is the pixel index of the repeated image row; a 32-wide image at y 33 gives row
            ' 1, offset 32.
            Offset = BufferIndex * BgImage.Width

            '行数加算
            BuffersSubStride = BuffersSubStride + BuffersStride

            For x = 0 To Width - 1

                BufferIndex = x Mod BgImage.Width

                BitmapDataIndex = (BitmapBufferLine + x) * BitmapPixelFormatByte + BuffersSubStride
                BgBufferIndex = (Offset + BufferIndex) * BitmapPixelFormatByte

                BitmapBuffer(BitmapDataIndex) = BgBitmapBuffer(BgBufferIndex)
                BitmapBuffer(BitmapDataIndex + 1) = BgBitmapBuffer(BgBufferIndex + 1)
                BitmapBuffer(BitmapDataIndex + 2) = BgBitmapBuffer(BgBufferIndex + 2)

            Next x

        Next y

    End Sub

    '-----------------------------------------------------------------------------------------------------
    'ピクチャーボックス描画
    '-----------------------------------------------------------------------------------------------------

    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

        ' Nothing is drawn until form load has set the PLAYER entry of FormLoadInitFlag.
        If Not FormLoadInitFlag(TAB_CONTROL_INDEX.PLAYER) Then Exit Sub

        ' Rebuilds the whole image on every Paint. It picks the file and frame for the current
        ' tab, resizes the box from the frame's size, decodes into a locked bitmap using the path
        ' the tab last used, and draws the result through e.Graphics.
        Dim SpriteInf As SpriteInf

        Dim GraphicsValue As Graphics
        Dim BitmapValue As Bitmap
        Dim BitmapData As Drawing.Imaging.BitmapData
        Dim BitmapSize As Integer
        Dim BitmapBuffer() As Byte
        Dim BitmapPtr As IntPtr

        Dim SpriteInfRet As Boolean
        Dim GdicolRet As Boolean

        Dim ProcessingTime As Double
        Dim HairFile As String

        '処理時間計測開始
        Dim Sw As New System.Diagnostics.Stopwatch()
        Sw.Start()

        SpriteInf = Nothing

        'プレービューボタン押下時の処理(起動時もプレビューボタン押下時と同じ動き)

        'プレビュー元がキャラクタ画像タブの場合
        If TabControl1.SelectedIndex = TAB_CONTROL_INDEX.PLAYER Then

            Dim Gender As Integer
            Dim Corner As Integer
            Dim Order As Integer
            Dim SpriteIndex As Integer
            Dim Pose As Integer
            Dim Weapon As Integer

            Gender = GetPlayerSubGender()
            Order = GetPlayerSubOrder()
            Corner = GetPlayerSubCorner()

            ' Each corner has three frames, so corner 2 with order 1 gives frame 7; the MOTION
            ' pose always uses the corner's first frame.
            SpriteIndex = Corner * 3 + Order
            Pose = PlayerPoseComboBox.SelectedIndex
            Weapon = CheckMotionWeapon(DirectCast(PlayerTwoHandWeaponComboBox.SelectedItem, String))

            If Pose = POSE_INDEX.MOTION Then

                SpriteIndex = Corner * 3

            End If

            HairFile = GetPlayerHairFile(Integer.Parse(PlayerHairStyleLabel.Text), Gender)
            ' On the PLAYER tab this hair sprite's size sets PictureBox1's size and the painted
            ' background area, and the buffer then goes to GetPlayerSub.
            SpriteInfRet = GetSpriteInf(HairFile, SpriteIndex, SpriteInf)

        Else

            'それ以外の場合はガディウスコレクション
            SpriteInfRet = GetSpriteInf(PreViewFile(TabControl1.SelectedIndex), PreViewIndex(TabControl1.SelectedIndex), SpriteInf)

        End If

        '戻り値がFalseの場合は処理を抜ける
        If SpriteInfRet = False Then
            Exit Sub
        End If

        'PictureBoxのサイズ変更
        With PictureBox1

            ' PreViewAlchemyFlag is set by whichever decoder last ran for this tab and chooses
            ' between the enlarged outlined canvas and the plain sprite size, so a repaint matches
            ' the last button press.
            If PreViewAlchemyFlag(TabControl1.SelectedIndex) = True Then

                '線分の分Widthを2足す
                .Width = SpriteInf.Width + 2
                .Height = SpriteInf.Height + 2

            Else

                .Width = SpriteInf.Width
                .Height = SpriteInf.Height

            End If

        End With

        'ビットマップ変換処理用変数宣言
        GraphicsValue = PictureBox1.CreateGraphics()
        ' Paint draws through e.Graphics, which belongs to the event; GraphicsValue and the bitmap
        ' are disposed here.
        BitmapValue = New Bitmap(PictureBox1.Width, PictureBox1.Height, BitmapPixelFormat)

        BitmapData = BitmapValue.LockBits( _
                                New Rectangle(0, 0, PictureBox1.Width, PictureBox1.Height), _
                                Drawing.Imaging.ImageLockMode.WriteOnly, _
                                BitmapPixelFormat)

        BitmapSize = BitmapData.Stride * BitmapData.Height
        BitmapPtr = BitmapData.Scan0

        'ビットマップデータ配列生成
        ReDim BitmapBuffer(BitmapSize - 1)

        'ビットマップデータ生成
        '上記で何のタブを描画するか分岐しているので、それに準じて処理を行う。

        'キャラクタ画像可生成の場合
        If TabControl1.SelectedIndex = TAB_CONTROL_INDEX.PLAYER Then

            ' On the PLAYER tab the background is painted only over the sprite area before the
            ' buffer goes to GetPlayerSub.
            If BackgroundType = 0 Then

                Call SetBackgroundColor(SpriteInf.Width, SpriteInf.Height, BitmapBuffer, BitmapData.Stride)

            Else

                Call SetBackgroundImage(SpriteInf.Width, SpriteInf.Height, BitmapBuffer, BitmapData.Stride)

            End If

            Call GetPlayerSub(BitmapBuffer, BitmapData.Stride, BitmapPtr)

        ElseIf PreViewAlchemyFlag(TabControl1.SelectedIndex) = True Then

            'ガディウスコレクション画像 or 錬金アイコン画像の場合
            If BackgroundType = 0 Then

                Call SetBackgroundColor(SpriteInf.Width + 2, SpriteInf.Height + 2, BitmapBuffer, BitmapData.Stride)

            Else

                Call SetBackgroundImage(SpriteInf.Width + 2, SpriteInf.Height + 2, BitmapBuffer, BitmapData.Stride)

            End If

            GdicolRet = GodiusCollectionSubAlchemy(PreViewFile(TabControl1.SelectedIndex), _
                                                   PreViewIndex(TabControl1.SelectedIndex), _
                                                   SpriteInf, _
                                                   BitmapBuffer, _
                                                   BitmapData.Stride, _
                                                   BitmapPtr)

        Else

            ' The plain decoder fills background itself while decoding, so nothing is painted
            ' beforehand.
            GdicolRet = GodiusCollectionSub(PreViewFile(TabControl1.SelectedIndex), _
                                            PreViewIndex(TabControl1.SelectedIndex), _
                                            SpriteInf, _
                                            BitmapBuffer, _
                                            BitmapData.Stride, _
                                            BitmapPtr)

        End If

        'ビットマップデータをコピー
        Marshal.Copy(BitmapBuffer, 0, BitmapPtr, BitmapBuffer.Length)

        'ビットマップデータのロック解除
        BitmapValue.UnlockBits(BitmapData)

        'ビットマップの作成
        e.Graphics.DrawImage(BitmapValue, 0, 0)

        'リソース解放
        BitmapValue.Dispose()
        GraphicsValue.Dispose()

        '処理時間計測終了
        Sw.Stop()
        ProcessingTime = Sw.ElapsedTicks / Stopwatch.Frequency * 1000
        ToolStripStatusLabel1.Text = Strings.Left(ProcessingTime.ToString(), 5) & "ms"

    End Sub

    '-----------------------------------------------------------------------------------------------------
    '背景色&背景画像変更処理関連
    '-----------------------------------------------------------------------------------------------------

    Private Sub BackgroundColorButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles BackGroundColorLimeButton.Click, BackGroundColorFuchsiaButton.Click, _
                BackGroundColorWhiteButton.Click, BackGroundColorBlackButton.Click

        ' The clicked button's own BackColor becomes the background, so the four buttons differ
        ' only in their colors; BackgroundType 0 makes every renderer use BgColor.
        BackgroundType = 0
        BgColor = CType(sender, Button).BackColor

        'キャラクタ画像生成の場合
        If TabControl1.SelectedIndex = TAB_CONTROL_INDEX.PLAYER Then

            ' Re-renders with the same three-way choice as PictureBox1_Paint: the PLAYER tab, the
            ' outlined view or the plain view.
            Call GetPlayerMain()

        ElseIf PreViewAlchemyFlag(TabControl1.SelectedIndex) = True Then

            'ガディウスコレクション画像 or 錬金アイコン画像の場合
            Call GodiusCollectionMainAlchemy(PreViewFile(TabControl1.SelectedIndex), _
                                             PreViewIndex(TabControl1.SelectedIndex))

        Else

            Call GodiusCollectionMain(PreViewFile(TabControl1.SelectedIndex), _
                                      PreViewIndex(TabControl1.SelectedIndex))

        End If

    End Sub

    Private Sub BackgroundImageButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles BackGroundImageButton01.Click, BackGroundImageButton02.Click, BackGroundImageButton03.Click, _
                BackGroundImageButton07.Click, BackGroundImageButton06.Click, BackGroundImageButton05.Click, _
                BackGroundImageButton04.Click, BackGroundImageButton17.Click, BackGroundImageButton16.Click, _
                BackGroundImageButton15.Click, BackGroundImageButton14.Click, BackGroundImageButton13.Click, _
                BackGroundImageButton12.Click, BackGroundImageButton11.Click, BackGroundImageButton10.Click, _
                BackGroundImageButton09.Click, BackGroundImageButton08.Click, BackGroundImageButton18.Click, _
                BackGroundImageButton20.Click, BackGroundImageButton19.Click

        ' Finds the clicked button in a table of button-name and resource-image pairs ended by an
        ' EOR row. The matching image becomes the tiled background, its pixels are cached in
        ' BgBitmapBuffer, and the current tab is re-rendered.
        Dim BufferName As String
        Dim BufferBitmapData As Drawing.Imaging.BitmapData
        Dim BitmapSize As Integer
        Dim BitmapPtr As IntPtr

        Dim Csr As Integer = 0

        BufferName = CType(sender, Button).Name

        '背景に使用するボタンとイメージの関連付け
        Dim BackgroundImageData(,) As Object = {{BackGroundImageButton01.Name, My.Resources.ImageBgButton01}, _
                                                {BackGroundImageButton02.Name, My.Resources.ImageBgButton02}, _
                                                {BackGroundImageButton03.Name, My.Resources.ImageBgButton03}, _
                                                {BackGroundImageButton04.Name, My.Resources.ImageBgButton04}, _
                                                {BackGroundImageButton05.Name, My.Resources.ImageBgButton05}, _
                                                {BackGroundImageButton06.Name, My.Resources.ImageBgButton06}, _
                                                {BackGroundImageButton07.Name, My.Resources.ImageBgButton07}, _
                                                {BackGroundImageButton08.Name, My.Resources.ImageBgButton08}, _
                                                {BackGroundImageButton09.Name, My.Resources.ImageBgButton09}, _
                                                {BackGroundImageButton10.Name, My.Resources.ImageBgButton10}, _
                                                {BackGroundImageButton11.Name, My.Resources.ImageBgButton11}, _
                                                {BackGroundImageButton12.Name, My.Resources.ImageBgButton12}, _
                                                {BackGroundImageButton13.Name, My.Resources.ImageBgButton13}, _
                                                {BackGroundImageButton14.Name, My.Resources.ImageBgButton14}, _
                                                {BackGroundImageButton15.Name, My.Resources.ImageBgButton15}, _
                                                {BackGroundImageButton16.Name, My.Resources.ImageBgButton16}, _
                                                {BackGroundImageButton17.Name, My.Resources.ImageBgButton17}, _
                                                {BackGroundImageButton18.Name, My.Resources.ImageBgButton18}, _
                                                {BackGroundImageButton19.Name, My.Resources.ImageBgButton19}, _
                                                {BackGroundImageButton20.Name, My.Resources.ImageBgButton20}, _
                                                {"EOR", 0}} '[EOR]=End Of Record

        Do

            '終端まで検索して無ければ終了
            If BackgroundImageData(Csr, 0).ToString() = "EOR" Then

                ' A sender missing from the table reaches the EOR row and leaves without changing
                ' the background or redrawing.
                Exit Sub

            End If

            '押されたボタンと同じ名称のボタンが見つかった場合、背景にセットする
            If BufferName = BackgroundImageData(Csr, 0).ToString() Then

                BackgroundType = 1
                BgImage = CType(BackgroundImageData(Csr, 1), Bitmap)
                ' Locking in BitmapPixelFormat gives the same pixel layout as the preview bitmap,
                ' so its bytes can be copied across unchanged.
                BufferBitmapData = BgImage.LockBits( _
                                New Rectangle(0, 0, BgImage.Width, BgImage.Height), _
                                Drawing.Imaging.ImageLockMode.ReadOnly, _
                                BitmapPixelFormat)

                'ビットマップデータ配列数
                BitmapSize = BufferBitmapData.Stride * BufferBitmapData.Height
                BitmapPtr = BufferBitmapData.Scan0
                ' The buffer holds Stride*Height bytes, the whole locked image including row
                ' padding.
                ReDim BgBitmapBuffer(BitmapSize - 1)

                'ビットマップデータ取得
                Marshal.Copy(BitmapPtr, BgBitmapBuffer, 0, BgBitmapBuffer.Length)
                ' The copy is made before unlocking, since Scan0 is valid only while the bits are
                ' locked.
                BgImage.UnlockBits(BufferBitmapData)

                Exit Do

            End If

            Csr += 1

        Loop

        'キャラクタ画像生成の場合
        If TabControl1.SelectedIndex = TAB_CONTROL_INDEX.PLAYER Then

            Call GetPlayerMain()

        ElseIf PreViewAlchemyFlag(TabControl1.SelectedIndex) = True Then

            'ガディウスコレクション画像 or 錬金アイコン画像の場合
            Call GodiusCollectionMainAlchemy(PreViewFile(TabControl1.SelectedIndex), _
                                             PreViewIndex(TabControl1.SelectedIndex))

        Else

            Call GodiusCollectionMain(PreViewFile(TabControl1.SelectedIndex), _
                                      PreViewIndex(TabControl1.SelectedIndex))

        End If

    End Sub

    Private Sub GuildMarkNameListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuildMarkNameListBox.SelectedIndexChanged

        Call GetGuildMark(GuildMarkNameListBox.SelectedIndex)

    End Sub

    Sub GetObject(ByVal IndexIncrement As Integer)

        ' Shows the object file selected in ObjectNameListBox at the frame from
        ' ObjectFrameTextBox, stepped by IndexIncrement, and records the file and frame in
        ' PreViewFile and PreViewIndex for the OBJ tab.
        Dim SpriteIndex As Integer
        Dim MaxIndex As Integer
        Dim FileName As String

        SpriteIndex = ObjectNameListBox.SelectedIndex

        If Not SpriteIndex >= 0 Then
            Exit Sub
        End If

        ' The list position maps straight to DirListFullPath, so the list must be filled in the
        ' order GetSpriteFileList returns.
        FileName = DirListFullPath(SpriteIndex)

        If FileName = "" Then
            Exit Sub
        End If

        SpriteName = FileName

        ' A file other than the last OBJ preview restarts at frame 0; MaxIndex is still 0 at this
        ' point.
        If Not SpriteName = PreViewFile(TAB_CONTROL_INDEX.OBJ) Then
            Call SetFrameTextBoxIndex(ObjectFrameTextBox, 0, MaxIndex)
        End If

        ' From here SpriteIndex is used as the frame number from ObjectFrameTextBox, not the list
        ' position.
        Call GetFrameTextBoxIndex(ObjectFrameTextBox, SpriteIndex, MaxIndex)

        SpriteIndex += IndexIncrement

        ' Stepping wraps: below 0 goes to MaxIndex and above MaxIndex goes to 0, so with MaxIndex
        ' 5, stepping +1 from frame 5 gives 0.
        If SpriteIndex < 0 Then

            SpriteIndex = MaxIndex

        End If

        If SpriteIndex > MaxIndex Then

            SpriteIndex = 0

        End If

        Call GodiusCollectionMain(FileName, SpriteIndex)

        ' ImageIndexMax comes from the decoder, so the limit follows the file just drawn; if that
        ' draw failed, it keeps the previous value.
        MaxIndex = ImageIndexMax - 1
        Call SetFrameTextBoxIndex(ObjectFrameTextBox, SpriteIndex, MaxIndex)

        PreViewFile(TAB_CONTROL_INDEX.OBJ) = SpriteName
        ' ImageIndex is the frame the decoder last finished, not SpriteIndex itself, so the stored
        ' frame is the one actually drawn.
        PreViewIndex(TAB_CONTROL_INDEX.OBJ) = ImageIndex

    End Sub

End Class
