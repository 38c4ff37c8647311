Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' What a shown control looks like on the display, read back from the screen.
''' </summary>
Public Module Screen
    Public Function Capture(control As Control) As Bitmap
        Application.DoEvents()
        Dim shot As New Bitmap(control.ClientSize.Width, control.ClientSize.Height)
        Using g = Graphics.FromImage(shot)
            g.CopyFromScreen(control.PointToScreen(Point.Empty), Point.Empty, shot.Size)
        End Using
        Return shot
    End Function

    ''' <summary>
    ''' How many pixels of the area are not white.
    ''' </summary>
    Public Function Coloured(shot As Bitmap, area As Rectangle) As Integer
        Dim count = 0
        For x = area.Left To area.Right - 1
            For y = area.Top To area.Bottom - 1
                If shot.GetPixel(x, y).ToArgb() <> Color.White.ToArgb() Then count += 1
            Next
        Next
        Return count
    End Function
End Module
