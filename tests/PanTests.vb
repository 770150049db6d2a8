Imports System.Linq

Public Class PanTests
    Inherits UiTest

    <Fact>
    Public Sub MenuOpensEveryWindow()
        Dim p As New pan
        p.Show()
        Dim opens = Function(item As ToolStripMenuItem, kind As Type)
                        item.PerformClick()
                        Return Application.OpenForms.Cast(Of Form).Last().GetType() Is kind
                    End Function
        Assert.True(opens(p.EdiciónToolStripMenuItem, GetType(MainForm)))
        Assert.True(opens(p.VerModeloToolStripMenuItem, GetType(leer)))
        Assert.True(opens(p.VerTablaToolStripMenuItem, GetType(RhoTableForm)))
        Assert.True(opens(p.InformeToolStripMenuItem, GetType(SevReportForm)))
        Assert.True(opens(p.ManualToolStripMenuItem, GetType(WAyuda)))
        Assert.True(opens(p.AcercaDeToolStripMenuItem, GetType(WSEV)))
        Assert.True(opens(p.AsistenteSHibToolStripMenuItem, GetType(WSH)))
        Assert.True(opens(p.AsistenteDipDipToolStripMenuItem, GetType(WDD)))
        Assert.True(opens(p.AcercaDeToolStripMenuItem1, GetType(WADE)))
        Assert.True(p.Visible)
        Assert.True(opens(p.CargabilidadToolStripMenuItem, GetType(CargabForm)))
        Assert.False(p.Visible)
        p.Show()
        Assert.True(opens(p.DipDipToolStripMenuItem, GetType(moddipdip)))
        Assert.False(p.Visible)
    End Sub
End Class
