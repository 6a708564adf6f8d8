' Opens Form1 as the program does: on a work folder whose filepath.txt names a stand-in game
' folder written by stubs/standin from stubs/sprites.txt.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend NotInheritable Class Game
    Implements IDisposable

    Private Shared ReadOnly ListFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sprites.txt")
    Private ReadOnly Home As String = Directory.GetCurrentDirectory()
    Public ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "valdevik-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Root As String = Path.Combine(Work, "game")
    Public ReadOnly Form As Form1

    ' Missing names files of the list that are not written.
    Sub New(ParamArray Missing() As String)
        standin.StandIn.WriteFolder(Root, ListFile)
        For Each Name As String In Missing
            File.Delete(Path.Combine(Root, Name.Replace("\"c, "/"c) & ".spr.NCS"))
        Next
        File.WriteAllText(Path.Combine(Work, "filepath.txt"), Root & "/")
        Directory.SetCurrentDirectory(Work)
        Form = New Form1()
        Form.Show()
        Application.DoEvents()
    End Sub

    ' The band a file of the list was written with: its line in the list.
    Public Shared Function Band(ByVal Name As String) As Integer
        Return Array.FindIndex(File.ReadAllLines(ListFile), Function(Line) Line.Split(" "c)(0) = Name)
    End Function

    Public Function Ink(ByVal Name As String, ByVal Frame As Integer) As Color
        Dim Pallet(,) As Byte = CType(GetType(Form1).GetField("ColorPallet", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Form), Byte(,))
        Dim Index As Integer = standin.StandIn.Ink(Frame, Band(Name))
        Return Color.FromArgb(Pallet(Index, 0), Pallet(Index, 1), Pallet(Index, 2))
    End Function

    Public ReadOnly Property Tabs As TabControl
        Get
            Return CType(Form.Controls("TabControl1"), TabControl)
        End Get
    End Property

    Public Sub Tab(ByVal Index As Integer)
        Tabs.SelectedIndex = Index
        Application.DoEvents()
    End Sub

    ' What the save of the shown tab writes, read back.
    Public Function Shot() As Bitmap
        Dim FileName As String = Path.Combine(Work, "shot" & Guid.NewGuid().ToString("N") & ".bmp")
        Assert.True(Form.SaveBitmapFile(FileName, Tabs.SelectedIndex))
        Return Load(FileName)
    End Function

    ' A file the program saves in the background, read back once the save is done.
    Public Function Saved(ByVal FileName As String) As Bitmap
        Settle()
        Return Load(Path.Combine(Work, FileName))
    End Function

    ' Waits for the background save and its completed event.
    Public Sub Settle()
        Dim Watch As Stopwatch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Form.BackgroundWorker1.IsBusy AndAlso Watch.ElapsedMilliseconds < 10000
        Application.DoEvents()
    End Sub

    Public Shared Function Load(ByVal FileName As String) As Bitmap
        Using Saved As New Bitmap(FileName)
            Return New Bitmap(Saved)
        End Using
    End Function

    ' The picture shows frame Frame of file Name: its bar, at its band's rows, starts at the
    ' frame's margin in the frame's colour. Dx and Dy move the point looked at.
    Public Sub AssertFrame(ByVal Picture As Bitmap, ByVal Name As String, ByVal Frame As Integer, Optional ByVal Dx As Integer = 0, Optional ByVal Dy As Integer = 0)
        Dim Y As Integer = standin.StandIn.BarTop(Band(Name)) + Dy
        Dim X As Integer = standin.StandIn.Margin(Frame) + Dx
        Assert.Equal(Ink(Name, Frame).ToArgb(), Picture.GetPixel(X, Y).ToArgb())
        If X > 0 Then Assert.NotEqual(Ink(Name, Frame).ToArgb(), Picture.GetPixel(X - 1, Y).ToArgb())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Directory.SetCurrentDirectory(Home)
        Directory.Delete(Work, True)
    End Sub

End Class
