''' <summary>
''' Loads two sets of 33 readings from text files and plots them as polylines on log–log scales
''' drawn on area3; it also saves and reloads the whole model as one eight-field-per-record file.
''' The hidden text box arrays vl2, dana, ivl2 and idana hold the per-point values shared by every
''' handler. Button5 fills vl2 and Button7 fills ivl2. CargarModeloToolStripMenuItem_Click fills all
''' four arrays and the layer boxes, then redraws four curves, and
''' GuardarModeloToolStripMenuItem_Click writes them back in the same record layout. The Load
''' handler creates the arrays' boxes, so it must run before any of these handlers touch them.
''' </summary>
Friend Class CargabForm

    ''' <summary>
    ''' Each menu handler of this kind opens a new, non-modal instance of another form, so repeated
    ''' clicks open several copies.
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

    Private Sub VerTablaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerTablaToolStripMenuItem.Click
        Dim formi As New LoadabilityForm
        formi.Show()
    End Sub

    ''' <summary>
    ''' The form is hidden rather than closed, so this instance and the values in its hidden boxes
    ''' stay alive while pan is shown.
    ''' </summary>
    Private Sub CargabilidadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargabilidadToolStripMenuItem.Click
        Dim formi As New pan
        formi.Show()
        Me.Visible = False

    End Sub

    Private Sub DipDipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DipDipToolStripMenuItem.Click
        Dim formi As New moddipdip
        formi.Show()
        Me.Visible = False

    End Sub

    Private Sub InformeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformeToolStripMenuItem.Click
        Dim formi As New infcarg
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
    ''' End stops the program at once, and no closing events of open forms run.
    ''' </summary>
    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        End
    End Sub
    ''' <summary>
    ''' Each array has indices 0 to 32, which gives 33 boxes, one per reading. Index k holds the
    ''' reading stored 1-based as k+1 in the plotting handlers.
    ''' </summary>
    Dim vl2(32) As TextBox
    Dim dana(32) As TextBox
    Dim ivl2(32) As TextBox
    Dim idana(32) As TextBox

    ''' <summary>
    ''' Creates the 132 hidden, disabled boxes at runtime. Until this has run, every element is
    ''' Nothing and the load, plot and save handlers would fail.
    ''' </summary>
    Private Sub CargabForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim contador As Integer


        For contador = 0 To 32
            vl2(contador) = New TextBox
            vl2(contador).Visible = False
            vl2(contador).Enabled = False
            vl2(contador).Width = 5
            vl2(contador).Height = 5
            ' The four arrays sit in columns at x = 280, 286, 292 and 298, and each box is 6 px
            ' below the previous one. The boxes are invisible, so this placement only keeps them
            ' apart.
            vl2(contador).Location = New Point(280, contador * 6)
            Me.Controls.Add(vl2(contador))
        Next
        For contador = 0 To 32
            dana(contador) = New TextBox
            dana(contador).Visible = False
            dana(contador).Enabled = False
            dana(contador).Width = 5
            dana(contador).Height = 5
            dana(contador).Location = New Point(286, contador * 6)
            Me.Controls.Add(dana(contador))
        Next
        For contador = 0 To 32
            idana(contador) = New TextBox
            idana(contador).Visible = False
            idana(contador).Enabled = False
            idana(contador).Width = 5
            idana(contador).Height = 5
            idana(contador).Location = New Point(292, contador * 6)
            Me.Controls.Add(idana(contador))
        Next
        For contador = 0 To 32
            ivl2(contador) = New TextBox
            ivl2(contador).Visible = False
            ivl2(contador).Enabled = False
            ivl2(contador).Width = 5
            ivl2(contador).Height = 5
            ivl2(contador).Location = New Point(298, contador * 6)
            Me.Controls.Add(ivl2(contador))
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Shows the default instance of pan, not a new one as the menu handler does, and then
        ' closes this form.
        pan.Show()
        Me.Close()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        End

    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim graphic As Graphics
        ' Drawing done through CreateGraphics is not kept by the control, so clearing here or any
        ' repaint of area3 removes the curves.
        graphic = area3.CreateGraphics
        graphic.Clear(Color.White)
        graphic.Dispose()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim formi As New WSH
        formi.Show()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Cancelling the dialog leaves the path box unchanged.
        If _openFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub
        If _openFileDialog.FileName = "" Then

        Else
            textarchres.Text = _openFileDialog.FileName
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If _openFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub

        If _openFileDialog.FileName = "" Then

        Else
            textarchip.Text = _openFileDialog.FileName
        End If
    End Sub

    ''' <summary>
    ''' Loads 33 resistivity readings from the file in textarchres and redraws the left chart from
    ''' scratch. A file with fewer than 33 values raises an end-of-file error, which the handler at
    ''' err reports.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Every error below, including a read past the end of file or a failed conversion, jumps
        ' to err. On success, control also falls through to err, where Err.Number is 0.
        On Error GoTo err

        Dim archy As String = textarchres.Text
        ' An empty path skips all drawing and loading and falls through to the handler with no
        ' error.
        If archy = "" Then

        Else
            Dim graphic As Graphics
            graphic = area3.CreateGraphics
            graphic.Clear(Color.White)

            Dim forma As New Pen(Color.Black, 2)


            ' The horizontal grid lines are 67 px apart, one per decade, from y = 67 down to the
            ' baseline at 333. The vertical lines split the 267 px width into four decades.
            graphic.DrawLine(forma, 0, 333, 267, 333)
            graphic.DrawLine(forma, 0, 67, 267, 67)
            graphic.DrawLine(forma, 0, 133, 267, 133)
            graphic.DrawLine(forma, 0, 200, 267, 200)
            graphic.DrawLine(forma, 0, 267, 267, 267)
            graphic.DrawLine(forma, 0, 333, 267, 333)

            graphic.DrawLine(forma, 67, 0, 67, 333)
            graphic.DrawLine(forma, 133, 0, 133, 333)
            graphic.DrawLine(forma, 200, 0, 200, 333)
            graphic.DrawLine(forma, 267, 0, 267, 333)


            graphic.DrawString("1", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 335)
            graphic.DrawString("10", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 60, 335)
            graphic.DrawString("100", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 128, 335)
            graphic.DrawString("1000", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 180, 335)
            graphic.DrawString("10K", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 243, 335)
            graphic.DrawString("AB/2", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 211, 335)

            graphic.DrawString("100K", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 0)
            graphic.DrawString("10K", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 67)
            graphic.DrawString("1K", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 133)
            graphic.DrawString("100", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 200)
            graphic.DrawString("10", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 267)
            graphic.DrawString("1", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 315)

            graphic.DrawString("Rho", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0.0F, 30.0F)

            Dim i As Integer
            Dim ll(33) As Integer
            Dim pos2(33) As Single
            Dim log10ADana(34) As Single
            Dim pos(34) As Integer
            Dim kontrol As String


            For i = 0 To 32
                ' x positions come from i*91/11, which is rounded to Integer. For example, i = 11
                ' gives 91, and i = 32 gives 264.7, rounded to 265. The 33 points therefore span
                ' the 267 px grid.
                ll(i) = i * 91 / 11
                pos2(i) = 0
            Next

            ' Input reads one comma- or line-delimited field at a time into pos2(1..33). pos2(0)
            ' stays 0 and is not plotted.
            FileOpen(1, archy, OpenMode.Input)
            For i = 1 To 33
                Input(1, kontrol)
                ' The string-to-Single conversion raises an error for non-numeric text, and the
                ' handler reports it.
                pos2(i) = kontrol

            Next i

            FileClose(1)

            For i = 1 To 33
                ' For a zero reading the logarithm is negative infinity, and for a negative
                ' reading it is NaN. Converting either to Integer on the next step raises an
                ' overflow error.
                log10ADana(i) = Math.Log(pos2(i)) / Math.Log(10)
            Next i

            For i = 1 To 33
                ' The y value is 333 − 67·log10(value). A reading of 1 lands on the baseline at
                ' 333, and 100 lands at 333 − 134 = 199, next to the "100" label at 200.
                pos(i) = 333 - 67 * (log10ADana(i))
            Next i

            forma = New Pen(Color.Red, 2)
            ' There are 32 segments for 33 points. Point k (1-based) is drawn at x = ll(k−1), so
            ' the last segment ends at ll(32) and pos(33).
            For i = 0 To 31
                graphic.DrawLine(forma, ll(i), pos(i + 1), ll(i + 1), pos(i + 2))
            Next i
            graphic.Dispose()

            For i = 0 To 32
                ' Shifts the 1-based readings into the 0-based boxes, so reading 1 goes to vl2(0).
                ' The model save and the model plot read the values from these boxes.
                vl2(i).Text = pos2(i + 1)
            Next i

            ' New measured data makes the layer values and conf2 stale, so they are blanked here.
            _rhoLayer1Box.Text = ""
            _rhoLayer2Box.Text = ""
            _thicknessLayer1Box.Text = ""
            _thicknessLayer2Box.Text = ""
            conf2.Text = ""

            ' Overwrites both files at the fixed path with a single "0" record. If the folder is
            ' missing, the error comes after the curve and the boxes have already been updated.
            FileOpen(1, "C:\xx\GARDATIA\GMPE5G\TempoTabla", OpenMode.Output)
            WriteLine(1, "0")
            FileClose(1)
            FileOpen(2, "C:\xx\GARDATIA\GMPE5G\TempoIP", OpenMode.Output)
            WriteLine(2, "0")
            FileClose(2)


        End If

