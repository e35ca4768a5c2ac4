''' <summary>
''' Shows the program's title and full version number in lblInfo as soon as the form loads.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblInfo.Text = My.Application.Info.Title & " " & My.Application.Info.Version.ToString()
    End Sub
End Class
