Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit
Imports ImageCroppingDemo

''' <summary>
''' xUnit builds a new instance for every test, so each test gets its own shown form and its own
''' empty folder under the temp path, and Dispose closes the form and removes the folder with
''' whatever the test saved there.
''' </summary>
Public Class ImageCroppingDemoTests
    Implements IDisposable

    Private ReadOnly form As New effects()
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Public Sub New()
        form.Show()
    End Sub

    ' 200 by 100: red and blue above, green and yellow below. It is indexed, as a GIF is when
    ' opened, since Mono's libgdiplus mishandles flips and turns of drawn 24 and 32 bit bitmaps.
    Private Shared Function Quarters() As Bitmap
        ' The stream is never closed, because a Bitmap read from a stream needs that stream for as
        ' long as the Bitmap lives.
        Dim gif As New MemoryStream()
        Using drawn As New Bitmap(200, 100)
            Using g = Graphics.FromImage(drawn)
                g.FillRectangle(Brushes.Red, 0, 0, 100, 50)
                g.FillRectangle(Brushes.Blue, 100, 0, 100, 50)
                g.FillRectangle(Brushes.Lime, 0, 50, 100, 50)
                g.FillRectangle(Brushes.Yellow, 100, 50, 100, 50)
            End Using
            ' Saving as GIF turns the four colours into a palette image, and reading it back below
            ' yields the indexed bitmap that the tests flip and turn.
            drawn.Save(gif, ImageFormat.Gif)
        End Using
        Return New Bitmap(gif)
    End Function

    Private Function Pixel(x As Integer, y As Integer) As Integer
        Return CType(form.PictureBox1.Image, Bitmap).GetPixel(x, y).ToArgb()
    End Function

    ''' <summary>
    ''' Image size first, then the two text boxes, so "200x100 200x100" means the form's size boxes
    ''' agree with the image it shows.
    ''' </summary>
    Private Function Shown() As String
        Return form.PictureBox1.Image.Width & "x" & form.PictureBox1.Image.Height & " " & form.TextBox_Width.Text & "x" & form.TextBox_Height.Text
    End Function

    ''' <summary>
    ''' OnMouseDown and OnMouseMove are protected on Control, so reflection calls them on
    ''' PictureBox1 to raise the same events a real drag would, in the picture box's own
    ''' coordinates.
    ''' </summary>
    Private Sub Mouse(handler As String, x As Integer, y As Integer)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(form.PictureBox1, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    <Fact>
    Public Sub OpenShowsTheImageAndItsSize()
        Dim file = Path.Combine(folder, "quarters.png")
        Quarters().Save(file, ImageFormat.Png)
        Dialogs.ChooseFile(Sub() form.button_Open.PerformClick(), file)
        Assert.Equal("200x100 200x100", Shown())
        ' The picture box is sized to the image, so picture box and image coordinates match in the
        ' later pixel checks.
        Assert.Equal(form.PictureBox1.Image.Size, form.PictureBox1.Size)
        Assert.Equal(Quarters().GetPixel(0, 0).ToArgb(), Pixel(0, 0))
        ' Opening another image disposes the one shown before.
        Dim first = form.PictureBox1.Image
        Dialogs.ChooseFile(Sub() form.button_Open.PerformClick(), file)
        ' Width on a disposed Image throws ArgumentException, which is how the test sees that the
        ' first image was disposed.
        Assert.Throws(Of ArgumentException)(Function() first.Width)
    End Sub

    <Fact>
    Public Sub CropKeepsTheRegionSelectedWithTheMouse()
        form.PictureBox1.Image = Quarters()
        ' The drag spans x 50 to 150 and y 20 to 80, so the crop should be 150 - 50 = 100 wide and
        ' 80 - 20 = 60 high, and these two pixels should become its corners 0, 0 and 99, 59.
        Dim corners = {Pixel(50, 20), Pixel(149, 79)}
        ' Dragged up and to the left, from 150, 80 to 50, 20.
        Mouse("OnMouseDown", 150, 80)
        Mouse("OnMouseMove", 50, 20)
        ' The blue quarter covers x 100 to 199 and y 0 to 49, so red at 150, 30 can only come from
        ' the outline painted over the image.
        Using shot = Screen.Capture(form.PictureBox1)
            ' The selection's outline crosses the blue quarter at x 150.
            Assert.Equal(Color.Red.ToArgb(), shot.GetPixel(150, 30).ToArgb())
        End Using
        form.Button_crop.PerformClick()
        Assert.Equal("100x60 100x60", Shown())
        Assert.Equal(corners, {Pixel(0, 0), Pixel(99, 59)})
        ' The selection is used up, so a second Crop changes nothing.
        Dim cropped = form.PictureBox1.Image
        form.Button_crop.PerformClick()
        ' Same reference: the second click left the image in place instead of building a new one.
        Assert.Same(cropped, form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub RotateSwapsTheSidesAndFlipsMirror()
        form.PictureBox1.Image = Quarters()
        ' Before any flip, these are the blue and yellow corners.
        Dim topRight = Pixel(199, 0)
        Dim bottomRight = Pixel(199, 99)
        form.Button_fliph.PerformClick()
        Assert.Equal(topRight, Pixel(0, 0))
        ' After the horizontal flip, 0, 99 holds the old 199, 99; the vertical flip brings it up
        ' to 0, 0.
        form.Button_flipv.PerformClick()
        Assert.Equal(bottomRight, Pixel(0, 0))
        form.button_Rotate.PerformClick()
        ' A quarter turn swaps 200 by 100 into 100 by 200, and the size boxes follow.
        Assert.Equal("100x200 100x200", Shown())
    End Sub

    <Fact>
    Public Sub ResizeTakesTheTypedSize()
        form.PictureBox1.Image = Quarters()
        ' With no size typed yet, this first Resize must leave the 200 by 100 image as it is.
        form.Button_resize.PerformClick()
        Assert.Equal(New Size(200, 100), form.PictureBox1.Image.Size)
        form.TextBox_Width.Text = "50"
        form.TextBox_Height.Text = "40"
        form.Button_resize.PerformClick()
        Assert.Equal(New Size(50, 40), form.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub SaveWritesTheFormatOfTheChosenFilter()
        form.PictureBox1.Image = New Bitmap(20, 10)
        ' In the order of the save dialog's filters; ChooseFile takes the index from 1, so index -
        ' 1 picks the format.
        Dim formats = {ImageFormat.Jpeg, ImageFormat.Bmp, ImageFormat.Png, ImageFormat.Gif}
        For index = 1 To 4
            ' The name has no extension, and the search pattern "saved" & index & "*" finds the
            ' file whether or not the form adds one; Single demands exactly one match.
            Dim file = Path.Combine(folder, "saved" & index)
            Dialogs.ChooseFile(Sub() form.button_saveas.PerformClick(), file, index)
            Using saved = Image.FromFile(Directory.GetFiles(folder, "saved" & index & "*").Single())
                ' RawFormat comes from the file's content, so this checks the bytes written, not
                ' the file name.
                Assert.Equal(formats(index - 1), saved.RawFormat)
            End Using
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub
End Class