err:
        ' A non-zero Err.Number counts as True. Closing both file numbers releases whichever file
        ' was open when the error struck.
        If Err.Number Then
            MsgBox(Err.Description)
            FileClose(1)
            FileClose(2)
        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error GoTo err

        Dim archy As String = textarchip.Text
        If archy = "" Then

        Else
            Dim graphic As Graphics
            ' area3 is not cleared here, so the IP curve and right-hand labels are drawn over
            ' whatever is already on the chart.
            graphic = area3.CreateGraphics
            graphic.DrawString("1000", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 235, 67)
            graphic.DrawString("100", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 240, 133)
            graphic.DrawString("10", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 245, 200)
            graphic.DrawString("1", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 253, 267)
            graphic.DrawString("0.1", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 245, 315)

            graphic.DrawString("Carg", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 235, 10)

            Dim i As Integer
            Dim ll(33) As Integer
            Dim pos2(33) As Single
            Dim log10ADana(34) As Single
            Dim pos(34) As Integer
            Dim kontrol As String


            For i = 0 To 32
                ll(i) = i * 91 / 11
                pos2(i) = 0
            Next

            FileOpen(1, archy, OpenMode.Input)
            For i = 1 To 33
                Input(1, kontrol)
                pos2(i) = kontrol

            Next i

            FileClose(1)

            For i = 1 To 33
                log10ADana(i) = Math.Log(pos2(i)) / Math.Log(10)
            Next i

            For i = 1 To 33
                ' The offset here is 266 instead of 333, which moves this scale up one decade. An
                ' IP value of 1 plots at 266 beside the right-hand "1" label, where the left axis
                ' reads 10, and 0.1 plots at 333.
                pos(i) = 266 - 67 * (log10ADana(i))
            Next i

            Dim forma As Pen

            forma = New Pen(Color.Magenta, 2)
            For i = 0 To 31
                graphic.DrawLine(forma, ll(i), pos(i + 1), ll(i + 1), pos(i + 2))
            Next i
            graphic.Dispose()

            For i = 0 To 32
                ' Fills ivl2 the same 1-based-to-0-based way as vl2. ivl2 is the IP Med column on
                ' save.
                ivl2(i).Text = pos2(i + 1)
            Next i

            ' Only the IP layer boxes and conf3 are blanked. The resistivity layer boxes keep
            ' their values.
            _ipLayer1Box.Text = ""
            _ipLayer2Box.Text = ""
            conf3.Text = ""

            FileOpen(1, "C:\xx\GARDATIA\GMPE5G\TempoTabla", OpenMode.Output)
            WriteLine(1, "0")
            FileClose(1)
            FileOpen(2, "C:\xx\GARDATIA\GMPE5G\TempoIP", OpenMode.Output)
            WriteLine(2, "0")
            FileClose(2)


        End If

