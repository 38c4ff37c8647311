Imports System.Windows.Forms
Imports Xunit
Imports TicTacToefor2players

Public Class TicTacToeTests
    Implements IDisposable

    ' The program's default form instances, through which Players opens the board.
    Private ReadOnly forms As TicTacToefor2players.My.MyProject.MyForms = TicTacToefor2players.My.MyProject.Forms

    ''' <summary>
    ''' Fills both names on the shared default Players form and clicks Button1; callers then look
    ''' for the board through Board.
    ''' </summary>
    Private Function Play(oName As String, xName As String) As Players
        Dim players = forms.Players
        players.Show()
        players.Otextbox.Text = oName
        players.Xtextbox.Text = xName
        players.Button1.PerformClick()
        Return players
    End Function

    ''' <summary>
    ''' SingleOrDefault gives Nothing when no board is open and throws if two are, so each test must
    ''' leave none open, which Dispose ensures.
    ''' </summary>
    Private Shared Function Board() As Form1
        Return Application.OpenForms.OfType(Of Form1)().SingleOrDefault()
    End Function

    Private Shared Sub Take(board As Form1, ParamArray squares() As Integer)
        For Each square In squares
            ' Squares are found by control name, so square 3 means the board's direct child
            ' Button3.
            CType(board.Controls("Button" & square), Button).PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub AnEmptyNameIsReportedAndTheBoardStaysClosed()
        Assert.Equal("Please Enter name for O.", Dialogs.MessageBoxOf(Sub() Play("", "Bob")).Text)
        Assert.Null(Board())
        Assert.Equal("Please Enter name for X", Dialogs.MessageBoxOf(Sub() Play("Alice", "")).Text)
        Assert.Null(Board())
    End Sub

    <Fact>
    Public Sub WinsAreAnnouncedWithTheWinnersName()
        Dim players = Play("Alice", "Bob")
        Assert.False(players.Visible)
        Dim game = Board()
        Assert.Equal("Alice's turn (O)", game.Label1.Text)
        ' O moves first: O takes 1, 2, 3 and X takes 4, 5, so the fifth click completes the top
        ' row.
        Take(game, 1, 4, 2, 5, 3)
        Assert.Equal("Alice (O) wins!", game.Label1.Text)
        game.Button10.PerformClick()
        ' After Button10 the test expects O to start again: O takes 1, 2, 9 while X completes 4,
        ' 5, 6.
        Take(game, 1, 4, 2, 5, 9, 6)
        Assert.Equal("Bob (X) wins!", game.Label1.Text)
        game.Close()
        Assert.True(players.Visible)
    End Sub

    <Fact>
    Public Sub ADrawIsAnnouncedAndATakenSquareRefused()
        Play("Alice", "Bob")
        Dim game = Board()
        Take(game, 1, 1)
        Assert.Equal("O", game.Button1.Text)
        Assert.Equal("Bob's turn (X)", game.Label1.Text)
        ' O ends with 1, 3, 4, 8, 9 and X with 2, 5, 6, 7, which fills the board with no line.
        Take(game, 2, 3, 5, 4, 6, 8, 7, 9)
        Assert.Equal("It's a draw!", game.Label1.Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Board()?.Close()
        ' Clearing the My.Forms property makes the next Play get a new Players form.
        forms.Players = Nothing
    End Sub
End Class
