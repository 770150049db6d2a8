Imports System.Linq

''' <summary>Tabla de Rho, the help windows and the scratch window xborrar.</summary>
Public Class OtherWindowsTests
    Inherits UiTest

    <Fact>
    Public Sub RhoTableIsDisabledInTheDemo()
        Dim p As New pan
        p.Show()
        p.VerTablaToolStripMenuItem.PerformClick()
        Dim f = Opened(Of RhoTableForm)()
        Assert.Equal({Demo}, Run(Sub() f.Button1.PerformClick()))
        f.Button2.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpWindowsShowADockedBrowser()
        Dim p As New pan
        p.Show()
        For Each item In {p.ManualToolStripMenuItem, p.AcercaDeToolStripMenuItem, p.AsistenteSHibToolStripMenuItem, p.AsistenteDipDipToolStripMenuItem, p.AcercaDeToolStripMenuItem1}
            item.PerformClick()
            Dim browser = Assert.Single(Opened(Of Form)().Controls.OfType(Of WebBrowser)())
            Assert.Equal(DockStyle.Fill, browser.Dock)
        Next
    End Sub

    <Fact>
    Public Sub XborrarDrawsAMagentaLine()
        Dim f As New xborrar
        f.Show()
        Assert.Equal(0, Count(f.DrawingArea, Color.Magenta))
        f.Button1.PerformClick()
        Assert.InRange(Count(f.DrawingArea, Color.Magenta), 150, 600)
    End Sub
End Class
