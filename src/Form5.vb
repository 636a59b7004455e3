''' <summary>
''' Builds an image path from dvmei, fdmei and sgzukei(i), shows it in Label1, and displays that
''' image.
''' </summary>
Public Class Form5
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        sgfile = dvmei & ":\KCAI_SDATA\" & fdmei & "\" & sgzukei(i)
        Label1.Text = sgfile
        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        Dim oldImage = PictureBox1.Image
        PictureBox1.Image = Image.FromFile(sgfile)
        ' The old image is disposed only after the swap, so the PictureBox never draws a disposed
        ' image.
        oldImage?.Dispose()
    End Sub
End Class
