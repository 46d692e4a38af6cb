''' <summary>
''' Tests the computer's answer. One test plays through the menu and a click; the other two call
''' ComputerColumn on forms that are never shown, with a board set by hand. The level is read from
''' the menu's radio buttons, so each test opens the menu and checks a level first.
''' </summary>
Public Class SinglePlayerTests
    <Fact>
    Sub EachDropOfThePlayerIsAnsweredByOneComputerToken()
        Dim menu = OpenMenu()
        menu.RadioButtonEasyAI.Checked = True
        menu.ButtonSinglePlayer.PerformClick()
        Dim game = PelviRel.My.MyProject.Forms.FormSinglePlayer
        Assert.Equal(menu.RadioButtonEasyAI.Text, game.LabelPlayer2.Text)

        ClickColumn(game, 3)
        Assert.Equal(1, game.Board(3, 0))
        Dim cells = game.Board.Cast(Of Integer)()
        ' One click makes player 1's move and then the computer's, leaving one token each and Turn
        ' back at 1.
        Assert.Equal({1, 1}, {cells.Count(Function(cell) cell = 1), cells.Count(Function(cell) cell = 2)})
        Assert.Equal(1, game.Turn)

        game.Close()
        Assert.True(menu.Visible)
        menu.Close()
    End Sub

    <Fact>
    Sub HardTakesAWinElseBlocksPlayerOnesFour()
        Dim menu = OpenMenu()
        menu.RadioButtonHardAI.Checked = True
        Using game As New FormSinglePlayer
            For i = 0 To 2
                game.Board(0, i) = 1
                game.Board(4 + i, 0) = 2
            Next
            ' Column 3 finishes the computer's row. Hard tries player 2 before player 1, so it
            ' takes the win rather than blocking column 0.
            Assert.Equal(3, game.ComputerColumn())
            game.Board(3, 0) = 1
            ' With (3, 0) taken, the computer has no win, so it blocks column 0 at row 3.
            Assert.Equal(0, game.ComputerColumn())
        End Using
        menu.Close()
    End Sub

    <Fact>
    Sub EasyNeverChoosesAFullColumn()
        Dim menu = OpenMenu()
        menu.RadioButtonEasyAI.Checked = True
        Using game As New FormSinglePlayer
            For column = 0 To 5
                For row = 0 To 5
                    game.Board(column, row) = 1
                Next
            Next
            For i = 1 To 20
                ' Only column 6 has free cells, so every random pick must be 6.
                Assert.Equal(6, game.ComputerColumn())
            Next
        End Using
        menu.Close()
    End Sub
End Class
