''' <summary>
''' Checks that the name boxes for O and X are both filled before showing Form1 and hiding itself; a
''' second button closes this form.
''' </summary>
Public Class Players

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' O's box is checked first, so when both are empty only the prompt for O appears.
        If Otextbox.Text = "" Then
            MsgBox("Please Enter name for O.")
        ElseIf Xtextbox.Text = "" Then
            MsgBox("Please Enter name for X")
        Else
            Form1.Show()
            ' Hide rather than Close keeps this form and its entered text in memory.
            Me.Hide()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Players_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
