''' <summary>
''' Runs the game's main menu, which can be dragged by its background or its picture box and opens
''' the single-player or local multiplayer form while hiding itself. On load it turns the installed
''' UI culture into one code held in the Langue label, and the mail, donation and help handlers
''' later read that label. It also restores two player names and an AI difficulty from a three-line
''' text file under My Documents, and FormClosed writes the same lines back in the same order. Side
''' panels open by widening the window to 600 and switching which controls are visible, and
''' ButtonCloseSide returns the window to 350. The contact panel sends its text from a background
''' thread that reaches the controls through Invoke.
''' </summary>
Public Class MainForm
    ' INITIALISATION
    Dim newpoint As New Point ' Déclare un point
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the window's top-left corner, taken on mouse
    ''' down, so the window keeps its grab point while moving. For example, a window at (100,50)
    ''' clicked at screen point (130,70) gives an offset of (30,20), and a cursor at (200,90) then
    ''' places the window at (170,70).
    ''' </summary>
    Dim mousex As Integer
    Dim mousey As Integer
    Dim UpdatecheckerTHREAD As Threading.Thread
    ''' <summary>
    ''' Holds the thread from the latest ButtonSend click, which runs SendMail.
    ''' </summary>
    Dim SendmailTHREAD As System.Threading.Thread
    Private Sub MainForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Both values are in screen coordinates because Location belongs to the top-level form, so
        ' their difference is the offset inside the window.
        mousex = Control.MousePosition.X - Me.Location.X
        mousey = Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub MainForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Only a held left button drags, and moves with no button pressed leave the window where
        ' it is.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = Control.MousePosition
            newpoint.X = newpoint.X - mousex
            newpoint.Y = newpoint.Y - mousey
            Me.Location = newpoint
        End If
    End Sub
    Private Sub Picturebox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        ' Takes the same offset as the form's handler, so dragging also works when the press lands
        ' on the picture box, which receives its own mouse events.
        mousex = Control.MousePosition.X - Me.Location.X
        mousey = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Picturebox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = Control.MousePosition
            newpoint.X = newpoint.X - mousex
            newpoint.Y = newpoint.Y - mousey
            Me.Location = newpoint
        End If
    End Sub
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' From here on, any statement that raises an error is skipped and the handler continues
        ' with the next one.
        On Error Resume Next
        ' With this check off, SendMail's thread can touch controls without the framework raising
        ' a cross-thread exception.
        Control.CheckForIllegalCrossThreadCalls = False

        ' Gives a culture name such as fr-CA, which the tests below compare as plain strings.
        Langue.Text = My.Computer.Info.InstalledUICulture.ToString ' French : fr-FR 

        ' Langue
        If Langue.Text = "fr-FR" Or Langue.Text = "fr-CA" Or Langue.Text = "fr-BE" Or Langue.Text = "fr-CH" Then
            Langue.Text = "fr-FR"

            ButtonMultiPlayerLocal.Text = "Multijoueur local"
            ButtonSinglePlayer.Text = "Joueur simple"

            LabelPlayerName1.Text = "Joueur 1 :"
            LabelPlayerName2.Text = "Joueur 2 :"

            ButtonCloseSide.Text = "Fermer"
            ButtonSend.Text = "Envoyer"

            RadioButtonEasyAI.Text = "AI Facile"
            RadioButtonHardAI.Text = "AI Difficile"

        ElseIf Langue.Text = "es-ES" Or Langue.Text = "es-MX" Or Langue.Text = "es-CR" Or Langue.Text = "es-DO" Or Langue.Text = "es-CO" Or Langue.Text = "es-AR" Then
            ' The six Spanish codes become es-ES, and the handlers only ever test for fr-FR and
            ' en-EN.
            Langue.Text = "es-ES"

            ButtonMultiPlayerLocal.Text = "Multijugador local"
            ButtonSinglePlayer.Text = "Solo jugador"

            LabelPlayerName1.Text = "Jugador 1 :"
            LabelPlayerName2.Text = "Jugador 2 :"

            ButtonCloseSide.Text = "Cerrar"
            ButtonSend.Text = "Enviar"

            RadioButtonEasyAI.Text = "AI Fácil"
            RadioButtonHardAI.Text = "AI Difícil"

        Else
            ' Any other culture becomes en-EN and keeps the text the controls already have.
            Langue.Text = "en-EN"

        End If
        ' Langue

        ' Creating directorys if not exist.
        System.IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\Forceful 4\")

        ' The first two lines are the player names and the third is the difficulty, and ReadLine
        ' returns Nothing once the file runs out of lines.
        Using User As New System.IO.StreamReader(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\Forceful 4\User.txt")
            Dim P1 As String = User.ReadLine
            Dim P2 As String = User.ReadLine

            Dim AI As String = User.ReadLine
            TextBoxP1.Text = P1
            TextBoxP2.Text = P2

            ' Any other value, including Nothing, leaves both radio buttons as they were.
            If AI = "EASY" Then
                RadioButtonEasyAI.Checked = True
            ElseIf AI = "HARD" Then
                RadioButtonHardAI.Checked = True
            End If
        End Using
    End Sub

    Private Sub MainForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        On Error Resume Next
        ' Passing False overwrites the file instead of appending, so it always holds only the
        ' current state.
        Using User As New System.IO.StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\Forceful 4\User.txt", False)
            User.WriteLine(TextBoxP1.Text)
            User.WriteLine(TextBoxP2.Text)

            ' When neither radio button is checked, only the two names are written, and the next
            ' load reads Nothing for the difficulty.
            If RadioButtonEasyAI.Checked = True Then
                User.WriteLine("EASY")
            ElseIf RadioButtonHardAI.Checked = True Then
                User.WriteLine("HARD")
            End If

            User.Close()
        End Using
    End Sub
    Private Sub ButtonMultiPlayerLocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMultiPlayerLocal.Click
        ' Hide keeps this form and its fields alive so it can be shown again later.
        Me.Hide()
        FormMultiPlayerLocal.Show()

    End Sub

    Private Sub ButtonMultiPlayerLocal_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMultiPlayerLocal.MouseHover
        ' The hover image is swapped back by the matching MouseLeave handler.
        ButtonMultiPlayerLocal.Image = My.Resources.MainButton_1
    End Sub

    Private Sub ButtonMultiPlayerLocal_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonMultiPlayerLocal.MouseLeave
        ButtonMultiPlayerLocal.Image = My.Resources.MainButton_0
    End Sub

    Private Sub ButtonSinglePlayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSinglePlayer.Click
        Me.Hide()
        FormSinglePlayer.Show()

    End Sub
    Private Sub ButtonSingleplayer_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSinglePlayer.MouseHover
        ButtonSinglePlayer.Image = My.Resources.MainButton_1
    End Sub

    Private Sub ButtonSinglePlayer_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSinglePlayer.MouseLeave
        ButtonSinglePlayer.Image = My.Resources.MainButton_0
    End Sub


    Private Sub ButtonQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQuit.Click
        Me.Close()
    End Sub

    Private Sub PictureBoxConfig_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxConfig.Click
        ' Widening to 600 reveals the side panel. Each panel handler sets all nine visibilities,
        ' so whichever panel was open before is fully replaced.
        Me.Width = 600
        LabelPlayerName1.Visible = True
        LabelPlayerName2.Visible = True
        TextBoxP1.Visible = True
        TextBoxP2.Visible = True
        RichTextBoxSide.Visible = False
        ButtonSend.Visible = False
        RichTextBoxMail.Visible = False
        RadioButtonEasyAI.Visible = True
        RadioButtonHardAI.Visible = True
    End Sub
    Private Sub PictureBoxConfig_MouseHover(sender As Object, e As EventArgs) Handles PictureBoxConfig.MouseHover
        PictureBoxConfig.Image = My.Resources.ButtonConfig_1
    End Sub

    Private Sub PictureBoxConfig_MouseLeave(sender As Object, e As EventArgs) Handles PictureBoxConfig.MouseLeave
        PictureBoxConfig.Image = My.Resources.ButtonConfig_0
    End Sub
    Private Sub PictureBoxContact_Click(sender As Object, e As EventArgs) Handles PictureBoxContact.Click
        Me.Width = 600
        LabelPlayerName1.Visible = False
        LabelPlayerName2.Visible = False
        TextBoxP1.Visible = False
        TextBoxP2.Visible = False
        RichTextBoxSide.Visible = False
        ButtonSend.Visible = True
        RichTextBoxMail.Visible = True
        RadioButtonEasyAI.Visible = False
        RadioButtonHardAI.Visible = False
    End Sub
    Private Sub PictureBoxContact_MouseHover(sender As Object, e As EventArgs) Handles PictureBoxContact.MouseHover
        PictureBoxContact.Image = My.Resources.ButtonMail_1
    End Sub
    Private Sub PictureBoxContact_MouseLeave(sender As Object, e As EventArgs) Handles PictureBoxContact.MouseLeave
        PictureBoxContact.Image = My.Resources.ButtonMail_0
    End Sub
    Private Sub ButtonSend_Click(sender As Object, e As EventArgs) Handles ButtonSend.Click
        ' The button is disabled before the thread starts so a second click cannot begin another
        ' send. SendMail re-enables it only when the send fails, so one message is sent per run.
        ButtonSend.Enabled = False
        SendmailTHREAD = New System.Threading.Thread(AddressOf SendMail)
        SendmailTHREAD.Start()
    End Sub
    Sub SendMail()
        Try
            Dim MailMessage As New System.Net.Mail.MailMessage()
            MailMessage.From = New System.Net.Mail.MailAddress("forceful4_contact@mail.example")
            MailMessage.To.Add("games@studio.example")
            MailMessage.Subject = "User Contact"
            ' Invoke reads the text on the form's own thread and returns it as an Object, which
            ' becomes the message body.
            MailMessage.Body = Invoke(Function() RichTextBoxMail.Text)

            ' The host and password come from application settings. Port 587 with EnableSsl makes
            ' the client upgrade the connection with STARTTLS.
            Dim SmtpClient As New System.Net.Mail.SmtpClient(My.Settings.SmtpHost, 587)
            SmtpClient.EnableSsl = True
            SmtpClient.Credentials = New System.Net.NetworkCredential("games@studio.example", My.Settings.SmtpPassword)
            SmtpClient.Send(MailMessage)
            ' These Dispose calls run only on the success path, and a failure jumps straight to
            ' the Catch.
            SmtpClient.Dispose()
            MailMessage.Dispose()
            ' Only fr-FR and en-EN change the label. Spanish keeps "Enviar". The controls are changed on
            ' the menu's own thread, and not at all once the menu has closed during the send.
            If IsHandleCreated Then Invoke(Sub() If Langue.Text = "fr-FR" Then ButtonSend.Text = "Envoyé!" Else If Langue.Text = "en-EN" Then ButtonSend.Text = "Sent!")
        Catch ex As Exception
            ' The message box appears from the background thread, not from the menu's own thread.
            MsgBox("ERROR : Send failed!", MsgBoxStyle.Critical, "ERROR - MAIL")
            ' Enabling the button again lets the user retry after a failure.
            If IsHandleCreated Then Invoke(Sub() ButtonSend.Enabled = True)
        End Try
    End Sub
    Private Sub PictureBoxPayPal_Click(sender As Object, e As EventArgs) Handles PictureBoxPayPal.Click
        ' French opens the donation page with the French locale. Every other language gets the
        ' page with the British locale and an English thank-you.
        If Langue.Text = "fr-FR" Then
            System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donations%40mail%2eexample&lc=FR&item_name=BraraVex%20Interactive&currency_code=EUR&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHosted")
            MsgBox("Merci pour votre aide !", MsgBoxStyle.Information, "BraraVex Interactive")
        Else
            System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=donations%40mail%2eexample&lc=GB&item_name=BraraVex%20Interactive&currency_code=EUR&bn=PP%2dDonationsBF%3abtn_donateCC_LG_global%2egif%3aNonHosted")
            MsgBox("Thank you for support !", MsgBoxStyle.Information, "BraraVex Interactive")
        End If
    End Sub
    Private Sub PictureBoxOther_Click(sender As Object, e As EventArgs) Handles PictureBoxOther.Click
        Me.Width = 600
        LabelPlayerName1.Visible = False
        LabelPlayerName2.Visible = False
        TextBoxP1.Visible = False
        TextBoxP2.Visible = False
        RichTextBoxSide.Visible = True
        ButtonSend.Visible = False
        RichTextBoxMail.Visible = False
        ' Only French replaces the panel text with RichTextBoxHelpFR, and other languages keep
        ' whatever RichTextBoxSide already holds.
        If Langue.Text = "fr-FR" Then RichTextBoxSide.Text = RichTextBoxHelpFR.Text
        RadioButtonEasyAI.Visible = False
        RadioButtonHardAI.Visible = False
    End Sub
    Private Sub PictureBoxOther_MouseHover(sender As Object, e As EventArgs) Handles PictureBoxOther.MouseHover
        PictureBoxOther.Image = My.Resources.ButtonAbout_1
    End Sub
    Private Sub PictureBoxOther_MouseLeave(sender As Object, e As EventArgs) Handles PictureBoxOther.MouseLeave
        PictureBoxOther.Image = My.Resources.ButtonAbout_0
    End Sub
    Private Sub ButtonCloseSide_Click(sender As Object, e As EventArgs) Handles ButtonCloseSide.Click
        ' Width 350 hides the side area, and every panel control is hidden as well.
        Me.Width = 350
        LabelPlayerName1.Visible = False
        LabelPlayerName2.Visible = False
        TextBoxP1.Visible = False
        TextBoxP2.Visible = False
        RichTextBoxSide.Visible = False
        ButtonSend.Visible = False
        RichTextBoxMail.Visible = False
        RadioButtonEasyAI.Visible = False
        RadioButtonHardAI.Visible = False
    End Sub
End Class
