''' <summary>
''' Builds a 384 by 192 image from eight 96-pixel tiles in a four-by-two grid, using pictures taken
''' from Form1.PictureBox1, then shows it and saves it to a file. A timer or Button1 copies Form1's
''' current picture into Imageswap. Clicking a slot records that slot's name in Current_Selection.
''' SetFront then copies Imageswap into that slot and paints it onto the shared image1 through gx at
''' the slot's grid position. The selection resets after each paint, so a slot must be clicked
''' before every SetFront, and Button4 wipes the slots and the image.
''' </summary>
Public Class Form7
    Dim stylecount As Integer
    ''' <summary>
    ''' Every tile is painted onto this one bitmap, and render_preview is given this same object, so
    ''' the preview and the saved file match what has been painted so far.
    ''' </summary>
    Dim image1 As New Bitmap(384, 192)
    ''' <summary>
    ''' gx lives as long as the form, and each draw overwrites only its own 96x96 area, so tiles
    ''' painted earlier stay in place.
    ''' </summary>
    Dim gx As Graphics = Graphics.FromImage(image1)

    ''' <summary>
    ''' Each slot handler first calls reset_slot to clear every border, then raises this slot's
    ''' border and stores its name, which is the key SetFront matches on.
    ''' </summary>
    Private Sub slot1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slot1.Click
        reset_slot()
        slot1.BorderStyle = BorderStyle.Fixed3D
        Current_Selection.Text = "slot1"
    End Sub
    Private Sub slot2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slot2.Click
        reset_slot()
        slot2.BorderStyle = BorderStyle.Fixed3D
        Current_Selection.Text = "slot2"
    End Sub
    Private Sub slot3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slot3.Click
        reset_slot()
        slot3.BorderStyle = BorderStyle.Fixed3D
        Current_Selection.Text = "slot3"
    End Sub
    Private Sub slot4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slot4.Click
        reset_slot()
        slot4.BorderStyle = BorderStyle.Fixed3D
        Current_Selection.Text = "slot4"
    End Sub
    Private Sub slot5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slot5.Click
        reset_slot()
        slot5.BorderStyle = BorderStyle.Fixed3D
        Current_Selection.Text = "slot5"
    End Sub
    Private Sub slot6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slot6.Click
        reset_slot()
        slot6.BorderStyle = BorderStyle.Fixed3D
        Current_Selection.Text = "slot6"
    End Sub

    Private Sub slot7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slot7.Click
        reset_slot()
        slot7.BorderStyle = BorderStyle.Fixed3D
        Current_Selection.Text = "slot7"
    End Sub

    Private Sub slot8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slot8.Click
        reset_slot()
        slot8.BorderStyle = BorderStyle.Fixed3D
        Current_Selection.Text = "slot8"
    End Sub

    Private Sub SetFront_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetFront.Click
        ' Slot n goes to x = ((n-1) mod 4)*96 and y = ((n-1)\4)*96; for slot7 that gives (6 mod
        ' 4)*96 = 192 and (6\4)*96 = 96, the origin used below.
        Select Case Current_Selection.Text
            Case Is = "slot1"
                ' Imageswap must already hold an image, because Clone is called on it directly;
                ' the slot gets its own copy rather than Form1's object.
                slot1.Image = Imageswap.Image.Clone()
                Dim face1 As New Bitmap(slot1.Image)
                ' The width and height of 96 scale the source to fill the tile whatever its own
                ' size is.
                gx.DrawImage(face1, 0, 0, 96, 96)
                render_preview.Image = image1

            Case Is = "slot2"
                slot2.Image = Imageswap.Image.Clone()
                Dim face2 As New Bitmap(slot2.Image)
                gx.DrawImage(face2, 96, 0, 96, 96)
                render_preview.Image = image1

            Case Is = "slot3"
                slot3.Image = Imageswap.Image.Clone()
                Dim face3 As New Bitmap(slot3.Image)
                gx.DrawImage(face3, 192, 0, 96, 96)
                render_preview.Image = image1

            Case Is = "slot4"
                slot4.Image = Imageswap.Image.Clone()
                Dim face4 As New Bitmap(slot4.Image)
                gx.DrawImage(face4, 288, 0, 96, 96)
                render_preview.Image = image1

            Case Is = "slot5"
                slot5.Image = Imageswap.Image.Clone()
                Dim face5 As New Bitmap(slot5.Image)
                gx.DrawImage(face5, 0, 96, 96, 96)
                render_preview.Image = image1

            Case Is = "slot6"
                slot6.Image = Imageswap.Image.Clone()
                Dim face6 As New Bitmap(slot6.Image)
                gx.DrawImage(face6, 96, 96, 96, 96)
                render_preview.Image = image1

            Case Is = "slot7"
                slot7.Image = Imageswap.Image.Clone()
                Dim face7 As New Bitmap(slot7.Image)
                gx.DrawImage(face7, 192, 96, 96, 96)
                render_preview.Image = image1

            Case Is = "slot8"
                slot8.Image = Imageswap.Image.Clone()
                Dim face8 As New Bitmap(slot8.Image)
                gx.DrawImage(face8, 288, 96, 96, 96)
                render_preview.Image = image1

            ' If no slot has been chosen, nothing is drawn and image1 stays as it was.
            Case Else
                Current_Selection.Text = "Select"
        End Select
        ' Whichever case ran, the preview is set again and the selection is cleared, so the next
        ' SetFront needs a fresh slot click.
        render_preview.Image = image1
        Current_Selection.Text = "Select"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Hiding rather than closing keeps the form and image1 alive, so the composed sheet is
        ' still there when the form is shown again.
        Hide()
    End Sub

    Private Sub Face_Update_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Face_Update.Tick
        ' The tick keeps Imageswap in step with Form1.PictureBox1; Button1 does the same once on
        ' demand.
        Imageswap.Image = Form1.PictureBox1.Image
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Imageswap.Image = Form1.PictureBox1.Image
    End Sub

    ''' <summary>
    ''' Setting the text to "Select" fires Current_Selection_TextChanged, which updates Label1.
    ''' </summary>
    Private Sub reset_slot()
        slot1.BorderStyle = BorderStyle.None
        slot2.BorderStyle = BorderStyle.None
        slot3.BorderStyle = BorderStyle.None
        slot4.BorderStyle = BorderStyle.None
        slot5.BorderStyle = BorderStyle.None
        slot6.BorderStyle = BorderStyle.None
        slot7.BorderStyle = BorderStyle.None
        slot8.BorderStyle = BorderStyle.None
        Current_Selection.Text = "Select"
    End Sub

    ''' <summary>
    ''' Saves image1, not whatever render_preview currently shows.
    ''' </summary>
    Private Sub btn_Render_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Render.Click
        ' Any error from the dialog or the save jumps to es, which reports it.
        On Error GoTo es
        ' The png extension is added when the user types a file name without one.
        Savefile.DefaultExt = "png"
        If Savefile.ShowDialog() = DialogResult.OK Then
            image1.Save(Savefile.FileName)
        End If
