' Builds a 96x96 portrait from layered PNG parts, each picked with a scroll bar. countall sets
' each bar's range from the number of files in that part's resource folder, so a bar value selects
' one file. Changing the hair, eye or base redraws that part onto its own surface and preview.
' Most changes then click cmdprev, which clears the shared surface g, redraws the enabled layers
' through it and shows Result in PictureBox1. Button1 sets every bar to a random value and
' rebuilds the picture the same way.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each bar's Maximum is the file count minus one, so bar values 0 to count-1 match the files
    ''' one to one; for example, 5 hair files give Maximum 4. The code expects each folder to hold
    ''' only its numbered part images.
    ''' </summary>
    Public Sub countall()
        ' If any folder read fails, control jumps straight to herror and the remaining bars keep
        ' their old Maximum. On success, control also falls through to herror, but Err.Number is 0
        ' there, so no message box is shown.
        On Error GoTo herror
        Dim hair As String = resourcesPath & "/hair"
        Dim brow As String = resourcesPath & "/brow"
        Dim eye As String = resourcesPath & "/eyes"
        Dim nose As String = resourcesPath & "/nose"
        Dim lips As String = resourcesPath & "/lips"
        Dim extras As String = resourcesPath & "/Extra"
        Dim clothes As String = resourcesPath & "/clothes"
        Dim hat As String = resourcesPath & "/hat"
        haircount = IO.Directory.GetFiles(hair).Length
        hairScroll.Maximum = haircount - 1
        browcount = IO.Directory.GetFiles(brow).Length
        BrowScroll.Maximum = browcount - 1
        eyecount = IO.Directory.GetFiles(eye).Length
        EyeScroll.Maximum = eyecount - 1
        nosecount = IO.Directory.GetFiles(nose).Length
        NoseScroll.Maximum = nosecount - 1
        lipcount = IO.Directory.GetFiles(lips).Length
        LipScroll.Maximum = lipcount - 1
        extracount = IO.Directory.GetFiles(extras).Length
        ExtraScroll.Maximum = extracount - 1
        clothecount = IO.Directory.GetFiles(clothes).Length
        ClothesScroll.Maximum = clothecount - 1
        hatcount = IO.Directory.GetFiles(hat).Length
        hatScroll.Maximum = hatcount - 1
herror:
        If Err.Number <> 0 Then
            MsgBox(Err.Number)
        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error GoTo HERROR
        ' Seeds Rnd from the system timer, so each click gives a different set of picks.
        Randomize()
        ' Rnd returns values in [0, 1), so each pick falls in 0 to Maximum, the values the bar
        ' itself reaches. For example, Maximum 9 gives picks 0 through 9.
        Dim rhairval As Integer = Int((hairScroll.Maximum + 1) * Rnd())
        ' Setting Value raises ValueChanged, so the hair and eye handlers reload their part images
        ' here. The nose, lip, extra and clothes handlers respond only to Scroll, which a user
        ' drag raises but setting Value does not.
        hairScroll.Value = rhairval
        Dim rbrowval As Integer = Int((BrowScroll.Maximum + 1) * Rnd())
        BrowScroll.Value = rbrowval
        Dim reyeval As Integer = Int((EyeScroll.Maximum + 1) * Rnd())
        EyeScroll.Value = reyeval
        Dim rnoseval As Integer = Int((NoseScroll.Maximum + 1) * Rnd())
        NoseScroll.Value = rnoseval
        Dim rlipval As Integer = Int((LipScroll.Maximum + 1) * Rnd())
        LipScroll.Value = rlipval
        Dim rextraval As Integer = Int((ExtraScroll.Maximum + 1) * Rnd())
        ExtraScroll.Value = rextraval
        Dim rclotheval As Integer = Int((ClothesScroll.Maximum + 1) * Rnd())
        ClothesScroll.Value = rclotheval
        Dim rhatVal As Integer = Int((hatScroll.Maximum + 1) * Rnd())
        hatScroll.Value = rhatVal


        ' Rebuilds the whole portrait once all bars hold their new values.
        cmdprev.PerformClick()
        lblNotice.Text = "Randomized!"
' Any error jumps here, past the notice text, so "Randomized!" appears only when every step
' succeeded.
HERROR:
    End Sub

    Private Sub cmdprev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdprev.Click
        ' Layers are drawn in this order, each over the last and scaled to 96x96: background,
        ' base, clothes, extras, lips, nose, eyes, brows, hair, hat, front. Moving a block changes
        ' which part covers which.
        g.Clear(Color.Transparent)
        Dim _bg As Bitmap
        If bgloc <> "" Then
            ' If the background file cannot be loaded, control skips to BackgroundDone, and the
            ' portrait is drawn without a background.
            On Error GoTo BackgroundDone
            _bg = New Bitmap(bgloc)
            g.DrawImage(_bg, 0, 0, 96, 96)
            PictureBox1.Image = Result
BackgroundDone:

        End If
        Dim _Srcbase As Bitmap
        ' Val returns 0 for non-numeric text, so only the text "8" selects img9; any other value
        ' draws the stock base1.png.
        If Val(ColSw.Text) <> 8 Then
            _Srcbase = New Bitmap(resourcesPath & "Bases/base1.png")
            g.DrawImage(_Srcbase, 0, 0, 96, 96)
            PictureBox1.Image = Result
        Else
            _Srcbase = New Bitmap(img9)
            g.DrawImage(_Srcbase, 0, 0, 96, 96)
            PictureBox1.Image = Result
        End If
        ' Each checkbox from v1 to v8 decides whether its layer is drawn. A cleared box leaves
        ' that part out but keeps the rest of the stack.
        If v7.Checked = True Then
            Dim clothes As New Bitmap(img7)
            g.DrawImage(clothes, 0, 0, 96, 96)
            PictureBox1.Image = Result
        Else

        End If
        If v6.Checked = True Then
            Dim extras As New Bitmap(img6)
            g.DrawImage(extras, 0, 0, 96, 96)
            PictureBox1.Image = Result
        Else

        End If

        If v5.Checked = True Then
            Dim lips As New Bitmap(img5)
            g.DrawImage(lips, 0, 0, 96, 96)
            PictureBox1.Image = Result
        Else

        End If

        If v4.Checked = True Then
            Dim nose As New Bitmap(img4)
            g.DrawImage(nose, 0, 0, 96, 96)
            PictureBox1.Image = Result
        Else

        End If
        If v3.Checked = True Then
            Dim eyes As New Bitmap(img3)
            g.DrawImage(eyes, 0, 0, 96, 96)
            PictureBox1.Image = Result
        Else
        End If

        If v2.Checked = True Then
            Dim brows As New Bitmap(img2)
            g.DrawImage(brows, 0, 0, 96, 96)
            PictureBox1.Image = Result
        Else

        End If

        If v1.Checked = True Then
            Dim hair As New Bitmap(img)
            g.DrawImage(hair, 0, 0, 96, 96)
            PictureBox1.Image = Result
        Else

        End If
        If v8.Checked = True Then
            Dim hat As New Bitmap(img8)
            g.DrawImage(hat, 0, 0, 96, 96)
            PictureBox1.Image = Result
        Else

        End If

        If frontloc <> "" Then
            ' A front image that fails to load is skipped silently, leaving the layers already
            ' drawn.
            On Error Resume Next
            Dim frontGet As New Bitmap(frontloc)
            g.DrawImage(frontGet, 0, 0, 96, 96)
            PictureBox1.Image = Result
        End If
    End Sub

    Private Sub SkinBaseRoll_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkinBaseRoll.ValueChanged
        ' Redraws the stock base onto gn9 and updates the base preview before rebuilding the
        ' portrait.
        gn9.Clear(Color.Transparent)
        Dim _Srcbase As New Bitmap(resourcesPath & "Bases/base1.png")
        gn9.DrawImage(_Srcbase, 0, 0, 96, 96)
        basecolorpreview.Image = _Face
        cmdprev.PerformClick()
    End Sub

    Private Sub hairScroll_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hairScroll.ValueChanged
        gn.Clear(Color.Transparent)
        ' Bar values start at 0 and file numbers start at 1, so Value 0 loads hair1.png and Value
        ' 4 loads hair5.png.
        Dim pic As New Bitmap(resourcesPath & "/hair/" & "hair" & hairScroll.Value + 1 & ".png")
        gn.DrawImage(pic, 0, 0, 96, 96)
        hcolorPreview.Image = _Hair
        cmdprev.PerformClick()
    End Sub

    Private Sub EyeScroll_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EyeScroll.ValueChanged
        gn3.Clear(Color.Transparent)
        ' Uses the same offset as hair: Value 2 loads eye3.png.
        Dim _Eye As New Bitmap(resourcesPath & "/eyes/" & "eye" & EyeScroll.Value + 1 & ".png")
        gn3.DrawImage(_Eye, 0, 0, 96, 96)
        ecolorpreview.Image = _Eyes
        cmdprev.PerformClick()
    End Sub
    ''' <summary>
    ''' Handles Scroll rather than ValueChanged, so this runs only on user interaction and only
    ''' rebuilds the portrait; it loads no part image here.
    ''' </summary>
    Private Sub NoseScroll_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles NoseScroll.Scroll
        cmdprev.PerformClick()
    End Sub

    Private Sub LipScroll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles LipScroll.Scroll
        cmdprev.PerformClick()
    End Sub

    Private Sub BrowScroll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles BrowScroll.Scroll
    End Sub

    Private Sub ExtraScroll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ExtraScroll.Scroll
        cmdprev.PerformClick()
    End Sub


    Private Sub ClothesScroll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ClothesScroll.Scroll
        cmdprev.PerformClick()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        ' Replaces any earlier notice, such as "Randomized!", whenever the pointer moves over
        ' Panel2.
        lblNotice.Text = "Choose Styles."
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
