''' <summary>
''' Lets the user nudge the selected hair image one pixel at a time inside a 96×96 canvas. Each
''' button handler wipes the shared _Hair bitmap through gna, reloads the hair PNG picked by
''' Form1.hairScroll, shifts the px/py offset, redraws the image at that offset and hands _Hair to
''' Form1.hcolorPreview. The offset lives in fields, so moves pile up across clicks and across
''' handlers.
''' </summary>
Public Class Form6
    Dim loadnum As Integer

    Dim Result As New Bitmap(96, 96)
    Dim _Hair As New Bitmap(96, 96)
    Dim _Brow As New Bitmap(96, 96)
    Dim _Eyes As New Bitmap(96, 96)
    Dim _Nose As New Bitmap(96, 96)
    Dim _Lips As New Bitmap(96, 96)
    Dim _Extra As New Bitmap(96, 96)
    Dim _Clothes As New Bitmap(96, 96)
    Dim _Hat As New Bitmap(96, 96)
    Dim _Face As New Bitmap(96, 96)
    Dim g As Graphics = Graphics.FromImage(Result)
    Dim gn As Graphics = Graphics.FromImage(_Hair)
    Dim gna As Graphics = Graphics.FromImage(_Hair)
    Dim gn2 As Graphics = Graphics.FromImage(_Brow)
    Dim gn3 As Graphics = Graphics.FromImage(_Eyes)
    Dim gn4 As Graphics = Graphics.FromImage(_Nose)
    Dim gn5 As Graphics = Graphics.FromImage(_Lips)
    Dim gn6 As Graphics = Graphics.FromImage(_Extra)
    Dim gn7 As Graphics = Graphics.FromImage(_Clothes)
    Dim gn8 As Graphics = Graphics.FromImage(_Hat)
    Dim gn9 As Graphics = Graphics.FromImage(_Face)
    Dim resourcesPath As String = Application.StartupPath & "/res/"
    Dim img As Image = _Hair
    Dim img2 As Image = _Brow
    Dim img3 As Image = _Eyes
    Dim img4 As Image = _Nose
    Dim img5 As Image = _Lips
    Dim img6 As Image = _Extra
    Dim img7 As Image = _Clothes
    Dim img8 As Image = _Hat
    Dim img9 As Image = _Face
    ''' <summary>
    ''' Running offset in pixels, starting at 0 and never reset here; any part of the image pushed
    ''' past the 96×96 edge is cropped.
    ''' </summary>
    Dim px As Integer
    Dim py As Integer


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Clearing first keeps the previous position from leaving a trail, since the image is
        ' redrawn at the new offset rather than moved.
        gna.Clear(Color.Transparent)
        ' Addition binds tighter than &, so a scroll value of 2 loads hair3.png.
        Dim B As New Bitmap(resourcesPath & "/hair/hair" & Form1.hairScroll.Value + 1 & ".png")
        ' The offset changes before the draw, so each click shows its own move. Y grows downward
        ' in GDI+, so moving up subtracts.
        py = py - 1
        gna.DrawImage(B, px, py, 96, 96)
        Form1.hcolorPreview.Image = _Hair
    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        gna.Clear(Color.Transparent)
        Dim B As New Bitmap(resourcesPath & "/hair/hair" & Form1.hairScroll.Value + 1 & ".png")
        ' Example: two clicks here then one on Button1 give px = 2 and py = -1, drawing the hair
        ' two pixels right and one up.
        px = px + 1
        gna.DrawImage(B, px, py, 96, 96)
        Form1.hcolorPreview.Image = _Hair
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        gna.Clear(Color.Transparent)
        Dim B As New Bitmap(resourcesPath & "/hair/hair" & Form1.hairScroll.Value + 1 & ".png")
        px = px - 1
        gna.DrawImage(B, px, py, 96, 96)
        Form1.hcolorPreview.Image = _Hair
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        gna.Clear(Color.Transparent)
        Dim B As New Bitmap(resourcesPath & "/hair/hair" & Form1.hairScroll.Value + 1 & ".png")
        py = py + 1
        gna.DrawImage(B, px, py, 96, 96)
        Form1.hcolorPreview.Image = _Hair
    End Sub
End Class
