' Stand-in for the installed game's data: the game can't be had here, so this writes a folder of
' *.spr.NCS sprite files in the layout that GetSpriteInf and GodiusCollectionSub read.
' Usage: standin.exe <install folder to write> <list file>
' The list holds one file a line: its path under the install folder without the extension, then
' its frame count (12 where none is given).
' Every frame is BarWidth x BarHeight. It draws one bar BarRows rows tall, placed by the file's
' band (its line in the list), so the layers of a character show one above another. The bar has a
' transparent left margin of Margin(frame) pixels and is filled with palette index Ink(frame, band).
Imports System.Collections.Generic
Imports System.IO
Imports System.Text

Public Module StandIn

    Public Const BarWidth As Integer = 32
    Public Const BarHeight As Integer = 24
    Public Const BarRows As Integer = 4
    Public Const Bands As Integer = BarHeight \ BarRows

    Public Function Margin(ByVal Frame As Integer) As Integer
        Return Frame Mod 16
    End Function

    Public Function Ink(ByVal Frame As Integer, ByVal Band As Integer) As Integer
        Return 1 + (Frame + 40 * Band) Mod 255
    End Function

    Public Function BarTop(ByVal Band As Integer) As Integer
        Return (Band Mod Bands) * BarRows
    End Function

    Sub Main(ByVal Args() As String)
        WriteFolder(Args(0), Args(1))
    End Sub

    ' Writes every file of the list under Root.
    Public Sub WriteFolder(ByVal Root As String, ByVal ListFile As String)
        Dim Band As Integer = 0
        For Each Line As String In File.ReadAllLines(ListFile)
            Dim Parts() As String = Line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If Parts.Length = 0 Then Continue For
            Dim Frames As Integer = If(Parts.Length > 1, Integer.Parse(Parts(1)), 12)
            WriteSprite(Path.Combine(Root, Parts(0).Replace("\"c, Path.DirectorySeparatorChar) & ".spr.NCS"), Frames, Band)
            Band += 1
        Next
    End Sub

    Public Sub WriteSprite(ByVal FileName As String, ByVal Frames As Integer, ByVal Band As Integer)
        Dim Sprites As New List(Of Byte())
        For Frame As Integer = 0 To Frames - 1
            Sprites.Add(EncodeFrame(Frame, Band))
        Next

        Dim Data As New MemoryStream()
        Dim W As New BinaryWriter(Data)
        W.Write(Encoding.ASCII.GetBytes("EAST0"))
        W.Write(CByte(0))
        W.Write(Frames)
        ' Frames + 1 offsets, counted from the end of this table.
        Dim Offset As Integer = 0
        For Each Sprite As Byte() In Sprites
            W.Write(Offset)
            Offset += Sprite.Length
        Next
        W.Write(Offset)
        For Each Sprite As Byte() In Sprites
            W.Write(Sprite)
        Next
        W.Flush()

        Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(FileName)))
        File.WriteAllBytes(FileName, Data.ToArray())
    End Sub

    ' One sprite: 4 bytes, a 2-byte height, one bit per row (low bit first), then for each drawn
    ' row a segment count and segments of 2-byte skip, 2-byte length and that many palette indexes.
    Private Function EncodeFrame(ByVal Frame As Integer, ByVal Band As Integer) As Byte()
        Dim Mask((BarHeight + 7) \ 8 - 1) As Byte
        Dim Rows As New MemoryStream()
        Dim R As New BinaryWriter(Rows)
        Dim Skip As Integer = Margin(Frame)
        For Row As Integer = BarTop(Band) To BarTop(Band) + BarRows - 1
            Mask(Row \ 8) = Mask(Row \ 8) Or CByte(1 << (Row Mod 8))
            R.Write(CByte(1))
            R.Write(CShort(Skip))
            R.Write(CShort(BarWidth - Skip))
            For X As Integer = Skip To BarWidth - 1
                R.Write(CByte(Ink(Frame, Band)))
            Next
        Next
        R.Flush()

        Dim Sprite As New MemoryStream()
        Dim S As New BinaryWriter(Sprite)
        S.Write(6 + Mask.Length + CInt(Rows.Length))
        S.Write(CShort(BarHeight))
        S.Write(Mask)
        S.Write(Rows.ToArray())
        S.Flush()
        Return Sprite.ToArray()
    End Function

End Module
