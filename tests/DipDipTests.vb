Imports System.Linq

''' <summary>Modelo Dipolo Dipolo (moddipdip) and its data editor Dipolo Dipolo (dipdipform).</summary>
Public Class DipDipTests
    Inherits UiTest

    Private ReadOnly Principal As New pan
    Private ReadOnly Form As moddipdip

    Public Sub New()
        Principal.Show()
        Principal.DipDipToolStripMenuItem.PerformClick()
        ' The DipDip item hides the principal window and opens moddipdip, which becomes the last
        ' open form.
        Form = Opened(Of moddipdip)()
    End Sub

    ''' <summary>The model's 4 rows of 4 fields, as Guardar Modelo writes them.</summary>
    Private Function ModelFile(res As String, ip As String) As String
        Dim p = PathOf("modelo.txt")
        ' FileOpen and WriteLine are used, as the program does: string fields are quoted and
        ' separated by commas, and file number 9 is closed before returning so the next call can
        ' open it again.
        FileOpen(9, p, OpenMode.Output)
        WriteLine(9, "10", "70", "0", "12")
        ' Rows map to boxes: row 1 holds the resistivity and chargeability min and max, row 2 the
        ' two paths and the A and B north values, row 3 east then Z, and row 4 the comments.
        WriteLine(9, res, ip, "100", "200")
        WriteLine(9, "300", "400", "5", "6")
        ' Because it is quoted, the comment's comma stays inside one field, and it comes back
        ' whole in CommentsBox.
        WriteLine(9, "caliza, fracturada", "*", "*", "*")
        FileClose(9)
        Return p
    End Function

    ''' <summary>The colour inside the circle of point n (1 to 8, the top row).</summary>
    Private Shared Function Point(area As Control, n As Integer) As Color
        ' Points are 40 px apart from x = 17, and each is sampled 9 px inside its circle; for
        ' example, point 3 is read at 17 + 80 + 9 = 106, y = 28.
        Return Pixel(area, 17 + 40 * (n - 1) + 9, 28)
    End Function

    ''' <summary>The translucent dark blue of the open-ended bin, over white.</summary>
    Private Shared Sub AssertTranslucent(c As Color)
        ' A range is checked rather than one ARGB value, because the colour is blended with what
        ' lies under it.
        Assert.InRange(CInt(c.R), 50, 60)
        Assert.InRange(CInt(c.B), 89, 99)
    End Sub

    <Fact>
    Public Sub CargarModeloFillsTheBoxesAndColoursEachPointByItsBin()
        ' Only the first four resistivities and the first three IP values vary; the remaining
        ' readings fill the file out to 33.
        Dim res = DataFile("res.txt", {10.0, 15, 70, 45}.Concat(Enumerable.Repeat(40.0, 29)))
        Dim ip = DataFile("ip.txt", {0.0, 1, 12}.Concat(Enumerable.Repeat(5.0, 30)))
        Assert.Empty(Run(Sub() Form.CargarModeloToolStripMenuItem.PerformClick(), Form._openFileDialog, ModelFile(res, ip)))
        Assert.Equal({"10", "70", "0", "12", res, ip}, {Form.ResistivityMinBox.Text, Form.ResistivityMaxBox.Text, Form.cargmin.Text, Form.cargmax.Text, Form.rutares.Text, Form.rutacarg.Text})
        Assert.Equal({"100", "200", "300", "400", "5", "6", "caliza, fracturada"},
                     {Form.ElectrodeANorthBox.Text, Form.ElectrodeBNorthBox.Text, Form.ElectrodeAEastBox.Text, Form.ElectrodeBEastBox.Text, Form.ElectrodeAZBox.Text, Form.ElectrodeBZBox.Text, Form.CommentsBox.Text})

        ' Resistivity: at the minimum, inside the first bin, at the maximum, in the fourth bin.
        Assert.Equal(Color.DarkRed.ToArgb(), Point(Form.area1, 1).ToArgb())
        Assert.Equal(Color.Red.ToArgb(), Point(Form.area1, 2).ToArgb())
        AssertTranslucent(Point(Form.area1, 3))
        Assert.Equal(Color.Green.ToArgb(), Point(Form.area1, 4).ToArgb())
        ' Chargeability runs the other way.
        AssertTranslucent(Point(Form.area2, 1))
        Assert.Equal(Color.DarkBlue.ToArgb(), Point(Form.area2, 2).ToArgb())
        Assert.Equal(Color.DarkRed.ToArgb(), Point(Form.area2, 3).ToArgb())
        ' Both legends: the lowest resistivity swatch is at the bottom, the highest IP one on top.
        Assert.Equal(Color.DarkRed.ToArgb(), Pixel(Form.colorres, 20, 120).ToArgb())
        Assert.Equal(Color.DarkRed.ToArgb(), Pixel(Form.colorip, 20, 15).ToArgb())
    End Sub

    <Fact>
    Public Sub CargarModeloReportsAShortDataFile()
        Dim res = DataFile("res.txt", {10, 15, 70})
        ' The same short file is given as both data paths, and one message is expected.
        Assert.Single(Run(Sub() Form.CargarModeloToolStripMenuItem.PerformClick(), Form._openFileDialog, ModelFile(res, res)))
        ' The failed read leaves no data file open: a good one loads next.
        Dim good = DataFile("good.txt", Enumerable.Repeat(40.0, 33))
        ' After the failed read, a fresh model is loaded with a 33-value file for both paths.
        Assert.Empty(Run(Sub() Form.CargarModeloToolStripMenuItem.PerformClick(), Form._openFileDialog, ModelFile(good, good)))
    End Sub

    <Fact>
    Public Sub GuardarModeloWritesWhatCargarModeloReads()
        Form.ResistivityMinBox.Text = "1"
        Form.ResistivityMaxBox.Text = "100"
        Form.cargmin.Text = "2"
        Form.cargmax.Text = "20"
        Form.rutares.Text = "/datos/res.txt"
        Form.rutacarg.Text = "/datos/ip.txt"
        Form.ElectrodeANorthBox.Text = "7"
        Form.ElectrodeBZBox.Text = "9"
        Form.CommentsBox.Text = "uno, dos"
        Dim saved = PathOf("copia.txt")
        ' The second save is cancelled, and because the reload below still shows "uno, dos", the
        ' "tres" edit was never written.
        Assert.Equal({"Modelo guardado exitosamente"}, Run(Sub() Form.GuardarModeloToolStripMenuItem.PerformClick(), Form._saveFileDialog, saved))
        Form.CommentsBox.Text = "tres"
        Assert.Empty(Run(Sub() Form.GuardarModeloToolStripMenuItem.PerformClick(), Form._saveFileDialog))

        Principal.Show()
        Principal.DipDipToolStripMenuItem.PerformClick()
        ' A second moddipdip is opened from the principal window, so the reload fills fresh boxes;
        ' Opened returns the newest one.
        Dim again = Opened(Of moddipdip)()
        ' The data files do not exist, so the drawing stops with a message after the boxes are filled.
        Assert.Single(Run(Sub() again.CargarModeloToolStripMenuItem.PerformClick(), again._openFileDialog, saved))
        Assert.Equal({"1", "100", "2", "20", "/datos/res.txt", "/datos/ip.txt", "7", "9", "uno, dos"},
                     {again.ResistivityMinBox.Text, again.ResistivityMaxBox.Text, again.cargmin.Text, again.cargmax.Text, again.rutares.Text, again.rutacarg.Text, again.ElectrodeANorthBox.Text, again.ElectrodeBZBox.Text, again.CommentsBox.Text})
    End Sub

    <Fact>
    Public Sub AceptarRefusesNarrowRangesAndRedrawsTheLegends()
        Form.ResistivityMinBox.Text = "0"
        ' Resistivity 0 to 5 is refused while 0 to 60 is accepted, and chargeability 0 to 5 is
        ' refused while 0 to 12 is accepted.
        Form.ResistivityMaxBox.Text = "5"
        Form.cargmin.Text = "0"
        Form.cargmax.Text = "12"
        Assert.Equal({"Intervalo de resistividades muy pequeño - Reintente"}, Run(Sub() Form.Button2.PerformClick()))
        Form.ResistivityMaxBox.Text = "60"
        Form.cargmax.Text = "5"
        Assert.Equal({"Intervalo de cargabilidades muy pequeño - Reintente"}, Run(Sub() Form.Button2.PerformClick()))
        ' A refused Aceptar leaves the legend undrawn, so the DarkRed swatch is absent here.
        Assert.NotEqual(Color.DarkRed.ToArgb(), Pixel(Form.colorres, 20, 120).ToArgb())

        Form.cargmax.Text = "12"
        Assert.Empty(Run(Sub() Form.Button2.PerformClick()))
        Assert.Equal(Color.DarkRed.ToArgb(), Pixel(Form.colorres, 20, 120).ToArgb())
        Assert.Equal(Color.DarkRed.ToArgb(), Pixel(Form.colorip, 20, 15).ToArgb())
    End Sub

    <Fact>
    Public Sub LoadingAndDrawingAreDisabledInTheDemo()
        ' Button3, Button4 and Button5 each raise only the demo message.
        Assert.Equal({Demo}, Run(Sub() Form.Button3.PerformClick()))
        Assert.Equal({Demo}, Run(Sub() Form.Button4.PerformClick()))
        Assert.Equal({Demo}, Run(Sub() Form.Button5.PerformClick()))
    End Sub

    <Fact>
    Public Sub EditorSavesLoadsAndClearsEachSet()
        Form.EdiciónToolStripMenuItem.PerformClick()
        Dim f = Opened(Of dipdipform)()
        ' The same sequence runs on the resistivity set (Button1 to Button3, pathres) and then on
        ' the IP set (Button4 to Button6, pathcarg).
        For Each dataSet In {(Name:="res1", Save:=f.Button1, Load:=f.Button2, Clear:=f.Button3, PathBox:=f.pathres),
                          (Name:="ip1", Save:=f.Button4, Load:=f.Button5, Clear:=f.Button6, PathBox:=f.pathcarg)}
            Dim boxes = Field(Of TextBox())(f, dataSet.Name)
            For i = 0 To 32
                ' The boxes get 0, 3, 6 … 96, so a misplaced value shows up on reload.
                boxes(i).Text = CStr(i * 3)
            Next
            Dim file = PathOf(dataSet.Name & ".txt")
            Assert.Empty(Run(Sub() dataSet.Save.PerformClick(), f._saveFileDialog, file))
            Assert.Equal(file, dataSet.PathBox.Text)
            ' The saved file holds one line per box.
            Assert.Equal(33, IO.File.ReadAllLines(file).Length)

            dataSet.Clear.PerformClick()
            Assert.All(boxes.Take(33), Sub(b) Assert.Equal("", b.Text))
            Assert.Equal("", dataSet.PathBox.Text)
            ' A cancelled save does not write the cleared set over the file.
            Assert.Empty(Run(Sub() dataSet.Save.PerformClick(), f._saveFileDialog))

            Assert.Empty(Run(Sub() dataSet.Load.PerformClick(), f._openFileDialog, file))
            Assert.Equal(Enumerable.Range(0, 33).Select(Function(i) CStr(i * 3)), boxes.Take(33).Select(Function(b) b.Text))
            Assert.Equal(file, dataSet.PathBox.Text)
            ' A cancelled load keeps what was typed since.
            boxes(0).Text = "x"
            Assert.Empty(Run(Sub() dataSet.Load.PerformClick(), f._openFileDialog))
            Assert.Equal("x", boxes(0).Text)

            ' A file of two values is refused with one message.
            Assert.Single(Run(Sub() dataSet.Load.PerformClick(), f._openFileDialog, DataFile("corto.txt", {1, 2})))
        Next
        ' Button7 closes the editor.
        f.Button7.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