es:
        ' The code reaches this label after a normal finish too, so a zero error number means
        ' there is nothing to report.
        If Err.Number <> 0 Then
            MsgBox(CStr(Err.Number) & " " & Err.Description)
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Only the preview control's visibility changes; image1 is left as it is.
        render_preview.Hide()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        render_preview.Show()
    End Sub

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' All eight slots get the clear resource, and image1 is wiped to transparent, so later
        ' tiles start on an empty sheet.
        slot1.Image = My.Resources.clear
        slot2.Image = My.Resources.clear
        slot3.Image = My.Resources.clear
        slot4.Image = My.Resources.clear
        slot5.Image = My.Resources.clear
        slot6.Image = My.Resources.clear
        slot7.Image = My.Resources.clear
        slot8.Image = My.Resources.clear
        gx.Clear(Color.Transparent)
        ' The preview shows the resource instead of image1 until the next SetFront assigns image1
        ' again.
        render_preview.Image = My.Resources.clear
    End Sub

    Private Sub Savefile_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Savefile.FileOk

    End Sub

    Private Sub Current_Selection_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Current_Selection.TextChanged
        ' Label1 mirrors the selection text, including "Select" when no slot is chosen.
        Label1.Text = "Current Selection: " & Current_Selection.Text & "."
    End Sub
End Class
