''' <summary>
''' Form that loads a report file of comma-separated text fields, shows selected fields in text
''' boxes and plots two pairs of series on log scales in two picture controls. It can also save the
''' report again with project fields appended. Button1 and Button2 both read the file into a 1-based
''' string array, eight fields per row, and differ only in row count: Button1 reads 36 rows, while
''' Button2 reads 37 and also fills the project text boxes from the last row. Button3 re-reads 36
''' rows from the file named in origendatos, so one of the load buttons must run first. It adds the
''' text box values as a 37th row and writes the file in the layout Button2 expects.
''' </summary>
Public Class infcarg

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub grafores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grafores.Click

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads a 36-row report without project fields: it reads 288 fields, fills the summary boxes
    ''' and draws both charts, leaving the project boxes empty.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim lin1, lin2, lin3, lin4, lin5, lin6, lin7, lin8 As String

        ' Any failure from here on jumps to sal1, which shows the message and closes channel 1.
        ' This covers a short file, a field that cannot convert to Single, or an error while
        ' drawing.
        On Error GoTo sal1
        If _openFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Cleared once a file is chosen so fields from an earlier report do not stay on screen with
        ' a new file.
        ProjectTextBox.Text = ""
        SoundingTextBox.Text = ""
        norte.Text = ""
        EastTextBox.Text = ""
        ZetaTextBox.Text = ""
        CommentsTextBox.Text = ""

        ' Index 0 is never filled, so fields sit at 1..288 and row i, column c (c counted from 1)
        ' is datos(c + 8 * i).
        Dim datos(288) As String

        '*** Cargar informe Medcalcxx2 ***
        If _openFileDialog.FileName <> "" Then
            FileOpen(1, _openFileDialog.FileName, OpenMode.Input)
            origendatos.Text = _openFileDialog.FileName
            ' Input reads one comma- or line-separated field per call, so the file must hold at
            ' least 36 * 8 = 288 fields; fewer raises an end-of-file error that lands in sal1.
            For i = 0 To 35
                Input(1, lin1)
                Input(1, lin2)
                Input(1, lin3)
                Input(1, lin4)
                Input(1, lin5)
                Input(1, lin6)
                Input(1, lin7)
                Input(1, lin8)
                datos(1 + 8 * i) = lin1
                datos(2 + 8 * i) = lin2
                datos(3 + 8 * i) = lin3
                datos(4 + 8 * i) = lin4
                datos(5 + 8 * i) = lin5
                datos(6 + 8 * i) = lin6
                datos(7 + 8 * i) = lin7
                datos(8 + 8 * i) = lin8
            Next
            FileClose(1)

            ' The fixed positions map to rows and columns: 1 and 8 are the first and last fields
            ' of row 0, and 281 and 282 are the first two of row 35. Fields 22-24 and 30-32 are
            ' columns 6-8 of rows 2 and 3.
            TagTextBox.Text = datos(1)
            arreglo.Text = datos(8)
            archres.Text = datos(281)
            archip.Text = datos(282)
            HTextBox1.Text = datos(22)
            HTextBox2.Text = datos(30)
            ResTextBox1.Text = datos(23)
            ResTextBox2.Text = datos(31)
            IpTextBox1.Text = datos(24)
            IpTextBox2.Text = datos(32)

            Dim ctapiza As Graphics
            ' Draws straight onto the picture control's surface, clearing it to white first so an
            ' earlier plot is erased.
            ctapiza = grafores.CreateGraphics
            ctapiza.Clear(Color.White)

            Dim lapizgrafo As New System.Drawing.Pen(Color.Black, 2)
            ' Grid for a 167-pixel chart: horizontal lines every 33 or 34 pixels, each one decade
            ' apart on the log axis used below, and vertical lines at the same spacing.
            ctapiza.DrawLine(lapizgrafo, 0, 133, 167, 133)
            ctapiza.DrawLine(lapizgrafo, 0, 33, 167, 33)
            ctapiza.DrawLine(lapizgrafo, 0, 67, 167, 67)
            ctapiza.DrawLine(lapizgrafo, 0, 100, 167, 100)
            ctapiza.DrawLine(lapizgrafo, 0, 133, 167, 133)
            ctapiza.DrawLine(lapizgrafo, 0, 167, 167, 167)
            ctapiza.DrawLine(lapizgrafo, 33, 0, 33, 167)
            ctapiza.DrawLine(lapizgrafo, 67, 0, 67, 167)
            ctapiza.DrawLine(lapizgrafo, 100, 0, 100, 167)
            ctapiza.DrawLine(lapizgrafo, 133, 0, 133, 167)

            Dim f As Integer
            Dim escala(33)
            ' Maps point index to x with escala(f) = CInt(f * 133 / 33). For example, f = 16 gives
            ' 64.48, rounded to 64, and f = 32 gives 129; escala(33) = 133 is not used by the
            ' drawing loops.
            For f = 0 To 33
                escala(f) = CInt(f * 133 / 33)
            Next f
            Dim alogaux(33) As Single
            Dim ames0(33) As Single
            Dim ames(33) As Single
            Dim alo0(33) As Single
            Dim amed(33) As Single
            Dim acalc(33) As Single
            ' The series come from columns 2 and 3 of rows 2 through 34, that is
            ' datos(18)..datos(274) and datos(19)..datos(275); each string is converted to Single
            ' on assignment.
            For f = 0 To 32
                amed(f) = datos(18 + 8 * f)
                acalc(f) = datos(19 + 8 * f)
            Next f
            ' Shifts each series up one slot so points sit at 1..33, then takes log10 and turns it
            ' into a y pixel with y = 167 - 33 * log10(v). For example, v = 100 gives 167 - 66 =
            ' 101 and v = 1 gives the bottom edge 167.
            For f = 1 To 33
                ames(f) = amed(f - 1)
                ames(f) = Math.Log(ames(f)) / Math.Log(10)
                alo0(f) = acalc(f - 1)
                alo0(f) = Math.Log(alo0(f)) / Math.Log(10)
                alogaux(f) = 167 - 33 * ames(f)
                ames0(f) = 167 - 33 * alo0(f)
            Next f
            lapizgrafo = New System.Drawing.Pen(Color.Red, 2)
            ' Draws 32 segments, each joining point f + 1 at escala(f) to point f + 2 at escala(f
            ' + 1), so all 33 points are connected; red is column 2 and blue is column 3.
            For f = 0 To 31
                ctapiza.DrawLine(lapizgrafo, escala(f), alogaux(f + 1), escala(f + 1), alogaux(f + 2))
            Next f
            lapizgrafo = New System.Drawing.Pen(Color.Blue, 2)
            For f = 0 To 31
                ctapiza.DrawLine(lapizgrafo, escala(f), ames0(f + 1), escala(f + 1), ames0(f + 2))
            Next f

            Dim ctapizaip As Graphics
            ctapizaip = grafoip.CreateGraphics
            ctapizaip.Clear(Color.White)

            lapizgrafo = New System.Drawing.Pen(Color.Black, 2)
            ctapizaip.DrawLine(lapizgrafo, 0, 133, 167, 133)
            ctapizaip.DrawLine(lapizgrafo, 0, 33, 167, 33)
            ctapizaip.DrawLine(lapizgrafo, 0, 67, 167, 67)
            ctapizaip.DrawLine(lapizgrafo, 0, 100, 167, 100)
            ctapizaip.DrawLine(lapizgrafo, 0, 133, 167, 133)
            ctapizaip.DrawLine(lapizgrafo, 0, 167, 167, 167)
            ctapizaip.DrawLine(lapizgrafo, 33, 0, 33, 167)
            ctapizaip.DrawLine(lapizgrafo, 67, 0, 67, 167)
            ctapizaip.DrawLine(lapizgrafo, 100, 0, 100, 167)
            ctapizaip.DrawLine(lapizgrafo, 133, 0, 133, 167)

            ' The second chart reuses the same arrays, now filled from columns 4 and 5 of rows 2
            ' through 34.
            For f = 0 To 32
                amed(f) = datos(20 + 8 * f)
                acalc(f) = datos(21 + 8 * f)
            Next f
            For f = 1 To 33
                ames(f) = amed(f - 1)
                ames(f) = Math.Log(ames(f)) / Math.Log(10)
                alo0(f) = acalc(f - 1)
                alo0(f) = Math.Log(alo0(f)) / Math.Log(10)
                ' The baseline here is 133 instead of 167, so v = 1 lands on the 133 grid line and
                ' v = 10 on 100, while v = 0.1 falls to 166.
                alogaux(f) = 133 - 33 * ames(f)
                ames0(f) = 133 - 33 * alo0(f)
            Next f
            lapizgrafo = New System.Drawing.Pen(Color.Red, 2)
            For f = 0 To 31
                ctapizaip.DrawLine(lapizgrafo, escala(f), alogaux(f + 1), escala(f + 1), alogaux(f + 2))
            Next f

            lapizgrafo = New System.Drawing.Pen(Color.Blue, 2)
            For f = 0 To 31
                ctapizaip.DrawLine(lapizgrafo, escala(f), ames0(f + 1), escala(f + 1), ames0(f + 2))
            Next f
            ctapiza.Dispose()
            ctapizaip.Dispose()

