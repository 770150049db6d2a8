''' <summary>
''' Builds two triangular grids of 33 text boxes each, res1 above and ip1 below, and lets the user
''' save either grid to a text file, load it back, or clear it. Every other handler relies on the
''' load handler having created the boxes. Saves write the 33 texts in index order and loads read
''' them back in that order, so a file saved from one grid can be loaded into either. Successful
''' file operations show the path in pathres for res1 or pathcarg for ip1.
''' </summary>
Public Class dipdipform

    Private res1() As TextBox = New TextBox(33) {}
    Private ip1() As TextBox = New TextBox(33) {}

    ''' <summary>
    ''' Rows hold 8, 7, 6, 5, 4 and 3 boxes; each row starts 32 px further right and 24 px lower
    ''' than the row above, with boxes 64 px apart. For example, res1(9) is the second box of row
    ''' two, at x = 64 + 64 * (9 - 8) = 128 and y = 69. The ip1 grid repeats this pattern starting
    ''' at y = 220.
    ''' </summary>
    Private Sub dipdipform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error jumps to the end of the handler, leaving the grids partly built with no
        ' message.
        On Error GoTo erraload
        Dim i As Integer
        ' Boxes are created here and only placed and added to the form in the row loops below.
        For i = 0 To 32
            res1(i) = New TextBox
            res1(i).Visible = True
            res1(i).Enabled = True
            res1(i).Width = 41
            res1(i).Height = 19
            res1(i).TextAlign = HorizontalAlignment.Center
        Next
        For i = 0 To 7
            res1(i).Location = New Point(32 + 64 * i, 45)
            Me.Controls.Add(res1(i))
        Next
        For i = 8 To 14
            res1(i).Location = New Point(64 + 64 * (i - 8), 69)
            Me.Controls.Add(res1(i))
        Next
        For i = 15 To 20
            res1(i).Location = New Point(96 + 64 * (i - 15), 93)
            Me.Controls.Add(res1(i))
        Next
        For i = 21 To 25
            res1(i).Location = New Point(128 + 64 * (i - 21), 117)
            Me.Controls.Add(res1(i))
        Next
        For i = 26 To 29
            res1(i).Location = New Point(160 + 64 * (i - 26), 141)
            Me.Controls.Add(res1(i))
        Next
        For i = 30 To 32
            res1(i).Location = New Point(192 + 64 * (i - 30), 165)
            Me.Controls.Add(res1(i))
        Next

        For i = 0 To 32
            ip1(i) = New TextBox
            ip1(i).Visible = True
            ip1(i).Enabled = True
            ip1(i).Width = 41
            ip1(i).Height = 19
            ip1(i).TextAlign = HorizontalAlignment.Center
        Next
        For i = 0 To 7
            ip1(i).Location = New Point(32 + 64 * i, 220)
            Me.Controls.Add(ip1(i))
        Next
        For i = 8 To 14
            ip1(i).Location = New Point(64 + 64 * (i - 8), 244)
            Me.Controls.Add(ip1(i))
        Next
        For i = 15 To 20
            ip1(i).Location = New Point(96 + 64 * (i - 15), 268)
            Me.Controls.Add(ip1(i))
        Next
        For i = 21 To 25
            ip1(i).Location = New Point(128 + 64 * (i - 21), 292)
            Me.Controls.Add(ip1(i))
        Next
        For i = 26 To 29
            ip1(i).Location = New Point(160 + 64 * (i - 26), 316)
            Me.Controls.Add(ip1(i))
        Next
        For i = 30 To 32
            ip1(i).Location = New Point(192 + 64 * (i - 30), 340)
            Me.Controls.Add(ip1(i))
        Next
erraload:

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        On Error GoTo err
        Dim Value As String

        ' Cancel or an empty file name leaves the grid and its path label unchanged.
        If _openFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub

        If _openFileDialog.FileName = "" Then
            Exit Sub
        End If

        FileOpen(4, _openFileDialog.FileName, OpenMode.Input)


        ' Reads exactly 33 values, so a shorter file raises an error after the earlier boxes have
        ' already been filled.
        For I As Integer = 0 To 32
            Input(4, Value)
            ip1(I).Text = Value
        Next I

        FileClose(4)

        pathcarg.Text = _openFileDialog.FileName

' This label is reached on success and on error, and Err.Number is zero only when nothing failed,
' so the message and the extra FileClose happen only after an error.
err:
        If Err.Number = 0 Then
        Else
            MsgBox(Err.Description)
            FileClose(4)
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error GoTo err

        If _saveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub

        If _saveFileDialog.FileName = "" Then
            Exit Sub
        End If

        FileOpen(1, _saveFileDialog.FileName, OpenMode.Output)


        For I As Integer = 0 To 32
            ' WriteLine puts each text on its own line as a quoted field, which Input in Button2
            ' and Button5 reads back.
            WriteLine(1, res1(I).Text)
        Next I

        FileClose(1)

        pathres.Text = _saveFileDialog.FileName

err:
        If Err.Number = 0 Then
        Else
            MsgBox(Err.Description)
            FileClose(1)
        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error GoTo err

        If _saveFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub

        If _saveFileDialog.FileName = "" Then
            Exit Sub
        End If

        FileOpen(3, _saveFileDialog.FileName, OpenMode.Output)


        For I As Integer = 0 To 32
            WriteLine(3, ip1(I).Text)
        Next I

        FileClose(3)

        ' Saving ip1 updates pathcarg, the same label Button5 sets when it loads ip1.
        pathcarg.Text = _saveFileDialog.FileName

err:
        If Err.Number = 0 Then
        Else
            MsgBox(Err.Description)
            FileClose(3)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Clears only res1 and its path label and leaves ip1 untouched.
        For I As Integer = 0 To 32
            res1(I).Text = ""
        Next I
        pathres.Text = ""

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        For I As Integer = 0 To 32
            ip1(I).Text = ""
        Next I
        pathcarg.Text = ""

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error GoTo err
        Dim Value As String

        If _openFileDialog.ShowDialog() <> DialogResult.OK Then Exit Sub

        If _openFileDialog.FileName = "" Then
            Exit Sub
        End If

        ' Each handler uses its own file number and closes it on both paths.
        FileOpen(2, _openFileDialog.FileName, OpenMode.Input)


        For I As Integer = 0 To 32
            Input(2, Value)
            res1(I).Text = Value
        Next I

        FileClose(2)

        pathres.Text = _openFileDialog.FileName

err:
        If Err.Number = 0 Then
        Else
            MsgBox(Err.Description)
            FileClose(2)
        End If
    End Sub
End Class
