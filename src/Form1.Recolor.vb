' Recolors one layer of a character part, chosen by the ColSw text from 0 to 8: hair, eyebrow,
' eyes, nose, lip, extra, clothes, hat and base. Each branch clears that layer's Graphics and
' draws the part's PNG from resourcesPath scaled to 96 by 96; for hair it can instead draw a
' custom picture taken from Form5. It then draws the layer's image again through a ColorMatrix
' built from numbers typed into Form3's text boxes, and hands that image to the matching preview
' PictureBox. Every branch reads the same thirteen Form3 values, so those boxes must hold numbers
' before this runs. Each layer has its own Graphics and image, so one call only redraws the
' selected layer.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub recolor()
        ' The selector text is compared with whole numbers, so VB converts it to a number first.
        ' Text outside 0 to 8 matches no Case and the method returns with nothing redrawn, while
        ' non-numeric text makes the conversion throw.
        Select Case ColSw.Text

            Case 0
                'hair
                gn.Clear(Color.Transparent)

                ' When the customize box is checked, the hair layer starts from whatever picture
                ' Form5's PictureBox1 holds instead of a numbered file. A user-supplied hair shape
                ' then gets the same tint as the stock ones.
                If chkCustumize.Checked Then
                    Dim custom As New Bitmap(Form5.PictureBox1.Image)

                    gn.DrawImage(custom, 0, 0, 96, 96)
                    hcolorPreview.Image = img

                Else

                    ' Scrollbar values start at zero while the file names start at one, hence the
                    ' +1: a hairScroll.Value of 2 loads hair3.png from the hair folder. A missing
                    ' file makes the Bitmap constructor throw.
                    Dim pic As New Bitmap(resourcesPath + "/hair/hair" + CStr(hairScroll.Value + 1) + ".png")

                    ' Giving width and height of 96 scales the part to the layer size whatever its
                    ' own pixel size, so a 48-pixel source is stretched twofold.
                    gn.DrawImage(pic, 0, 0, 96, 96)
                    hcolorPreview.Image = img

                End If

                '-------------------------------------------------------------------------------------------
                Dim matrix As Single()() = New Single(4)() {New Single() {CSng(Form3.R1.Text), CSng(Form3.G1.Text), CSng(Form3.B1.Text), 0, 0}, New Single() {CSng(Form3.R2.Text), CSng(Form3.G2.Text), CSng(Form3.B2.Text), 0, 0}, New Single() {CSng(Form3.R3.Text), CSng(Form3.G3.Text), CSng(Form3.B3.Text), 0, 0}, New Single() {CSng(Form3.A1.Text), CSng(Form3.A2.Text), CSng(Form3.A3.Text), CSng(Form3.TA.Text), 0}, New Single() {0, 0, 0, 0, 1}}
                ' Each row says how much of one input channel flows into output red, green, blue
                ' and alpha. The rows are red, green, blue, alpha, then a constant offset row left
                ' all zero here. So output red = r*R1 + g*R2 + b*R3 + a*A1, and output alpha =
                ' a*TA. With R1, G2, B3 and TA at 1 and the rest at 0, colors pass unchanged.
                ' Setting R1 to 0.5 turns a red of 200 into 100. CSng throws if a box holds
                ' non-numeric text.
                Dim cgm As New System.Drawing.Imaging.ColorMatrix(matrix)
                Dim condGC As New System.Drawing.Imaging.ImageAttributes()
                condGC.SetColorMatrix(cgm)

                ' The source and destination rectangles both cover the full 96 by 96 area in
                ' pixels, so the tinted pass keeps the same position and size as the plain pass
                ' drawn just before.
                gn.DrawImage(img, New Rectangle(0, 0, 96, 96), 0, 0, 96, 96, GraphicsUnit.Pixel, condGC)
                ' The preview is assigned again after the tinted draw so that it shows the
                ' recolored layer.
                hcolorPreview.Image = img
            Case 1
                'eyebrow
                gn2.Clear(Color.Transparent)
                ' The eyebrow branch repeats the hair steps with gn2, img2 and BrowScroll, but has
                ' no custom-picture option; a BrowScroll.Value of 0 loads brow1.png.
                Dim pic As New Bitmap(resourcesPath + "/brow/brow" + CStr(BrowScroll.Value + 1) + ".png")

                gn2.DrawImage(pic, 0, 0, 96, 96)
                bcolorPreview.Image = img2


                '---------------------------------------
                Dim matrix2 As Single()() = New Single(4)() {New Single() {CSng(Form3.R1.Text), CSng(Form3.G1.Text), CSng(Form3.B1.Text), 0, 0}, New Single() {CSng(Form3.R2.Text), CSng(Form3.G2.Text), CSng(Form3.B2.Text), 0, 0}, New Single() {CSng(Form3.R3.Text), CSng(Form3.G3.Text), CSng(Form3.B3.Text), 0, 0}, New Single() {CSng(Form3.A1.Text), CSng(Form3.A2.Text), CSng(Form3.A3.Text), CSng(Form3.TA.Text), 0}, New Single() {0, 0, 0, 0, 1}}
                ' These are the same thirteen Form3 values as the hair matrix, so every layer
                ' takes whatever tint is currently typed in. Only the layer picked by ColSw is
                ' redrawn with it.
                Dim cgm2 As New System.Drawing.Imaging.ColorMatrix(matrix2)
                Dim condGC2 As New System.Drawing.Imaging.ImageAttributes()
                condGC2.SetColorMatrix(cgm2)

                gn2.DrawImage(img2, New Rectangle(0, 0, 96, 96), 0, 0, 96, 96, GraphicsUnit.Pixel, condGC2)
                bcolorPreview.Image = img2
            Case 2
                'eyes
                gn3.Clear(Color.Transparent)
                ' The eyes come from eyeN.png in the eyes folder, picked by EyeScroll, drawn into
                ' gn3 and shown in ecolorpreview.
                Dim pic As New Bitmap(resourcesPath + "/eyes/eye" + CStr(EyeScroll.Value + 1) + ".png")

                gn3.DrawImage(pic, 0, 0, 96, 96)
                ecolorpreview.Image = img3

                Dim matrix3 As Single()() = New Single(4)() {New Single() {CSng(Form3.R1.Text), CSng(Form3.G1.Text), CSng(Form3.B1.Text), 0, 0}, New Single() {CSng(Form3.R2.Text), CSng(Form3.G2.Text), CSng(Form3.B2.Text), 0, 0}, New Single() {CSng(Form3.R3.Text), CSng(Form3.G3.Text), CSng(Form3.B3.Text), 0, 0}, New Single() {CSng(Form3.A1.Text), CSng(Form3.A2.Text), CSng(Form3.A3.Text), CSng(Form3.TA.Text), 0}, New Single() {0, 0, 0, 0, 1}}
                Dim cgm3 As New System.Drawing.Imaging.ColorMatrix(matrix3)
                Dim condGC3 As New System.Drawing.Imaging.ImageAttributes()
                condGC3.SetColorMatrix(cgm3)

                gn3.DrawImage(img3, New Rectangle(0, 0, 96, 96), 0, 0, 96, 96, GraphicsUnit.Pixel, condGC3)
                ecolorpreview.Image = img3
            Case 3
                'nose
                gn4.Clear(Color.Transparent)
                ' The nose follows the same pattern with gn4, img4, NoseScroll and the nose
                ' folder.
                Dim pic As New Bitmap(resourcesPath + "/nose/nose" + CStr(NoseScroll.Value + 1) + ".png")

                gn4.DrawImage(pic, 0, 0, 96, 96)
                ncolorpreview.Image = img4

                Dim matrix4 As Single()() = New Single(4)() {New Single() {CSng(Form3.R1.Text), CSng(Form3.G1.Text), CSng(Form3.B1.Text), 0, 0}, New Single() {CSng(Form3.R2.Text), CSng(Form3.G2.Text), CSng(Form3.B2.Text), 0, 0}, New Single() {CSng(Form3.R3.Text), CSng(Form3.G3.Text), CSng(Form3.B3.Text), 0, 0}, New Single() {CSng(Form3.A1.Text), CSng(Form3.A2.Text), CSng(Form3.A3.Text), CSng(Form3.TA.Text), 0}, New Single() {0, 0, 0, 0, 1}}
                Dim cgm4 As New System.Drawing.Imaging.ColorMatrix(matrix4)
                Dim condGC4 As New System.Drawing.Imaging.ImageAttributes()
                condGC4.SetColorMatrix(cgm4)

                gn4.DrawImage(img4, New Rectangle(0, 0, 96, 96), 0, 0, 96, 96, GraphicsUnit.Pixel, condGC4)
                ncolorpreview.Image = img4
            Case 4
                'lip

                gn5.Clear(Color.Transparent)
                ' Lips load lipN.png from the lips folder via LipScroll into the fifth layer.
                Dim pic As New Bitmap(resourcesPath + "/lips/lip" + CStr(LipScroll.Value + 1) + ".png")

                gn5.DrawImage(pic, 0, 0, 96, 96)
                lcolorpreview.Image = img5

                Dim matrix5 As Single()() = New Single(4)() {New Single() {CSng(Form3.R1.Text), CSng(Form3.G1.Text), CSng(Form3.B1.Text), 0, 0}, New Single() {CSng(Form3.R2.Text), CSng(Form3.G2.Text), CSng(Form3.B2.Text), 0, 0}, New Single() {CSng(Form3.R3.Text), CSng(Form3.G3.Text), CSng(Form3.B3.Text), 0, 0}, New Single() {CSng(Form3.A1.Text), CSng(Form3.A2.Text), CSng(Form3.A3.Text), CSng(Form3.TA.Text), 0}, New Single() {0, 0, 0, 0, 1}}
                Dim cgm5 As New System.Drawing.Imaging.ColorMatrix(matrix5)
                Dim condGC5 As New System.Drawing.Imaging.ImageAttributes()
                condGC5.SetColorMatrix(cgm5)

                gn5.DrawImage(img5, New Rectangle(0, 0, 96, 96), 0, 0, 96, 96, GraphicsUnit.Pixel, condGC5)
                lcolorpreview.Image = img5
            Case 5
                'ex
                gn6.Clear(Color.Transparent)
                ' Extra parts load exN.png from the Extra folder. The folder name's capital letter
                ' is used exactly as written, which matters on case-sensitive file systems.
                Dim pic As New Bitmap(resourcesPath + "/Extra/ex" + CStr(ExtraScroll.Value + 1) + ".png")

                gn6.DrawImage(pic, 0, 0, 96, 96)
                excolorpreview.Image = img6

                Dim matrix6 As Single()() = New Single(4)() {New Single() {CSng(Form3.R1.Text), CSng(Form3.G1.Text), CSng(Form3.B1.Text), 0, 0}, New Single() {CSng(Form3.R2.Text), CSng(Form3.G2.Text), CSng(Form3.B2.Text), 0, 0}, New Single() {CSng(Form3.R3.Text), CSng(Form3.G3.Text), CSng(Form3.B3.Text), 0, 0}, New Single() {CSng(Form3.A1.Text), CSng(Form3.A2.Text), CSng(Form3.A3.Text), CSng(Form3.TA.Text), 0}, New Single() {0, 0, 0, 0, 1}}
                Dim cgm6 As New System.Drawing.Imaging.ColorMatrix(matrix6)
                Dim condGC6 As New System.Drawing.Imaging.ImageAttributes()
                condGC6.SetColorMatrix(cgm6)

                gn6.DrawImage(img6, New Rectangle(0, 0, 96, 96), 0, 0, 96, 96, GraphicsUnit.Pixel, condGC6)
                excolorpreview.Image = img6
            Case 6
                'clothes
                gn7.Clear(Color.Transparent)
                ' Clothes files use a one-letter prefix: a ClothesScroll.Value of 4 loads c5.png.
                Dim pic As New Bitmap(resourcesPath + "/clothes/c" + CStr(ClothesScroll.Value + 1) + ".png")

                gn7.DrawImage(pic, 0, 0, 96, 96)
                clocolorpreview.Image = img7

                Dim matrix7 As Single()() = New Single(4)() {New Single() {CSng(Form3.R1.Text), CSng(Form3.G1.Text), CSng(Form3.B1.Text), 0, 0}, New Single() {CSng(Form3.R2.Text), CSng(Form3.G2.Text), CSng(Form3.B2.Text), 0, 0}, New Single() {CSng(Form3.R3.Text), CSng(Form3.G3.Text), CSng(Form3.B3.Text), 0, 0}, New Single() {CSng(Form3.A1.Text), CSng(Form3.A2.Text), CSng(Form3.A3.Text), CSng(Form3.TA.Text), 0}, New Single() {0, 0, 0, 0, 1}}
                Dim cgm7 As New System.Drawing.Imaging.ColorMatrix(matrix7)
                Dim condGC7 As New System.Drawing.Imaging.ImageAttributes()
                condGC7.SetColorMatrix(cgm7)

                gn7.DrawImage(img7, New Rectangle(0, 0, 96, 96), 0, 0, 96, 96, GraphicsUnit.Pixel, condGC7)
                clocolorpreview.Image = img7
            Case 7
                'hat
                gn8.Clear(Color.Transparent)
                ' The hat layer draws hatN.png chosen by hatScroll into gn8.
                Dim pic As New Bitmap(resourcesPath + "/hat/hat" + CStr(hatScroll.Value + 1) + ".png")

                gn8.DrawImage(pic, 0, 0, 96, 96)
                hatcolorpreview.Image = img8

                Dim matrix8 As Single()() = New Single(4)() {New Single() {CSng(Form3.R1.Text), CSng(Form3.G1.Text), CSng(Form3.B1.Text), 0, 0}, New Single() {CSng(Form3.R2.Text), CSng(Form3.G2.Text), CSng(Form3.B2.Text), 0, 0}, New Single() {CSng(Form3.R3.Text), CSng(Form3.G3.Text), CSng(Form3.B3.Text), 0, 0}, New Single() {CSng(Form3.A1.Text), CSng(Form3.A2.Text), CSng(Form3.A3.Text), CSng(Form3.TA.Text), 0}, New Single() {0, 0, 0, 0, 1}}
                Dim cgm8 As New System.Drawing.Imaging.ColorMatrix(matrix8)
                Dim condGC8 As New System.Drawing.Imaging.ImageAttributes()
                condGC8.SetColorMatrix(cgm8)

                gn8.DrawImage(img8, New Rectangle(0, 0, 96, 96), 0, 0, 96, 96, GraphicsUnit.Pixel, condGC8)
                hatcolorpreview.Image = img8
            Case 8
                'base
                gn9.Clear(Color.Transparent)
                ' The base branch reads no scrollbar and always loads base1.png, so only its tint
                ' can change between calls.
                Dim pic As New Bitmap(resourcesPath + "Bases/base1.png")

                gn9.DrawImage(pic, 0, 0, 96, 96)
                basecolorpreview.Image = img9

                ' This is the same thirteen-value matrix as in the other branches, so the base
                ' takes the same tint the other layers would get from the current Form3 entries.
                Dim matrix9 As Single()() = New Single(4)() {New Single() {CSng(Form3.R1.Text), CSng(Form3.G1.Text), CSng(Form3.B1.Text), 0, 0}, New Single() {CSng(Form3.R2.Text), CSng(Form3.G2.Text), CSng(Form3.B2.Text), 0, 0}, New Single() {CSng(Form3.R3.Text), CSng(Form3.G3.Text), CSng(Form3.B3.Text), 0, 0}, New Single() {CSng(Form3.A1.Text), CSng(Form3.A2.Text), CSng(Form3.A3.Text), CSng(Form3.TA.Text), 0}, New Single() {0, 0, 0, 0, 1}}
                Dim cgm9 As New System.Drawing.Imaging.ColorMatrix(matrix9)
                Dim condGC9 As New System.Drawing.Imaging.ImageAttributes()
                condGC9.SetColorMatrix(cgm9)

                ' After this draw, img9 holds the tinted base, and the next line puts it back into
                ' basecolorpreview. The earlier assignment showed the base before tinting.
                gn9.DrawImage(img9, New Rectangle(0, 0, 96, 96), 0, 0, 96, 96, GraphicsUnit.Pixel, condGC9)
                basecolorpreview.Image = img9

        End Select
    End Sub

End Class