err:
        If Err.Number Then
            MsgBox(Err.Description)
            FileClose(1)
            FileClose(2)
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Both buttons only show this message.
        MsgBox("Opción deshabilitada en la versión demo")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        MsgBox("Opción deshabilitada en la versión demo")
    End Sub

    Private Sub CargarModeloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargarModeloToolStripMenuItem.Click
        On Error GoTo errhandle222
        Dim graphic As Graphics
        ' The graphics object is created before the dialog, so every exit path, including cancel,
        ' reaches SaleL222 to dispose it.
        graphic = area3.CreateGraphics
        ' 288 slots hold 36 records of 8 fields at indices 1 to 288. Index 0 is never used.
        Dim hhi(288) As String
        If _openFileDialog.ShowDialog() <> DialogResult.OK Then GoTo SaleL222
        If _openFileDialog.FileName = "" Then
            GoTo SaleL222
        End If

        Dim archy As String = _openFileDialog.FileName
        FileOpen(1, archy, OpenMode.Input)
        Dim k As Integer

        Dim kont1 As String
        Dim kont2 As String
        Dim kont3 As String
        Dim kont4 As String
        Dim kont5 As String
        Dim kont6 As String
        Dim kont7 As String
        Dim kont8 As String


        ' The layout matches what GuardarModeloToolStripMenuItem_Click writes: header, column
        ' headings, 33 data rows, and one trailing record. A shorter file raises an end-of-file
        ' error before any box is changed.
        For k = 0 To 35

            Input(1, kont1)
            Input(1, kont2)
            Input(1, kont3)
            Input(1, kont4)
            Input(1, kont5)
            Input(1, kont6)
            Input(1, kont7)
            Input(1, kont8)

            ' Record k fills hhi(8k+1) through hhi(8k+8). For example, record 2 (the first data
            ' row) fills hhi(17..24).
            hhi(1 + (8 * k)) = kont1
            hhi(2 + (8 * k)) = kont2
            hhi(3 + (8 * k)) = kont3
            hhi(4 + (8 * k)) = kont4
            hhi(5 + (8 * k)) = kont5
            hhi(6 + (8 * k)) = kont6
            hhi(7 + (8 * k)) = kont7
            hhi(8 + (8 * k)) = kont8

        Next k
        _modelNameBox.Text = hhi(1)
        ' hhi(8) is the last field of the header record. If it is neither method name, both radio
        ' buttons keep their current state.
        If hhi(8) = "Schlumberger" Then
            _schlumbergerRadio.Checked = True
        End If
        If hhi(8) = "Wenner" Then
            _wennerRadio.Checked = True
        End If
        ' The trailing record, k = 35, starts at 8·35+1 = 281.
        textarchres.Text = hhi(281)
        textarchip.Text = hhi(282)
        conf2.Text = hhi(283)
        conf3.Text = hhi(284)


        For k = 0 To 32

            ' Data row k starts at hhi(8k+17), so its fields are Rho Med at +18, Rho Calc at +19,
            ' IP Med at +20 and IP Calc at +21. For k = 0 these are hhi(18..21).
            vl2(k).Text = hhi(18 + (8 * k))
            ivl2(k).Text = hhi(20 + (8 * k))
            dana(k).Text = hhi(19 + (8 * k))
            idana(k).Text = hhi(21 + (8 * k))

        Next k

        ' Layer values exist only on the first two data rows: hhi(22..24) is the first and
        ' hhi(30..32) the second. The "h" column goes to the _thicknessLayer boxes.
        _rhoLayer1Box.Text = hhi(23)
        _thicknessLayer1Box.Text = hhi(22)
        _ipLayer1Box.Text = hhi(24)
        _rhoLayer2Box.Text = hhi(31)
        _thicknessLayer2Box.Text = hhi(30)
        _ipLayer2Box.Text = hhi(32)


        ' The chart is rebuilt from scratch with both axes, because all four curves are redrawn
        ' below.
        graphic.Clear(Color.White)

        Dim forma As New Pen(Color.Black, 2)


        graphic.DrawLine(forma, 0, 333, 267, 333)
        graphic.DrawLine(forma, 0, 67, 267, 67)
        graphic.DrawLine(forma, 0, 133, 267, 133)
        graphic.DrawLine(forma, 0, 200, 267, 200)
        graphic.DrawLine(forma, 0, 267, 267, 267)
        graphic.DrawLine(forma, 0, 333, 267, 333)

        graphic.DrawLine(forma, 67, 0, 67, 333)
        graphic.DrawLine(forma, 133, 0, 133, 333)
        graphic.DrawLine(forma, 200, 0, 200, 333)
        graphic.DrawLine(forma, 267, 0, 267, 333)


        graphic.DrawString("1", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 335)
        graphic.DrawString("10", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 60, 335)
        graphic.DrawString("100", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 128, 335)
        graphic.DrawString("1000", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 180, 335)
        graphic.DrawString("10K", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 243, 335)
        graphic.DrawString("AB/2", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 211, 335)

        graphic.DrawString("100K", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 0)
        graphic.DrawString("10K", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 67)
        graphic.DrawString("1K", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 133)
        graphic.DrawString("100", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 200)
        graphic.DrawString("10", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 267)
        graphic.DrawString("1", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0, 315)

        graphic.DrawString("Rho", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 0.0F, 30.0F)
        graphic.DrawString("1000", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 235, 67)
        graphic.DrawString("100", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 240, 133)
        graphic.DrawString("10", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 245, 200)
        graphic.DrawString("1", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 253, 267)
        graphic.DrawString("0.1", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 245, 315)

        graphic.DrawString("Carg", New Font(FontFamily.GenericSansSerif, 8, FontStyle.Regular), New SolidBrush(Color.Black), 235, 10)
        Dim f As Integer

        Dim ll(33) As Integer
        For f = 0 To 33
            ' ll has 34 entries here, but the drawing loops still use only ll(0..32).
            ll(f) = f * 91 / 11
        Next
        Dim pos2(33) As Double
        Dim kos2(33) As Double

        Dim tt As Double
        Dim ppa As Double

        For f = 1 To 33
            ' The text is converted from the boxes just filled. Empty or non-numeric text raises a
            ' cast error, and the curves drawn so far stay on screen.
            tt = vl2(f - 1).Text 'rho med
            ppa = dana(f - 1).Text
            pos2(f) = Math.Log(tt) / Math.Log(10)
            kos2(f) = Math.Log(ppa) / Math.Log(10)
        Next

        Dim pos(33) As Integer
        Dim posv(33) As Integer


        For f = 1 To 33
            ' Both curves use the left scale: red for the Rho Med column and blue for the Rho Calc
            ' column.
            pos(f) = 333 - 67 * (pos2(f))
            posv(f) = 333 - 67 * (kos2(f))
        Next


        forma = New Pen(Color.Red, 2)
        For f = 0 To 31
            graphic.DrawLine(forma, ll(f), pos(f + 1), ll(f + 1), pos(f + 2))
        Next
        forma = New Pen(Color.Blue, 2)
        For f = 0 To 31
            graphic.DrawLine(forma, ll(f), posv(f + 1), ll(f + 1), posv(f + 2))
        Next


        Dim dana1(33) As Single



        For f = 1 To 33

            ' The IP columns are drawn on the right-hand scale with offset 266: magenta for IP Med
            ' and cyan for IP Calc.
            dana1(f) = ivl2(f - 1).Text
        Next


        Dim log10ADana(34) As Single

        For f = 1 To 33

            log10ADana(f) = Math.Log(dana1(f)) / Math.Log(10)
        Next


        Dim pos3(34) As Integer


        For f = 1 To 33
            pos3(f) = 266 - 67 * (log10ADana(f))
        Next f

        forma = New Pen(Color.Magenta, 2)
        For f = 0 To 31
            graphic.DrawLine(forma, ll(f), pos3(f + 1), ll(f + 1), pos3(f + 2))
        Next


        Dim dana2(33) As Single


        For f = 1 To 33


            dana2(f) = idana(f - 1).Text
        Next


        Dim log10ADana2(34) As Single


        For f = 1 To 33

            log10ADana2(f) = Math.Log(dana2(f)) / Math.Log(10)
        Next

        Dim pos32(34) As Integer
        For f = 1 To 33
            pos32(f) = 266 - 67 * (log10ADana2(f))
        Next
        forma = New Pen(Color.Cyan, 2)
        For f = 0 To 31
            graphic.DrawLine(forma, ll(f), pos32(f + 1), ll(f + 1), pos32(f + 2))
        Next