sal1:
            ' Reached on every path; Err.Number is 0 when nothing failed, so the message and close
            ' run only after a jump.
            If Err.Number <> 0 Then
                MsgBox(Err.Description)
                FileClose(1)
            End If

        End If
888:
    End Sub

    ''' <summary>
    ''' Same as Button1, but for a 37-row file such as Button3 writes: it reads 296 fields and also
    ''' fills the project boxes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim lin1, lin2, lin3, lin4, lin5, lin6, lin7, lin8 As String

        On Error GoTo sal1
        If _openFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ProjectTextBox.Text = ""
        SoundingTextBox.Text = ""
        norte.Text = ""
        EastTextBox.Text = ""
        ZetaTextBox.Text = ""
        CommentsTextBox.Text = ""

        Dim datos(296) As String

        '*** Cargar informe Medcalcxx2 ***
        If _openFileDialog.FileName <> "" Then
            FileOpen(1, _openFileDialog.FileName, OpenMode.Input)
            origendatos.Text = _openFileDialog.FileName
            ' Requires 37 * 8 = 296 fields; a 36-row file ends early, and sal1 shows the
            ' end-of-file message with the project boxes left cleared.
            For i = 0 To 36
                Input(1, lin1)
                Input(1, lin2)
                Input(1, lin3)
                Input(1, lin4)
                Input(1, lin5)
                Input(1, lin6)
                Input(1, lin7)
                Input(1, lin8)
                datos(1 + 8 * i) = lin1
                datos(2 + 8 * i) = lin2
                datos(3 + 8 * i) = lin3
                datos(4 + 8 * i) = lin4
                datos(5 + 8 * i) = lin5
                datos(6 + 8 * i) = lin6
                datos(7 + 8 * i) = lin7
                datos(8 + 8 * i) = lin8
            Next
            FileClose(1)

            TagTextBox.Text = datos(1)
            arreglo.Text = datos(8)
            archres.Text = datos(281)
            archip.Text = datos(282)
            HTextBox1.Text = datos(22)
            HTextBox2.Text = datos(30)
            ResTextBox1.Text = datos(23)
            ResTextBox2.Text = datos(31)
            IpTextBox1.Text = datos(24)
            IpTextBox2.Text = datos(32)

            ' Row 36 holds the six project fields in columns 1-6; columns 7 and 8 are the "*"
            ' fillers written by Button3 and are not shown.
            ProjectTextBox.Text = datos(289)
            SoundingTextBox.Text = datos(290)
            norte.Text = datos(291)
            EastTextBox.Text = datos(292)
            ZetaTextBox.Text = datos(293)
            CommentsTextBox.Text = datos(294)

            ' The charting below is the same as in Button1 and reads the same rows 2-34, so a
            ' change to the plot must be made in both handlers.
            Dim ctapiza As Graphics
            ctapiza = grafores.CreateGraphics
            ctapiza.Clear(Color.White)

            Dim lapizgrafo As New System.Drawing.Pen(Color.Black, 2)
            ctapiza.DrawLine(lapizgrafo, 0, 133, 167, 133)
            ctapiza.DrawLine(lapizgrafo, 0, 33, 167, 33)
            ctapiza.DrawLine(lapizgrafo, 0, 67, 167, 67)
            ctapiza.DrawLine(lapizgrafo, 0, 100, 167, 100)
            ctapiza.DrawLine(lapizgrafo, 0, 133, 167, 133)
            ctapiza.DrawLine(lapizgrafo, 0, 167, 167, 167)
            ctapiza.DrawLine(lapizgrafo, 33, 0, 33, 167)
            ctapiza.DrawLine(lapizgrafo, 67, 0, 67, 167)
            ctapiza.DrawLine(lapizgrafo, 100, 0, 100, 167)
            ctapiza.DrawLine(lapizgrafo, 133, 0, 133, 167)

            Dim f As Integer
            Dim escala(33)
            For f = 0 To 33
                escala(f) = CInt(f * 133 / 33)
            Next f
            Dim alogaux(33) As Single
            Dim ames0(33) As Single
            Dim ames(33) As Single
            Dim alo0(33) As Single
            Dim amed(33) As Single
            Dim acalc(33) As Single
            For f = 0 To 32
                amed(f) = datos(18 + 8 * f)
                acalc(f) = datos(19 + 8 * f)
            Next f
            For f = 1 To 33
                ames(f) = amed(f - 1)
                ames(f) = Math.Log(ames(f)) / Math.Log(10)
                alo0(f) = acalc(f - 1)
                alo0(f) = Math.Log(alo0(f)) / Math.Log(10)
                alogaux(f) = 167 - 33 * ames(f)
                ames0(f) = 167 - 33 * alo0(f)
            Next f
            lapizgrafo = New System.Drawing.Pen(Color.Red, 2)
            For f = 0 To 31
                ctapiza.DrawLine(lapizgrafo, escala(f), alogaux(f + 1), escala(f + 1), alogaux(f + 2))
            Next f
            lapizgrafo = New System.Drawing.Pen(Color.Blue, 2)
            For f = 0 To 31
                ctapiza.DrawLine(lapizgrafo, escala(f), ames0(f + 1), escala(f + 1), ames0(f + 2))
            Next f

            Dim ctapizaip As Graphics
            ctapizaip = grafoip.CreateGraphics
            ctapizaip.Clear(Color.White)

            lapizgrafo = New System.Drawing.Pen(Color.Black, 2)
            ctapizaip.DrawLine(lapizgrafo, 0, 133, 167, 133)
            ctapizaip.DrawLine(lapizgrafo, 0, 33, 167, 33)
            ctapizaip.DrawLine(lapizgrafo, 0, 67, 167, 67)
            ctapizaip.DrawLine(lapizgrafo, 0, 100, 167, 100)
            ctapizaip.DrawLine(lapizgrafo, 0, 133, 167, 133)
            ctapizaip.DrawLine(lapizgrafo, 0, 167, 167, 167)
            ctapizaip.DrawLine(lapizgrafo, 33, 0, 33, 167)
            ctapizaip.DrawLine(lapizgrafo, 67, 0, 67, 167)
            ctapizaip.DrawLine(lapizgrafo, 100, 0, 100, 167)
            ctapizaip.DrawLine(lapizgrafo, 133, 0, 133, 167)

            For f = 0 To 32
                amed(f) = datos(20 + 8 * f)
                acalc(f) = datos(21 + 8 * f)
            Next f
            For f = 1 To 33
                ames(f) = amed(f - 1)
                ames(f) = Math.Log(ames(f)) / Math.Log(10)
                alo0(f) = acalc(f - 1)
                alo0(f) = Math.Log(alo0(f)) / Math.Log(10)
                alogaux(f) = 133 - 33 * ames(f)
                ames0(f) = 133 - 33 * alo0(f)
            Next f
            lapizgrafo = New System.Drawing.Pen(Color.Red, 2)
            For f = 0 To 31
                ctapizaip.DrawLine(lapizgrafo, escala(f), alogaux(f + 1), escala(f + 1), alogaux(f + 2))
            Next f

            lapizgrafo = New System.Drawing.Pen(Color.Blue, 2)
            For f = 0 To 31
                ctapizaip.DrawLine(lapizgrafo, escala(f), ames0(f + 1), escala(f + 1), ames0(f + 2))
            Next f
            ctapiza.Dispose()
            ctapizaip.Dispose()

sal1:

            ' Closes channel 1 only after a jump, so a failed read does not leave the file open
            ' for the next load.
            If Err.Number <> 0 Then
                MsgBox(Err.Description)
                FileClose(1)
            End If

        End If
888:
    End Sub

    ''' <summary>
    ''' Saves the report with project data: it reloads the source file, sets row 36 from the text
    ''' boxes and writes all 37 rows to a file the user picks.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim lin1, lin2, lin3, lin4, lin5, lin6, lin7, lin8 As String

        On Error GoTo sal1

        Dim datos(296) As String

        Dim orig As String
        ' origendatos is set only by a load button; if it is empty or names a missing file,
        ' FileOpen fails and sal1 shows the message.
        orig = origendatos.Text

        FileOpen(1, orig, OpenMode.Input)
        ' Only the first 36 rows are read, so when the source is itself a 37-row saved file, its
        ' old project row is replaced, not duplicated.
        For i = 0 To 35
            Input(1, lin1)
            Input(1, lin2)
            Input(1, lin3)
            Input(1, lin4)
            Input(1, lin5)
            Input(1, lin6)
            Input(1, lin7)
            Input(1, lin8)
            datos(1 + 8 * i) = lin1
            datos(2 + 8 * i) = lin2
            datos(3 + 8 * i) = lin3
            datos(4 + 8 * i) = lin4
            datos(5 + 8 * i) = lin5
            datos(6 + 8 * i) = lin6
            datos(7 + 8 * i) = lin7
            datos(8 + 8 * i) = lin8
        Next
        FileClose(1)

        datos(289) = ProjectTextBox.Text
        datos(290) = SoundingTextBox.Text
        datos(291) = norte.Text
        datos(292) = EastTextBox.Text
        datos(293) = ZetaTextBox.Text
        datos(294) = CommentsTextBox.Text
        ' Fillers so row 36 has the full eight fields that Button2's Input loop reads per row.
        datos(295) = "*"
        datos(296) = "*"

        ' Cancelling exits after the source file has already been closed, so nothing is left open.
        If _saveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        If _saveFileDialog.FileName <> "" Then
            FileOpen(2, _saveFileDialog.FileName, OpenMode.Output)
            For i = 0 To 36
                ' WriteLine separates fields with commas and wraps strings in quotes, which is the
                ' form Input reads back one field at a time.
                WriteLine(2, datos(1 + 8 * i), datos(2 + 8 * i), datos(3 + 8 * i), datos(4 + 8 * i), datos(5 + 8 * i), datos(6 + 8 * i), datos(7 + 8 * i), datos(8 + 8 * i))
            Next
            FileClose(2)
            MsgBox("Archivo guardado exitosamente")
        End If

sal1:
        ' Closes both channels because the error can come from reading the source on channel 1 or
        ' from writing the copy on channel 2.
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
            FileClose(1)
            FileClose(2)
        End If
888:
    End Sub
End Class
