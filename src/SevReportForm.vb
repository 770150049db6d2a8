' Loads a layered-earth data file of comma-delimited fields into the form's text boxes. It draws a
' scaled colour column of layer thicknesses on corteres and two log-scaled curves on grafores, and
' can rewrite the file with header fields added. Button1 reads the shorter layout (35 five-field
' records plus two values), while Button2 reads the longer layout (36 records plus three values)
' that Button3 writes. Both loaders keep every field in a string array where record i occupies
' slots 1+5i to 5+5i, and every later step picks values by that offset. Button3 rereads the file
' named in origendatos, which either loader sets, so a file must be loaded before saving.
Imports System.Math
Public Class SevReportForm

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub infores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles infores.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any runtime error jumps to label 888, which reports it and releases file number 1. This
        ' includes a short file, a non-numeric field or an index past an array.
        On Error GoTo 888
        ' Cancelling the dialog leaves the form untouched, because the boxes are cleared only
        ' after a file is chosen.
        If _openFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ProjectBox.Text = ""
        SevBox.Text = ""
        norte.Text = ""
        EastBox.Text = ""
        AltitudeBox.Text = ""
        CommentsBox.Text = ""
        ' Slots 1 to 175 hold 35 records of five fields, and slots 176 and 177 hold the two
        ' trailing values; slot 0 is never filled.
        Dim a(0 To 177) As String
        Dim ah(0 To 33) As Single
        Dim iu(0 To 33) As Integer

        ' archivo de texto
        Dim Colum1, Colum2, Colum3, ncapas1, hstrin As String
        Dim Colum1a, colum1ca As String
        Dim i, j, k, ncalc As Integer
        Dim s1(0 To 13), s0(0 To 13) As String

        Dim logix(0 To 33), logiux(0 To 33), ram(0 To 33), sar(0 To 33) As Single

        Dim dduao(0 To 13), hedepe(0 To 13) As Single
        Dim dden, hho, ndden As Single
        Dim panel1, R As System.Drawing.Graphics
        Dim negro, rojo, azul As System.Drawing.Pen

        Dim baddr(0 To 33), bbb(0 To 33) As Single

        If _openFileDialog.FileName = "" Then Exit Sub
        FileOpen(1, _openFileDialog.FileName, OpenMode.Input)
        origendatos.Text = _openFileDialog.FileName

        ' Input reads one comma-delimited field per call, so the five calls must stay in file
        ' order. Record i lands in slots 1+5i to 5+5i; for example, i=2 fills a(11) to a(15). A
        ' file with fewer fields raises an end-of-file error.
        For i = 0 To 34
            Input(1, Colum1)
            Input(1, Colum2)
            Input(1, Colum3)
            Input(1, colum1ca)
            Input(1, Colum1a)
            a(1 + 5 * i) = Colum1
            a(2 + 5 * i) = Colum2
            a(3 + 5 * i) = Colum3
            a(4 + 5 * i) = colum1ca
            a(5 + 5 * i) = Colum1a
        Next
        Input(1, ncapas1) 'número de capas
        Input(1, hstrin)
        a(176) = ncapas1
        a(177) = hstrin

        FileClose(1)

        TagBox.Text = a(1)
        arreglo.Text = a(5)
        ncapas.Text = a(176)
        FileBox.Text = a(177)

        ' Layer i comes from record i+2: the fourth field a(14+5i) is its resistivity and the
        ' fifth a(15+5i) its thickness. So i=0 takes a(14) and a(15), and i=13 takes a(79) and
        ' a(80).
        For i = 0 To 13
            s0(i) = a(15 + 5 * i)
            s1(i) = a(14 + 5 * i)
        Next
        ResistivityBox10.Text = s1(0)
        ResistivityBox11.Text = s1(1)
        ResistivityBox12.Text = s1(2)
        ResistivityBox13.Text = s1(3)
        ResistivityBox14.Text = s1(4)
        ResistivityBox15.Text = s1(5)
        ResistivityBox16.Text = s1(6)
        ResistivityBox17.Text = s1(7)
        ResistivityBox18.Text = s1(8)
        ResistivityBox19.Text = s1(9)
        ResistivityBox20.Text = s1(10)
        ResistivityBox21.Text = s1(11)
        ResistivityBox22.Text = s1(12)
        ResistivityBox23.Text = s1(13)
        ' ------ fin de los espesores y rho -------
        ThicknessBox10.Text = s0(0)
        ThicknessBox11.Text = s0(1)
        ThicknessBox12.Text = s0(2)
        ThicknessBox13.Text = s0(3)
        ThicknessBox14.Text = s0(4)
        ThicknessBox15.Text = s0(5)
        ThicknessBox16.Text = s0(6)
        ThicknessBox17.Text = s0(7)
        ThicknessBox18.Text = s0(8)
        ThicknessBox19.Text = s0(9)
        ThicknessBox20.Text = s0(10)
        ThicknessBox21.Text = s0(11)
        ThicknessBox22.Text = s0(12)
        ThicknessBox23.Text = s0(13)
        ' ---- inicio grafico --------
        panel1 = Me.corteres.CreateGraphics()
        panel1.Clear(Color.White)
        ' The layer count converts implicitly from the text box, and only thicknesses 0 to k (the
        ' first ncapas-1) are summed. A count above 15 pushes k past index 13 and raises an error.
        ncalc = ncapas.Text
        k = ncalc - 2

        hho = 0
        For i = 0 To k
            hho = hho + CSng(s0(i))
        Next i

        For i = 0 To 13
            dduao(i) = 0
        Next
        ' dden scales the summed thickness to a 504-pixel column. Example: ncapas=3 with
        ' thicknesses 2 and 6 gives hho=8 and dden=63, so the heights are 126 and 378. With ncapas
        ' below 2 nothing is summed, the scaling loop does not run, and every layer rectangle has
        ' zero height.
        ndden = hho
        dden = 504 / ndden

        For i = 0 To k
            dduao(i) = s0(i)
            dduao(i) = dduao(i) * dden
        Next

        ' Each layer's top is the previous top plus its height, starting 15 pixels down. In the
        ' example the tops are 15, 141 and 519, and unused layers stay at 519 with zero height.
        hedepe(0) = 15
        For i = 1 To 13
            hedepe(i) = 0
        Next
        For i = 1 To 13
            hedepe(i) = hedepe(i - 1) + dduao(i - 1)
        Next

        ' Rectangle takes integers, so the Single tops and heights are rounded implicitly. Colours
        ' are fixed by layer index, and the gray band at 519 sits directly under the full 15+504
        ' pixel column.
        panel1.FillRectangle(Brushes.Cyan, New Rectangle(0, hedepe(0), 108, dduao(0)))
        panel1.FillRectangle(Brushes.Tan, New Rectangle(0, hedepe(1), 108, dduao(1)))
        panel1.FillRectangle(Brushes.Brown, New Rectangle(0, hedepe(2), 108, dduao(2)))
        panel1.FillRectangle(Brushes.Orange, New Rectangle(0, hedepe(3), 108, dduao(3)))
        panel1.FillRectangle(Brushes.Yellow, New Rectangle(0, hedepe(4), 108, dduao(4)))
        panel1.FillRectangle(Brushes.Violet, New Rectangle(0, hedepe(5), 108, dduao(5)))
        panel1.FillRectangle(Brushes.Salmon, New Rectangle(0, hedepe(6), 108, dduao(6)))
        panel1.FillRectangle(Brushes.Gold, New Rectangle(0, hedepe(7), 108, dduao(7)))
        panel1.FillRectangle(Brushes.Chocolate, New Rectangle(0, hedepe(8), 108, dduao(8)))
        panel1.FillRectangle(Brushes.Blue, New Rectangle(0, hedepe(9), 108, dduao(9)))
        panel1.FillRectangle(Brushes.Indigo, New Rectangle(0, hedepe(10), 108, dduao(10)))
        panel1.FillRectangle(Brushes.Green, New Rectangle(0, hedepe(11), 108, dduao(11)))
        panel1.FillRectangle(Brushes.Red, New Rectangle(0, hedepe(12), 108, dduao(12)))
        panel1.FillRectangle(Brushes.Olive, New Rectangle(0, hedepe(13), 108, dduao(13)))
        panel1.FillRectangle(Brushes.Gray, New Rectangle(0, 519, 108, 40))

        panel1.DrawString("Superficie: z=0", New System.Drawing.Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), (New System.Drawing.SolidBrush(Color.Black)), 10, 8)
        ' The middle label shows half the total thickness beside the column's midpoint, and the
        ' lower label shows the full total near its base.
        panel1.DrawString("Profundidad=" & hho / 2, New System.Drawing.Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), (New System.Drawing.SolidBrush(Color.Black)), 2, 272)
        panel1.DrawString("Profundidad=" & hho, New System.Drawing.Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), (New System.Drawing.SolidBrush(Color.Black)), 2, 510)
        ' ---- fin grafico --------


        R = Me.grafores.CreateGraphics()
        R.Clear(Color.White)

        ' Grid lines fall about every 33 pixels, matching the 33 pixels per factor of ten used by
        ' the curves below.
        negro = New Pen(Color.Black, 2)
        R.DrawLine(negro, 0, 133, 167, 133)
        R.DrawLine(negro, 0, 33, 167, 33)
        R.DrawLine(negro, 0, 67, 167, 67)
        R.DrawLine(negro, 0, 100, 167, 100)
        R.DrawLine(negro, 0, 133, 167, 133)
        R.DrawLine(negro, 0, 167, 167, 167)
        R.DrawLine(negro, 33, 0, 33, 167)
        R.DrawLine(negro, 67, 0, 67, 167)
        R.DrawLine(negro, 100, 0, 100, 167)
        R.DrawLine(negro, 133, 0, 133, 167)

        ' The 34 x positions spread over 0 to 133. j*133/33 is floating division rounded into an
        ' Integer, so j=1 gives 4 and j=33 gives 133.
        For j = 0 To 33 ' nivel
            iu(j) = j * 133 / 33
            ah(j) = 0
        Next

        ' For j=0 to 32 the curves read the second and third fields of records 2 to 34 (a(12+5j)
        ' and a(13+5j)), converted implicitly from text to Single.
        For j = 0 To 32
            bbb(j) = a(12 + 5 * j)
            sar(j) = a(13 + 5 * j)
        Next

        ' Results shift up one index, leaving slot 0 unused. The y value is 167 minus 33 pixels
        ' per decade, so a value of 1 plots at the bottom edge 167, 10 at 134 and 1000 at 68.
        For j = 1 To 33
            logix(j) = bbb(j - 1)
            logix(j) = Log(logix(j)) / Log(10)
            logiux(j) = sar(j - 1)
            logiux(j) = Log(logiux(j)) / Log(10)
            baddr(j) = 167 - 33 * logix(j)
            ram(j) = 167 - 33 * logiux(j)
        Next

        rojo = New Pen(Color.Red, 2)
        ' Each segment joins point j+1 to point j+2 at x positions iu(j) and iu(j+1), giving 32
        ' segments across the 33 converted values. The red curve follows the second field and the
        ' blue curve the third.
        For j = 0 To 31
            R.DrawLine(rojo, iu(j), baddr(j + 1), iu(j + 1), baddr(j + 2))
        Next

        azul = New Pen(Color.Blue, 2)
        For j = 0 To 31
            R.DrawLine(azul, iu(j), ram(j + 1), iu(j + 1), ram(j + 2))
        Next
        ' Normal completion falls through into label 888, where Err.Number is 0, so no message
        ' appears.
        panel1.Dispose()
        R.Dispose()

        '-------
