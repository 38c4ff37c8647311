Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit
Imports BarChartGenerator

Public Class BarChartGeneratorTests

    <Fact>
    Public Sub GenerateDrawsFiveBarsOfTheTypedHeightsOnTheBaseline()
        Using form As New Form1()
            form.Show()
            Dim boxes = {form.TextBox1, form.TextBox2, form.TextBox3, form.TextBox4, form.TextBox5}
            ' The second round's lower bars replace the first round's; an empty or non-numeric box
            ' gives no bar.
            For Each heights In {({"50", "80", "110", "140", "170"}), ({"20", "40", "", "x", "100"})}
                For i = 0 To 4
                    boxes(i).Text = heights(i)
                Next
                form.Button1.PerformClick()
                ' The whole window is painted again, as after it was covered.
                form.Refresh()
                Using shot = Screen.Capture(form)
                    For i = 0 To 4
                        ' Bars are 30 wide on a 50-pixel pitch from x 70 and stand on y 250; the
                        ' middle 20 pixels of each are mostly coloured up to its height, and white above.
                        Dim height = CInt(Val(heights(i)))
                        Dim top = 250 - height
                        If height = 0 Then
                            Assert.Equal(0, Screen.Coloured(shot, New Rectangle(75 + 50 * i, 60, 20, 188)))
                        Else
                            Assert.True(Screen.Coloured(shot, New Rectangle(75 + 50 * i, top, 20, height)) > 10 * height)
                            Assert.Equal(0, Screen.Coloured(shot, New Rectangle(75 + 50 * i, top - 10, 20, 10)))
                        End If
                    Next
                End Using
            Next
        End Using
    End Sub
End Class
