''' <summary>
''' Lets the user pick a file in the romi dialog and shows its whole text in janita; Button2 closes
''' the form.
''' </summary>
Public Class leer

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error GoTo errores
        If romi.ShowDialog() <> DialogResult.OK Then Exit Sub
        If romi.FileName = "" Then Exit Sub

        FileOpen(1, romi.FileName, OpenMode.Input)
        janita.Text = InputString(1, LOF(1))

' Reached both after an error and after a normal read, so Err.Number decides whether to report,
' and file number 1 is closed either way.
errores:
        If Err.Number <> 0 Then MsgBox(Err.Description)
        FileClose(1)

    End Sub
End Class
