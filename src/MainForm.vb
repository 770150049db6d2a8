''' <summary>
''' Runs a small text editor around the area text box: buttons clear the fields, load a chosen file
''' into area, write area to a chosen file, or hide the form. Loading and saving share file number
''' 1, and both leave the file path in cuadro.
''' </summary>
Class MainForm

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub area_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles area.TextChanged

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sets the same blank state as form load, then returns focus to area.
        area.Text = ""
        cuadro.Text = ""
        etiq.Text = ""
        area.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Errors jump to label e, which shows the message and closes file 1; success falls through
        ' the same lines with Err.Number zero.
        On Error GoTo e
        If dialogoabrir.ShowDialog() <> DialogResult.OK Then Exit Sub
        If dialogoabrir.FileName <> "" Then
            FileOpen(1, dialogoabrir.FileName, OpenMode.Input)
            ' LOF gives the file length, so the whole file goes in as one string.
            area.Text = InputString(1, LOF(1))
            cuadro.Text = dialogoabrir.FileName
e:
            If Err.Number Then MsgBox(Err.Description)
            FileClose(1)
        End If
888:
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If DialogoGuardar.ShowDialog() <> DialogResult.OK Then Exit Sub

        If DialogoGuardar.FileName = "" Then
            Exit Sub
        Else
            ' Output mode replaces existing contents; PrintLine adds a line ending.
            FileOpen(1, DialogoGuardar.FileName, OpenMode.Output)
            PrintLine(1, area.Text)
            cuadro.Text = DialogoGuardar.FileName
            FileClose(1)
            MsgBox("Archivo guardado exitosamente")
        End If

    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        area.Text = ""
        cuadro.Text = ""
        etiq.Text = ""
    End Sub

    Private Sub cuadro_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuadro.TextChanged

    End Sub
End Class
