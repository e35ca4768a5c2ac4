Imports System.IO

''' <summary>One test for each job in shared/jobs.md, through the program's own forms.</summary>
Public Class JobTests
    Inherits FormTest

    ''' <summary>
    ''' These tests drive the program through its own forms. Each test first writes the part images
    ''' it needs into res/ with Art, opens the main window with Launch, and then sets scroll bars,
    ''' ticks boxes or clicks buttons. It checks results through label text, control sizes, or
    ''' pixels of the composite in PictureBox1 and the other preview images. FormTest closes every
    ''' form and rebuilds res/ with one blank file per part before each test, so any file a test
    ''' writes adds to that starting set. Red200 and Red100 are the colours before and after a
    ''' recolour that halves red.
    ''' </summary>
    Private Shared ReadOnly Red200 As Color = Color.FromArgb(200, 0, 0)
    ''' <summary>
    ''' 100 is half of 200, the value R1 = 0.5 produces in the recolour tests.
    ''' </summary>
    Private Shared ReadOnly Red100 As Color = Color.FromArgb(100, 0, 0)

    <Fact>
    Public Sub Start_CountsEachFolderAndDrawsARandomFace()
        ' The base fills the whole image with blue, so any pixel not covered by hair shows the
        ' base.
        Art("Bases/base1", Color.Blue, Full)
        For n = 1 To 3
            ' hairN is red N*60 over rows 0–19: hair1 = 60, hair2 = 120, hair3 = 180. Pixel (5,5)
            ' shows hair and pixel (48,60) shows the base.
            Art("hair/hair" & n, Color.FromArgb(n * 60, 0, 0), New Rectangle(0, 0, 96, 20))
        Next
        ' The eyes folder now holds two files and the hat folder holds only the default one, so
        ' each Maximum is the file count minus one: hair 2, eyes 1, hat 0.
        Art("eyes/eye2", Color.Transparent, Full)
        Dim main = Launch()
        Assert.Equal("Done", main.lblDisplay.Text)
        Assert.Equal(2, main.hairScroll.Maximum)
        Assert.Equal(1, main.EyeScroll.Maximum)
        Assert.Equal(0, main.hatScroll.Maximum)
        ' Scroll value v draws file v+1, so a random value of 1 shows hair2, red 120.
        SameColor(Color.FromArgb((main.hairScroll.Value + 1) * 60, 0, 0), Px(main.PictureBox1.Image, 5, 5))
        SameColor(Color.Blue, Px(main.PictureBox1.Image, 48, 60))
    End Sub

    <Fact>
    Public Sub PickParts_DrawsFileValuePlusOneOfEachPart()
        ' Each part draws a 10x10 square at x = i*12, so the squares never overlap. For example, i
        ' = 2 is the eye square at x 24–33.
        Dim parts = {"hair/hair", "brow/brow", "eyes/eye", "nose/nose", "lips/lip", "Extra/ex", "clothes/c", "hat/hat"}
        For i = 0 To 7
            Art(parts(i) & "2", Color.FromArgb(30 * i + 10, 100, 200), New Rectangle(i * 12, 0, 10, 10))
            ' File 3 is black, so a pixel of the expected colour proves that file 2, not file 3,
            ' was drawn.
            Art(parts(i) & "3", Color.Black, New Rectangle(i * 12, 0, 10, 10))
        Next
        Dim main = Launch()
        Dim bars = {main.hairScroll, main.BrowScroll, main.EyeScroll, main.NoseScroll, main.LipScroll, main.ExtraScroll, main.ClothesScroll, main.hatScroll}
        For Each bar In bars
            ' Setting 0 before 1 makes the Value really change, so ValueChanged fires even when
            ' the random start was already 1.
            bar.Value = 0
            bar.Value = 1
        Next
        For i = 0 To 7
            ' For i = 2, the pixel at (29,5) must be colour (70,100,200).
            SameColor(Color.FromArgb(30 * i + 10, 100, 200), Px(main.PictureBox1.Image, i * 12 + 5, 5))
        Next
    End Sub

    ''' <summary>Hides the layers from the top down: each hidden layer uncovers the one beneath.</summary>
    <Fact>
    Public Sub ShowHide_LayersLeaveAndReturnInTheirOrder()
        ' These are listed from the top layer down. Every image fills the whole picture, so only
        ' the topmost visible layer shows at (48,48): hat 10, hair 30, and so on down to clothes
        ' 150.
        Dim parts = {"hat/hat", "hair/hair", "brow/brow", "eyes/eye", "nose/nose", "lips/lip", "Extra/ex", "clothes/c"}
        For i = 0 To 7
            Art(parts(i) & "2", Color.FromArgb(20 * i + 10, 50, 50), Full)
        Next
        Art("Bases/base1", Color.FromArgb(170, 50, 50), Full)
        Dim main = Launch()
        For Each bar In {main.hatScroll, main.hairScroll, main.BrowScroll, main.EyeScroll, main.NoseScroll, main.LipScroll, main.ExtraScroll, main.ClothesScroll}
            bar.Value = 0
            bar.Value = 1
        Next
        ' Each toggle matches the part at the same index in parts: v8 is the hat, v1 the hair, and
        ' v7 the clothes.
        Dim toggles = {main.v8, main.v1, main.v2, main.v3, main.v4, main.v5, main.v6, main.v7}
        For i = 0 To 7
            SameColor(Color.FromArgb(20 * i + 10, 50, 50), Px(main.PictureBox1.Image, 48, 48))
            toggles(i).Checked = False
        Next
        ' With all eight layers hidden, only the base (red 170) is left.
        SameColor(Color.FromArgb(170, 50, 50), Px(main.PictureBox1.Image, 48, 48))
        main.v1.Checked = True
        ' Only the hair comes back, because every layer above it is still unticked.
        SameColor(Color.FromArgb(30, 50, 50), Px(main.PictureBox1.Image, 48, 48))
    End Sub

    <Fact>
    Public Sub Randomize_PicksUpToMaximumAndRedraws()
        ' These parts are transparent, so pixel (48,48) shows only the hair over the blank base.
        For Each part In {"brow/brow", "eyes/eye", "nose/nose", "lips/lip", "Extra/ex", "clothes/c", "hat/hat"}
            Art(part & "2", Color.Transparent, Full)
            Art(part & "3", Color.Transparent, Full)
        Next
        ' Two hair files: over 40 clicks the last one (value = Maximum) must come up, and a click that
        ' picks the hair already shown must leave it drawn.
        Dim hairs = {Color.Red, Color.Blue}
        ' hairs(v) is the colour that scroll value v draws, because value v shows file v+1.
        Art("hair/hair1", hairs(0), Full)
        Art("hair/hair2", hairs(1), Full)
        Dim main = Launch()
        Dim picked As New HashSet(Of Integer)
        For click = 1 To 40
            ' Clearing the notice first proves that this click is what set "Randomized!".
            main.lblNotice.Text = ""
            main.Button1.PerformClick()
            Assert.Equal("Randomized!", main.lblNotice.Text)
            For Each bar In {main.hairScroll, main.BrowScroll, main.EyeScroll, main.NoseScroll, main.LipScroll, main.ExtraScroll, main.ClothesScroll, main.hatScroll}
                ' InRange includes both ends, so Maximum itself is an allowed value.
                Assert.InRange(bar.Value, 0, bar.Maximum)
            Next
            picked.Add(main.hairScroll.Value)
            SameColor(hairs(main.hairScroll.Value), Px(main.PictureBox1.Image, 48, 48))
        Next
        Assert.Contains(1, picked)
    End Sub

    <Fact>
    Public Sub BackgroundAndFrontLayer_DrawUnderAndOverTheFace()
        ' The base is a blue band over rows 40–59. The background and front files are rooted
        ' paths, so Art writes them as given, outside the part folders.
        Art("Bases/base1", Color.Blue, New Rectangle(0, 40, 96, 20))
        Dim bg = Art(Path.Combine(Res, "bg.png"), Color.Green, Full)
        Dim front = Art(Path.Combine(Res, "front.png"), Color.Red, New Rectangle(0, 0, 96, 50))
        Dim main = Launch()
        ' The answer is queued before the click because the dialog runs a modal loop. The timer
        ' inside OnNext finds the dialog while that loop is running.
        Answer(bg)
        main.cmdSetBG.PerformClick()
        ' Row 80 is below the base band, so the green background shows there. Row 55 is inside the
        ' band, so the face covers the background.
        SameColor(Color.Green, Px(main.PictureBox1.Image, 48, 80))
        SameColor(Color.Blue, Px(main.PictureBox1.Image, 48, 55))
        Answer(front)
        main.SetFront.PerformClick()
        ' The front covers rows 0–49. At row 45 it lies over the base band, while rows 55 and 80
        ' keep the face and the background.
        SameColor(Color.Red, Px(main.PictureBox1.Image, 48, 45))
        SameColor(Color.Blue, Px(main.PictureBox1.Image, 48, 55))
        SameColor(Color.Green, Px(main.PictureBox1.Image, 48, 80))
        ' Cancelling the dialog keeps the background, though the dialog still holds the front's name.
        Answer(Nothing)
        main.cmdSetBG.PerformClick()
        SameColor(Color.Green, Px(main.PictureBox1.Image, 48, 80))
    End Sub

    <Fact>
    Public Sub ColourPanel_OpensOnAPartAndHides()
        Art("lips/lip1", Color.Orange, Full)
        Dim main = Launch()
        main.cmdColorize.PerformClick()
        ' Colorize widens the window from 538 to 718 to show Panel4. Button9 narrows it back.
        Assert.Equal(718, main.Width)
        Assert.True(main.Panel4.Visible)
        main.lipsEdit.PerformClick()
        ' The lips button selects ColSw "4" and shows only the lips preview, which holds the
        ' orange lip image.
        Assert.Equal("4", main.ColSw.Text)
        Assert.True(main.lcolorpreview.Visible)
        Assert.False(main.hcolorPreview.Visible)
        SameColor(Color.Orange, Px(main.lcolorpreview.Image, 48, 48))
        ' Togle_Edit value 3 switches to ColSw "2" and the eyes preview.
        main.Togle_Edit.Value = 3
        Assert.Equal("2", main.ColSw.Text)
        Assert.True(main.ecolorpreview.Visible)
        Assert.False(main.lcolorpreview.Visible)
        main.Button9.PerformClick()
        Assert.Equal(538, main.Width)
        Assert.False(main.Panel4.Visible)
    End Sub

    ''' <summary>R1 = 0.5 halves the red: lips of red 200 come out red 100.</summary>
    <Fact>
    Public Sub Recolour_LipsTakeTheColourMatrix()
        Art("lips/lip1", Red200, Full)
        Dim main = Launch()
        main.lipsEdit.PerformClick()
        main.Button7.PerformClick()
        Assert.True(F.Form3.Visible)
        ' cR counts in tenths, so 5 gives R1 = 0.5. The lips' red of 200 becomes 100 in both the
        ' composite and the lips preview.
        F.Form3.cR.Value = 5
        Assert.Equal("0.5", F.Form3.R1.Text)
        SameColor(Red100, Px(main.PictureBox1.Image, 48, 48))
        SameColor(Red100, Px(main.lcolorpreview.Image, 48, 48))
        ' The instance is kept here because, once it is disposed, reading F.Form3 again would
        ' create a new form.
        Dim matrix = F.Form3
        matrix.cmdClose.PerformClick()
        Assert.True(matrix.IsDisposed)
    End Sub

    <Fact>
    Public Sub RefreshItems_FollowsFilesAdded()
        ' These files are added after loading. The Maximum values change only when Button6 rescans
        ' the folders.
        Dim main = Launch()
        Art("hair/hair2", Color.Red, Full)
        Art("hair/hair3", Color.Red, Full)
        Art("hat/hat2", Color.Red, Full)
        main.cmdColorize.PerformClick()
        main.Button6.PerformClick()
        ' The hair folder now holds three files (Maximum 2) and the hat folder two (Maximum 1).
        Assert.Equal(2, main.hairScroll.Maximum)
        Assert.Equal(1, main.hatScroll.Maximum)
    End Sub

    ''' <summary>With "Custom" ticked, recolouring hair starts from Form5's picture and keeps the hair.</summary>
    <Fact>
    Public Sub CustomHair_RecoloursFromForm5()
        Art("hair/hair1", Red200, Full)
        ' A blue base under the hair means that losing the hair would show blue at (48,48).
        Art("Bases/base1", Color.Blue, Full)
        Dim main = Launch()
        main.hairEdit.PerformClick()
        main.chkCustumize.Checked = True
        main.cmdDesign.PerformClick()
        Assert.True(F.Form5.Visible)
        ' Form5 opens on the current hair image.
        SameColor(Red200, Px(F.Form5.PictureBox1.Image, 48, 48))
        main.Button7.PerformClick()
        F.Form3.cR.Value = 5
        ' The halved red of 100 at (48,48) shows that the recoloured hair is still drawn over the
        ' blue base.
        SameColor(Red100, Px(main.PictureBox1.Image, 48, 48))
    End Sub

    <Fact>
    Public Sub Zoom_GrowsAndShrinksWithinBounds()
        Dim main = Launch()
        main.Button5.PerformClick()
        Dim zoom = F.Form2
        Assert.True(zoom.Visible)
        ' The zoom window shows the very same Image object, not a copy.
        Assert.Same(main.PictureBox1.Image, zoom.PictureBox1.BackgroundImage)
        zoom.zAdd.PerformClick()
        Assert.Equal("Size: 120x120", zoom.lblSize.Text)
        For i = 1 To 4
            zoom.zAdd.PerformClick()
        Next
        ' Five clicks in all leave the width at 192, the upper bound.
        Assert.Equal(192, zoom.PictureBox1.Width)
        For i = 1 To 7
            zoom.zSub.PerformClick()
        Next
        ' Seven clicks down stop at 48, the lower bound, and the label follows.
        Assert.Equal(48, zoom.PictureBox1.Height)
        Assert.Equal("Size: 48x48", zoom.lblSize.Text)
        zoom.Button1.PerformClick()
        Assert.False(zoom.Visible)
    End Sub

    <Fact>
    Public Sub SaveImage_WritesTheCompositeInTheChosenFormat()
        Art("Bases/base1", Color.Blue, Full)
        Dim main = Launch()
        ' Button3 opens the save panel; Button13 closes it.
        main.Button3.PerformClick()
        Assert.True(main.Save_Panel.Visible)
        Dim file = Path.Combine(Res, "face.png")
        Answer(file)
        main.AS_PNG.PerformClick()
        Using saved As New Bitmap(file)
            SameColor(Color.Blue, saved.GetPixel(48, 48))
        End Using
        ' Each choice pairs a button with its file name and the format that RawFormat must report.
        For Each choice In {New With {.Button = main.AS_BMP, .Name = "face.bmp", .Kind = Imaging.ImageFormat.Bmp},
                            New With {.Button = main.AS_JPG, .Name = "face.jpg", .Kind = Imaging.ImageFormat.Jpeg}}
            Answer(Path.Combine(Res, choice.Name))
            choice.Button.PerformClick()
            Using saved As Image = Image.FromFile(Path.Combine(Res, choice.Name))
                Assert.Equal(choice.Kind.Guid, saved.RawFormat.Guid)
            End Using
        Next
        ' A cancelled dialog writes nothing, though it still holds the last file name.
        System.IO.File.Delete(Path.Combine(Res, "face.jpg"))
        ' An empty answer cancels the dialog, so AS_JPG writes nothing.
        Answer(Nothing)
        main.AS_JPG.PerformClick()
        Assert.False(System.IO.File.Exists(Path.Combine(Res, "face.jpg")))
        Assert.Equal("Cancelled!", main.lblNotice.Text)
        ' A save that fails says so.
        Answer("/proc/face.png")
        main.AS_PNG.PerformClick()
        Assert.StartsWith("Not saved!", main.lblNotice.Text)
        main.Button13.PerformClick()
        Assert.False(main.Save_Panel.Visible)
    End Sub

    <Fact>
    Public Sub CharsetSheet_PlacesClearsAndRenders()
        Art("Bases/base1", Color.Blue, Full)
        Dim main = Launch()
        main.Button3.PerformClick()
        main.btnAsChrset.PerformClick()
        Dim sheet = F.Form7
        Assert.True(sheet.Visible)
        ' "Update" (Button1) is hidden by the first commit; the sheet's timer takes the face instead.
        Pump(Function() sheet.Imageswap.Image IsNot Nothing)
        ' Raise calls OnClick directly because the slot is clicked like a picture, not a button.
        Raise(sheet.slot7, "OnClick", EventArgs.Empty)
        Assert.Equal("slot7", sheet.Current_Selection.Text)
        ' Slot 7 sits at x = ((7-1) Mod 4)*96 = 192 and y = ((7-1) \ 4)*96 = 96, so its centre is
        ' (240,144).
        sheet.SetFront.PerformClick()
        ' A second add without a new slot click changes nothing, though the face has changed.
        Art("Bases/base1", Color.Red, Full)
        ' cmdprev redraws the face with the new red base.
        main.cmdprev.PerformClick()
        sheet.SetFront.PerformClick()
        sheet.Button2.PerformClick()
        Assert.True(sheet.render_preview.Visible)
        sheet.Button5.PerformClick()
        Assert.False(sheet.render_preview.Visible)
        Dim file = Path.Combine(Res, "sheet.png")
        Answer(file)
        sheet.btn_Render.PerformClick()
        Using saved As New Bitmap(file)
            ' The sheet has 4 columns and 2 rows of 96-pixel cells. Slot 1 was never filled, so
            ' its centre stays transparent.
            Assert.Equal(New Size(384, 192), saved.Size)
            ' Still blue, which proves that the second SetFront left slot 7 unchanged.
            SameColor(Color.Blue, saved.GetPixel(192 + 48, 96 + 48))
            Assert.Equal(0, saved.GetPixel(48, 48).A)
        End Using
        ' Button4 clears every slot, so slot 7 renders transparent.
        sheet.Button4.PerformClick()
        Dim cleared = Path.Combine(Res, "cleared.png")
        Answer(cleared)
        sheet.btn_Render.PerformClick()
        Using saved As New Bitmap(cleared)
            Assert.Equal(0, saved.GetPixel(192 + 48, 96 + 48).A)
        End Using
        ' A render that cannot be written says so.
        Dim told = CloseMessage()
        Answer("/proc/sheet.png")
        sheet.btn_Render.PerformClick()
        ' told turns true only if a message box appeared and the timer closed it.
        Assert.True(told())
        sheet.Button3.PerformClick()
        Assert.False(sheet.Visible)
    End Sub

    <Fact>
    Public Sub Credits_OpensForm4()
        Dim main = Launch()
        main.cmdColorize.PerformClick()
        ' Button4 sits in the colour panel, which is why cmdColorize is clicked first.
        main.Button4.PerformClick()
        Assert.True(F.Form4.Visible)
        Assert.Equal("Credits", F.Form4.Text)
        Assert.Contains("FaceGenerator", F.Form4.lblInfo.Text)
    End Sub

    ''' <summary>
    ''' Quit runs End, which ends the whole process, so it is run in a process of its own: the
    ''' program started with mono and its Quit button clicked with xdotool.
    ''' </summary>
    <Fact>
    Public Sub Quit_EndsTheProgram()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FaceGenerator.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim window = ""
            ' timeout caps the wait at 30 seconds, since xdotool --sync waits for the window.
            ' ReadLine takes the first window id it prints.
            Using search = Process.Start(New ProcessStartInfo("timeout", "30 xdotool search --sync --name ""Faceset Generator""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                window = search.StandardOutput.ReadLine()
            End Using
            ' Quit is Button2 at (219, 380) in Panel2 at (189, 12); the loading panel covers it at first.
            For i = 1 To 20
                If program.HasExited Then Exit For
                ' The click point is relative to the window and lands inside Quit, near Panel2's
                ' offset plus the button's offset.
                Process.Start("xdotool", "mousemove --window " & window & " 430 400 click 1").WaitForExit()
                program.WaitForExit(1000)
            Next
            Dim ended = program.HasExited
            ' The program is killed before the assert so that a failed test still ends its
            ' process.
            If Not ended Then program.Kill()
            Assert.True(ended)
        End Using
    End Sub

    <Fact>
    Public Sub StatusHints_ShowOnMouseMove()
        Dim main = Launch()
        ' A move at (5,5) with no button pressed; each handler checked here only sets the notice
        ' text.
        Dim move As New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0)
        Raise(main.Button5, "OnMouseMove", move)
        Assert.Equal("Zoom in/out for bigger preview.", main.lblNotice.Text)
        Raise(main.Panel2, "OnMouseMove", move)
        Assert.Equal("Choose Styles.", main.lblNotice.Text)
        Raise(main.Panel4, "OnMouseMove", move)
        Assert.Equal("Custumization Panel.", main.lblNotice.Text)
    End Sub
End Class
