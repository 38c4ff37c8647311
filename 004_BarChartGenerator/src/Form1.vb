Imports System.Drawing.Drawing2D
Public Class Form1
    Dim myBrush As HatchBrush
    Dim G As Graphics
    Dim chart As Bitmap


    Public Sub New()
        InitializeComponent()
        Me.BackColor = Color.White
        ' The bars are drawn on a picture of the window, which Paint puts on the window each time.
        chart = New Bitmap(Me.ClientSize.Width, Me.ClientSize.Height)
        G = Graphics.FromImage(chart)
    End Sub

    ''' <summary>
    ''' Draws each bar on the chart picture and has the window repaint it; bars are 30 wide on a 50-pixel pitch.
    ''' </summary>
    Private Sub DrawGraphic()
        ' An empty or non-numeric box reads as 0, so its bar is left out.
        Single.TryParse(TextBox1.Text, p1)
        Single.TryParse(TextBox2.Text, p2)
        Single.TryParse(TextBox3.Text, p3)
        Single.TryParse(TextBox4.Text, p4)
        Single.TryParse(TextBox5.Text, p5)


        ' The bars of the last Generate are cleared first.
        G.Clear(Color.Transparent)
        myBrush = New HatchBrush(HatchStyle.DashedDownwardDiagonal, Color.White, _
                                  Color.Red)
        ' Top is 250 minus the value, so bars end on the baseline: 100 fills y 150 to 250.
        G.FillRectangle(myBrush, 70, 250 - p1, 30, p1)
        myBrush.Dispose()


        myBrush = New HatchBrush(HatchStyle.DarkUpwardDiagonal, Color.White, _
                                 Color.Blue)
        G.FillRectangle(myBrush, 120, 250 - p2, 30, p2)
        myBrush.Dispose()


        myBrush = New HatchBrush(HatchStyle.DiagonalCross, Color.White, _
                                  Color.Green)
        G.FillRectangle(myBrush, 170, 250 - p3, 30, p3)
        myBrush.Dispose()


        myBrush = New HatchBrush(HatchStyle.DashedDownwardDiagonal, Color.White, _
                                  Color.Lime)
        G.FillRectangle(myBrush, 220, 250 - p4, 30, p4)
        myBrush.Dispose()


        myBrush = New HatchBrush(HatchStyle.DarkUpwardDiagonal, Color.White, _
                                Color.Red)

        G.FillRectangle(myBrush, 270, 250 - p5, 30, p5)
        myBrush.Dispose()
        ' Drawn last so it covers bar bottoms; x 50 to 320 spans all five.
        Using linePen As New Pen(Color.Black, 2)
            G.DrawLine(linePen, New Point(50, 250), New Point(320, 250))
        End Using
        Me.Invalidate()


    End Sub

    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawImage(chart, 0, 0)

    End Sub
    Private p1 As Single, p2 As Single, p3 As Single, p4 As Single, p5 As Single
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DrawGraphic()
    End Sub

End Class
