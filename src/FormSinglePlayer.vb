''' <summary>
''' The game against the computer: the game of FormMultiPlayerLocal, in which the computer (red)
''' plays its token right after each move of player 1 that does not end the game.
''' </summary>
Public Class FormSinglePlayer
    Shared ReadOnly Random As New Random()

    ' The computer is named by the level checked in the menu's settings panel.
    Friend Overrides Function PlayerName(player As Integer) As String
        If player = 1 Then Return MyBase.PlayerName(1)
        If MainForm.RadioButtonHardAI.Checked Then Return MainForm.RadioButtonHardAI.Text
        Return MainForm.RadioButtonEasyAI.Text
    End Function

    Friend Overrides Sub Play(column As Integer)
        MyBase.Play(column)
        ' Turn is 2 only when player 1's token went in and the game goes on.
        If Turn = 2 Then MyBase.Play(ComputerColumn())
    End Sub

    ' Easy: a random column that isn't full. Hard: a column that wins at once if there is one, else
    ' a column that stops player 1's four at once, else a random column that isn't full.
    Friend Function ComputerColumn() As Integer
        Dim columns = Enumerable.Range(0, 7).Where(Function(column) FreeRow(column) >= 0).ToList()
        If MainForm.RadioButtonHardAI.Checked Then
            For Each player In {2, 1}
                For Each column In columns
                    Dim row = FreeRow(column)
                    Board(column, row) = player
                    Dim wins = FourInARow(player)
                    Board(column, row) = 0
                    If wins Then Return column
                Next
            Next
        End If
        Return columns(Random.Next(columns.Count))
    End Function
End Class
