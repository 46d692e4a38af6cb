<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonMultiPlayerLocal = New System.Windows.Forms.Button()
        Me.ButtonSinglePlayer = New System.Windows.Forms.Button()
        Me.ButtonQuit = New System.Windows.Forms.Button()
        Me.Langue = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBoxConfig = New System.Windows.Forms.PictureBox()
        Me.PictureBoxOther = New System.Windows.Forms.PictureBox()
        Me.ButtonCloseSide = New System.Windows.Forms.Button()
        Me.RichTextBoxSide = New System.Windows.Forms.RichTextBox()
        Me.LabelPlayerName1 = New System.Windows.Forms.Label()
        Me.TextBoxP1 = New System.Windows.Forms.TextBox()
        Me.TextBoxP2 = New System.Windows.Forms.TextBox()
        Me.LabelPlayerName2 = New System.Windows.Forms.Label()
        Me.RichTextBoxHelpFR = New System.Windows.Forms.RichTextBox()
        Me.PictureBoxContact = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPayPal = New System.Windows.Forms.PictureBox()
        Me.RichTextBoxMail = New System.Windows.Forms.RichTextBox()
        Me.ButtonSend = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RadioButtonEasyAI = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHardAI = New System.Windows.Forms.RadioButton()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPayPal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(326, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ButtonMultiPlayerLocal
        '
        Me.ButtonMultiPlayerLocal.BackColor = System.Drawing.Color.Transparent
        Me.ButtonMultiPlayerLocal.FlatAppearance.BorderSize = 0
        Me.ButtonMultiPlayerLocal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButtonMultiPlayerLocal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButtonMultiPlayerLocal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonMultiPlayerLocal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonMultiPlayerLocal.ForeColor = System.Drawing.Color.OrangeRed
        Me.ButtonMultiPlayerLocal.Image = CType(resources.GetObject("ButtonMultiPlayerLocal.Image"), System.Drawing.Image)
        Me.ButtonMultiPlayerLocal.Location = New System.Drawing.Point(23, 113)
        Me.ButtonMultiPlayerLocal.Name = "ButtonMultiPlayerLocal"
        Me.ButtonMultiPlayerLocal.Size = New System.Drawing.Size(167, 31)
        Me.ButtonMultiPlayerLocal.TabIndex = 1
        Me.ButtonMultiPlayerLocal.TabStop = False
        Me.ButtonMultiPlayerLocal.Text = "Multiplayer local"
        Me.ButtonMultiPlayerLocal.UseVisualStyleBackColor = False
        '
        'ButtonSinglePlayer
        '
        Me.ButtonSinglePlayer.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSinglePlayer.FlatAppearance.BorderSize = 0
        Me.ButtonSinglePlayer.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButtonSinglePlayer.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButtonSinglePlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSinglePlayer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSinglePlayer.ForeColor = System.Drawing.Color.OrangeRed
        Me.ButtonSinglePlayer.Image = Global.PelviRel.My.Resources.Resources.MainButton_0
        Me.ButtonSinglePlayer.Location = New System.Drawing.Point(23, 165)
        Me.ButtonSinglePlayer.Name = "ButtonSinglePlayer"
        Me.ButtonSinglePlayer.Size = New System.Drawing.Size(167, 31)
        Me.ButtonSinglePlayer.TabIndex = 3
        Me.ButtonSinglePlayer.TabStop = False
        Me.ButtonSinglePlayer.Text = "Single player"
        Me.ButtonSinglePlayer.UseVisualStyleBackColor = False
        '
        'ButtonQuit
        '
        Me.ButtonQuit.BackColor = System.Drawing.Color.Transparent
        Me.ButtonQuit.FlatAppearance.BorderSize = 0
        Me.ButtonQuit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButtonQuit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButtonQuit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonQuit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonQuit.ForeColor = System.Drawing.Color.OrangeRed
        Me.ButtonQuit.Image = Global.PelviRel.My.Resources.Resources.QuitButton
        Me.ButtonQuit.Location = New System.Drawing.Point(295, 260)
        Me.ButtonQuit.Name = "ButtonQuit"
        Me.ButtonQuit.Size = New System.Drawing.Size(36, 39)
        Me.ButtonQuit.TabIndex = 4
        Me.ButtonQuit.TabStop = False
        Me.ButtonQuit.UseVisualStyleBackColor = False
        '
        'Langue
        '
        Me.Langue.AutoSize = True
        Me.Langue.BackColor = System.Drawing.Color.Transparent
        Me.Langue.Location = New System.Drawing.Point(523, 247)
        Me.Langue.Name = "Langue"
        Me.Langue.Size = New System.Drawing.Size(43, 13)
        Me.Langue.TabIndex = 5
        Me.Langue.Text = "Langue"
        Me.Langue.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(20, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "BraraVex Interactive"
        '
        'PictureBoxConfig
        '
        Me.PictureBoxConfig.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxConfig.Image = CType(resources.GetObject("PictureBoxConfig.Image"), System.Drawing.Image)
        Me.PictureBoxConfig.Location = New System.Drawing.Point(292, 202)
        Me.PictureBoxConfig.Name = "PictureBoxConfig"
        Me.PictureBoxConfig.Size = New System.Drawing.Size(46, 46)
        Me.PictureBoxConfig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxConfig.TabIndex = 7
        Me.PictureBoxConfig.TabStop = False
        '
        'PictureBoxOther
        '
        Me.PictureBoxOther.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxOther.Image = CType(resources.GetObject("PictureBoxOther.Image"), System.Drawing.Image)
        Me.PictureBoxOther.Location = New System.Drawing.Point(292, 150)
        Me.PictureBoxOther.Name = "PictureBoxOther"
        Me.PictureBoxOther.Size = New System.Drawing.Size(46, 46)
        Me.PictureBoxOther.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxOther.TabIndex = 8
        Me.PictureBoxOther.TabStop = False
        '
        'ButtonCloseSide
        '
        Me.ButtonCloseSide.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonCloseSide.FlatAppearance.BorderSize = 0
        Me.ButtonCloseSide.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButtonCloseSide.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButtonCloseSide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCloseSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCloseSide.ForeColor = System.Drawing.Color.OrangeRed
        Me.ButtonCloseSide.Image = Global.PelviRel.My.Resources.Resources.MainButton_Blank
        Me.ButtonCloseSide.Location = New System.Drawing.Point(361, 266)
        Me.ButtonCloseSide.Name = "ButtonCloseSide"
        Me.ButtonCloseSide.Size = New System.Drawing.Size(142, 29)
        Me.ButtonCloseSide.TabIndex = 9
        Me.ButtonCloseSide.TabStop = False
        Me.ButtonCloseSide.Text = "Close"
        Me.ButtonCloseSide.UseVisualStyleBackColor = True
        '
        'RichTextBoxSide
        '
        Me.RichTextBoxSide.BackColor = System.Drawing.Color.DimGray
        Me.RichTextBoxSide.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxSide.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichTextBoxSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxSide.ForeColor = System.Drawing.Color.Red
        Me.RichTextBoxSide.Location = New System.Drawing.Point(361, 12)
        Me.RichTextBoxSide.Name = "RichTextBoxSide"
        Me.RichTextBoxSide.ReadOnly = True
        Me.RichTextBoxSide.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBoxSide.Size = New System.Drawing.Size(227, 248)
        Me.RichTextBoxSide.TabIndex = 10
        Me.RichTextBoxSide.TabStop = False
        Me.RichTextBoxSide.Text = resources.GetString("RichTextBoxSide.Text")
        Me.RichTextBoxSide.Visible = False
        '
        'LabelPlayerName1
        '
        Me.LabelPlayerName1.AutoSize = True
        Me.LabelPlayerName1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPlayerName1.ForeColor = System.Drawing.Color.DimGray
        Me.LabelPlayerName1.Location = New System.Drawing.Point(358, 14)
        Me.LabelPlayerName1.Name = "LabelPlayerName1"
        Me.LabelPlayerName1.Size = New System.Drawing.Size(73, 16)
        Me.LabelPlayerName1.TabIndex = 11
        Me.LabelPlayerName1.Text = "Player 1 :"
        Me.LabelPlayerName1.Visible = False
        '
        'TextBoxP1
        '
        Me.TextBoxP1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxP1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.TextBoxP1.Location = New System.Drawing.Point(361, 33)
        Me.TextBoxP1.MaxLength = 15
        Me.TextBoxP1.Name = "TextBoxP1"
        Me.TextBoxP1.Size = New System.Drawing.Size(142, 22)
        Me.TextBoxP1.TabIndex = 12
        Me.TextBoxP1.Text = "Player1"
        Me.TextBoxP1.Visible = False
        '
        'TextBoxP2
        '
        Me.TextBoxP2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxP2.ForeColor = System.Drawing.Color.OrangeRed
        Me.TextBoxP2.Location = New System.Drawing.Point(361, 89)
        Me.TextBoxP2.MaxLength = 15
        Me.TextBoxP2.Name = "TextBoxP2"
        Me.TextBoxP2.Size = New System.Drawing.Size(142, 22)
        Me.TextBoxP2.TabIndex = 14
        Me.TextBoxP2.Text = "Player2"
        Me.TextBoxP2.Visible = False
        '
        'LabelPlayerName2
        '
        Me.LabelPlayerName2.AutoSize = True
        Me.LabelPlayerName2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPlayerName2.ForeColor = System.Drawing.Color.DimGray
        Me.LabelPlayerName2.Location = New System.Drawing.Point(358, 70)
        Me.LabelPlayerName2.Name = "LabelPlayerName2"
        Me.LabelPlayerName2.Size = New System.Drawing.Size(73, 16)
        Me.LabelPlayerName2.TabIndex = 13
        Me.LabelPlayerName2.Text = "Player 2 :"
        Me.LabelPlayerName2.Visible = False
        '
        'RichTextBoxHelpFR
        '
        Me.RichTextBoxHelpFR.Location = New System.Drawing.Point(572, 244)
        Me.RichTextBoxHelpFR.Name = "RichTextBoxHelpFR"
        Me.RichTextBoxHelpFR.Size = New System.Drawing.Size(16, 16)
        Me.RichTextBoxHelpFR.TabIndex = 15
        Me.RichTextBoxHelpFR.Text = resources.GetString("RichTextBoxHelpFR.Text")
        Me.RichTextBoxHelpFR.Visible = False
        '
        'PictureBoxContact
        '
        Me.PictureBoxContact.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxContact.Image = CType(resources.GetObject("PictureBoxContact.Image"), System.Drawing.Image)
        Me.PictureBoxContact.Location = New System.Drawing.Point(292, 98)
        Me.PictureBoxContact.Name = "PictureBoxContact"
        Me.PictureBoxContact.Size = New System.Drawing.Size(46, 46)
        Me.PictureBoxContact.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxContact.TabIndex = 17
        Me.PictureBoxContact.TabStop = False
        '
        'PictureBoxPayPal
        '
        Me.PictureBoxPayPal.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxPayPal.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxPayPal.Image = CType(resources.GetObject("PictureBoxPayPal.Image"), System.Drawing.Image)
        Me.PictureBoxPayPal.Location = New System.Drawing.Point(23, 268)
        Me.PictureBoxPayPal.Name = "PictureBoxPayPal"
        Me.PictureBoxPayPal.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxPayPal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxPayPal.TabIndex = 18
        Me.PictureBoxPayPal.TabStop = False
        '
        'RichTextBoxMail
        '
        Me.RichTextBoxMail.BackColor = System.Drawing.Color.DimGray
        Me.RichTextBoxMail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxMail.ForeColor = System.Drawing.Color.Red
        Me.RichTextBoxMail.Location = New System.Drawing.Point(361, 117)
        Me.RichTextBoxMail.Name = "RichTextBoxMail"
        Me.RichTextBoxMail.Size = New System.Drawing.Size(227, 121)
        Me.RichTextBoxMail.TabIndex = 20
        Me.RichTextBoxMail.Text = "Your Email :" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Message :" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RichTextBoxMail.Visible = False
        '
        'ButtonSend
        '
        Me.ButtonSend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonSend.FlatAppearance.BorderSize = 0
        Me.ButtonSend.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ButtonSend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ButtonSend.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSend.ForeColor = System.Drawing.Color.OrangeRed
        Me.ButtonSend.Image = Global.PelviRel.My.Resources.Resources.MainButton_Blank
        Me.ButtonSend.Location = New System.Drawing.Point(509, 266)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(79, 29)
        Me.ButtonSend.TabIndex = 21
        Me.ButtonSend.TabStop = False
        Me.ButtonSend.Text = "Send"
        Me.ButtonSend.UseVisualStyleBackColor = True
        Me.ButtonSend.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(508, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(80, 15)
        Me.PictureBox2.TabIndex = 22
        Me.PictureBox2.TabStop = False
        '
        'RadioButtonEasyAI
        '
        Me.RadioButtonEasyAI.AutoSize = True
        Me.RadioButtonEasyAI.Checked = True
        Me.RadioButtonEasyAI.Location = New System.Drawing.Point(361, 117)
        Me.RadioButtonEasyAI.Name = "RadioButtonEasyAI"
        Me.RadioButtonEasyAI.Size = New System.Drawing.Size(61, 17)
        Me.RadioButtonEasyAI.TabIndex = 23
        Me.RadioButtonEasyAI.TabStop = True
        Me.RadioButtonEasyAI.Text = "Easy AI"
        Me.RadioButtonEasyAI.UseVisualStyleBackColor = True
        Me.RadioButtonEasyAI.Visible = False
        '
        'RadioButtonHardAI
        '
        Me.RadioButtonHardAI.AutoSize = True
        Me.RadioButtonHardAI.Location = New System.Drawing.Point(361, 140)
        Me.RadioButtonHardAI.Name = "RadioButtonHardAI"
        Me.RadioButtonHardAI.Size = New System.Drawing.Size(61, 17)
        Me.RadioButtonHardAI.TabIndex = 24
        Me.RadioButtonHardAI.Text = "Hard AI"
        Me.RadioButtonHardAI.UseVisualStyleBackColor = True
        Me.RadioButtonHardAI.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Pink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(350, 300)
        Me.Controls.Add(Me.RadioButtonHardAI)
        Me.Controls.Add(Me.RadioButtonEasyAI)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.ButtonSend)
        Me.Controls.Add(Me.RichTextBoxMail)
        Me.Controls.Add(Me.PictureBoxPayPal)
        Me.Controls.Add(Me.PictureBoxContact)
        Me.Controls.Add(Me.RichTextBoxHelpFR)
        Me.Controls.Add(Me.TextBoxP2)
        Me.Controls.Add(Me.LabelPlayerName2)
        Me.Controls.Add(Me.TextBoxP1)
        Me.Controls.Add(Me.LabelPlayerName1)
        Me.Controls.Add(Me.RichTextBoxSide)
        Me.Controls.Add(Me.ButtonCloseSide)
        Me.Controls.Add(Me.PictureBoxOther)
        Me.Controls.Add(Me.PictureBoxConfig)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Langue)
        Me.Controls.Add(Me.ButtonQuit)
        Me.Controls.Add(Me.ButtonSinglePlayer)
        Me.Controls.Add(Me.ButtonMultiPlayerLocal)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(600, 350)
        Me.MinimumSize = New System.Drawing.Size(350, 300)
        Me.Name = "MainForm"
        Me.Opacity = 0.98R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Forceful 4 -Menu - 1.0F"
        Me.TransparencyKey = System.Drawing.Color.Pink
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPayPal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonMultiPlayerLocal As System.Windows.Forms.Button
    Friend WithEvents ButtonSinglePlayer As System.Windows.Forms.Button
    Friend WithEvents ButtonQuit As System.Windows.Forms.Button
    Friend WithEvents Langue As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxConfig As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxOther As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonCloseSide As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxSide As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelPlayerName1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxP1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxP2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelPlayerName2 As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxHelpFR As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBoxContact As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxPayPal As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBoxMail As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonSend As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButtonEasyAI As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHardAI As System.Windows.Forms.RadioButton

End Class
