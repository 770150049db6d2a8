''' <summary>
''' The main window of a two-panel viewer that draws 33 values as colored circles, one panel for
''' resistivity and one for chargeability. Menu items and buttons open other forms, hide or close
''' this one, or end the program. Loading a model reads a 16-field settings file into the text
''' boxes, then reads two 33-value files whose paths come from those boxes, and draws both panels
''' with eight-color legends. Saving writes the same boxes back in the order the loader expects. The
''' text boxes are the only state shared between save, load and the legend-only redraw of Button2,
''' so load must fill them before either value file can be read.
''' </summary>
Public Class moddipdip

    ''' <summary>
    ''' Each of these menu handlers builds a new form instance and shows it without blocking, so
    ''' repeated clicks open several windows and this form stays usable.
    ''' </summary>
    Private Sub ManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualToolStripMenuItem.Click
        Dim formi As New WAyuda
        formi.Show()

    End Sub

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

    Private Sub EdiciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EdiciónToolStripMenuItem.Click
        Dim formi As New dipdipform
        formi.Show()
    End Sub

    Private Sub VerModeloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerModeloToolStripMenuItem.Click
        Dim formi As New leer
        formi.Show()
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        End
    End Sub

    Private Sub ResistividadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResistividadToolStripMenuItem.Click
        ' A new pan instance is shown while this form is only hidden, not closed, so this form and
        ' the values in its boxes stay alive.
        Dim formi As New pan
        formi.Show()
        Me.Visible = False
    End Sub

    Private Sub CargaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargaToolStripMenuItem.Click
        Dim formi As New CargabForm
        formi.Show()
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Reads a model file, copies its fields into the boxes, builds the legend labels, lays out 33
    ''' circle positions, then reads and colors the resistivity values in area1 and the
    ''' chargeability values in area2. Any runtime error, such as a missing file or text that is not
    ''' a number, jumps to errw.
    ''' </summary>
    Private Sub CargarModeloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargarModeloToolStripMenuItem.Click
        On Error GoTo errw


        ' Only indexes 1 to 16 are filled, by the four-by-four read loop; index 0 stays unused.
        Dim top(16) As String
        ' Indexes 1 to 33 hold the row height of each circle; a1 and a2 hold the matching x
        ' positions.
        Dim yaxis(33) As Integer
        Dim h1 As Graphics       'Definimos gráficos para área 1
        Dim h2 As Graphics         'Definimos gráficos para área 2
        Dim ali1 As Graphics
        Dim ali2 As Graphics
        Dim br As SolidBrush
        ' A cancelled dialog keeps the name chosen before, so its result is checked first.
        If _openFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        If _openFileDialog.FileName = "" Then Exit Sub

        Dim y, ch, ch2, ch3 As String
        Dim itxx, itxxin As Integer
        ' Input reads comma-separated fields in the order WriteLine in the save handler wrote
        ' them, so the two handlers must keep the same field order.
        FileOpen(1, _openFileDialog.FileName, OpenMode.Input)

        ' Four passes of four reads take exactly 16 fields, the four lines of four values that the
        ' save handler writes.
        For itxx = 0 To 3
            Input(1, y)
            Input(1, ch)
            Input(1, ch2)
            Input(1, ch3)
            top(1 + (4 * itxx)) = y
            top(2 + (4 * itxx)) = ch
            top(3 + (4 * itxx)) = ch2
            top(4 + (4 * itxx)) = ch3
        Next itxx

        FileClose(1)

        ' Fields 14 to 16 are the "*" padding written after the comments and are never shown.
        ResistivityMinBox.Text = top(1)
        ResistivityMaxBox.Text = top(2)
        cargmin.Text = top(3)
        cargmax.Text = top(4)
        rutares.Text = top(5)
        rutacarg.Text = top(6)
        ElectrodeANorthBox.Text = top(7)
        ElectrodeBNorthBox.Text = top(8)
        ElectrodeAEastBox.Text = top(9)
        ElectrodeBEastBox.Text = top(10)
        ElectrodeAZBox.Text = top(11)
        ElectrodeBZBox.Text = top(12)
        CommentsBox.Text = top(13)

        Dim tabla(0 To 7) As String       'Para la leyenda
        Dim tabla2(0 To 7) As String
        Dim s1 As Single
        Dim s2 As Single
        Dim ip, ip2 As Single
        Dim ax As String
        Dim a1(0 To 33), a2(0 To 33) As Integer

        'Definimos los contenidos de la tabla 1
        s1 = CSng(ResistivityMaxBox.Text) - CSng(ResistivityMinBox.Text)      'Definimos primeramente el ancho
        s2 = CSng(cargmax.Text) - CSng(cargmin.Text)
        ' Each of the six inner bins is one sixth of the span; for example, min 0 and max 120 give
        ' ip = 20.
        ip = s1 / 6
        ip2 = s2 / 6
        ' Fix truncates toward zero, so with min 0 and max 120 the labels are "<= 0", "0 a 20",
        ' "20 a 40" up to "100 a 120", then ">= 120".
        tabla(0) = "<= " & Fix(ResistivityMinBox.Text)
        tabla(1) = Fix(ResistivityMinBox.Text) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (ip))
        tabla(2) = Fix(CDbl(ResistivityMinBox.Text) + (ip)) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (2 * ip))
        tabla(3) = Fix(CDbl(ResistivityMinBox.Text) + (2 * ip)) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (3 * ip))
        tabla(4) = Fix(CDbl(ResistivityMinBox.Text) + (3 * ip)) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (4 * ip))
        tabla(5) = Fix(CDbl(ResistivityMinBox.Text) + (4 * ip)) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (5 * ip))
        tabla(6) = Fix(CDbl(ResistivityMinBox.Text) + (5 * ip)) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (6 * ip))
        tabla(7) = ">= " & Fix(ResistivityMaxBox.Text)
        tabla2(0) = "<= " & Fix(cargmin.Text)
        tabla2(1) = Fix(cargmin.Text) & " a " & Fix(CDbl(cargmin.Text) + (ip2))
        tabla2(2) = Fix(CDbl(cargmin.Text) + (ip2)) & " a " & Fix(CDbl(cargmin.Text) + (2 * ip2))
        tabla2(3) = Fix(CDbl(cargmin.Text) + (2 * ip2)) & " a " & Fix(CDbl(cargmin.Text) + (3 * ip2))
        tabla2(4) = Fix(CDbl(cargmin.Text) + (3 * ip2)) & " a " & Fix(CDbl(cargmin.Text) + (4 * ip2))
        tabla2(5) = Fix(CDbl(cargmin.Text) + (4 * ip2)) & " a " & Fix(CDbl(cargmin.Text) + (5 * ip2))
        tabla2(6) = Fix(CDbl(cargmin.Text) + (5 * ip2)) & " a " & Fix(CDbl(cargmin.Text) + (6 * ip2))
        tabla2(7) = ">= " & Fix(cargmax.Text)


        'CALCULANDO COORDENADAS PARA LA GRAFICACIÓN

        For itxx = 1 To 8   'Calculando las coordenadas en x 1-8 En la fila 1
            ' Row 1 holds 8 circles 40 px apart starting at x 17, so i = 8 gives 17 + 280 = 297.
            a1(itxx) = 17 + (40 * (itxx - 1))
            a2(itxx) = 17 + (40 * (itxx - 1))
            yaxis(itxx) = 10
        Next itxx

        ' Each later row has one circle fewer, starts 20 px further right and sits 19 px lower, so
        ' the rows of 8, 7, 6, 5, 4 and 3 circles form a downward triangle.
        For itxx = 9 To 15 'Calculando las coordenadas en x 9-15 En la fila 2
            a1(itxx) = +37 + (40 * (itxx - 9))
            a2(itxx) = +37 + (40 * (itxx - 9))
            yaxis(itxx) = 29
        Next itxx

        For itxx = 16 To 21 'Calculando las coordenadas en x 16-21 En la fila 3
            a1(itxx) = +57 + (40 * (itxx - 16))
            a2(itxx) = +57 + (40 * (itxx - 16))
            yaxis(itxx) = 48
        Next itxx

        For itxx = 22 To 26 'Calculando las coordenadas en x 22-26 En la fila 4
            a1(itxx) = +77 + (40 * (itxx - 22))
            a2(itxx) = +77 + (40 * (itxx - 22))
            yaxis(itxx) = 67
        Next itxx

        For itxx = 27 To 30 'Calculando las coordenadas en x 27-30 En la fila 5
            a1(itxx) = +97 + (40 * (itxx - 27))
            a2(itxx) = +97 + (40 * (itxx - 27))
            yaxis(itxx) = 86
        Next itxx

        ' Row 6 ends at index 33, which matches the 33 values read from each data file.
        For itxx = 31 To 33 'Calculando las coordenadas en x 31-33 En la fila 6
            a1(itxx) = +117 + (40 * (itxx - 31))
            a2(itxx) = +117 + (40 * (itxx - 31))
            yaxis(itxx) = 105
        Next itxx

        ax = rutares.Text
        Dim val(0 To 33) As Single   'Arreglo de valores

        ' The resistivity file must hold at least 33 fields; a short file or a non-numeric field
        ' raises an error and jumps to errw.
        FileOpen(2, ax, OpenMode.Input)   'Se abre el archivo
        For itxx = 1 To 33
            Input(2, ax)            'Ingresamos las variables
            val(itxx) = CSng(ax)        'Asignamos el valor de la variable actual a un arreglo
        Next itxx
        FileClose(2)

        '------------------
        h1 = area1.CreateGraphics   'Creamos la capa para el área 1
        ' CreateGraphics draws straight onto the controls, so the picture is not kept and
        ' disappears when a control repaints.
        h2 = area2.CreateGraphics
        ali2 = colorres.CreateGraphics
        ali1 = colorip.CreateGraphics
        h1.Clear(Color.White)       'Limpiamos el área 1
        h2.Clear(Color.White)
        ali2.Clear(Color.White)
        ali1.Clear(Color.White)
        ' The alpha of 200 makes this dark fill slightly transparent; it marks the top bin in
        ' area1 and the bottom bin in area2.
        br = New SolidBrush(Color.FromArgb(200, 0, 0, 50))    'Color de relleno
        ' One font serves the values of both areas.
        Dim letra As New Font(FontFamily.GenericSansSerif, 10, FontStyle.Regular)

        'DIBUJANDO Y ESCRIBIENDO SELECTIVAMENTE EN CADA COORDENADA DEL ARREGLO

        For itxx = 1 To 33  'Coloreado para el área 1
            ' ax is a String, so each comparison below turns it back into a number and compares it
            ' with the truncated bin edges.
            ax = val(itxx)
            ' The eight tests are separate Ifs rather than ElseIf, but their ranges do not
            ' overlap, so each value gets one circle. With min 0 and max 120, a value of 45 passes
            ' only the test for 40 to 60 and turns yellow.
            If ax <= Fix(ResistivityMinBox.Text) Then h1.FillEllipse(Brushes.DarkRed, New Rectangle(a1(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax > Fix(ResistivityMinBox.Text) And ax < Fix(CDbl(ResistivityMinBox.Text) + (ip)) Then h1.FillEllipse(Brushes.Red, New Rectangle(a1(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(ResistivityMinBox.Text) + (ip)) And ax < Fix(CDbl(ResistivityMinBox.Text) + (2 * ip)) Then h1.FillEllipse(Brushes.Orange, New Rectangle(a1(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(ResistivityMinBox.Text) + (2 * ip)) And ax < Fix(CDbl(ResistivityMinBox.Text) + (3 * ip)) Then h1.FillEllipse(Brushes.Yellow, New Rectangle(a1(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(ResistivityMinBox.Text) + (3 * ip)) And ax < Fix(CDbl(ResistivityMinBox.Text) + (4 * ip)) Then h1.FillEllipse(Brushes.Green, New Rectangle(a1(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(ResistivityMinBox.Text) + (4 * ip)) And ax < Fix(CDbl(ResistivityMinBox.Text) + (5 * ip)) Then h1.FillEllipse(Brushes.Blue, New Rectangle(a1(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(ResistivityMinBox.Text) + (5 * ip)) And ax < Fix(CDbl(ResistivityMinBox.Text) + (6 * ip)) Then h1.FillEllipse(Brushes.DarkBlue, New Rectangle(a1(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            ' Fix(min + 6 * ip) equals Fix(max) apart from rounding, so values at or above the
            ' maximum take the top color.
            If ax >= Fix(CDbl(ResistivityMinBox.Text) + (6 * ip)) Then h1.FillEllipse(br, New Rectangle(a1(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            ' The text is drawn after the circle at its top-left corner; the circle starts 2 px up
            ' and to the left and is 22 px wide, so the number sits inside it.
            h1.DrawString(ax, letra, Brushes.Black, a1(itxx), yaxis(itxx))

        Next

        ' The legend boxes run from the top color (br) down to DarkRed, 15 px apart, matching the
        ' color scale used in area1.
        ali2.FillRectangle(br, New Rectangle(5, 10, 30, 15))
        ali2.FillRectangle(Brushes.DarkBlue, New Rectangle(5, 25, 30, 15))
        ali2.FillRectangle(Brushes.Blue, New Rectangle(5, 40, 30, 15))
        ali2.FillRectangle(Brushes.Green, New Rectangle(5, 55, 30, 15))
        ali2.FillRectangle(Brushes.Yellow, New Rectangle(5, 70, 30, 15))
        ali2.FillRectangle(Brushes.Orange, New Rectangle(5, 85, 30, 15))
        ali2.FillRectangle(Brushes.Red, New Rectangle(5, 100, 30, 15))
        ali2.FillRectangle(Brushes.DarkRed, New Rectangle(5, 115, 30, 15))

        For itxxin = 0 To 7
            ' Labels are drawn in reverse, tabla(7) first, so ">= max" sits beside the br box at
            ' the top and "<= min" beside DarkRed at the bottom.
            ali2.DrawString(tabla(7 - itxxin), New Font(FontFamily.GenericSansSerif, 9, FontStyle.Regular), New SolidBrush(Color.Black), 40, 10 + (15 * itxxin))
        Next

        '---Para Área 2
        ax = rutacarg.Text
        ' The val array is reused for the chargeability file, which must also supply 33 numeric
        ' fields.
        FileOpen(3, ax, OpenMode.Input)   'Se abre el archivo
        For itxx = 1 To 33
            Input(3, ax)            'Ingresamos las variables
            val(itxx) = CSng(ax)        'Asignamos el valor de la variable actual a un arreglo
        Next itxx
        FileClose(3)

        For itxx = 1 To 33  'Coloreado para el área 2
            ax = val(itxx)
            ' In area2 the scale runs the other way: the lowest bin gets br and the highest gets
            ' DarkRed.
            If ax <= Fix(cargmin.Text) Then h2.FillEllipse(br, New Rectangle(a2(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax > Fix(cargmin.Text) And ax < Fix(CDbl(cargmin.Text) + (ip2)) Then h2.FillEllipse(Brushes.DarkBlue, New Rectangle(a2(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(cargmin.Text) + (ip2)) And ax < Fix(CDbl(cargmin.Text) + (2 * ip2)) Then h2.FillEllipse(Brushes.Blue, New Rectangle(a2(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(cargmin.Text) + (2 * ip2)) And ax < Fix(CDbl(cargmin.Text) + (3 * ip2)) Then h2.FillEllipse(Brushes.Green, New Rectangle(a2(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(cargmin.Text) + (3 * ip2)) And ax < Fix(CDbl(cargmin.Text) + (4 * ip2)) Then h2.FillEllipse(Brushes.Yellow, New Rectangle(a2(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(cargmin.Text) + (4 * ip2)) And ax < Fix(CDbl(cargmin.Text) + (5 * ip2)) Then h2.FillEllipse(Brushes.Orange, New Rectangle(a2(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(cargmin.Text) + (5 * ip2)) And ax < Fix(CDbl(cargmin.Text) + (6 * ip2)) Then h2.FillEllipse(Brushes.Red, New Rectangle(a2(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            If ax >= Fix(CDbl(cargmin.Text) + (6 * ip2)) Then h2.FillEllipse(Brushes.DarkRed, New Rectangle(a2(itxx) - 2, yaxis(itxx) - 2, 22, 22))
            h2.DrawString(ax, letra, Brushes.Black, a2(itxx), yaxis(itxx))
        Next
        ' The ali1 boxes are stacked in the opposite order to ali2, so that with the same reversed
        ' label order DarkRed still lines up with ">= max".
        ali1.FillRectangle(br, New Rectangle(5, 115, 30, 15))
        ali1.FillRectangle(Brushes.DarkBlue, New Rectangle(5, 100, 30, 15))
        ali1.FillRectangle(Brushes.Blue, New Rectangle(5, 85, 30, 15))
        ali1.FillRectangle(Brushes.Green, New Rectangle(5, 70, 30, 15))
        ali1.FillRectangle(Brushes.Yellow, New Rectangle(5, 55, 30, 15))
        ali1.FillRectangle(Brushes.Orange, New Rectangle(5, 40, 30, 15))
        ali1.FillRectangle(Brushes.Red, New Rectangle(5, 25, 30, 15))
        ali1.FillRectangle(Brushes.DarkRed, New Rectangle(5, 10, 30, 15))

        For itxxin = 0 To 7
            ali1.DrawString(tabla2(7 - itxxin), New Font(FontFamily.GenericSansSerif, 9, FontStyle.Regular), New SolidBrush(Color.Black), 40, 10 + (15 * itxxin))
        Next

        ' Font and Graphics are released only on the normal path; the error path exits without
        ' reaching these calls.
        letra.Dispose()
        h1.Dispose()
        h2.Dispose()
        ali1.Dispose()
        ali2.Dispose()
        Exit Sub
errw:
        ' Shows the error text and closes file numbers 1 to 3, so a failure partway through does
        ' not leave a file open for the next load.
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
            FileClose(1)
            FileClose(2)
            FileClose(3)
            Exit Sub
        End If




    End Sub


    ''' <summary>
    ''' Writes the 13 box values and three "*" fillers as four lines of four fields, the layout the
    ''' load handler reads back.
    ''' </summary>
    Private Sub GuardarModeloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarModeloToolStripMenuItem.Click
        On Error GoTo err1
        ' A cancelled dialog keeps the name chosen before, so its result is checked first.
        If _saveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        If _saveFileDialog.FileName = "" Then Exit Sub

        FileOpen(1, _saveFileDialog.FileName, OpenMode.Output)
        ' WriteLine quotes each string and separates the fields with commas, so text containing
        ' commas is still read back as one field by Input.
        WriteLine(1, ResistivityMinBox.Text, ResistivityMaxBox.Text, cargmin.Text, cargmax.Text)
        WriteLine(1, rutares.Text, rutacarg.Text, ElectrodeANorthBox.Text, ElectrodeBNorthBox.Text)
        WriteLine(1, ElectrodeAEastBox.Text, ElectrodeBEastBox.Text, ElectrodeAZBox.Text, ElectrodeBZBox.Text)
        ' The three "*" fields pad the last line to four fields; the loader expects 16 fields and
        ' fails if fewer are present.
        WriteLine(1, CommentsBox.Text, "*", "*", "*")
        FileClose(1)

        MsgBox("Modelo guardado exitosamente")
        '-------------------------------


        Exit Sub
err1:
        If Err.Number <> 0 Then
            MsgBox(Err.Description)
            FileClose(1)
            Exit Sub
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '-----CREACION DE VARIABLES DE GRAFICACION
        Dim g As Graphics
        Dim br As SolidBrush
        g = area1.CreateGraphics()              'Creamos un campo de pintado en el área
        br = New SolidBrush(Color.FromArgb(200, 0, 0, 50))
        Dim p As New Pen(Color.Black, 2)
        g.FillEllipse(br, New Rectangle(20, 40, 20, 20))

        g.DrawString("Rho", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 20, 40)


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        End
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim formi As New WDD
        formi.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Uses the default pan instance, unlike the menu item that creates a new one, and closes
        ' this form rather than hiding it.
        pan.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Rebuilds only the two legends from the current min and max boxes; the circles in area1
        ' and area2 are left as they are.
        On Error GoTo err
        Dim tabla(0 To 7) As String       'Para la leyenda
        Dim tabla2(0 To 7) As String
        Dim s1 As Single
        Dim s2 As Single
        Dim ip, ip2 As Single
        Dim itxxin As Integer
        Dim br As SolidBrush
        Dim ali1 As Graphics
        Dim ali2 As Graphics

        'Definimos los contenidos de la tabla 1
        s1 = CSng(ResistivityMaxBox.Text) - CSng(ResistivityMinBox.Text)     'Definimos primeramente el ancho
        s2 = CSng(cargmax.Text) - CSng(cargmin.Text)
        ' A span below 6 makes ip less than 1, and the truncated edges would repeat; min 0 and max
        ' 3 would give labels such as "0 a 0". Both spans are checked before anything is drawn.
        If s1 < 6 Then
            MsgBox("Intervalo de resistividades muy pequeño - Reintente")
            Exit Sub
        End If
        If s2 < 6 Then
            MsgBox("Intervalo de cargabilidades muy pequeño - Reintente")
            Exit Sub
        End If
        ip = s1 / 6
        ip2 = s2 / 6

        '---------------------------------------
        tabla(0) = "<= " & Fix(ResistivityMinBox.Text)
        tabla(1) = Fix(ResistivityMinBox.Text) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (ip))
        tabla(2) = Fix(CDbl(ResistivityMinBox.Text) + (ip)) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (2 * ip))
        tabla(3) = Fix(CDbl(ResistivityMinBox.Text) + (2 * ip)) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (3 * ip))
        tabla(4) = Fix(CDbl(ResistivityMinBox.Text) + (3 * ip)) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (4 * ip))
        tabla(5) = Fix(CDbl(ResistivityMinBox.Text) + (4 * ip)) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (5 * ip))
        tabla(6) = Fix(CDbl(ResistivityMinBox.Text) + (5 * ip)) & " a " & Fix(CDbl(ResistivityMinBox.Text) + (6 * ip))
        tabla(7) = ">= " & Fix(ResistivityMaxBox.Text)
        tabla2(0) = "<= " & Fix(cargmin.Text)
        tabla2(1) = Fix(cargmin.Text) & " a " & Fix(CDbl(cargmin.Text) + (ip2))
        tabla2(2) = Fix(CDbl(cargmin.Text) + (ip2)) & " a " & Fix(CDbl(cargmin.Text) + (2 * ip2))
        tabla2(3) = Fix(CDbl(cargmin.Text) + (2 * ip2)) & " a " & Fix(CDbl(cargmin.Text) + (3 * ip2))
        tabla2(4) = Fix(CDbl(cargmin.Text) + (3 * ip2)) & " a " & Fix(CDbl(cargmin.Text) + (4 * ip2))
        tabla2(5) = Fix(CDbl(cargmin.Text) + (4 * ip2)) & " a " & Fix(CDbl(cargmin.Text) + (5 * ip2))
        tabla2(6) = Fix(CDbl(cargmin.Text) + (5 * ip2)) & " a " & Fix(CDbl(cargmin.Text) + (6 * ip2))
        tabla2(7) = ">= " & Fix(cargmax.Text)

        ' Both legend panels are cleared to white before they are redrawn, so old boxes and labels
        ' do not show through.
        ali2 = colorres.CreateGraphics
        ali1 = colorip.CreateGraphics
        ali2.Clear(Color.White)
        ali1.Clear(Color.White)
        br = New SolidBrush(Color.FromArgb(200, 0, 0, 50))

        '------------------------Cuadros para la leyenda de la Area 1

        ali2.FillRectangle(br, New Rectangle(5, 10, 30, 15))
        ali2.FillRectangle(Brushes.DarkBlue, New Rectangle(5, 25, 30, 15))
        ali2.FillRectangle(Brushes.Blue, New Rectangle(5, 40, 30, 15))
        ali2.FillRectangle(Brushes.Green, New Rectangle(5, 55, 30, 15))
        ali2.FillRectangle(Brushes.Yellow, New Rectangle(5, 70, 30, 15))
        ali2.FillRectangle(Brushes.Orange, New Rectangle(5, 85, 30, 15))
        ali2.FillRectangle(Brushes.Red, New Rectangle(5, 100, 30, 15))
        ali2.FillRectangle(Brushes.DarkRed, New Rectangle(5, 115, 30, 15))
        For itxxin = 0 To 7
            ali2.DrawString(tabla(7 - itxxin), New Font(FontFamily.GenericSansSerif, 9, FontStyle.Regular), New SolidBrush(Color.Black), 40, 10 + (15 * itxxin))
        Next
        '------------------------Cuadros para la leyenda de la Area 2
        ali1.FillRectangle(br, New Rectangle(5, 115, 30, 15))
        ali1.FillRectangle(Brushes.DarkBlue, New Rectangle(5, 100, 30, 15))
        ali1.FillRectangle(Brushes.Blue, New Rectangle(5, 85, 30, 15))
        ali1.FillRectangle(Brushes.Green, New Rectangle(5, 70, 30, 15))
        ali1.FillRectangle(Brushes.Yellow, New Rectangle(5, 55, 30, 15))
        ali1.FillRectangle(Brushes.Orange, New Rectangle(5, 40, 30, 15))
        ali1.FillRectangle(Brushes.Red, New Rectangle(5, 25, 30, 15))
        ali1.FillRectangle(Brushes.DarkRed, New Rectangle(5, 10, 30, 15))

        For itxxin = 0 To 7
            ali1.DrawString(tabla2(7 - itxxin), New Font(FontFamily.GenericSansSerif, 9, FontStyle.Regular), New SolidBrush(Color.Black), 40, 10 + (15 * itxxin))
        Next
        Exit Sub
' Any conversion failure, such as an empty or non-numeric box, ends here with only the error text
' shown and no drawing done.
err:    If Err.Number <> 0 Then
            MsgBox(Err.Description)
        End If
    End Sub

    'Click de botón "Cargar Res"
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only shows a fixed message; no box or file is touched.
        MsgBox("Opción deshabilitada en la versión demo")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MsgBox("Opción deshabilitada en la versión demo")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MsgBox("Opción deshabilitada en la versión demo")
    End Sub
End Class
