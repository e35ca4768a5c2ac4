''' <summary>
''' Dialog that zooms a picture box in 24-pixel steps from two buttons and shows its size in a
''' label, while holding a 96x96 bitmap with a Graphics object that draws into it; its close button
''' hides the form rather than disposing it.
''' </summary>
Public Class Form2
    ' private variables
    Private x As Integer = 96
    Private y As Integer = 96
    Private Result As New Bitmap(96, 96)
    ''' <summary>
    ''' The Graphics is bound to Result when the form is constructed, so drawing through g changes
    ''' that bitmap.
    ''' </summary>
    Private g As Graphics = Graphics.FromImage(Result)

    ' zoom in
    Private Sub zAdd_Click(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles zAdd.Click
        ' Any width under 172 may grow, so a 168-wide box steps to 192 and then stops; height
        ' changes by the same amount.
        If PictureBox1.Width < 172 Then
            PictureBox1.Width += 24
            PictureBox1.Height += 24
        End If
        lblSize.Text = "Size: " & PictureBox1.Width & "x" & PictureBox1.Width
    End Sub

    ' zoom out
    Private Sub zSub_Click(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles zSub.Click
        ' Any width over 48 may shrink, so a 72-wide box steps to 48 and goes no smaller.
        If PictureBox1.Width > 48 Then
            PictureBox1.Width -= 24
            PictureBox1.Height -= 24
        End If
        lblSize.Text = "Size: " & PictureBox1.Width & "x" & PictureBox1.Width
    End Sub

    ' close dialog
    Private Sub Button1_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    ' on form load...
    Private Sub Form2_Load(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
