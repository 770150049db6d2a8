Imports System.Linq
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the program's modal windows as a user would: a file dialog is accepted with a path set
''' beforehand, and each message box is read and closed. Every test closes what it opened.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Public Const Demo As String = "Opción deshabilitada en la versión demo"
    Protected ReadOnly Dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Protected Sub New()
        IO.Directory.CreateDirectory(Dir)
    End Sub

    Protected Function PathOf(name As String) As String
        Return IO.Path.Combine(Dir, name)
    End Function

    ''' <summary>
    ''' Runs act and returns the texts of the message boxes it showed. Each time act shows dialog,
    ''' it is accepted with the next of files; once they are used up, it is cancelled.
    ''' </summary>
    Protected Function Run(act As Action, dialog As FileDialog, ParamArray files() As String) As List(Of String)
        Dim messages As New List(Of String)
        Dim queue As New Queue(Of String)(files)
        Dim unanswered = files.Length
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        If queue.Count > 0 Then dialog.FileName = queue.Dequeue()
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form).ToArray()
                    If f.GetType().Name = "MessageBoxForm" Then
                        messages.Add(CStr(f.GetType().GetField("msgbox_text", flags).GetValue(f)))
                        f.Close()
                    ElseIf f.GetType().Name = "DialogForm" Then
                        GetType(FileDialog).GetMethod(If(unanswered > 0, "OnClickOpenSaveButton", "OnClickCancelButton"), flags).Invoke(dialog, {Nothing, EventArgs.Empty})
                        unanswered -= 1
                        If queue.Count > 0 Then dialog.FileName = queue.Dequeue()
                    End If
                Next
            End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
        Return messages
    End Function

    Protected Function Run(act As Action) As List(Of String)
        Return Run(act, Nothing)
    End Function

    ''' <summary>Writes one value a line, as the program's WriteLine does, and returns the path.</summary>
    Protected Function DataFile(name As String, values As IEnumerable(Of Double)) As String
        Dim p = PathOf(name)
        IO.File.WriteAllLines(p, values.Select(Function(v) """" & v.ToString(Globalization.CultureInfo.InvariantCulture) & """"))
        Return p
    End Function

    ''' <summary>Writes a model in the 36 x 8 layout of Guardar Modelo.</summary>
    Protected Function ModelFile(name As String) As String
        Dim p = PathOf(name)
        FileOpen(9, p, OpenMode.Output)
        WriteLine(9, "Pozo 7", "*", "*", "*", "*", "Modelo", "*", "Wenner")
        WriteLine(9, "AB/2", "Rho Med", "Rho Calc", "IP Med", "IP Calc", "h", "Rho", "Carg")
        For i = 0 To 32
            Dim layer = If(i < 2, {CStr(4 + i), CStr(50 + i), CStr(7 + i)}, {"*", "*", "*"})
            WriteLine(9, CStr(i + 1), "100", "10000", "1", "0.1", layer(0), layer(1), layer(2))
        Next
        WriteLine(9, "/datos/res.txt", "/datos/ip.txt", "95", "85", "*", "*", "*", "*")
        FileClose(9)
        Return p
    End Function

    ''' <summary>Reads a screen pixel of a control, at client coordinates.</summary>
    Protected Shared Function Pixel(c As Control, x As Integer, y As Integer) As Color
        Using bmp As New Bitmap(1, 1), g = Graphics.FromImage(bmp)
            g.CopyFromScreen(c.PointToScreen(New Point(x, y)), Point.Empty, New Size(1, 1))
            Return bmp.GetPixel(0, 0)
        End Using
    End Function

    ''' <summary>Counts the screen pixels of one colour in a control's client area.</summary>
    Protected Shared Function Count(c As Control, colour As Color) As Integer
        Dim n = 0
        Using bmp As New Bitmap(c.ClientSize.Width, c.ClientSize.Height), g = Graphics.FromImage(bmp)
            g.CopyFromScreen(c.PointToScreen(Point.Empty), Point.Empty, c.ClientSize)
            For x = 0 To bmp.Width - 1
                For y = 0 To bmp.Height - 1
                    If bmp.GetPixel(x, y).ToArgb() = colour.ToArgb() Then n += 1
                Next
            Next
        End Using
        Return n
    End Function

    Protected Shared Function Field(Of T)(owner As Object, name As String) As T
        Return DirectCast(owner.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner), T)
    End Function

    Protected Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).ToArray()
            f.Dispose()
        Next
        Application.DoEvents()
        IO.Directory.Delete(Dir, True)
    End Sub
End Class
