' Builds and refreshes a layered character preview from form controls: the hat scroll bar redraws
' the hat layer into the shared gn8 surface, and the eight visibility toggles swap their own icon.
' After each change, cmdprev.PerformClick() is called so the preview is regenerated. Form1_Load
' sets a random timer interval, places the loading panel and runs several button handlers to build
' the first image. It then attaches tooltips under On Error handling. Other handlers open Form2,
' Form3, Form4 or the save panel, passing the current PictureBox1 image where a preview is needed.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "Declarations"
    

#End Region

    Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Save_Panel.Show()
        ' The save panel preview gets the composite image currently in PictureBox1, so it matches
        ' what the main preview shows.
        Xpreview.BackgroundImage = PictureBox1.Image

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form4.Show()
    End Sub

    Private Sub hatScroll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hatScroll.Scroll

    End Sub

    Private Sub hatScroll_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hatScroll.ValueChanged
        ' The hat layer is wiped to transparent first, so transparent areas of the new hat don't
        ' show pixels left from the previous one.
        gn8.Clear(Color.Transparent)
        ' The scroll value is zero-based but hat files are numbered from 1, so value 0 loads
        ' hat1.png and value 4 loads hat5.png. The Bitmap constructor throws if that file does not
        ' exist.
        Dim hatz As New Bitmap(resourcesPath & "/hat/hat" & hatScroll.Value + 1 & ".png")
        ' Every hat is scaled into a 96 by 96 box at the origin, whatever its source size.
        gn8.DrawImage(hatz, 0, 0, 96, 96)
        hatcolorpreview.Image = _Hat
        ' Clicking the preview button rebuilds the composite so the new hat appears straight away.
        cmdprev.PerformClick()

    End Sub

    ''' <summary>
    ''' The icon shows the toggle's state, see when checked and none when cleared, and the preview
    ''' is then rebuilt. v2 to v8 follow the same pattern for their own layers.
    ''' </summary>
    Private Sub v1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles v1.CheckedChanged
        If v1.Checked = True Then
            v1.BackgroundImage = My.Resources.see

        Else
            v1.BackgroundImage = My.Resources.none
        End If
        cmdprev.PerformClick()
    End Sub

    Private Sub v2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles v2.CheckedChanged
        If v2.Checked = True Then
            v2.BackgroundImage = My.Resources.see

        Else
            v2.BackgroundImage = My.Resources.none
        End If
        cmdprev.PerformClick()
    End Sub

    Private Sub v3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles v3.CheckedChanged
        If v3.Checked = True Then
            v3.BackgroundImage = My.Resources.see

        Else
            v3.BackgroundImage = My.Resources.none
        End If
        cmdprev.PerformClick()
    End Sub

    Private Sub v4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles v4.CheckedChanged
        If v4.Checked = True Then
            v4.BackgroundImage = My.Resources.see

        Else
            v4.BackgroundImage = My.Resources.none
        End If
        cmdprev.PerformClick()
    End Sub

    Private Sub v5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles v5.CheckedChanged
        If v5.Checked = True Then
            v5.BackgroundImage = My.Resources.see

        Else
            v5.BackgroundImage = My.Resources.none
        End If
        cmdprev.PerformClick()
    End Sub

    Private Sub v6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles v6.CheckedChanged
        If v6.Checked = True Then
            v6.BackgroundImage = My.Resources.see

        Else
            v6.BackgroundImage = My.Resources.none
        End If
        cmdprev.PerformClick()
    End Sub

    Private Sub v7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles v7.CheckedChanged
        If v7.Checked = True Then
            v7.BackgroundImage = My.Resources.see

        Else
            v7.BackgroundImage = My.Resources.none
        End If
        cmdprev.PerformClick()
    End Sub

    Private Sub v8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles v8.CheckedChanged
        If v8.Checked = True Then
            v8.BackgroundImage = My.Resources.see

        Else
            v8.BackgroundImage = My.Resources.none
        End If
        cmdprev.PerformClick()
    End Sub

    Private Sub Unmax_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Each time it runs, the form is forced back to 527 by 470-plus size; it has no Handles
        ' clause, so it runs only if attached with AddHandler.
        Me.Width = 527
        Me.Height = 480
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form2.Show()
        Form2.PictureBox1.BackgroundImage = PictureBox1.Image
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Randomize seeds Rnd from the system timer, so the interval differs between runs.
        Randomize()
        ' Int(9 * Rnd()) + 1 gives 1 to 9, so the interval is a multiple of 7 from 7 to 63 ms; a
        ' Timer refuses 0. For example, Rnd() = 0.55 gives 5 * 7 = 35.
        Dim iValue As Integer = CInt(Int(9 * Rnd())) + 1
        iValue = iValue * 7
        TimerRun.Interval = iValue
        loadPanel.Left = 1
        loadPanel.Top = -3
        ' These simulated clicks run their handlers before On Error is set, so an error inside
        ' them is not caught by ErrX. Button1's handler runs twice in a row.
        hairEdit.PerformClick()
        Button9.PerformClick()
        Button1.PerformClick()
        Button1.PerformClick()
        ' From here on, an error in any SetToolTip call jumps to ErrX, and the tooltips after it
        ' are skipped.
        On Error GoTo ErrX
        ToolTip.SetToolTip(BaseEdit, "Edit/Modify this Layer Color")
        ToolTip.SetToolTip(hairEdit, "Edit/Modify this Layer Color")
        ToolTip.SetToolTip(lipsEdit, "Edit/Modify this Layer Color")
        ToolTip.SetToolTip(eyesEdit, "Edit/Modify this Layer Color")
        ToolTip.SetToolTip(NoseEdit, "Edit/Modify this Layer Color")
        ToolTip.SetToolTip(clothesEdit, "Edit/Modify this Layer Color")
        ToolTip.SetToolTip(exrasEdit, "Edit/Modify this Layer Color")
        ToolTip.SetToolTip(hatEdit, "Edit/Modify this Layer Color")


        ToolTip.SetToolTip(browEdit, "Edit/Modify this Layer Color")

        ToolTip.SetToolTip(v1, "Show/Hide This Layer")
        ToolTip.SetToolTip(v2, "Show/Hide This Layer")
        ToolTip.SetToolTip(v3, "Show/Hide This Layer")
        ToolTip.SetToolTip(v4, "Show/Hide This Layer")
        ToolTip.SetToolTip(v5, "Show/Hide This Layer")
        ToolTip.SetToolTip(v6, "Show/Hide This Layer")
        ToolTip.SetToolTip(v7, "Show/Hide This Layer")
        ToolTip.SetToolTip(v8, "Show/Hide This Layer")
        ToolTip.SetToolTip(SetFront, "Add additional layer, e.g adding borders.")
        ToolTip.SetToolTip(cmdSetBG, "Add Background")
        ToolTip.SetToolTip(cmdColorize, "Modify layer Colors")
        ToolTip.SetToolTip(Button5, "Zoom in/out for bigger preview.")
        ToolTip.SetToolTip(Button1, "Lets test your chances.")
' Normal flow also falls through to this label. Err.Number is then 0, so a message box appears
' only if an error actually happened.
ErrX:
        If Err.Number <> 0 Then
            MsgBox(CStr(Err.Number) & " " & Err.Description)


        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Form3.Show()
        ' Focus brings Form3 to the front even when it was already open.
        Form3.Focus()
    End Sub

    Private Sub cmdRMAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRMAP.Click
        ' Remapping of layer colours is handed to recolor.
        recolor()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub hcolorPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hcolorPreview.Click

    End Sub

    Private Sub hairScroll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hairScroll.Scroll

    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
