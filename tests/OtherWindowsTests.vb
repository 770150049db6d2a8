Imports System.Linq

''' <summary>Tabla de Rho, the help windows and the scratch window xborrar.</summary>
Public Class OtherWindowsTests
    Inherits UiTest

    <Fact>
    Public Sub RhoTableIsDisabledInTheDemo()
        ' No shared principal window here, so each test creates its own.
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
        ' Each menu item is paired with the window type it must open; Opened(Of Form) takes the
        ' newest form of any type.
        For Each help In {(p.ManualToolStripMenuItem, GetType(WAyuda)), (p.AcercaDeToolStripMenuItem, GetType(WSEV)),
                          (p.AsistenteSHibToolStripMenuItem, GetType(WSH)), (p.AsistenteDipDipToolStripMenuItem, GetType(WDD)), (p.AcercaDeToolStripMenuItem1, GetType(WADE))}
            help.Item1.PerformClick()
            Dim window = Opened(Of Form)()
            Assert.IsType(help.Item2, window)
            ' Assert.Single returns the one WebBrowser, and that is the one whose Dock is checked.
            Assert.Equal(DockStyle.Fill, Assert.Single(window.Controls.OfType(Of WebBrowser)()).Dock)
        Next
    End Sub

    <Fact>
    Public Sub XborrarDrawsAMagentaLine()
        Dim f As New xborrar
        f.Show()
        Assert.Equal(0, Count(f.DrawingArea, Color.Magenta))
        f.Button1.PerformClick()
        ' The count must stay between 150 and 600 magenta pixels, which a thin line meets and a
        ' filled area would not.
        Assert.InRange(Count(f.DrawingArea, Color.Magenta), 150, 600)
    End Sub
End Class
