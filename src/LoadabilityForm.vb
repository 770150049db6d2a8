''' <summary>
''' Button1 shows a message that the option is disabled in the demo version, and Button2 closes the
''' form.
''' </summary>
Public Class LoadabilityForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Opción deshabilitada en la versión demo")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