' On success, execution also falls through here. FileClose(1) runs in both cases and closes the
' model file.
errhandle222:

        If Err.Number Then
            MsgBox(Err.Description)
        End If
        FileClose(1)

' The cancel path jumps here, so it skips FileClose because no file was opened.
SaleL222:
        graphic.Dispose()
888:
    End Sub

    Private Sub GuardarModeloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarModeloToolStripMenuItem.Click
        On Error GoTo errhandle23
        Dim ya2(33) As Single
        Dim gg As Single

        ' Each AB/2 value is the previous one times this ratio. Truncation happens in a separate
        ' loop, so it doesn't compound: ya2(2) = 1.3335214 becomes 1.33, and ya2(3) = 1.77828…
        ' becomes 1.77.
        gg = 1.3335214
        Dim ff As Integer


        ya2(1) = 1
        For ff = 2 To 33
            ya2(ff) = ya2(ff - 1) * gg
        Next ff
        For ff = 1 To 33
            ya2(ff) = (Fix(100 * ya2(ff))) / 100
        Next ff
        Dim gun2 As String

        ' gun2 becomes the header's last field, which the model loader compares as hhi(8).
        If _schlumbergerRadio.Checked = True Then
            gun2 = "Schlumberger"
        End If
        If _wennerRadio.Checked = True Then
            gun2 = "Wenner"
        End If

        ' Cancelling jumps past FileClose because nothing is open yet.
        If _saveFileDialog.ShowDialog() <> DialogResult.OK Then GoTo saleN23
        If _saveFileDialog.FileName = "" Then
            GoTo saleN23
        End If
        ' The calculated columns are converted before the file is opened, so empty calculated text
        ' raises its error here and an existing file is left as it was.
        Dim calc As Single
        For ff = 0 To 32
            calc = CSng(dana(ff).Text) + CSng(idana(ff).Text)
        Next ff
        ' OpenMode.Output truncates an existing file as soon as it is opened.
        FileOpen(1, _saveFileDialog.FileName, OpenMode.Output)
        ' This header record is read back as hhi(1..8): the model name at 1 and the method at 8.
        WriteLine(1, _modelNameBox.Text, "*", "*", "*", "*", "Modelo", "*", gun2)

        Dim i As Integer

        WriteLine(1, "AB/2", "Rho Med", "Rho Calc", "IP Med", "IP Calc", "h", "Rho", "Carg")
        ' Only the first two data rows carry the layer fields; the remaining rows write "*". The
        ' calculated columns go through CSng, which they passed above.
        WriteLine(1, ya2(1), vl2(0).Text, CSng(dana(0).Text), ivl2(0).Text, CSng(idana(0).Text), _thicknessLayer1Box.Text, _rhoLayer1Box.Text, _ipLayer1Box.Text)
        WriteLine(1, ya2(2), vl2(1).Text, CSng(dana(1).Text), ivl2(1).Text, CSng(idana(1).Text), _thicknessLayer2Box.Text, _rhoLayer2Box.Text, _ipLayer2Box.Text)
        For i = 3 To 33
            WriteLine(1, ya2(i), vl2(i - 1).Text, CSng(dana(i - 1).Text), ivl2(i - 1).Text, CSng(idana(i - 1).Text), "*", "*", "*")
        Next
        ' The trailing record carries the two data file paths and conf2/conf3, which the loader
        ' reads from hhi(281..284).
        WriteLine(1, textarchres.Text, textarchip.Text, conf2.Text, conf3.Text, "*", "*", "*", "*")

errhandle23:

        ' On success, execution falls through here with no message, and FileClose(1) closes the
        ' written file.
        If Err.Number Then
            MsgBox(Err.Description)
        End If


        FileClose(1)
saleN23:
888:
    End Sub


End Class
