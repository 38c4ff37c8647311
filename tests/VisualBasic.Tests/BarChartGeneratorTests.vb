Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit
Imports BarChartGenerator

Public Class BarChartGeneratorTests

    <Fact>
    Public Sub GenerateDrawsFiveBarsOfTheTypedHeightsOnTheBaseline()
        Dim heights = {50, 80, 110, 140, 170}
        Using form As New Form1()
            form.Show()
            ' The form paints itself first, so that its own painting does not wipe out the bars.
            Application.DoEvents()
            Dim boxes = {form.TextBox1, form.TextBox2, form.TextBox3, form.TextBox4, form.TextBox5}
            For i = 0 To 4
                boxes(i).Text = heights(i).ToString()
            Next
            form.Button1.PerformClick()
            Using shot = Screen.Capture(form)
                For i = 0 To 4
                    ' Bars are 30 wide on a 50-pixel pitch from x 70 and stand on y 250; the
                    ' middle 20 pixels of each are mostly coloured up to its height, and white above.
                    Dim top = 250 - heights(i)
                    Assert.True(Screen.Coloured(shot, New Rectangle(75 + 50 * i, top, 20, heights(i))) > 10 * heights(i))
                    Assert.Equal(0, Screen.Coloured(shot, New Rectangle(75 + 50 * i, top - 10, 20, 10)))
                Next
            End Using
        End Using
    End Sub
End Class
