''' <summary>
''' The game window that the menu opens for two players at one computer. The menu is hidden while
''' it is open and shows again however it is closed.
''' </summary>
Public Class FormMultiPlayerLocal
    Private Sub PictureBoxClose_Click(sender As Object, e As EventArgs) Handles PictureBoxClose.Click
        Me.Close()
    End Sub

    Private Sub FormMultiPlayerLocal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MainForm.Show()
    End Sub
End Class
