''' <summary>
''' Four in a row for two players at one computer, on a board of 7 columns by 6 rows. The menu is
''' hidden while the game is open, still holds the players' names, and shows again however the game
''' is closed.
''' </summary>
Public Class FormMultiPlayerLocal
    ' Board(column, row) holds 0 for an empty cell, else the player (1 or 2) whose token is there.
    ' Row 0 is the bottom row.
    Friend Board(6, 5) As Integer
    ' The player to play: 1 (blue) begins each game, then 1 and 2 alternate.
    Friend Turn As Integer = 1
    Dim Tokens() As Image = {Nothing, My.Resources.token_blue, My.Resources.token_red}
    Dim TurnText As String = "{0} to play"
    Dim WinText As String = "{0} wins!"
    Dim DrawText As String = "Draw! The board is full."

    Private Sub FormMultiPlayerLocal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Langue, as the menu set it.
        If MainForm.Langue.Text = "fr-FR" Then
            TurnText = "À {0} de jouer"
            WinText = "{0} a gagné !"
            DrawText = "Match nul ! La grille est pleine."
        ElseIf MainForm.Langue.Text = "es-ES" Then
            TurnText = "Turno de {0}"
            WinText = "¡{0} ha ganado!"
            DrawText = "¡Empate! El tablero está lleno."
        End If

        LabelPlayer1.Text = PlayerName(1)
        LabelPlayer2.Text = PlayerName(2)
        NewGame()
    End Sub

    Friend Overridable Function PlayerName(player As Integer) As String
        If player = 1 Then Return MainForm.TextBoxP1.Text
        Return MainForm.TextBoxP2.Text
    End Function

    Sub NewGame()
        Array.Clear(Board, 0, Board.Length)
        Turn = 1
        LabelTurn.Text = String.Format(TurnText, PlayerName(Turn))
        PictureBoxBoard.Invalidate()
    End Sub

    Private Sub PictureBoxBoard_MouseClick(sender As Object, e As MouseEventArgs) Handles PictureBoxBoard.MouseClick
        Play(e.X * 7 \ PictureBoxBoard.Width)
    End Sub

    ' Drops the token of the player to play into the lowest free cell of the column. A full column
    ' takes nothing, and the same player is still to play. A win or a full board ends the game with
    ' a message, then a new game begins.
    Friend Overridable Sub Play(column As Integer)
        Dim row = FreeRow(column)
        If row < 0 Then Return
        Board(column, row) = Turn
        PictureBoxBoard.Refresh()
        If FourInARow(Turn) Then
            MsgBox(String.Format(WinText, PlayerName(Turn)), MsgBoxStyle.Information, Me.Text)
            NewGame()
        ElseIf BoardFull() Then
            MsgBox(DrawText, MsgBoxStyle.Information, Me.Text)
            NewGame()
        Else
            Turn = 3 - Turn
            LabelTurn.Text = String.Format(TurnText, PlayerName(Turn))
        End If
    End Sub

    ' The lowest empty row of the column, or -1 when the column is full.
    Friend Function FreeRow(column As Integer) As Integer
        For row = 0 To 5
            If Board(column, row) = 0 Then Return row
        Next
        Return -1
    End Function

    Friend Function BoardFull() As Boolean
        For column = 0 To 6
            If FreeRow(column) >= 0 Then Return False
        Next
        Return True
    End Function

    ' True when the player has four tokens in a row across, down or on either diagonal.
    Friend Function FourInARow(player As Integer) As Boolean
        For Each direction In {New Point(1, 0), New Point(0, 1), New Point(1, 1), New Point(1, -1)}
            For column = 0 To 6
                For row = 0 To 5
                    Dim count = 0
                    Do While count < 4
                        Dim c = column + count * direction.X, r = row + count * direction.Y
                        If c > 6 OrElse r < 0 OrElse r > 5 OrElse Board(c, r) <> player Then Exit Do
                        count += 1
                    Loop
                    If count = 4 Then Return True
                Next
            Next
        Next
        Return False
    End Function

    Private Sub PictureBoxBoard_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxBoard.Paint
        Dim cellWidth = PictureBoxBoard.Width / 7, cellHeight = PictureBoxBoard.Height / 6
        For column = 0 To 6
            For row = 0 To 5
                Dim cell As New RectangleF(column * cellWidth + 4, (5 - row) * cellHeight + 4, cellWidth - 8, cellHeight - 8)
                If Board(column, row) = 0 Then
                    e.Graphics.FillEllipse(Brushes.White, cell)
                Else
                    e.Graphics.DrawImage(Tokens(Board(column, row)), cell)
                End If
            Next
        Next
    End Sub

    Private Sub PictureBoxClose_Click(sender As Object, e As EventArgs) Handles PictureBoxClose.Click
        Me.Close()
    End Sub

    Private Sub FormMultiPlayerLocal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MainForm.Show()
    End Sub
End Class