888:    If Err.Number <> 0 Then
            MsgBox(Err.Description)
            FileClose(1)
        End If

    End Sub

    Private Sub corteres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles corteres.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The flow matches Button1 but for the longer layout written by Button3, and it also fills
        ' the six header boxes.
        On Error GoTo 888
        If _openFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        ProjectBox.Text = ""
        SevBox.Text = ""
        norte.Text = ""
        EastBox.Text = ""
        AltitudeBox.Text = ""
        CommentsBox.Text = ""
        ' Slots 1 to 180 hold 36 records. Record 35 supplies the layer count and file name in
        ' a(176) and a(177), and project, SEV and north in a(178) to a(180).
        Dim a(0 To 183) As String
        Dim ah(0 To 33) As Single
        Dim iu(0 To 33) As Integer

        ' archivo de texto
        Dim Colum1, Colum2, Colum3, este, altitud As String
        Dim Colum1a As String
        Dim i, j, k, ncalc As Integer
        Dim s1(0 To 14), s0(0 To 14) As String

        Dim logix(0 To 33), logiux(0 To 33), ram(0 To 33), sar(0 To 33) As Single

        Dim dduao(0 To 13), hedepe(0 To 13) As Single
        Dim dden, hho, ndden As Single
        Dim panel1, R As System.Drawing.Graphics
        Dim negro, rojo, azul As System.Drawing.Pen

        Dim baddr(0 To 33), bbb(0 To 33) As Single

        Dim colum1ca, comentarios As String

        If _openFileDialog.FileName = "" Then Exit Sub
        FileOpen(1, _openFileDialog.FileName, OpenMode.Input)
        origendatos.Text = _openFileDialog.FileName

        ' Thirty-six records are read here against thirty-five in Button1, so a file saved by
        ' Button3 reads back with each field in the slot it was written from.
        For i = 0 To 35
            Input(1, Colum1)
            Input(1, Colum2)
            Input(1, Colum3)
            Input(1, colum1ca)
            Input(1, Colum1a)
            a(1 + 5 * i) = Colum1
            a(2 + 5 * i) = Colum2
            a(3 + 5 * i) = Colum3
            a(4 + 5 * i) = colum1ca
            a(5 + 5 * i) = Colum1a
        Next
        ' The final three values land in a(181) to a(183). These are east, altitude and comments
        ' as written by Button3.
        Input(1, este)
        Input(1, altitud)
        Input(1, comentarios) ' comentarios
        a(181) = este
        a(182) = altitud
        a(183) = comentarios

        FileClose(1)

        ' The header boxes were cleared at the start and are refilled only here, so a load that
        ' fails earlier leaves them blank.
        TagBox.Text = a(1)
        arreglo.Text = a(5)
        ncapas.Text = a(176)
        FileBox.Text = a(177)
        ProjectBox.Text = a(178)
        SevBox.Text = a(179)
        norte.Text = a(180)
        EastBox.Text = a(181)
        AltitudeBox.Text = a(182)
        CommentsBox.Text = a(183)

        For i = 0 To 13
            s0(i) = a(15 + 5 * i)
            s1(i) = a(14 + 5 * i)
        Next
        ResistivityBox10.Text = s1(0)
        ResistivityBox11.Text = s1(1)
        ResistivityBox12.Text = s1(2)
        ResistivityBox13.Text = s1(3)
        ResistivityBox14.Text = s1(4)
        ResistivityBox15.Text = s1(5)
        ResistivityBox16.Text = s1(6)
        ResistivityBox17.Text = s1(7)
        ResistivityBox18.Text = s1(8)
        ResistivityBox19.Text = s1(9)
        ResistivityBox20.Text = s1(10)
        ResistivityBox21.Text = s1(11)
        ResistivityBox22.Text = s1(12)
        ResistivityBox23.Text = s1(13)
        ' ------ fin de los espesores y rho -------
        ThicknessBox10.Text = s0(0)
        ThicknessBox11.Text = s0(1)
        ThicknessBox12.Text = s0(2)
        ThicknessBox13.Text = s0(3)
        ThicknessBox14.Text = s0(4)
        ThicknessBox15.Text = s0(5)
        ThicknessBox16.Text = s0(6)
        ThicknessBox17.Text = s0(7)
        ThicknessBox18.Text = s0(8)
        ThicknessBox19.Text = s0(9)
        ThicknessBox20.Text = s0(10)
        ThicknessBox21.Text = s0(11)
        ThicknessBox22.Text = s0(12)
        ThicknessBox23.Text = s0(13)
        ' ---- inicio grafico --------
        panel1 = Me.corteres.CreateGraphics()
        panel1.Clear(Color.White)
        ' From here the drawing repeats Button1 step for step, so any change to the scaling,
        ' colours or curves has to be made in both handlers.
        ncalc = ncapas.Text
        k = ncalc - 2

        hho = 0
        For i = 0 To k
            hho = hho + CSng(s0(i))
        Next i

        For i = 0 To 13
            dduao(i) = 0
        Next
        ndden = hho
        dden = 504 / ndden

        For i = 0 To k
            dduao(i) = s0(i)
            dduao(i) = dduao(i) * dden
        Next

        hedepe(0) = 15
        For i = 1 To 13
            hedepe(i) = 0
        Next
        For i = 1 To 13
            hedepe(i) = hedepe(i - 1) + dduao(i - 1)
        Next

        panel1.FillRectangle(Brushes.Cyan, New Rectangle(0, hedepe(0), 108, dduao(0)))
        panel1.FillRectangle(Brushes.Tan, New Rectangle(0, hedepe(1), 108, dduao(1)))
        panel1.FillRectangle(Brushes.Brown, New Rectangle(0, hedepe(2), 108, dduao(2)))
        panel1.FillRectangle(Brushes.Orange, New Rectangle(0, hedepe(3), 108, dduao(3)))
        panel1.FillRectangle(Brushes.Yellow, New Rectangle(0, hedepe(4), 108, dduao(4)))
        panel1.FillRectangle(Brushes.Violet, New Rectangle(0, hedepe(5), 108, dduao(5)))
        panel1.FillRectangle(Brushes.Salmon, New Rectangle(0, hedepe(6), 108, dduao(6)))
        panel1.FillRectangle(Brushes.Gold, New Rectangle(0, hedepe(7), 108, dduao(7)))
        panel1.FillRectangle(Brushes.Chocolate, New Rectangle(0, hedepe(8), 108, dduao(8)))
        panel1.FillRectangle(Brushes.Blue, New Rectangle(0, hedepe(9), 108, dduao(9)))
        panel1.FillRectangle(Brushes.Indigo, New Rectangle(0, hedepe(10), 108, dduao(10)))
        panel1.FillRectangle(Brushes.Green, New Rectangle(0, hedepe(11), 108, dduao(11)))
        panel1.FillRectangle(Brushes.Red, New Rectangle(0, hedepe(12), 108, dduao(12)))
        panel1.FillRectangle(Brushes.Olive, New Rectangle(0, hedepe(13), 108, dduao(13)))
        panel1.FillRectangle(Brushes.Gray, New Rectangle(0, 519, 108, 40))

        panel1.DrawString("Superficie: z=0", New System.Drawing.Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), (New System.Drawing.SolidBrush(Color.Black)), 10, 8)
        panel1.DrawString("Profundidad=" & hho / 2, New System.Drawing.Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), (New System.Drawing.SolidBrush(Color.Black)), 2, 272)
        panel1.DrawString("Profundidad=" & hho, New System.Drawing.Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), (New System.Drawing.SolidBrush(Color.Black)), 2, 510)
        ' ---- fin grafico --------

        R = Me.grafores.CreateGraphics()
        R.Clear(Color.White)

        negro = New Pen(Color.Black, 2)
        R.DrawLine(negro, 0, 133, 167, 133)
        R.DrawLine(negro, 0, 33, 167, 33)
        R.DrawLine(negro, 0, 67, 167, 67)
        R.DrawLine(negro, 0, 100, 167, 100)
        R.DrawLine(negro, 0, 133, 167, 133)
        R.DrawLine(negro, 0, 167, 167, 167)
        R.DrawLine(negro, 33, 0, 33, 167)
        R.DrawLine(negro, 67, 0, 67, 167)
        R.DrawLine(negro, 100, 0, 100, 167)
        R.DrawLine(negro, 133, 0, 133, 167)

        For j = 0 To 33 ' nivel
            iu(j) = j * 133 / 33
            ah(j) = 0
        Next

        For j = 0 To 32
            bbb(j) = a(12 + 5 * j)
            sar(j) = a(13 + 5 * j)
        Next

        For j = 1 To 33
            logix(j) = bbb(j - 1)
            logix(j) = Log(logix(j)) / Log(10)
            logiux(j) = sar(j - 1)
            logiux(j) = Log(logiux(j)) / Log(10)
            baddr(j) = 167 - 33 * logix(j)
            ram(j) = 167 - 33 * logiux(j)
        Next

        rojo = New Pen(Color.Red, 2)
        For j = 0 To 31
            R.DrawLine(rojo, iu(j), baddr(j + 1), iu(j + 1), baddr(j + 2))
        Next

        azul = New Pen(Color.Blue, 2)
        For j = 0 To 31
            R.DrawLine(azul, iu(j), ram(j + 1), iu(j + 1), ram(j + 2))
        Next
        panel1.Dispose()
        R.Dispose()

        '-------
