Imports System.Drawing
Imports Xunit
Imports SaveourEarth

Public Class SaveourEarthTests

    <Fact>
    Public Sub InstructionsWindowShowsPicturesCaptionsAndDividingLine()
        Using form As New InstructionsForm()
            form.Show()
            Assert.NotNull(form.PictureBox1.Image)
            Assert.NotNull(form.PictureBox2.Image)
            Assert.Equal("Move the Shooter", form.Label1.Text)
            Assert.Equal("Shoot the Invaders", form.Label2.Text)
            ' Capture pumps pending messages, then copies the form's client area off the display,
            ' so the pixels actually drawn are checked.
            Using shot = Screen.Capture(form)
                ' Scans the vertical middle of PictureBox1 from its right edge up to, but not
                ' including, PictureBox2's left edge; one pure black pixel is enough to pass.
                Dim y = form.PictureBox1.Top + form.PictureBox1.Height \ 2
                Dim line = Enumerable.Range(form.PictureBox1.Right, form.PictureBox2.Left - form.PictureBox1.Right).
                    Where(Function(x) shot.GetPixel(x, y).ToArgb() = Color.Black.ToArgb())
                Assert.NotEmpty(line)
            End Using
        End Using
    End Sub
End Class
