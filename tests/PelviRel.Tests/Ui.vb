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
End Module
