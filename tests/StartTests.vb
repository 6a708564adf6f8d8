''' <summary>
''' Checks that the object list built at start holds each sprite file of the written folder exactly
''' once, and that its last entry draws.
''' </summary>
Public Class StartTests

    ' The install folder comes from filepath.txt; the object list holds each sprite file once, and
    ' the last one draws.
    <Fact>
    Public Sub ListsEachSpriteFileOfTheFolderOnce()
        Using G As New Game()
            Dim Names() As String = File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sprites.txt")).Select(Function(Line) Line.Split(" "c)(0)).ToArray()
            Dim Items As List(Of String) = G.Form.ObjectNameListBox.Items.Cast(Of Object).Select(Function(Item) If(Item, "").ToString()).ToList()
            Assert.Equal(Names.Length, Items.Count)
            For Each Name As String In Names
                ' Only the file name after the folder is compared, so each name must end exactly
                ' one list entry.
                Assert.Single(Items, Function(Item) Item.EndsWith("/" & Name.Split("\"c)(1) & ".spr.NCS"))
            Next

            G.Tab(7)
            G.Form.ObjectNameListBox.SelectedIndex = Items.Count - 1
            ' The last list entry is matched back to its line in the list, which gives AssertFrame
            ' the band to look at.
            Dim Last As String = Names.First(Function(Name) Items.Last().EndsWith("/" & Name.Split("\"c)(1) & ".spr.NCS"))
            G.AssertFrame(G.Shot(), Last, 0)
        End Using
    End Sub

End Class
