Imports System.Drawing.Drawing2D
Public Class Form1
    Dim myBrush As HatchBrush
    Dim G As Graphics


    Public Sub New()
        InitializeComponent()
        Me.BackColor = Color.White
        G = Me.CreateGraphics
    End Sub

    ''' <summary>
    ''' Paints each bar straight onto the window; bars are 30 wide on a 50-pixel pitch.
    ''' </summary>
    Private Sub DrawGraphic()
        ' Text converts implicitly to Single; non-numeric text throws here, before any drawing.
        p1 = TextBox1.Text
        p2 = TextBox2.Text
        p3 = TextBox3.Text
        p4 = TextBox4.Text
        p5 = TextBox5.Text


        myBrush = New HatchBrush(HatchStyle.DashedDownwardDiagonal, Color.White, _
                                  Color.Red)
        ' Top is 250 minus the value, so bars end on the baseline: 100 fills y 150 to 250.
        G.FillRectangle(myBrush, CSng(70), CSng(250 - p1), CSng(30), CSng(p1))


        myBrush = New HatchBrush(HatchStyle.DarkUpwardDiagonal, Color.White, _
                                 Color.Blue)
        G.FillRectangle(myBrush, CSng(120), CSng(250 - p2), CSng(30), CSng(p2))


        myBrush = New HatchBrush(HatchStyle.DiagonalCross, Color.White, _
                                  Color.Green)
        G.FillRectangle(myBrush, CSng(170), CSng(250 - p3), CSng(30), CSng(p3))


        myBrush = New HatchBrush(HatchStyle.DashedDownwardDiagonal, Color.White, _
                                  Color.Lime)
        G.FillRectangle(myBrush, CSng(220), CSng(250 - p4), CSng(30), CSng(p4))


        myBrush = New HatchBrush(HatchStyle.DarkUpwardDiagonal, Color.White, _
                                Color.Red)

        G.FillRectangle(myBrush, CSng(270), CSng(250 - p5), CSng(30), CSng(p5))
        ' Drawn last so it covers bar bottoms; x 50 to 320 spans all five.
        G.DrawLine(New Pen(Color.Black, 2), New Point(50, 250), New Point(320, 250))


    End Sub

    Private Sub Form1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint


    End Sub
    Private p1 As Single, p2 As Single, p3 As Single, p4 As Single, p5 As Single
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DrawGraphic()
    End Sub

End Class
