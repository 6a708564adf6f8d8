' Holds the form-wide state that the other parts of the partial Form1 class share, along with the
' form's constructor and disposal. The five preview and load-flag arrays are all declared with the
' upper bound TAB_CONTROL_INDEX.OTHER, so each has one slot for every index from 0 through OTHER,
' and one tab index picks matching entries in all of them. SaveBmpRadioButtonChecked records which
' save format is chosen. The palette table holds 256 three-byte colours, and the pixel-format pair
' fixes the bitmap layout.
Imports System.Drawing.Imaging
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' The name and version are instance fields rather than constants, so each form instance holds
    ''' its own copy; nothing in this file changes them.
    ''' </summary>
    Dim ApplicationName As String = "ガディコレ2012冬"
    Dim ApplicationVersion As String = "1.25"

    ''' <summary>
    ''' The value has two dots, so a test that takes only the last extension of a file name would
    ''' see ".NCS" and not this full suffix.
    ''' </summary>
    Dim SpriteExtension As String = ".spr.NCS"

    ''' <summary>
    ''' 背景色
    ''' </summary>
    Dim BgColor As Color = Color.White

    ''' <summary>
    ''' プレビュー用ファイル名配列です
    ''' </summary>
    Dim PreViewFile(TAB_CONTROL_INDEX.OTHER) As String
    ''' <summary>
    ''' プレビュー用インデックスデータ配列です
    ''' </summary>
    Dim PreViewIndex(TAB_CONTROL_INDEX.OTHER) As Integer

    ''' <summary>
    ''' プレビュー用オブジェクト名配列です
    ''' </summary>
    Dim PreSelectSenderObjectName(TAB_CONTROL_INDEX.OTHER) As String

    ''' <summary>
    ''' INI読み込み用切り替えフラグ配列です
    ''' </summary>
    Dim FormLoadInitFlag(TAB_CONTROL_INDEX.OTHER) As Boolean

    ''' <summary>
    ''' プレビュー用錬金フラグ配列です
    ''' </summary>
    Dim PreViewAlchemyFlag(TAB_CONTROL_INDEX.OTHER) As Boolean


    ''' <summary>
    ''' [セーブ]を押下した場合、PNGかBMPかを選択するラジオボタンがBMPに
    ''' チェックが入ればTrueに、PNGにチェックが入ればFalseになります。
    ''' </summary>
    Dim SaveBmpRadioButtonChecked As Boolean = True

    Dim HAIR_INDEX_MAX As Integer = 27

    ''' <summary>
    ''' The array's upper bounds are (255, 2): the first index picks one of 256 entries and the
    ''' second picks one of its three bytes. For example, ColorPallet(1, 0) is 128 while
    ''' ColorPallet(1, 1) and ColorPallet(1, 2) are 0. Entry 0 is all zeros and entry 255 is all
    ''' 255s.
    ''' </summary>
    Dim ColorPallet(,) As Byte = {
        {0, 0, 0}, {128, 0, 0}, {0, 128, 0}, {128, 128, 0},
        {0, 0, 128}, {128, 0, 128}, {0, 128, 128}, {192, 192, 192},
        {192, 220, 192}, {166, 202, 240}, {255, 219, 175}, {239, 191, 135},
        {223, 167, 99}, {207, 139, 71}, {191, 119, 43}, {175, 99, 19},
        {243, 243, 243}, {223, 227, 227}, {203, 211, 211}, {183, 195, 195},
        {167, 179, 179}, {151, 167, 167}, {135, 151, 151}, {119, 135, 135},
        {103, 119, 119}, {87, 103, 103}, {75, 91, 91}, {59, 75, 75},
        {47, 59, 59}, {35, 43, 43}, {23, 27, 27}, {11, 15, 15},
        {255, 219, 95}, {239, 215, 83}, {223, 211, 71}, {203, 207, 59},
        {179, 191, 51}, {151, 175, 43}, {127, 159, 35}, {103, 147, 27},
        {83, 131, 19}, {63, 115, 15}, {47, 99, 11}, {31, 83, 7},
        {19, 67, 0}, {7, 51, 0}, {0, 35, 0}, {0, 23, 0},
        {255, 227, 187}, {243, 211, 163}, {227, 195, 143}, {215, 179, 127},
        {203, 167, 111}, {191, 155, 91}, {179, 139, 79}, {167, 127, 63},
        {155, 119, 51}, {143, 107, 39}, {131, 95, 31}, {119, 83, 23},
        {107, 75, 15}, {95, 63, 7}, {83, 55, 0}, {71, 47, 0},
        {239, 195, 139}, {227, 179, 123}, {211, 163, 107}, {199, 147, 91},
        {187, 135, 79}, {175, 123, 67}, {163, 107, 55}, {151, 95, 47},
        {139, 83, 35}, {127, 71, 27}, {115, 59, 19}, {103, 51, 15},
        {91, 39, 7}, {79, 31, 7}, {67, 23, 0}, {55, 19, 0},
        {223, 223, 159}, {203, 203, 139}, {179, 187, 119}, {159, 171, 99},
        {139, 151, 83}, {119, 135, 67}, {103, 119, 55}, {171, 155, 135},
        {143, 135, 103}, {103, 115, 55}, {83, 99, 39}, {71, 83, 23},
        {55, 67, 15}, {123, 115, 75}, {207, 179, 163}, {207, 195, 127},
        {255, 223, 179}, {223, 183, 147}, {191, 151, 123}, {159, 115, 95},
        {127, 87, 71}, {95, 59, 51}, {63, 35, 31}, {31, 15, 15},
        {251, 255, 251}, {235, 239, 235}, {219, 227, 219}, {207, 215, 207},
        {191, 199, 191}, {179, 187, 179}, {163, 175, 163}, {151, 163, 151},
        {255, 207, 199}, {223, 159, 151}, {195, 119, 107}, {167, 79, 75},
        {139, 51, 47}, {111, 27, 23}, {83, 7, 7}, {55, 0, 0},
        {255, 163, 91}, {255, 139, 79}, {247, 95, 63}, {227, 47, 47},
        {195, 47, 47}, {163, 43, 43}, {131, 43, 43}, {99, 39, 39},
        {231, 215, 203}, {203, 187, 171}, {179, 159, 143}, {155, 131, 119},
        {131, 107, 95}, {107, 83, 71}, {83, 63, 51}, {59, 43, 35},
        {195, 163, 167}, {175, 139, 143}, {155, 115, 123}, {139, 95, 107},
        {119, 75, 87}, {103, 59, 75}, {83, 43, 59}, {67, 31, 47},
        {231, 203, 159}, {203, 175, 127}, {175, 143, 99}, {151, 119, 75},
        {123, 95, 55}, {99, 71, 35}, {71, 51, 19}, {47, 31, 11},
        {255, 187, 107}, {227, 155, 79}, {199, 127, 59}, {171, 103, 39},
        {143, 79, 23}, {115, 55, 11}, {87, 35, 0}, {63, 23, 0},
        {251, 215, 123}, {223, 187, 95}, {199, 159, 67}, {175, 135, 47},
        {151, 111, 31}, {127, 87, 15}, {103, 67, 7}, {79, 47, 0},
        {207, 215, 207}, {175, 187, 175}, {143, 159, 143}, {115, 131, 115},
        {87, 107, 87}, {63, 79, 63}, {39, 51, 39}, {19, 27, 19},
        {227, 231, 167}, {199, 203, 131}, {175, 179, 99}, {147, 155, 71},
        {123, 131, 51}, {99, 107, 31}, {75, 83, 15}, {51, 59, 7},
        {235, 227, 163}, {211, 199, 127}, {191, 171, 95}, {167, 147, 67},
        {147, 119, 43}, {123, 95, 23}, {103, 71, 7}, {83, 51, 0},
        {191, 227, 207}, {159, 199, 179}, {131, 175, 155}, {103, 147, 135},
        {79, 123, 111}, {55, 95, 91}, {39, 71, 67}, {23, 47, 47},
        {203, 239, 211}, {167, 215, 171}, {135, 191, 135}, {111, 167, 107},
        {95, 147, 83}, {79, 123, 59}, {67, 99, 39}, {55, 79, 27},
        {167, 223, 219}, {127, 199, 199}, {95, 175, 179}, {67, 151, 159},
        {43, 123, 139}, {23, 95, 119}, {7, 71, 99}, {0, 51, 79},
        {147, 207, 255}, {131, 179, 227}, {115, 155, 203}, {99, 131, 175},
        {87, 107, 151}, {71, 83, 123}, {55, 63, 99}, {43, 47, 75},
        {187, 163, 195}, {163, 139, 175}, {139, 115, 155}, {119, 95, 135},
        {95, 75, 115}, {75, 59, 95}, {55, 43, 75}, {39, 31, 59},
        {171, 171, 223}, {143, 143, 199}, {115, 119, 179}, {95, 95, 159},
        {71, 75, 139}, {55, 59, 119}, {39, 43, 99}, {27, 31, 79},
        {15, 99, 155}, {7, 91, 159}, {0, 83, 163}, {7, 91, 167},
        {15, 99, 175}, {223, 223, 191}, {255, 251, 240}, {160, 160, 164},
        {128, 128, 128}, {255, 0, 0}, {0, 255, 0}, {255, 255, 0},
        {0, 0, 255}, {255, 0, 255}, {0, 255, 255}, {255, 255, 255}
    }

    ''' <summary>
    ''' This field must agree with BitmapPixelFormatByte. Format24bppRgb uses 24 bits per pixel, and
    ''' 24 / 8 gives the 3 stored below. If one is changed without the other, byte offsets will no
    ''' longer line up with pixels.
    ''' </summary>
    Dim BitmapPixelFormat As PixelFormat = PixelFormat.Format24bppRgb
    ''' <summary>
    ''' A row of width w holds 3 * w pixel bytes, and GDI+ pads each stride to a multiple of 4. For
    ''' example, width 10 gives 30 pixel bytes in a 32-byte stride.
    ''' </summary>
    Dim BitmapPixelFormatByte As Integer = 3

    ''' <summary>
    ''' Field initializers run before the rest of this constructor, so the palette and the arrays
    ''' already exist when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Clean up any resources being used.
    ''' </summary>
    ''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base class still releases the window handle even if
        ' disposing the components throws.
        Try
            ' Managed components are released only on an explicit Dispose call, not during
            ' finalization, and only when the container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The original disposing flag is passed on so the base class follows the same managed
            ' or finalizer path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
