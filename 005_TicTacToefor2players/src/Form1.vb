''' <summary>
''' The game board. O and X take turns, O first as the Players window lists it, and the names come
''' from the Players window, which stays hidden while the board is open.
''' </summary>
Public Class Form1

    ' The eight rows, columns and diagonals, as indexes into squares.
    Private Shared ReadOnly Lines As Integer()() = {
        New Integer() {0, 1, 2}, New Integer() {3, 4, 5}, New Integer() {6, 7, 8},
        New Integer() {0, 3, 6}, New Integer() {1, 4, 7}, New Integer() {2, 5, 8},
        New Integer() {0, 4, 8}, New Integer() {2, 4, 6}}

    Private squares() As System.Windows.Forms.Button
    Private turn As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        squares = {Button1, Button2, Button3, Button4, Button5, Button6, Button7, Button8, Button9}
        NewGame()
    End Sub

    Private Sub NewGame()
        For Each square In squares
            square.Text = ""
            square.Enabled = True
        Next
        turn = "O"
        ShowTurn()
    End Sub

    Private Function PlayerName(ByVal mark As String) As String
        Return If(mark = "O", Players.Otextbox.Text, Players.Xtextbox.Text)
    End Function

    Private Sub ShowTurn()
        Label1.Text = PlayerName(turn) & "'s turn (" & turn & ")"
    End Sub

    Private Sub Square_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click
        Dim square As System.Windows.Forms.Button = CType(sender, System.Windows.Forms.Button)
        ' A taken square is refused: the click changes nothing and the turn stays.
        If square.Text <> "" Then Return
        square.Text = turn
        If Lines.Any(Function(line) line.All(Function(i) squares(i).Text = turn)) Then
            EndGame(PlayerName(turn) & " (" & turn & ") wins!")
        ElseIf squares.All(Function(s) s.Text <> "") Then
            EndGame("It's a draw!")
        Else
            turn = If(turn = "O", "X", "O")
            ShowTurn()
        End If
    End Sub

    Private Sub EndGame(ByVal result As String)
        Label1.Text = result
        For Each square In squares
            square.Enabled = False
        Next
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        NewGame()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Players' Close button ends the program, so no hidden window is left running.
        Players.Show()
    End Sub
End Class
