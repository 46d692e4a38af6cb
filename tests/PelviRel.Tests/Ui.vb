Imports System.Reflection

''' <summary>Opens the program's forms and clicks on them as a user would.</summary>
Module Ui
    ''' <summary>Shows the menu's default instance, the one that the program starts with.</summary>
    Function OpenMenu() As MainForm
        Dim menu = PelviRel.My.MyProject.Forms.MainForm
        menu.Show()
        Return menu
    End Function

    ''' <summary>Raises a control's protected On... method (OnClick, OnMouseClick), as a click does.</summary>
    Sub Raise(control As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>Clicks the middle of a column of the game's board.</summary>
    Sub ClickColumn(game As FormMultiPlayerLocal, column As Integer)
        Dim x = (2 * column + 1) * game.PictureBoxBoard.Width \ 14
        Raise(game.PictureBoxBoard, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, x, 10, 0))
    End Sub
End Module
