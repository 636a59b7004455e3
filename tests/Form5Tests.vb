''' <summary>
''' Sets the shared Module1 fields directly rather than through Main, then clicks Button1 on Form5
''' and checks the label path and zoomed image.
''' </summary>
Public Class Form5Tests
    <Fact>
    Public Sub ZoomShowsChosenFigureAndItsPath()
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Directory.SetCurrentDirectory(dir)
        ' The two bitmaps have different sizes so the image assertion can tell which file was
        ' loaded.
        Using a As New Bitmap(30, 10), b As New Bitmap(20, 40)
            a.Save("T:\KCAI_SDATA\zukei\a.png", Imaging.ImageFormat.Png)
            b.Save("T:\KCAI_SDATA\zukei\b.png", Imaging.ImageFormat.Png)
        End Using
        dvmei = "T"
        fdmei = "zukei"
        sgzukei = {"a.png", "b.png"}
        ' With i = 1, the test expects the second entry, b.png, which the 20x40 size check
        ' confirms.
        i = 1
        Using f As New Form5
            f.Show()
            f.Button1.PerformClick()
            Assert.Equal("T:\KCAI_SDATA\zukei\b.png", f.Label1.Text)
            Assert.Equal(New Size(20, 40), f.PictureBox1.Image.Size)
            Assert.Equal(PictureBoxSizeMode.Zoom, f.PictureBox1.SizeMode)
        End Using
    End Sub
End Class
