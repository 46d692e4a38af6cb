''' <summary>
''' Tests the menu: the settings it writes to a file under Documents and reads back at the next
''' start, and the side panel each icon opens. Each test gets the menu through OpenMenu and closes
''' it at the end.
''' </summary>
Public Class MenuTests
    ''' <summary>
    ''' The tests write this real file, so a run replaces whatever was saved there.
    ''' </summary>
    ReadOnly UserFile As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "BraraVex Interactive", "Forceful 4", "User.txt")

    <Fact>
    Sub SettingsAreSavedOnQuitAndReadAtTheNextStart()
        Dim menu = OpenMenu()
        menu.TextBoxP1.Text = "Ada"
        menu.TextBoxP2.Text = "Bob"
        menu.RadioButtonHardAI.Checked = True
        menu.ButtonQuit.PerformClick()
        ' One line per value: player 1's name, player 2's name, then the level.
        Assert.Equal({"Ada", "Bob", "HARD"}, File.ReadAllLines(UserFile))

        menu = OpenMenu()
        Assert.Equal({"Ada", "Bob"}, {menu.TextBoxP1.Text, menu.TextBoxP2.Text})
        Assert.True(menu.RadioButtonHardAI.Checked)
        menu.Close()

        ' A file with only the two names keeps the designer's Easy AI.
        File.WriteAllLines(UserFile, {"Cy", "Di"})
        menu = OpenMenu()
        Assert.Equal({"Cy", "Di"}, {menu.TextBoxP1.Text, menu.TextBoxP2.Text})
        ' With no third line, Easy stays checked.
        Assert.True(menu.RadioButtonEasyAI.Checked)
        menu.Close()
    End Sub

    <Fact>
    Sub EachIconOpensOnlyItsPanelAndCloseHidesThemAll()
        Dim menu = OpenMenu()
        Dim panel As Control() = {menu.LabelPlayerName1, menu.LabelPlayerName2, menu.TextBoxP1, menu.TextBoxP2,
                                  menu.RadioButtonEasyAI, menu.RadioButtonHardAI, menu.RichTextBoxSide, menu.RichTextBoxMail, menu.ButtonSend}
        ' A function, so each call reads Visible again after the latest click.
        Dim shown = Function() panel.Where(Function(c) c.Visible).ToArray()

        Raise(menu.PictureBoxConfig, "OnClick", EventArgs.Empty)
        Assert.Equal(600, menu.Width)
        ' Take(6) relies on the order of the panel array, in which the settings panel's six
        ' controls come first.
        Assert.Equal(panel.Take(6), shown())

        Raise(menu.PictureBoxOther, "OnClick", EventArgs.Empty)
        Assert.Equal(600, menu.Width)
        Assert.Equal({menu.RichTextBoxSide}, shown())

        Raise(menu.PictureBoxContact, "OnClick", EventArgs.Empty)
        Assert.Equal(600, menu.Width)
        Assert.Equal({menu.RichTextBoxMail, menu.ButtonSend}, shown())

        menu.ButtonCloseSide.PerformClick()
        Assert.Equal(350, menu.Width)
        Assert.Empty(shown())
        menu.Close()
    End Sub
End Class
