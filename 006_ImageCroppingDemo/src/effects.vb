Public Class effects
    Dim workBmp As Bitmap
    Dim selstrt As Point
    Dim selrect As Rectangle

    Public Sub New()
        InitializeComponent()
        AddHandler Button_crop.Click, AddressOf Button_Crop_Click
    End Sub

    Private Sub effects_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Panel1.AutoScroll = True
        Panel1.BackColor = Color.White
        Panel1.BorderStyle = BorderStyle.FixedSingle
        ' Fixing the size makes the panel scroll instead of growing when an image is larger.
        Panel1.MaximumSize = Panel1.Size
        PictureBox1.Size = Panel1.ClientSize
        PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize
        PictureBox1.BackColor = Color.Transparent
    End Sub

    Private Sub Button_Open_Click(sender As Object, e As EventArgs) Handles button_Open.Click
        Dim openDialog As OpenFileDialog = New OpenFileDialog
        openDialog.Title = "Open Image..."
        openDialog.Multiselect = False
        openDialog.Filter = "Image Files|*.jpg;*.bmp;*.png;*.gif"
        If openDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The image is read from a copy in memory, so the file stays free to be saved over, and
            ' the image shown before is disposed once it is replaced.
            Dim shown As Image = PictureBox1.Image
            PictureBox1.Image = Bitmap.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(openDialog.FileName)))
            shown?.Dispose()
            TextBox_Width.Text = PictureBox1.Image.Width.ToString
            TextBox_Height.Text = PictureBox1.Image.Height.ToString
        End If
    End Sub

    Private Sub Button_SaveAs_Click(sender As Object, e As EventArgs) Handles button_saveas.Click
        If Not PictureBox1.Image Is Nothing Then
            Dim saveDialog As SaveFileDialog = New SaveFileDialog
            saveDialog.Title = "Save Image..."
            saveDialog.FileName = "Untitled"
            saveDialog.Filter = "Jpg|*.jpg|Bmp|*.bmp|Png|*.png|Gif|*.gif"
            If saveDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' FilterIndex starts at 1 and follows the filter order above. The format comes
                ' from the chosen filter, not from the typed extension.
                Select Case saveDialog.FilterIndex
                    Case 1
                        PictureBox1.Image.Save(saveDialog.FileName, Imaging.ImageFormat.Jpeg)
                    Case 2
                        PictureBox1.Image.Save(saveDialog.FileName, Imaging.ImageFormat.Bmp)
                    Case 3
                        PictureBox1.Image.Save(saveDialog.FileName, Imaging.ImageFormat.Png)
                    Case Else
                        PictureBox1.Image.Save(saveDialog.FileName, Imaging.ImageFormat.Gif)
                End Select
            End If
        End If
    End Sub

    Private Sub Button_Rotate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles button_Rotate.Click
        If Not PictureBox1.Image Is Nothing Then
            ' RotateFlip changes the image in place, so the box does not repaint until Refresh is
            ' called below.
            PictureBox1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)

            ' A quarter turn swaps width and height, so the box is resized to match. For example,
            ' 800x600 becomes 600x800.
            PictureBox1.Size = New Size(PictureBox1.Image.Width, PictureBox1.Image.Height)

            PictureBox1.Refresh()
            TextBox_Width.Text = PictureBox1.Image.Width.ToString
            TextBox_Height.Text = PictureBox1.Image.Height.ToString
        End If
    End Sub

    Private Sub Button_FlipH_Click(sender As Object, e As EventArgs) Handles Button_fliph.Click
        If Not PictureBox1.Image Is Nothing Then
            PictureBox1.Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
            PictureBox1.Refresh()
        End If
    End Sub

    Private Sub Button_FlipV_Click(sender As Object, e As EventArgs) Handles Button_flipv.Click
        If Not PictureBox1.Image Is Nothing Then
            ' Rotating a half turn and then mirroring across gives the same result as a plain
            ' up-and-down mirror.
            PictureBox1.Image.RotateFlip(RotateFlipType.Rotate180FlipX)
            PictureBox1.Refresh()
        End If
    End Sub

    Private Sub Button_Resize_Click(sender As Object, e As EventArgs) Handles Button_resize.Click
        Dim h, w As Integer
        ' TryParse leaves the value at 0 for text such as "w", so the check below skips the
        ' resize.
        Integer.TryParse(TextBox_Width.Text, w)
        Integer.TryParse(TextBox_Height.Text, h)
        If w > 0 And h > 0 AndAlso PictureBox1.Image IsNot Nothing Then
            ' The whole image is scaled to exactly w by h without keeping its proportions. The
            ' result is kept in workBmp so closing can dispose it; the image it replaces is disposed.
            Dim shown As Image = PictureBox1.Image
            workBmp = New Bitmap(PictureBox1.Image, w, h)
            PictureBox1.Image = workBmp
            shown.Dispose()
        End If
    End Sub

    Private Sub Button_Crop_Click(sender As Object, e As EventArgs)
        If PictureBox1.Image Is Nothing Then Return
        ' The image is shown at its own size from the box's corner, so the selection is in image
        ' pixels; any part of it beyond the image is left out.
        Dim area As Rectangle = Rectangle.Intersect(selrect, New Rectangle(Point.Empty, PictureBox1.Image.Size))
        If area.Width > 0 And area.Height > 0 Then
            ' The crop is kept in workBmp, as Resize does, so closing can dispose it.
            workBmp = CType(PictureBox1.Image, Bitmap).Clone(area, PictureBox1.Image.PixelFormat)
            PictureBox1.Image = workBmp
            TextBox_Width.Text = workBmp.Width.ToString
            TextBox_Height.Text = workBmp.Height.ToString
            selrect = Rectangle.Empty
        End If
    End Sub

    Private Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        If e.Button = MouseButtons.Left Then
            selstrt = e.Location
        End If
    End Sub

    Private Sub PictureBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseMove
        If e.Button = MouseButtons.Left Then
            ' The selection runs from where the button went down to the pointer, in either direction.
            selrect = New Rectangle(Math.Min(selstrt.X, e.X), Math.Min(selstrt.Y, e.Y), Math.Abs(e.X - selstrt.X), Math.Abs(e.Y - selstrt.Y))
            PictureBox1.Invalidate()
        End If
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If selrect.Width > 0 And selrect.Height > 0 Then
            e.Graphics.DrawRectangle(Pens.Red, selrect)
        End If
    End Sub

    Private Sub effects_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not workBmp Is Nothing Then
            workBmp.Dispose()
        End If
    End Sub

End Class