888:    If Err.Number <> 0 Then
            MsgBox(Err.Description)
            FileClose(1)
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Errors while reading or writing go to label 888, which closes both file numbers.
        On Error GoTo 888
        ' b follows the longer layout: slots 1 to 177 are copied from the loaded file, and slots
        ' 178 to 183 are taken from the header boxes.
        Dim b(0 To 183) As String
        Dim a As String
        Dim i As Integer
        Dim Colum1, Colum2, Colum3, ncapas1, hstrin, colum1ca As String
        Dim Colum1a As String

        ' The source is the path shown in origendatos, set by either loader. If that path cannot
        ' be opened, the error is reported and nothing is saved.
        a = origendatos.Text
        FileOpen(1, a, OpenMode.Input)
        ' The source is read in the shorter layout, 35 records plus two trailing values, just as
        ' Button1 reads it.
        For i = 0 To 34
            Input(1, Colum1)
            Input(1, Colum2)
            Input(1, Colum3)
            Input(1, colum1ca)
            Input(1, Colum1a)
            b(1 + 5 * i) = Colum1
            b(2 + 5 * i) = Colum2
            b(3 + 5 * i) = Colum3
            b(4 + 5 * i) = colum1ca
            b(5 + 5 * i) = Colum1a
        Next
        Input(1, ncapas1)
        Input(1, hstrin)
        b(176) = ncapas1
        b(177) = hstrin

        FileClose(1)

        b(178) = ProjectBox.Text
        b(179) = SevBox.Text
        b(180) = norte.Text
        b(181) = EastBox.Text
        b(182) = AltitudeBox.Text
        b(183) = CommentsBox.Text


        ' The save dialog opens only after the source has been read and closed, so cancelling here
        ' writes nothing.
        If _saveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        If _saveFileDialog.FileName = "" Then Exit Sub

        FileOpen(2, _saveFileDialog.FileName, OpenMode.Output)

        ' WriteLine emits each record as one line of comma-separated, quoted fields that Input
        ' reads back. Record 35 is built from b(176) to b(180), joining the count and file name
        ' with project, SEV and north.
        For i = 0 To 35
            WriteLine(2, b(1 + 5 * i), b(2 + 5 * i), b(3 + 5 * i), b(4 + 5 * i), b(5 + 5 * i))
        Next

        ' The final line holds east, altitude and comments, matching the three trailing Input
        ' calls in Button2.
        WriteLine(2, b(181), b(182), b(183))

        FileClose(2)
        ' After the success message, control reaches label 888 with no error set, so only this
        ' message is shown.
        MsgBox("Archivo guardado exitosamente")
888:    If Err.Number <> 0 Then
            MsgBox(Err.Description)
            FileClose(1)
            FileClose(2)
        End If

    End Sub
End Class
