Imports System.Linq

''' <summary>Archivo (MainForm) and Leer, opened from the principal window's Archivo menu.</summary>
Public Class FileFormsTests
    Inherits UiTest

    Private ReadOnly Principal As New pan

    <Fact>
    Public Sub ArchivoOpensSavesClearsAndHides()
        Principal.Show()
        Principal.EdiciónToolStripMenuItem.PerformClick()
        Dim f = Opened(Of MainForm)()
        Dim source = PathOf("datos.txt")
        ' The text is 1 to 33, each followed by CRLF, and the area must match it exactly, trailing
        ' line break included.
        Dim text = String.Join(vbCrLf, Enumerable.Range(1, 33)) & vbCrLf
        IO.File.WriteAllText(source, text)

        Assert.Empty(Run(Sub() f.Button2.PerformClick(), f.dialogoabrir, source))
        Assert.Equal(text, f.area.Text)
        Assert.Equal(source, f.cuadro.Text)

        Dim target = PathOf("copia.txt")
        f.area.Text = "12" & vbCrLf & "13"
        Assert.Equal({"Archivo guardado exitosamente"}, Run(Sub() f.Button3.PerformClick(), f.DialogoGuardar, target))
        ' The area's two lines are written as two lines of the file, and cuadro then shows the
        ' path saved to.
        Assert.Equal({"12", "13"}, IO.File.ReadAllLines(target))
        Assert.Equal(target, f.cuadro.Text)
        ' A cancelled save keeps the file, and a cancelled open keeps the edits.
        f.area.Text = "14"
        Assert.Empty(Run(Sub() f.Button3.PerformClick(), f.DialogoGuardar))
        Assert.Equal({"12", "13"}, IO.File.ReadAllLines(target))
        ' No file is queued, so the open dialog is cancelled.
        Run(Sub() f.Button2.PerformClick(), f.dialogoabrir)
        Assert.Equal("14", f.area.Text)

        f.etiq.Text = "x"
        f.Button1.PerformClick()
        ' Button1 clears the area, the path box cuadro and the label etiq.
        Assert.Equal("", f.area.Text & f.cuadro.Text & f.etiq.Text)

        f.Button4.PerformClick()
        ' Button4 hides the window but does not dispose it.
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub LeerShowsTheWholeFile()
        Principal.Show()
        Principal.VerModeloToolStripMenuItem.PerformClick()
        Dim f = Opened(Of leer)()
        Dim source = PathOf("modelo.txt")
        ' The file has quoted fields, and leer must show it as raw text, quotes and all, through
        ' its dialog romi.
        IO.File.WriteAllText(source, """a"",""b""" & vbCrLf & "1,2" & vbCrLf)
        Assert.Empty(Run(Sub() f.Button1.PerformClick(), f.romi, source))
        Assert.Equal(IO.File.ReadAllText(source), f.janita.Text)
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
