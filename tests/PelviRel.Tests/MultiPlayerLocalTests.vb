''' <summary>
''' Tests the two-player game. One test plays through the menu's button and clicks on the board, so
''' Play runs as it does for a user. The others build a form that is never shown, set Board by hand
''' and call FourInARow and BoardFull directly.
''' </summary>
Public Class MultiPlayerLocalTests
    <Fact>
    Sub TokensStackTurnsAlternateAndAFullColumnIsRefused()
        Dim menu = OpenMenu()
        menu.ButtonMultiPlayerLocal.PerformClick()
        Dim game = PelviRel.My.MyProject.Forms.FormMultiPlayerLocal
        Assert.Equal({menu.TextBoxP1.Text, menu.TextBoxP2.Text}, {game.LabelPlayer1.Text, game.LabelPlayer2.Text})
        Assert.Contains(menu.TextBoxP1.Text, game.LabelTurn.Text)

        For row = 0 To 5
            ClickColumn(game, 4)
            ' Tokens stack from row 0 up and the players alternate, so row 3 holds 3 Mod 2 + 1 =
            ' 2.
            Assert.Equal(row Mod 2 + 1, game.Board(4, row))
        Next
        Assert.Equal(1, game.Turn)
        ' Column 4 is now full: FreeRow gives -1 and Play returns early, so Turn and the six
        ' tokens stay as they were.
        ClickColumn(game, 4)
        Assert.Equal(1, game.Turn)
        Assert.Equal(6, game.Board.Cast(Of Integer).Count(Function(cell) cell <> 0))

        ClickColumn(game, 0)
        Assert.Equal(1, game.Board(0, 0))
        Assert.Contains(menu.TextBoxP2.Text, game.LabelTurn.Text)

        game.Close()
        ' FormClosed shows the menu again.
        Assert.True(menu.Visible)
        menu.Close()
    End Sub

    ' Four tokens from (column, row) one step (dx, dy) apart, each case reaching an edge of the board.
    <Theory>
    <InlineData(3, 0, 1, 0)>
    <InlineData(6, 2, 0, 1)>
    <InlineData(3, 2, 1, 1)>
    <InlineData(0, 3, 1, -1)>
    Sub FourInARowWinsInEachDirection(column As Integer, row As Integer, dx As Integer, dy As Integer)
        Using game As New FormMultiPlayerLocal
            For i = 0 To 2
                game.Board(column + i * dx, row + i * dy) = 2
            Next
            Assert.False(game.FourInARow(2))
            ' Each case's fourth cell lies on an edge of the board: (0, 3) stepping (1, -1) ends
            ' at (3, 0) on the bottom row.
            game.Board(column + 3 * dx, row + 3 * dy) = 2
            Assert.True(game.FourInARow(2))
            Assert.False(game.FourInARow(1))
        End Using
    End Sub

    <Fact>
    Sub AFullBoardWithoutFourInARowIsADraw()
        ' A board that two players filled in turn, top row first.
        Dim rows = {"2211122", "1112221", "1222122", "1112111", "2221222", "2111211"}
        Using game As New FormMultiPlayerLocal
            For row = 0 To 5
                For column = 0 To 6
                    ' The strings list the top row first while row 0 is the bottom, hence 5 - row;
                    ' Val turns each character into its digit.
                    game.Board(column, row) = Val(rows(5 - row)(column))
                Next
            Next
            Assert.True(game.BoardFull())
            Assert.False(game.FourInARow(1) OrElse game.FourInARow(2))
            ' Column 3's top cell is now empty, so one cell is free.
            game.Board(3, 5) = 0
            Assert.False(game.BoardFull())
        End Using
    End Sub
End Class
