' Lets the user set per-channel factors for a color adjustment on the main form. Each slider's
' ValueChanged handler turns the slider's integer position into a decimal factor, writes it to a
' matching text control, and then clicks Form1's cmdRMAP and cmdprev buttons in that order so the
' main form reacts. Only the cR, cG and cB handlers map past 10, up to 3; every other handler
' stops at 1. Revert redraws the chosen hair base image into a 96×96 bitmap that Form1's
' hcolorPreview then shows. Form1 is reached through its default instance, so this dialog and the
' main form share that one object.
Imports System.ComponentModel

Public Class Form3
    ''' <summary>
    ''' Canvas for Revert's output. Its 96 by 96 size is the area the base image is scaled into.
    ''' </summary>
    Dim Result As New Bitmap(96, 96)
    Dim Result2 As New Bitmap(96, 96)
    Dim g As Graphics = Graphics.FromImage(Result)
    Dim gg As Graphics = Graphics.FromImage(Result)
    ''' <summary>
    ''' Root of the resource folder next to the executable. Revert appends "Bases/hair", a number
    ''' and ".png" to it.
    ''' </summary>
    Dim resourcesPath As String = Application.StartupPath & "/res/"
    ''' <summary>
    ''' Holds a reference to Result, not a copy. Assigning it to Form1's preview therefore hands
    ''' over the same bitmap that g paints on.
    ''' </summary>
    Dim img As Image = Result

    Dim bm As New Bitmap(96, 96)
    Dim gn As Graphics = Graphics.FromImage(bm)


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cR_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cR.Scroll

    End Sub

    Private Sub cR_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cR.Validating

    End Sub

    ''' <summary>
    ''' Maps slider position to a factor. Positions 0 to 10 give tenths (7 gives 0.7), while 11 and
    ''' 12 jump to 2 and 3, so the top of the range rises by 1 per step instead of 0.1. A position
    ''' outside 0 to 12 matches no case and leaves R1's previous text. The number becomes text by
    ''' implicit conversion, which uses the current culture's decimal separator.
    ''' </summary>
    Private Sub cR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cR.ValueChanged


        Select Case cR.Value
            Case 0
                R1.Text = 0
            Case 1
                R1.Text = 0.1
            Case 2
                R1.Text = 0.2
            Case 3
                R1.Text = 0.3
            Case 4
                R1.Text = 0.4
            Case 5
                R1.Text = 0.5
            Case 6
                R1.Text = 0.6
            Case 7
                R1.Text = 0.7
            Case 8
                R1.Text = 0.8
            Case 9
                R1.Text = 0.9
            Case 10
                R1.Text = 1
            Case 11
                R1.Text = 2
            Case 12
                R1.Text = 3
        End Select


        ' Runs after R1 is updated, so the new text is already in place when Form1's click
        ' handlers run. cmdRMAP is clicked before cmdprev, and the same pair ends every
        ' ValueChanged handler in this form.
        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()

    End Sub

    Private Sub ccG_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccG.Scroll

    End Sub

    ''' <summary>
    ''' Uses the same tenths mapping as cR but stops at 10, so this factor is at most 1 (position 4
    ''' gives 0.4). Positions above 10 leave G2 unchanged.
    ''' </summary>
    Private Sub ccG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccG.ValueChanged

        Select Case ccG.Value
            Case 0
                G2.Text = 0
            Case 1
                G2.Text = 0.1
            Case 2
                G2.Text = 0.2
            Case 3
                G2.Text = 0.3
            Case 4
                G2.Text = 0.4
            Case 5
                G2.Text = 0.5
            Case 6
                G2.Text = 0.6
            Case 7
                G2.Text = 0.7
            Case 8
                G2.Text = 0.8
            Case 9
                G2.Text = 0.9
            Case 10
                G2.Text = 1
        End Select

        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()


    End Sub

    ''' <summary>
    ''' Fills R2, which together with G2 and B2 forms a group capped at 1.
    ''' </summary>
    Private Sub ccR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ccR.ValueChanged

        Select Case ccR.Value
            Case 0
                R2.Text = 0
            Case 1
                R2.Text = 0.1
            Case 2
                R2.Text = 0.2
            Case 3
                R2.Text = 0.3
            Case 4
                R2.Text = 0.4
            Case 5
                R2.Text = 0.5
            Case 6
                R2.Text = 0.6
            Case 7
                R2.Text = 0.7
            Case 8
                R2.Text = 0.8
            Case 9
                R2.Text = 0.9
            Case 10
                R2.Text = 1

        End Select

        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()


    End Sub

    ''' <summary>
    ''' Like cR, this reaches 2 and 3 at positions 11 and 12. G1, R1 and B1 are the only factors
    ''' here that can exceed 1.
    ''' </summary>
    Private Sub cG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cG.ValueChanged

        Select Case cG.Value
            Case 0
                G1.Text = 0
            Case 1
                G1.Text = 0.1
            Case 2
                G1.Text = 0.2
            Case 3
                G1.Text = 0.3
            Case 4
                G1.Text = 0.4
            Case 5
                G1.Text = 0.5
            Case 6
                G1.Text = 0.6
            Case 7
                G1.Text = 0.7
            Case 8
                G1.Text = 0.8
            Case 9
                G1.Text = 0.9
            Case 10
                G1.Text = 1
            Case 11
                G1.Text = 2
            Case 12
                G1.Text = 3
        End Select

        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()


    End Sub

    ''' <summary>
    ''' Completes the R2, G2, B2 group with the same 0 to 1 mapping.
    ''' </summary>
    Private Sub ccB_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ccB.ValueChanged

        Select Case ccB.Value
            Case 0
                B2.Text = 0
            Case 1
                B2.Text = 0.1
            Case 2
                B2.Text = 0.2
            Case 3
                B2.Text = 0.3
            Case 4
                B2.Text = 0.4
            Case 5
                B2.Text = 0.5
            Case 6
                B2.Text = 0.6
            Case 7
                B2.Text = 0.7
            Case 8
                B2.Text = 0.8
            Case 9
                B2.Text = 0.9
            Case 10
                B2.Text = 1
        End Select

        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()


    End Sub

    Private Sub cw1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub cw2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Last of the three factors that can reach 3. Position 12 writes 3 to B1 before Form1's
    ''' buttons are clicked.
    ''' </summary>
    Private Sub cB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cB.ValueChanged

        Select Case cB.Value
            Case 0
                B1.Text = 0
            Case 1
                B1.Text = 0.1
            Case 2
                B1.Text = 0.2
            Case 3
                B1.Text = 0.3
            Case 4
                B1.Text = 0.4
            Case 5
                B1.Text = 0.5
            Case 6
                B1.Text = 0.6
            Case 7
                B1.Text = 0.7
            Case 8
                B1.Text = 0.8
            Case 9
                B1.Text = 0.9
            Case 10
                B1.Text = 1
            Case 11
                B1.Text = 2
            Case 12
                B1.Text = 3

        End Select
        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()

    End Sub

    ''' <summary>
    ''' Only closes the dialog. Nothing is reset and no extra click is sent to Form1 here.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click

        Close()

    End Sub


    ''' <summary>
    ''' Setting cTA to 10 raises cTA_ValueChanged whenever the value actually changes. In that case
    ''' TA shows 1 and Form1's two buttons are clicked once as the dialog opens.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cTA.Value = 10
        ToolTip.SetToolTip(Me.cTA, "Setting 0 will show the original color, 1 shows the modified color")

    End Sub

    ''' <summary>
    ''' Rebuilds the preview from the unmodified base image. The canvas is cleared to transparent
    ''' first so earlier pixels don't show through the transparent parts of the new image.
    ''' </summary>
    Sub Revert()

        g.Clear(Color.Transparent)

        ' Addition binds tighter than &, so the number in the path is hairScroll.Value + 1; a
        ' value of 0 loads res/Bases/hair1.png. If the file can't be loaded, the Bitmap
        ' constructor throws after the clear, leaving Result empty. This local bm hides the field
        ' of the same name.
        Dim bm As New Bitmap(resourcesPath & "Bases/hair" & Form1.hairScroll.Value + 1 & ".png")

        ' Scales the loaded image to fill the 96 by 96 canvas, whatever the file's own size.
        g.DrawImage(bm, 0, 0, 96, 96)

        Form1.hcolorPreview.Image = img

    End Sub

    ''' <summary>
    ''' R3, G3 and B3 form a third group that uses the plain tenths mapping, so none of them goes
    ''' above 1.
    ''' </summary>
    Private Sub cccR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cccR.ValueChanged

        Select Case cccR.Value

            Case 0
                R3.Text = 0
            Case 1
                R3.Text = 0.1
            Case 2
                R3.Text = 0.2
            Case 3
                R3.Text = 0.3
            Case 4
                R3.Text = 0.4
            Case 5
                R3.Text = 0.5
            Case 6
                R3.Text = 0.6
            Case 7
                R3.Text = 0.7
            Case 8
                R3.Text = 0.8
            Case 9
                R3.Text = 0.9
            Case 10
                R3.Text = 1

        End Select

        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()


    End Sub

    Private Sub cccG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cccG.ValueChanged
        Select Case cccG.Value

            Case 0
                G3.Text = 0
            Case 1
                G3.Text = 0.1
            Case 2
                G3.Text = 0.2
            Case 3
                G3.Text = 0.3
            Case 4
                G3.Text = 0.4
            Case 5
                G3.Text = 0.5
            Case 6
                G3.Text = 0.6
            Case 7
                G3.Text = 0.7
            Case 8
                G3.Text = 0.8
            Case 9
                G3.Text = 0.9
            Case 10
                G3.Text = 1

        End Select

        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()
    End Sub

    Private Sub cccB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cccB.ValueChanged
        Select Case cccB.Value

            Case 0
                B3.Text = 0
            Case 1
                B3.Text = 0.1
            Case 2
                B3.Text = 0.2
            Case 3
                B3.Text = 0.3
            Case 4
                B3.Text = 0.4
            Case 5
                B3.Text = 0.5
            Case 6
                B3.Text = 0.6
            Case 7
                B3.Text = 0.7
            Case 8
                B3.Text = 0.8
            Case 9
                B3.Text = 0.9
            Case 10
                B3.Text = 1

        End Select

        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()

    End Sub

    Private Sub cAR_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cAR.Scroll


    End Sub

    ''' <summary>
    ''' A1 to A3 use the same tenths mapping. Position 10 is the highest handled and gives 1;
    ''' anything above leaves the text as it was.
    ''' </summary>
    Private Sub cAR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cAR.ValueChanged
        Select Case cAR.Value
            Case 0
                A1.Text = 0
            Case 1
                A1.Text = 0.1
            Case 2
                A1.Text = 0.2
            Case 3
                A1.Text = 0.3
            Case 4
                A1.Text = 0.4
            Case 5
                A1.Text = 0.5
            Case 6
                A1.Text = 0.6
            Case 7
                A1.Text = 0.7
            Case 8
                A1.Text = 0.8
            Case 9
                A1.Text = 0.9
            Case 10
                A1.Text = 1

        End Select

        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()

    End Sub

    Private Sub cAG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cAG.ValueChanged
        Select Case cAG.Value
            Case 0
                A2.Text = 0
            Case 1
                A2.Text = 0.1
            Case 2
                A2.Text = 0.2
            Case 3
                A2.Text = 0.3
            Case 4
                A2.Text = 0.4
            Case 5
                A2.Text = 0.5
            Case 6
                A2.Text = 0.6
            Case 7
                A2.Text = 0.7
            Case 8
                A2.Text = 0.8
            Case 9
                A2.Text = 0.9
            Case 10
                A2.Text = 1

        End Select

        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()

    End Sub

    Private Sub cAB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cAB.ValueChanged
        Select Case cAB.Value

            Case 0
                A3.Text = 0
            Case 1
                A3.Text = 0.1
            Case 2
                A3.Text = 0.2
            Case 3
                A3.Text = 0.3
            Case 4
                A3.Text = 0.4
            Case 5
                A3.Text = 0.5
            Case 6
                A3.Text = 0.6
            Case 7
                A3.Text = 0.7
            Case 8
                A3.Text = 0.8
            Case 9
                A3.Text = 0.9
            Case 10
                A3.Text = 1

        End Select

        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()

    End Sub

    ''' <summary>
    ''' According to the tooltip set in Load, a TA of 0 shows the original color and 1 the modified
    ''' one. Positions 1 to 9 give the tenths between them; for example, 5 gives 0.5.
    ''' </summary>
    Private Sub cTA_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cTA.ValueChanged

        Select Case cTA.Value

            Case 0
                TA.Text = 0
            Case 1
                TA.Text = 0.1
            Case 2
                TA.Text = 0.2
            Case 3
                TA.Text = 0.3
            Case 4
                TA.Text = 0.4
            Case 5
                TA.Text = 0.5
            Case 6
                TA.Text = 0.6
            Case 7
                TA.Text = 0.7
            Case 8
                TA.Text = 0.8
            Case 9
                TA.Text = 0.9
            Case 10
                TA.Text = 1

        End Select


        Form1.cmdRMAP.PerformClick()
        Form1.cmdprev.PerformClick()

    End Sub

    ''' <summary>
    ''' The Scroll handlers are empty. All the work happens in the ValueChanged handlers above.
    ''' </summary>
    Private Sub cG_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles cG.Scroll

    End Sub

    Private Sub cB_Scroll(sender As Object, e As EventArgs) Handles cB.Scroll

    End Sub

    Private Sub cTA_Scroll(sender As Object, e As EventArgs) Handles cTA.Scroll

    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs)

    End Sub
End Class
