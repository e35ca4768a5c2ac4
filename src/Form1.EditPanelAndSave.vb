' Drives the part-editing panel, the loading splash and the save options of the main form. Each
' ...Edit_Click handler picks one part. It shows that part's preview box and hides the other
' eight, redraws the part's PNG at 96 by 96 through that part's own gn graphics object, writes the
' part's index (0 to 8) into ColSw, and clicks cmdColorize to open Panel4. ColSw is the shared
' state: its TextChanged handler limits customization to hair, and Togle_Edit steps through the
' same nine handlers by value. The scroll ValueChanged handlers, cmdSetBG and SetFront update a
' part or a path and then pass control to cmdprev's click handler. TimerRun steps the loading
' messages on loadnum, and the AS_ handlers write Result to disk in the chosen format.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects hair as the part being edited. File numbers are the scroll value plus one, so a
    ''' value of 4 loads hair5.png. The new Bitmap throws if that file is absent, and nothing in
    ''' this handler catches it. Clearing gn to transparent first keeps the previous style from
    ''' showing through the new one.
    ''' </summary>
    Private Sub hairEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hairEdit.Click
        hcolorPreview.Show()
        bcolorPreview.Hide()
        ecolorpreview.Hide()
        ncolorpreview.Hide()
        lcolorpreview.Hide()
        clocolorpreview.Hide()
        excolorpreview.Hide()
        hatcolorpreview.Hide()
        basecolorpreview.Hide()
        gn.Clear(Color.Transparent)
        Dim pic As Bitmap = New Bitmap(resourcesPath & "/hair/hair" & (hairScroll.Value + 1) & ".png")
        gn.DrawImage(pic, 0, 0, 96, 96)
        ' The preview box is given img, not the freshly loaded pic; pic is only drawn through gn.
        hcolorPreview.Image = img
        ' The integer becomes the text "0". TextChanged fires only when the text really changes,
        ' so reselecting hair while hair is current leaves the customize controls as they are.
        ColSw.Text = 0
        ' Always ends by opening the colorize panel, so choosing a part also widens the form.
        cmdColorize.PerformClick()

    End Sub

    ''' <summary>
    ''' Same steps as hairEdit_Click for eyebrows, using gn2 and img2 and writing index 1, which
    ''' disables customization through ColSw_TextChanged.
    ''' </summary>
    Private Sub browEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles browEdit.Click
        bcolorPreview.Show()
        hcolorPreview.Hide()
        ecolorpreview.Hide()
        ncolorpreview.Hide()
        lcolorpreview.Hide()
        clocolorpreview.Hide()
        excolorpreview.Hide()
        hatcolorpreview.Hide()
        basecolorpreview.Hide()
        gn2.Clear(Color.Transparent)
        Dim pic2 As Bitmap = New Bitmap(resourcesPath & "/brow/brow" & (BrowScroll.Value + 1) & ".png")
        gn2.DrawImage(pic2, 0, 0, 96, 96)
        bcolorPreview.Image = img2
        ColSw.Text = 1
        cmdColorize.PerformClick()

    End Sub

    ''' <summary>
    ''' Same steps for eyes with gn3 and img3; the file prefix is "eye", so a value of 0 loads
    ''' eye1.png.
    ''' </summary>
    Private Sub eyesEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eyesEdit.Click
        ecolorpreview.Show()
        bcolorPreview.Hide()
        hcolorPreview.Hide()
        ncolorpreview.Hide()
        lcolorpreview.Hide()
        clocolorpreview.Hide()
        excolorpreview.Hide()
        hatcolorpreview.Hide()
        basecolorpreview.Hide()
        gn3.Clear(Color.Transparent)
        Dim pic3 As Bitmap = New Bitmap(resourcesPath & "/eyes/eye" & (EyeScroll.Value + 1) & ".png")
        gn3.DrawImage(pic3, 0, 0, 96, 96)
        ecolorpreview.Image = img3
        ColSw.Text = 2
        cmdColorize.PerformClick()
    End Sub

    ''' <summary>
    ''' Same steps for the nose with gn4 and img4, writing index 3.
    ''' </summary>
    Private Sub NoseEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoseEdit.Click
        ncolorpreview.Show()
        bcolorPreview.Hide()
        hcolorPreview.Hide()
        ecolorpreview.Hide()
        lcolorpreview.Hide()
        clocolorpreview.Hide()
        excolorpreview.Hide()
        hatcolorpreview.Hide()
        basecolorpreview.Hide()
        gn4.Clear(Color.Transparent)
        Dim pic4 As Bitmap = New Bitmap(resourcesPath & "/nose/nose" & (NoseScroll.Value + 1) & ".png")
        gn4.DrawImage(pic4, 0, 0, 96, 96)
        ncolorpreview.Image = img4
        ColSw.Text = 3
        cmdColorize.PerformClick()

    End Sub

    ''' <summary>
    ''' Same steps for lips with gn5 and img5; files are named lip1.png, lip2.png and so on.
    ''' </summary>
    Private Sub lipsEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lipsEdit.Click
        lcolorpreview.Show()
        bcolorPreview.Hide()
        hcolorPreview.Hide()
        ncolorpreview.Hide()
        ecolorpreview.Hide()
        clocolorpreview.Hide()
        excolorpreview.Hide()
        hatcolorpreview.Hide()
        basecolorpreview.Hide()
        gn5.Clear(Color.Transparent)
        Dim pic5 As Bitmap = New Bitmap(resourcesPath & "/lips/lip" & (LipScroll.Value + 1) & ".png")
        gn5.DrawImage(pic5, 0, 0, 96, 96)
        lcolorpreview.Image = img5
        ColSw.Text = 4
        cmdColorize.PerformClick()
    End Sub

    ''' <summary>
    ''' Same steps for extras, read from the "Extra" folder with prefix "ex", writing index 5.
    ''' </summary>
    Private Sub exrasEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exrasEdit.Click
        excolorpreview.Show()
        bcolorPreview.Hide()
        hcolorPreview.Hide()
        ncolorpreview.Hide()
        ecolorpreview.Hide()
        lcolorpreview.Hide()
        clocolorpreview.Hide()
        hatcolorpreview.Hide()
        basecolorpreview.Hide()
        gn6.Clear(Color.Transparent)
        Dim pic6 As Bitmap = New Bitmap(resourcesPath & "/Extra/ex" & (ExtraScroll.Value + 1) & ".png")
        gn6.DrawImage(pic6, 0, 0, 96, 96)
        excolorpreview.Image = img6
        ColSw.Text = 5
        cmdColorize.PerformClick()
    End Sub

    ''' <summary>
    ''' Same steps for clothes, with files named c1.png, c2.png and so on, writing index 6.
    ''' </summary>
    Private Sub clothesEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clothesEdit.Click
        clocolorpreview.Show()
        bcolorPreview.Hide()
        hcolorPreview.Hide()
        ncolorpreview.Hide()
        ecolorpreview.Hide()
        lcolorpreview.Hide()
        excolorpreview.Hide()
        hatcolorpreview.Hide()
        basecolorpreview.Hide()
        gn7.Clear(Color.Transparent)
        Dim pic7 As Bitmap = New Bitmap(resourcesPath & "/clothes/c" & (ClothesScroll.Value + 1) & ".png")
        gn7.DrawImage(pic7, 0, 0, 96, 96)
        clocolorpreview.Image = img7
        ColSw.Text = 6
        cmdColorize.PerformClick()

    End Sub

    Private Sub cmdSaveColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Only hair (index 0) may be customized. Text is compared with 0 through numeric conversion,
    ''' so ColSw must always hold a number. Leaving hair disables both controls; returning to hair
    ''' re-enables the checkbox, and cmdDesign as the checkbox stands.
    ''' </summary>
    Private Sub ColSw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColSw.TextChanged
        If ColSw.Text = 0 Then
            chkCustumize.Enabled = True
            cmdDesign.Enabled = chkCustumize.Checked
        Else
            chkCustumize.Enabled = False
            cmdDesign.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Redraws the chosen eyebrow through gn2 the same way browEdit_Click does, but the preview
    ''' gets _Brow instead of img2, and ColSw is left untouched. Scrolling therefore never changes
    ''' which part customization applies to. The rest is left to cmdprev's click handler.
    ''' </summary>
    Private Sub BrowScroll_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowScroll.ValueChanged
        gn2.Clear(Color.Transparent)
        Dim pic2 As Bitmap = New Bitmap(resourcesPath & "/brow/brow" & (BrowScroll.Value + 1) & ".png")
        gn2.DrawImage(pic2, 0, 0, 96, 96)
        bcolorPreview.Image = _Brow
        cmdprev.PerformClick()

    End Sub

    Private Sub EyeScroll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles EyeScroll.Scroll

    End Sub

    Private Sub ecolorpreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ecolorpreview.Click
    End Sub

    ''' <summary>
    ''' Same scroll pattern for the nose: redraw through gn4, show _Nose, then click cmdprev.
    ''' </summary>
    Private Sub NoseScroll_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoseScroll.ValueChanged
        gn4.Clear(Color.Transparent)
        Dim pic4 As Bitmap = New Bitmap(resourcesPath & "/nose/nose" & (NoseScroll.Value + 1) & ".png")
        gn4.DrawImage(pic4, 0, 0, 96, 96)
        ncolorpreview.Image = _Nose
        cmdprev.PerformClick()

    End Sub

    ''' <summary>
    ''' Same scroll pattern for lips, showing _Lips.
    ''' </summary>
    Private Sub LipScroll_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LipScroll.ValueChanged
        gn5.Clear(Color.Transparent)
        Dim pic5 As Bitmap = New Bitmap(resourcesPath & "/lips/lip" & (LipScroll.Value + 1) & ".png")
        gn5.DrawImage(pic5, 0, 0, 96, 96)
        lcolorpreview.Image = _Lips
        cmdprev.PerformClick()

    End Sub

    ''' <summary>
    ''' Same scroll pattern for extras, showing _Extra.
    ''' </summary>
    Private Sub ExtraScroll_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtraScroll.ValueChanged
        gn6.Clear(Color.Transparent)
        Dim pic6 As Bitmap = New Bitmap(resourcesPath & "/Extra/ex" & (ExtraScroll.Value + 1) & ".png")
        gn6.DrawImage(pic6, 0, 0, 96, 96)
        excolorpreview.Image = _Extra
        cmdprev.PerformClick()
    End Sub

    ''' <summary>
    ''' Same scroll pattern for clothes, showing _Clothes.
    ''' </summary>
    Private Sub ClothesScroll_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClothesScroll.ValueChanged
        gn7.Clear(Color.Transparent)
        Dim pic7 As Bitmap = New Bitmap(resourcesPath & "/clothes/c" & (ClothesScroll.Value + 1) & ".png")
        gn7.DrawImage(pic7, 0, 0, 96, 96)
        clocolorpreview.Image = _Clothes
        cmdprev.PerformClick()
    End Sub

    ''' <summary>
    ''' Same steps as the other edit handlers for hats, with gn8 and img8 and index 7.
    ''' </summary>
    Private Sub hatEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hatEdit.Click
        hatcolorpreview.Show()
        bcolorPreview.Hide()
        hcolorPreview.Hide()
        ncolorpreview.Hide()
        ecolorpreview.Hide()
        lcolorpreview.Hide()
        excolorpreview.Hide()
        clocolorpreview.Hide()
        basecolorpreview.Hide()
        gn8.Clear(Color.Transparent)
        Dim pic8 As Bitmap = New Bitmap(resourcesPath & "/hat/hat" & (hatScroll.Value + 1) & ".png")
        gn8.DrawImage(pic8, 0, 0, 96, 96)
        hatcolorpreview.Image = img8
        ColSw.Text = 7
        cmdColorize.PerformClick()
    End Sub

    ''' <summary>
    ''' Selects the skin base, index 8. Unlike every other part, it always loads base1.png, whatever
    ''' any scroll control holds.
    ''' </summary>
    Private Sub BaseEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaseEdit.Click
        basecolorpreview.Show()
        bcolorPreview.Hide()
        hcolorPreview.Hide()
        ncolorpreview.Hide()
        ecolorpreview.Hide()
        lcolorpreview.Hide()
        excolorpreview.Hide()
        clocolorpreview.Hide()
        hatcolorpreview.Hide()
        gn9.Clear(Color.Transparent)
        Dim pic9 As Bitmap = New Bitmap(resourcesPath & "Bases/base1.png")
        gn9.DrawImage(pic9, 0, 0, 96, 96)
        basecolorpreview.Image = img9
        ColSw.Text = 8
        cmdColorize.PerformClick()

    End Sub

    Private Sub SkinBaseRoll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SkinBaseRoll.Scroll

    End Sub

    ''' <summary>
    ''' 718 is the width that shows Panel4, and 538 is the width Button9_Click restores. Keep both
    ''' widths in step with the designer layout.
    ''' </summary>
    Private Sub cmdColorize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColorize.Click
        Me.Width = 718
        Panel4.Visible = True

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Width = 538
        Panel4.Visible = False
    End Sub

    Private Sub BaseEdit_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaseEdit.MouseHover

    End Sub

    ''' <summary>
    ''' Only an OK answer sets the background. OpenFile is shared with SetFront and keeps its last
    ''' FileName, so the FileName alone cannot tell a cancelled dialog.
    ''' </summary>
    Private Sub cmdSetBG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetBG.Click
        Dim loader As DialogResult
        loader = OpenFile.ShowDialog()
        If loader <> DialogResult.OK Then
        Else
            bgloc = OpenFile.FileName
            cmdprev.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as cmdSetBG_Click for the foreground path; any answer other than OK leaves
    ''' frontloc unchanged and skips cmdprev.
    ''' </summary>
    Private Sub SetFront_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetFront.Click
        Dim loader As DialogResult
        loader = OpenFile.ShowDialog()
        If loader <> DialogResult.OK Then
        Else
            frontloc = OpenFile.FileName
            cmdprev.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Runs countall on demand, the same call TimerRun_Tick makes on the tick where loadnum is 1.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        countall()
    End Sub

    ''' <summary>
    ''' Steps through the loading splash. Each tick adds one to loadnum, and only the listed values
    ''' change the label, so the previous message stays up between them. For example, the values 15
    ''' to 23 all keep showing the hair count. Each count is read on its own tick, after countall
    ''' has run at 1.
    ''' </summary>
    Private Sub TimerRun_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRun.Tick
        Select Case loadnum

            Case 1
                lblDisplay.Text = "Checking for new items..."
                countall()
            Case 15
                lblDisplay.Text = "Current Hair Styles: " & haircount
            Case 24
                lblDisplay.Text = "Current EyeBrow Styles: " & browcount
            Case 30
                lblDisplay.Text = "Current Eye Styles: " & eyecount
            Case 35
                lblDisplay.Text = "Current Nose Styles: " & nosecount
            Case 41
                lblDisplay.Text = "Current Lips Styles: " & lipcount
            Case 47
                lblDisplay.Text = "Current Extra Styles: " & extracount
            Case 49
                lblDisplay.Text = "Current Clothes Styles: " & clothecount
            Case 55
                lblDisplay.Text = "Current Hat Styles: " & hatcount
            Case 57
                lblDisplay.Text = "Randomizing Startup Facesets..."
            Case 59
                lblDisplay.Text = "Done"
                loadPanel.Hide()
                ' Disabling the timer ends the sequence. Without it, loadnum would keep growing
                ' past every case while the timer went on firing.
                TimerRun.Enabled = False

        End Select
        ' The increment comes after the Select, so each tick tests the value left by the previous
        ' tick.
        loadnum += 1
    End Sub

    ''' <summary>
    ''' Gives Form5 a copy of the hair preview. Building a new Bitmap from the image makes a
    ''' separate bitmap, so drawing in Form5 does not change hcolorPreview. The source is always the
    ''' hair preview, which matches ColSw_TextChanged enabling this button only while hair is
    ''' selected.
    ''' </summary>
    Private Sub cmdDesign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDesign.Click
        Form5.Show()
        Form5.Focus()
        Form5.PictureBox1.Image = New Bitmap(hcolorPreview.Image)
    End Sub

    Private Sub loadPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles loadPanel.Paint

    End Sub

    Private Sub Panel4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        lblNotice.Text = "Custumization Panel."
    End Sub

    Private Sub Panel4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint

    End Sub

    ''' <summary>
    ''' Mirrors Checked onto cmdDesign. Together with ColSw_TextChanged, which disables this box for
    ''' every part but hair, user actions can reach cmdDesign only while hair is selected and the
    ''' box is ticked.
    ''' </summary>
    Private Sub chkCustumize_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustumize.CheckedChanged
        If chkCustumize.Checked = True Then
            cmdDesign.Enabled = True
        Else
            cmdDesign.Enabled = False
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Form6.Show()
    End Sub

    Private Sub AS_BMP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AS_BMP.Click
        ' On Error sends any failure to exitsub, and a normal save also falls through to it with
        ' Err.Number 0. A failure is shown in lblNotice; a cancelled dialog saves nothing.
        On Error GoTo exitsub

        ' DefaultExt is only appended when the user types a name without an extension. Save is given
        ' the format, as a file name alone would pick the bitmap's own format (PNG) whatever the
        ' extension.
        Savefile.DefaultExt = "bmp"
        ' A single-line If: OK saves, and any other answer, such as Cancel or closing the dialog,
        ' only sets the notice.
        If Savefile.ShowDialog() = DialogResult.OK Then Result.Save(Savefile.FileName, Imaging.ImageFormat.Bmp) Else lblNotice.Text = "Cancelled!"

