Imports System.Linq

''' <summary>Cargabilidad (CargabForm), opened from the principal window's Anexos menu.</summary>
Public Class CargabTests
    Inherits UiTest

    ''' <summary>
    ''' Each test gets its own principal window, and the constructor clicks its Cargabilidad item;
    ''' that hides the principal window and leaves the new CargabForm as the last open form, which
    ''' Opened returns.
    ''' </summary>
    Private ReadOnly Principal As New pan
    Private ReadOnly Form As CargabForm

    Public Sub New()
        Principal.Show()
        Principal.CargabilidadToolStripMenuItem.PerformClick()
        Form = Opened(Of CargabForm)()
    End Sub

    Private Function Series(name As String) As String()
        ' Field reads a private TextBox array by reflection, so name must match a non-public
        ' instance field; the result keeps the boxes' order, one string per reading.
        Return Field(Of TextBox())(Form, name).Select(Function(b) b.Text).ToArray()
    End Function

    ''' <summary>Picks file with the button's dialog, then loads it; returns the messages.</summary>
    Private Function Load(pick As Button, reader As Button, file As String) As List(Of String)
        ' Any messages raised while picking are dropped; only the reader button's messages are
        ' returned, and an empty list means the read succeeded.
        Run(Sub() pick.PerformClick(), Form._openFileDialog, file)
        Return Run(Sub() reader.PerformClick())
    End Function

    ''' <summary>17 readings of low, then 16 of high.</summary>
    Private Function StepFile(name As String, low As Double, high As Double) As String
        ' Indices 0 to 16 get low and 17 to 32 get high, which makes 33 readings, the number of
        ' entries in the series boxes.
        Return DataFile(name, Enumerable.Range(0, 33).Select(Function(i) If(i < 17, low, high)))
    End Function

    <Fact>
    Public Sub CargarResDrawsTheRedCurveAndKeepsTheReadings()
        ' These boxes are filled first so that a later assertion can show the resistivity load
        ' empties them, conf2 included.
        Form._rhoLayer1Box.Text = "5"
        Form.conf2.Text = "90"
        Dim file = StepFile("res.txt", 100, 1000)
        Assert.Empty(Load(Form.Button4, Form.Button5, file))
        Assert.Equal(file, Form.textarchres.Text)
        Assert.Equal(Enumerable.Repeat("100", 17).Concat(Enumerable.Repeat("1000", 16)), Series("vl2"))
        ' The boxes are joined into one string, so any leftover text in any of the four makes the
        ' comparison fail.
        Assert.Equal("", Form._rhoLayer1Box.Text & Form._rhoLayer2Box.Text & Form._thicknessLayer1Box.Text & Form.conf2.Text)
        ' 100 sits on the 100 grid line (y = 199) and 1000 on the 1000 line (y = 132).
        Assert.Equal(Color.Red.ToArgb(), Pixel(Form.area3, 50, 199).ToArgb())
        ' The two sample columns fall on the low and the high part of the step, so one column
        ' checks each plateau.
        Assert.Equal(Color.Red.ToArgb(), Pixel(Form.area3, 200, 132).ToArgb())
    End Sub

    <Fact>
    Public Sub CargarResRefusesShortAndNonPositiveFiles()
        Dim good = StepFile("res.txt", 100, 1000)
        Load(Form.Button4, Form.Button5, good)
        ' The good readings are copied here and compared after each refused file, which shows that
        ' a rejected read does not overwrite the series.
        Dim kept = Series("vl2")

        ' Three values are fewer than the 33 the form needs, and exactly one message is expected.
        Assert.Single(Load(Form.Button4, Form.Button5, DataFile("corto.txt", {1, 2, 3})))
        Assert.Equal(kept, Series("vl2"))
        ' This file has all 33 values, but its last 16 are 0, so it is the non-positive value
        ' alone that gets it refused.
        Assert.Single(Load(Form.Button4, Form.Button5, StepFile("cero.txt", 10, 0)))
        Assert.Equal(kept, Series("vl2"))
        ' The failed reads leave no data file open: the good one loads again.
        Assert.Empty(Load(Form.Button4, Form.Button5, good))
    End Sub

    <Fact>
    Public Sub CargarIpDrawsTheMagentaCurveOnTheRightScale()
        ' The IP counterpart of the resistivity test uses Button6 and Button7 and the ivl2 series,
        ' and it clears the IP layer boxes and conf3.
        Form._ipLayer1Box.Text = "3"
        Form.conf3.Text = "80"
        Dim file = StepFile("ip.txt", 1, 10)
        Assert.Empty(Load(Form.Button6, Form.Button7, file))
        Assert.Equal(file, Form.textarchip.Text)
        Assert.Equal(Enumerable.Repeat("1", 17).Concat(Enumerable.Repeat("10", 16)), Series("ivl2"))
        Assert.Equal("", Form._ipLayer1Box.Text & Form._ipLayer2Box.Text & Form.conf3.Text)
        ' On the right scale 1 sits at y = 266 and 10 at y = 199.
        Assert.Equal(Color.Magenta.ToArgb(), Pixel(Form.area3, 50, 266).ToArgb())
        ' Both scales use 67 px a decade (199 − 132 and 266 − 199), and 10 on the right sits level
        ' with 100 on the left, so the right scale reads one decade lower.
        Assert.Equal(Color.Magenta.ToArgb(), Pixel(Form.area3, 200, 199).ToArgb())
    End Sub

    <Fact>
    Public Sub LimpiarWhitensTheChart()
        Load(Form.Button4, Form.Button5, StepFile("res.txt", 100, 1000))
        ' Red pixels are required first; without them, the zero count after clearing would prove
        ' nothing.
        Assert.NotEqual(0, Count(Form.area3, Color.Red))
        Form.Button10.PerformClick()
        ' Button10 removes the black axes and grid lines as well as the red curve.
        Assert.Equal(0, Count(Form.area3, Color.Red) + Count(Form.area3, Color.Black))
    End Sub

    ''' <summary>
    ''' AssertModel checks every value the shared ModelFile writes: the name and array row, the path
    ''' row, both layers and the four constant series.
    ''' </summary>
    Private Sub AssertModel()
        Assert.Equal("Pozo 7", Form._modelNameBox.Text)
        Assert.True(Form._wennerRadio.Checked)
        Assert.Equal({"/datos/res.txt", "/datos/ip.txt", "95", "85"}, {Form.textarchres.Text, Form.textarchip.Text, Form.conf2.Text, Form.conf3.Text})
        Assert.Equal({"4", "50", "7", "5", "51", "8"}, {Form._thicknessLayer1Box.Text, Form._rhoLayer1Box.Text, Form._ipLayer1Box.Text, Form._thicknessLayer2Box.Text, Form._rhoLayer2Box.Text, Form._ipLayer2Box.Text})
        Assert.All(Series("vl2"), Sub(v) Assert.Equal("100", v))
        Assert.All(Series("dana"), Sub(v) Assert.Equal("10000", v))
        Assert.All(Series("ivl2"), Sub(v) Assert.Equal("1", v))
        Assert.All(Series("idana"), Sub(v) Assert.Equal("0.1", v))
    End Sub

    <Fact>
    Public Sub ModelLoadsDrawsAndSavesBack()
        Assert.Empty(Run(Sub() Form.CargarModeloToolStripMenuItem.PerformClick(), Form._openFileDialog, ModelFile("modelo.txt")))
        AssertModel()
        ' Rho measured 100 and calculated 10000 on the left scale, IP measured 1 and calculated
        ' 0.1 on the right one.
        Assert.Equal(Color.Red.ToArgb(), Pixel(Form.area3, 100, 199).ToArgb())
        ' Worked example: 100 is at y = 199 with 67 px a decade, so 10000, two decades up, is at
        ' 199 − 134 = 65; on the right scale 1 is at 266, so 0.1 is one decade lower, at 333.
        Assert.Equal(Color.Blue.ToArgb(), Pixel(Form.area3, 100, 65).ToArgb())
        Assert.Equal(Color.Magenta.ToArgb(), Pixel(Form.area3, 100, 266).ToArgb())
        Assert.Equal(Color.Cyan.ToArgb(), Pixel(Form.area3, 100, 333).ToArgb())

        Dim saved = PathOf("copia.txt")
        Assert.Empty(Run(Sub() Form.GuardarModeloToolStripMenuItem.PerformClick(), Form._saveFileDialog, saved))
        Dim rows = IO.File.ReadAllLines(saved)
        ' The 36 rows are two headers, 33 readings and the path row; the fourth row starts with
        ' 1.33 although ModelFile wrote 2 there, so the form writes its own AB/2 values, not the
        ' loaded ones.
        Assert.Equal(36, rows.Length)
        Assert.StartsWith("1.33,", rows(3))

        ' The array and the name are changed before the reload, so passing AssertModel again shows
        ' the saved copy restores them.
        Form._schlumbergerRadio.Checked = True
        Form._modelNameBox.Text = ""
        Run(Sub() Form.CargarModeloToolStripMenuItem.PerformClick(), Form._openFileDialog, saved)
        AssertModel()

        ' A cancelled save leaves the earlier file alone.
        IO.File.WriteAllText(saved, "x")
        ' No file is queued, so Run cancels the save dialog.
        Assert.Empty(Run(Sub() Form.GuardarModeloToolStripMenuItem.PerformClick(), Form._saveFileDialog))
        Assert.Equal("x", IO.File.ReadAllText(saved))
    End Sub

    <Fact>
    Public Sub GuardarModeloWithoutCalculatedSeriesReportsTheConversionAndKeepsTheFile()
        Dim target = PathOf("modelo.txt")
        Dim messages = Run(Sub() Form.GuardarModeloToolStripMenuItem.PerformClick(), Form._saveFileDialog, target)
        Assert.Single(messages)
        ' The single message names Single, the type the form converts box values to while writing.
        Assert.Contains("Single", messages(0))
        ' No part of the model is written.
        Assert.False(IO.File.Exists(target))
    End Sub

    <Fact>
    Public Sub ModellingAndTheTableAreDisabledInTheDemo()
        Assert.Equal({Demo}, Run(Sub() Form.Button8.PerformClick()))
        Assert.Equal({Demo}, Run(Sub() Form.Button9.PerformClick()))
        Form.VerTablaToolStripMenuItem.PerformClick()
        ' CargabForm's own table item opens LoadabilityForm, and its Button2 closes that window.
        Dim table = Opened(Of LoadabilityForm)()
        Assert.Equal({Demo}, Run(Sub() table.Button1.PerformClick()))
        table.Button2.PerformClick()
        Assert.True(table.IsDisposed)
    End Sub
End Class
