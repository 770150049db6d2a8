''' <summary>
''' Principal window (Resistividad): its menu opens every other window of the program.
''' </summary>
Public Class pan

    ''' <summary>
    ''' Each handler here builds a new window with New and opens it with Show, which does not block,
    ''' so clicking an item twice opens two separate instances and this window stays usable behind
    ''' them.
    ''' </summary>
    Private Sub ManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualToolStripMenuItem.Click
        Dim formi As New WAyuda
        formi.Show()
    End Sub

    ''' <summary>
    ''' This "Acerca de" item opens WSEV; the second "Acerca de" item, AcercaDeToolStripMenuItem1,
    ''' opens a different window, WADE.
    ''' </summary>
    Private Sub AcercaDeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem.Click
        Dim formi As New WSEV
        formi.Show()
    End Sub

    Private Sub AsistenteSHibToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsistenteSHibToolStripMenuItem.Click
        Dim formi As New WSH
        formi.Show()
    End Sub

    Private Sub AsistenteDipDipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AsistenteDipDipToolStripMenuItem.Click
        Dim formi As New WDD
        formi.Show()
    End Sub

    Private Sub AcercaDeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripMenuItem1.Click
        Dim formi As New WADE
        formi.Show()
    End Sub

    ''' <summary>
    ''' The principal window's table item opens RhoTableForm, while CargabForm's item of the same
    ''' name opens LoadabilityForm.
    ''' </summary>
    Private Sub VerTablaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerTablaToolStripMenuItem.Click
        Dim formi As New RhoTableForm
        formi.Show()
    End Sub

    Private Sub CargabilidadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargabilidadToolStripMenuItem.Click
        Dim formi As New CargabForm
        formi.Show()
        ' Visible = False hides this window but does not dispose it, so the same instance stays in
        ' Application.OpenForms and a later Show brings it back with its state intact.
        Me.Visible = False
    End Sub

    Private Sub DipDipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DipDipToolStripMenuItem.Click
        Dim formi As New moddipdip
        formi.Show()
        ' Like Cargabilidad, DipDip hides the principal window, so one of those two windows is the
        ' only one left on screen.
        Me.Visible = False
    End Sub

    Private Sub InformeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformeToolStripMenuItem.Click
        Dim formi As New SevReportForm
        formi.Show()
    End Sub

    Private Sub EdiciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EdiciónToolStripMenuItem.Click
        Dim formi As New MainForm
        formi.Show()
    End Sub

    Private Sub VerModeloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerModeloToolStripMenuItem.Click
        Dim formi As New leer
        formi.Show()
    End Sub

    ''' <summary>
    ''' Salir runs the End statement, which stops the whole program at once with any windows still
    ''' open and runs no Dispose or Finalize; the start-up test expects exit code 0 from it.
    ''' </summary>
    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        End
    End Sub
End Class