exitsub:
        If Err.Number <> 0 Then
            lblNotice.Text = "Not saved! " & Err.Description
        End If
    End Sub

    ''' <summary>
    ''' Same flow as AS_BMP_Click, with JPEG passed explicitly, so the data is JPEG-encoded whatever
    ''' extension the typed name has.
    ''' </summary>
    Private Sub AS_JPG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AS_JPG.Click
        On Error GoTo exitsub
        Savefile.DefaultExt = "jpg"
        If Savefile.ShowDialog() = DialogResult.OK Then Result.Save(Savefile.FileName, Imaging.ImageFormat.Jpeg) Else lblNotice.Text = "Cancelled!"
exitsub:
        If Err.Number <> 0 Then
            lblNotice.Text = "Not saved! " & Err.Description
        End If
    End Sub

    ''' <summary>
    ''' Same flow again, but Save gets no format argument and relies on the bitmap's own format, as
    ''' noted in AS_BMP_Click.
    ''' </summary>
    Private Sub AS_PNG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AS_PNG.Click
        On Error GoTo exitsub
        Savefile.DefaultExt = "png"
        If Savefile.ShowDialog() = DialogResult.OK Then Result.Save(Savefile.FileName) Else lblNotice.Text = "Cancelled!"

exitsub:
        If Err.Number <> 0 Then
            lblNotice.Text = "Not saved! " & Err.Description
        End If

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Save_Panel.Hide()
    End Sub

    Private Sub Togle_Edit_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Togle_Edit.Scroll

    End Sub

    ''' <summary>
    ''' Maps the values 1 to 9 onto the nine edit handlers in panel order; any other value does
    ''' nothing. For example, 3 runs eyesEdit_Click, which already writes 2 to ColSw. When the click
    ''' has run, each assignment after it repeats the same text, so TextChanged does not fire a
    ''' second time.
    ''' </summary>
    Private Sub Togle_Edit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Togle_Edit.ValueChanged
        Select Case Togle_Edit.Value
            Case 1
                hairEdit.PerformClick()
                ColSw.Text = 0
            Case 2
                browEdit.PerformClick()
                ColSw.Text = 1
            Case 3
                eyesEdit.PerformClick()
                ColSw.Text = 2
            Case 4
                NoseEdit.PerformClick()
                ColSw.Text = 3
            Case 5
                lipsEdit.PerformClick()
                ColSw.Text = 4
            Case 6
                exrasEdit.PerformClick()
                ColSw.Text = 5
            Case 7
                clothesEdit.PerformClick()
                ColSw.Text = 6
            Case 8
                hatEdit.PerformClick()
                ColSw.Text = 7
            Case 9
                BaseEdit.PerformClick()
                ColSw.Text = 8
        End Select
    End Sub

    Private Sub StatShow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatShow.Tick


    End Sub

    ''' <summary>
    ''' This and the MouseMove handlers after it copy the hovered control's tooltip text into
    ''' lblNotice, so the hint also appears in the status label.
    ''' </summary>
    Private Sub Button5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button5.MouseMove
        lblNotice.Text = ToolTip.GetToolTip(Button5)
    End Sub

    Private Sub Button1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button1.MouseMove
        lblNotice.Text = ToolTip.GetToolTip(Button1)
    End Sub

    Private Sub cmdColorize_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdColorize.MouseMove
        lblNotice.Text = ToolTip.GetToolTip(cmdColorize)
    End Sub

    Private Sub cmdSetBG_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmdSetBG.MouseMove
        lblNotice.Text = ToolTip.GetToolTip(cmdSetBG)
    End Sub

    Private Sub SetFront_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SetFront.MouseMove
        lblNotice.Text = ToolTip.GetToolTip(SetFront)
    End Sub

    ''' <summary>
    ''' Uses fixed text rather than a tooltip lookup, unlike the handlers above.
    ''' </summary>
    Private Sub Button3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Button3.MouseMove
        lblNotice.Text = "Save your image as bmp, jpg or png"
    End Sub

    ''' <summary>
    ''' Closes the save panel and brings Form7 up, showing it if hidden and otherwise only focusing
    ''' the open window. BackgroundImage is given the same Image object as PictureBox1, not a copy
    ''' as in cmdDesign_Click, so both controls hold one bitmap.
    ''' </summary>
    Private Sub btnAsChrset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAsChrset.Click
        Save_Panel.Hide()
        If Form7.Visible = False Then
            Form7.Show()
        Else
            Form7.Focus()
        End If
        Form7.Imageswap.BackgroundImage = PictureBox1.Image

    End Sub
End Class
