''' <summary>
''' Button1 only reports that the option is disabled in the demo version, Button2 closes the form,
''' and the Load handler does nothing.
''' </summary>
Public Class RhoTableForm

    Private Sub RhoTableForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MsgBox("Opción deshabilitada en la versión demo")
    End Sub
End Class
