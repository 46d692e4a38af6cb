<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMultiPlayerLocal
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
        Me.PictureBoxClose = New System.Windows.Forms.PictureBox()
        Me.PictureBoxBoard = New System.Windows.Forms.PictureBox()
        Me.LabelPlayer1 = New System.Windows.Forms.Label()
        Me.LabelPlayer2 = New System.Windows.Forms.Label()
        Me.LabelTurn = New System.Windows.Forms.Label()
        CType(Me.PictureBoxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBoxClose
        '
        Me.PictureBoxClose.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxClose.Image = Global.PelviRel.My.Resources.Resources.CloseButton
        Me.PictureBoxClose.Location = New System.Drawing.Point(400, 12)
        Me.PictureBoxClose.Name = "PictureBoxClose"
        Me.PictureBoxClose.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxClose.TabIndex = 0
        Me.PictureBoxClose.TabStop = False
        '
        'PictureBoxBoard
        '
        Me.PictureBoxBoard.BackColor = System.Drawing.Color.DimGray
        Me.PictureBoxBoard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBoxBoard.Location = New System.Drawing.Point(12, 56)
        Me.PictureBoxBoard.Name = "PictureBoxBoard"
        Me.PictureBoxBoard.Size = New System.Drawing.Size(420, 360)
        Me.PictureBoxBoard.TabIndex = 1
        Me.PictureBoxBoard.TabStop = False
        '
        'LabelPlayer1
        '
        Me.LabelPlayer1.AutoSize = True
        Me.LabelPlayer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPlayer1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.LabelPlayer1.Location = New System.Drawing.Point(12, 12)
        Me.LabelPlayer1.Name = "LabelPlayer1"
        Me.LabelPlayer1.Size = New System.Drawing.Size(61, 16)
        Me.LabelPlayer1.TabIndex = 2
        Me.LabelPlayer1.Text = "Player1"
        '
        'LabelPlayer2
        '
        Me.LabelPlayer2.AutoSize = True
        Me.LabelPlayer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPlayer2.ForeColor = System.Drawing.Color.OrangeRed
        Me.LabelPlayer2.Location = New System.Drawing.Point(12, 32)
        Me.LabelPlayer2.Name = "LabelPlayer2"
        Me.LabelPlayer2.Size = New System.Drawing.Size(61, 16)
        Me.LabelPlayer2.TabIndex = 3
        Me.LabelPlayer2.Text = "Player2"
        '
        'LabelTurn
        '
        Me.LabelTurn.AutoSize = True
        Me.LabelTurn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTurn.ForeColor = System.Drawing.Color.DimGray
        Me.LabelTurn.Location = New System.Drawing.Point(180, 22)
        Me.LabelTurn.Name = "LabelTurn"
        Me.LabelTurn.Size = New System.Drawing.Size(0, 16)
        Me.LabelTurn.TabIndex = 4
        '
        'FormMultiPlayerLocal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 428)
        Me.Controls.Add(Me.LabelTurn)
        Me.Controls.Add(Me.LabelPlayer2)
        Me.Controls.Add(Me.LabelPlayer1)
        Me.Controls.Add(Me.PictureBoxBoard)
        Me.Controls.Add(Me.PictureBoxClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "FormMultiPlayerLocal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Forceful 4 - Multiplayer local"
        CType(Me.PictureBoxClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBoxClose As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBoard As System.Windows.Forms.PictureBox
    Friend WithEvents LabelPlayer1 As System.Windows.Forms.Label
    Friend WithEvents LabelPlayer2 As System.Windows.Forms.Label
    Friend WithEvents LabelTurn As System.Windows.Forms.Label

End Class
