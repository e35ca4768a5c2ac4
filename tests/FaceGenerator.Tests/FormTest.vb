Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts with no forms open and a res/ folder beside the running program (the one
''' Form1 reads) holding one blank image per part; tests draw the part images they need into it.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Shared ReadOnly Res As String = Path.Combine(Application.StartupPath, "res")
    Protected Shared ReadOnly Full As New Rectangle(0, 0, 96, 96)

    Friend ReadOnly Property F As FaceGenerator.My.MyProject.MyForms
        Get
            Return FaceGenerator.My.MyProject.Forms
        End Get
    End Property

    Public Sub New()
        CloseForms()
        If Directory.Exists(Res) Then Directory.Delete(Res, True)
        For Each file In {"hair/hair1", "brow/brow1", "eyes/eye1", "nose/nose1", "lips/lip1", "Extra/ex1", "clothes/c1", "hat/hat1", "Bases/base1"}
            Art(file, Color.Transparent, Full)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
        Directory.Delete(Res, True)
    End Sub

    Private Sub CloseForms()
        F.Form1 = Nothing : F.Form2 = Nothing : F.Form3 = Nothing : F.Form4 = Nothing
        F.Form5 = Nothing : F.Form6 = Nothing : F.Form7 = Nothing
    End Sub

    ''' <summary>Writes a 96x96 image, transparent but for rectangle r filled with c.</summary>
    Protected Shared Function Art(file As String, c As Color, r As Rectangle) As String
        Dim target = If(Path.IsPathRooted(file), file, Path.Combine(Res, file & ".png"))
        Directory.CreateDirectory(Path.GetDirectoryName(target))
        Using bmp As New Bitmap(96, 96), g = Graphics.FromImage(bmp), b As New SolidBrush(c)
            g.FillRectangle(b, r)
            bmp.Save(target, Imaging.ImageFormat.Png)
        End Using
        Return target
    End Function

    ''' <summary>Shows the main window as the program starts it and waits until loading is done.</summary>
    Protected Function Launch() As FaceGenerator.Form1
        Dim main = F.Form1
        main.Show()
        Pump(Function() Not main.loadPanel.Visible)
        Return main
    End Function

    Protected Shared Sub Pump(done As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(15)
        While Not done() AndAlso DateTime.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
        Assert.True(done())
    End Sub

    Protected Shared Function Px(img As Image, x As Integer, y As Integer) As Color
        Return DirectCast(img, Bitmap).GetPixel(x, y)
    End Function

    Protected Shared Sub SameColor(expected As Color, actual As Color)
        Assert.Equal(expected.ToArgb().ToString("X8"), actual.ToArgb().ToString("X8"))
    End Sub

    ''' <summary>Raises a control's protected On... event method, as a click or mouse move would.</summary>
    Protected Shared Sub Raise(c As Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' Answers the next file dialog (Mono shows it as a form in Application.OpenForms) with a path,
    ''' or cancels it when path is Nothing.
    ''' </summary>
    Protected Shared Sub Answer(path As String)
        OnNext("DialogForm",
            Sub(d)
                If path IsNot Nothing Then d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                d.Controls.OfType(Of Button)().First(Function(b) If(path Is Nothing, b.Text = "Cancel", b.Text = "Open" OrElse b.Text = "Save")).PerformClick()
            End Sub)
    End Sub

    ''' <summary>Closes the next message box (Mono's MessageBoxForm); the function tells whether one came.</summary>
    Protected Shared Function CloseMessage() As Func(Of Boolean)
        Dim seen = False
        OnNext("MessageBoxForm",
            Sub(m)
                seen = True
                m.Close()
            End Sub)
        Return Function() seen
    End Function

    ''' <summary>Runs act on the next open form of the given type, once the modal loop shows it.</summary>
    Private Shared Sub OnNext(typeName As String, act As Action(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                Dim found = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = typeName)
                If found Is Nothing Then Return
                t.Stop()
                act(found)
            End Sub
        t.Start()
    End Sub
End Class
