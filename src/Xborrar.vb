''' <summary>
''' Button1 draws a two-pixel magenta line from (0,100) to (150,110) on DrawingArea, then disposes
''' its pen and graphics.
''' </summary>
Public Class xborrar

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim g As Graphics = DrawingArea.CreateGraphics()
        Dim pl As New Pen(Color.Magenta, 2)
        g.DrawLine(pl, 0, 100, 150, 110)
        pl.Dispose()
        g.Dispose()

    End Sub
End Class
