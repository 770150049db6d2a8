Imports System.Linq

''' <summary>Informe Sondaje IP/Res (infcarg) and Informe SEV (SevReportForm).</summary>
Public Class ReportTests
    Inherits UiTest

    Private ReadOnly Principal As New pan

    ''' <summary>
    ''' infcarg is reached only through CargabForm's Informe item; the principal window's Informe
    ''' opens SevReportForm.
    ''' </summary>
    Private Function OpenInfcarg() As infcarg
        Principal.Show()
        Principal.CargabilidadToolStripMenuItem.PerformClick()
        Opened(Of CargabForm)().InformeToolStripMenuItem.PerformClick()
        Return Opened(Of infcarg)()
    End Function

    <Fact>
    Public Sub InformeIpResLoadsTheModelAndRoundTripsTheReport()
        Dim f = OpenInfcarg()
        Assert.Empty(Run(Sub() f.Button1.PerformClick(), f._openFileDialog, ModelFile("modelo.txt")))
        Assert.Equal({"Pozo 7", "Wenner", "/datos/res.txt", "/datos/ip.txt"}, {f.TagTextBox.Text, f.arreglo.Text, f.archres.Text, f.archip.Text})
        ' The thicknesses 4 and 5, resistivities 50 and 51, and IPs 7 and 8 come from the model's
        ' first two layer rows.
        Assert.Equal({"4", "5", "50", "51", "7", "8"}, {f.HTextBox1.Text, f.HTextBox2.Text, f.ResTextBox1.Text, f.ResTextBox2.Text, f.IpTextBox1.Text, f.IpTextBox2.Text})
        ' Rho measured 100 (y = 101) and calculated 10000 (y = 35); IP measured 1 (y = 133) and
        ' calculated 0.1 (y = 166, below the client area), 33 px a decade.
        Assert.Equal(Color.Red.ToArgb(), Pixel(f.grafores, 60, 101).ToArgb())
        ' On this graph a decade is 33 px: 100 is at y = 101, so 10000, two decades up, is at 101
        ' − 66 = 35.
        Assert.Equal(Color.Blue.ToArgb(), Pixel(f.grafores, 60, 35).ToArgb())
        ' In grafoip the measured IP is drawn in red.
        Assert.Equal(Color.Red.ToArgb(), Pixel(f.grafoip, 60, 133).ToArgb())

        f.ProjectTextBox.Text = "Proyecto Sur"
        f.SoundingTextBox.Text = "S-3"
        f.norte.Text = "6300100"
        f.EastTextBox.Text = "350200"
        f.ZetaTextBox.Text = "812"
        f.CommentsTextBox.Text = "arcillas, saturadas"
        Dim report = PathOf("informe.txt")
        Assert.Equal({"Archivo guardado exitosamente"}, Run(Sub() f.Button3.PerformClick(), f._saveFileDialog, report))
        ' The report has 37 lines.
        Assert.Equal(37, IO.File.ReadAllLines(report).Length)
        Dim written = IO.File.ReadAllText(report)
        f.CommentsTextBox.Text = "otro"
        ' No file is queued, so the save is cancelled and the earlier report stays byte for byte.
        Assert.Empty(Run(Sub() f.Button3.PerformClick(), f._saveFileDialog))
        Assert.Equal(written, IO.File.ReadAllText(report))

        f.Button4.PerformClick()
        ' Button4 closes the form, and a fresh infcarg is opened so the report load fills empty
        ' boxes.
        f = OpenInfcarg()
        Assert.Empty(Run(Sub() f.Button2.PerformClick(), f._openFileDialog, report))
        Assert.Equal({"Proyecto Sur", "S-3", "6300100", "350200", "812", "arcillas, saturadas"},
                     {f.ProjectTextBox.Text, f.SoundingTextBox.Text, f.norte.Text, f.EastTextBox.Text, f.ZetaTextBox.Text, f.CommentsTextBox.Text})
        ' Loading the report brings back the model fields too, not only the typed ones.
        Assert.Equal({"Pozo 7", "Wenner", "4", "51"}, {f.TagTextBox.Text, f.arreglo.Text, f.HTextBox1.Text, f.ResTextBox2.Text})
    End Sub

    <Fact>
    Public Sub InformeIpResCannotSaveBeforeALoad()
        Dim f = OpenInfcarg()
        ' Before any model is loaded, Guardar raises one message and opens no dialog.
        Assert.Single(Run(Sub() f.Button3.PerformClick()))
    End Sub

    Private Function OpenSev() As SevReportForm
        Principal.Show()
        Principal.InformeToolStripMenuItem.PerformClick()
        Return Opened(Of SevReportForm)()
    End Function

    ''' <summary>An SEV model: 35 records of 5 fields, then the layer count and a file name.</summary>
    Private Function SevModel(name As String, layers As String) As String
        Dim p = PathOf(name)
        FileOpen(9, p, OpenMode.Output)
        WriteLine(9, "SEV 12", "*", "*", "*", "Schlumberger")
        WriteLine(9, "AB/2", "Rho Med", "Rho Calc", "Rho", "h")
        Dim rho = {"80", "20", "300"}
        Dim h = {"2", "6", "*"}
        For i = 0 To 32
            ' The first three rows carry the layers (80 over 2, 20 over 6, 300 with no thickness),
            ' and the rest hold "*".
            WriteLine(9, CStr(i + 1), "100", "10000", If(i < 3, rho(i), "*"), If(i < 3, h(i), "*"))
        Next
        WriteLine(9, layers, "/datos/sev12.txt")
        FileClose(9)
        Return p
    End Function

    <Fact>
    Public Sub InformeSevLoadsTheModelDrawsTheLayersAndRoundTripsTheReport()
        Dim f = OpenSev()
        Assert.Empty(Run(Sub() f.Button1.PerformClick(), f._openFileDialog, SevModel("sev.txt", "3")))
        Assert.Equal({"SEV 12", "Schlumberger", "3", "/datos/sev12.txt"}, {f.TagBox.Text, f.arreglo.Text, f.ncapas.Text, f.FileBox.Text})
        ' The layer resistivities go to boxes 10 to 12, and box 13 gets the "*" of the fourth row.
        Assert.Equal({"80", "20", "300", "*"}, {f.ResistivityBox10.Text, f.ResistivityBox11.Text, f.ResistivityBox12.Text, f.ResistivityBox13.Text})
        Assert.Equal({"2", "6", "*"}, {f.ThicknessBox10.Text, f.ThicknessBox11.Text, f.ThicknessBox12.Text})
        ' Thicknesses 2 and 6 share 504 px: 126 px of cyan from y = 15, 378 px of tan from 141.
        Assert.Equal(Color.Cyan.ToArgb(), Pixel(f.corteres, 100, 140).ToArgb())
        Assert.Equal(Color.Tan.ToArgb(), Pixel(f.corteres, 100, 142).ToArgb())
        Assert.Equal(Color.Tan.ToArgb(), Pixel(f.corteres, 100, 518).ToArgb())
        ' The layers end at 15 + 504 = 519, so y = 520 falls in the gray below them.
        Assert.Equal(Color.Gray.ToArgb(), Pixel(f.corteres, 100, 520).ToArgb())
        ' Rho measured 100 at y = 101, calculated 10000 at y = 35.
        Assert.Equal(Color.Red.ToArgb(), Pixel(f.grafores, 60, 101).ToArgb())
        ' This uses the same 33 px a decade as the IP/Res report, so 100 is at y = 101 and 10000
        ' is at y = 35.
        Assert.Equal(Color.Blue.ToArgb(), Pixel(f.grafores, 60, 35).ToArgb())

        f.ProjectBox.Text = "Proyecto Sur"
        f.SevBox.Text = "12"
        f.norte.Text = "6300100"
        f.EastBox.Text = "350200"
        f.AltitudeBox.Text = "812"
        f.CommentsBox.Text = "gravas, secas"
        Dim report = PathOf("informe.txt")
        Assert.Equal({"Archivo guardado exitosamente"}, Run(Sub() f.Button3.PerformClick(), f._saveFileDialog, report))
        Dim written = IO.File.ReadAllText(report)
        f.CommentsBox.Text = "otro"
        Assert.Empty(Run(Sub() f.Button3.PerformClick(), f._saveFileDialog))
        Assert.Equal(written, IO.File.ReadAllText(report))

        f.Button4.PerformClick()
        f = OpenSev()
        Assert.Empty(Run(Sub() f.Button2.PerformClick(), f._openFileDialog, report))
        Assert.Equal({"Proyecto Sur", "12", "6300100", "350200", "812", "gravas, secas"},
                     {f.ProjectBox.Text, f.SevBox.Text, f.norte.Text, f.EastBox.Text, f.AltitudeBox.Text, f.CommentsBox.Text})
        Assert.Equal({"SEV 12", "3", "80", "6"}, {f.TagBox.Text, f.ncapas.Text, f.ResistivityBox10.Text, f.ThicknessBox11.Text})
    End Sub

    <Fact>
    Public Sub InformeSevRefusesANonNumericLayerCount()
        Dim f = OpenSev()
        ' A layer count of "tres" cannot be read as a number, and it raises exactly one message.
        Assert.Single(Run(Sub() f.Button1.PerformClick(), f._openFileDialog, SevModel("sev.txt", "tres")))
    End Sub
End Class
