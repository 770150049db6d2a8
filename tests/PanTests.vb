Imports System.Linq

Public Class PanTests
    Inherits UiTest

    Private Shared Sub Xdotool(ParamArray args() As String)
        ' xdotool is given its arguments as one space-joined string and is waited on for up to 20
        ' s, then killed if still running; its error output is redirected.
        Using p = Process.Start(New ProcessStartInfo("xdotool", String.Join(" ", args)) With {.UseShellExecute = False, .RedirectStandardError = True})
            If Not p.WaitForExit(20000) Then p.Kill()
        End Using
    End Sub

    ''' <summary>The program as its users start it opens Resistividad; Archivo > Salir ends it.</summary>
    <Fact>
    Public Sub StartOpensResistividadAndSalirEndsIt()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        ' The built program runs under mono, with its path quoted so that spaces survive.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' --sync makes the search wait until a visible window of this process titled exactly
            ' Resistividad exists; the same words prefix the click command, where %1 is the window
            ' found.
            Dim principal = {"search", "--sync", "--onlyvisible", "--pid", CStr(program.Id), "--name", "^Resistividad$"}
            Try
                Xdotool(principal)
                Threading.Thread.Sleep(1000)
                ' After a one-second pause the program must still be running, so an exit during
                ' start-up fails here.
                Assert.False(program.HasExited)
                ' Archivo, then its last item, Salir.
                Xdotool(principal.Concat({"mousemove", "--window", "%1", "40", "12", "click", "1", "sleep", "1", "key", "Up", "Return"}).ToArray())
                Assert.True(program.WaitForExit(10000))
                ' Exit code 0 is the one End gives.
                Assert.Equal(0, program.ExitCode)
            Finally
                ' Finally kills the program if an assertion failed before Salir ended it.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MenuOpensEveryWindow()
        Dim p As New pan
        p.Show()
        Dim opens = Function(item As ToolStripMenuItem, kind As Type)
                        item.PerformClick()
                        ' The item counts as opening kind when the newest open form has exactly
                        ' that type.
                        Return Application.OpenForms.Cast(Of Form).Last().GetType() Is kind
                    End Function
        Assert.True(opens(p.EdiciónToolStripMenuItem, GetType(MainForm)))
        Assert.True(opens(p.VerModeloToolStripMenuItem, GetType(leer)))
        Assert.True(opens(p.VerTablaToolStripMenuItem, GetType(RhoTableForm)))
        Assert.True(opens(p.InformeToolStripMenuItem, GetType(SevReportForm)))
        ' The first four items leave the principal window visible, while Cargabilidad and DipDip
        ' hide it.
        Assert.True(p.Visible)
        Assert.True(opens(p.CargabilidadToolStripMenuItem, GetType(CargabForm)))
        Assert.False(p.Visible)
        p.Show()
        Assert.True(opens(p.DipDipToolStripMenuItem, GetType(moddipdip)))
        Assert.False(p.Visible)
    End Sub

    ''' <summary>Principal shows the principal window again; Resistividad creates one and hides the window.</summary>
    <Fact>
    Public Sub SiblingWindowsReturnToThePrincipalWindow()
        Dim p As New pan
        p.Show()
        ' The test checks for any visible pan, since returning from a sibling window may show a
        ' different instance.
        Dim anyPrincipal = Function() Application.OpenForms.OfType(Of pan)().Any(Function(x) x.Visible)

        p.CargabilidadToolStripMenuItem.PerformClick()
        Dim cargab = Opened(Of CargabForm)()
        Assert.False(anyPrincipal())
        cargab.Button2.PerformClick()
        Assert.True(cargab.IsDisposed)
        Assert.True(anyPrincipal())

        p.DipDipToolStripMenuItem.PerformClick()
        Dim dipdip = Opened(Of moddipdip)()
        ' Every pan is hidden here, so only moddipdip's Button7 can make one visible again.
        For Each x In Application.OpenForms.OfType(Of pan)().ToArray()
            x.Hide()
        Next
        dipdip.Button7.PerformClick()
        Assert.True(dipdip.IsDisposed)
        Assert.True(anyPrincipal())

        p.Show()
        p.CargabilidadToolStripMenuItem.PerformClick()
        cargab = Opened(Of CargabForm)()
        cargab.CargabilidadToolStripMenuItem.PerformClick()
        Assert.False(cargab.Visible)
        ' CargabForm's Cargabilidad item hides CargabForm and shows a new pan, not p.
        Assert.NotSame(p, Opened(Of pan)())
        Assert.True(Opened(Of pan)().Visible)

        Opened(Of pan)().DipDipToolStripMenuItem.PerformClick()
        dipdip = Opened(Of moddipdip)()
        dipdip.ResistividadToolStripMenuItem.PerformClick()
        Assert.False(dipdip.Visible)
        Assert.True(Opened(Of pan)().Visible)
        Opened(Of pan)().DipDipToolStripMenuItem.PerformClick()
        dipdip = Opened(Of moddipdip)()
        ' moddipdip's Carga item hides it and shows a CargabForm.
        dipdip.CargaToolStripMenuItem.PerformClick()
        Assert.False(dipdip.Visible)
        Assert.True(Opened(Of CargabForm)().Visible)
    End Sub
End Class
