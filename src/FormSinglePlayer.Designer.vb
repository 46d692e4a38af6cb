<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSinglePlayer
    Inherits PelviRel.FormMultiPlayerLocal

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FormSinglePlayer
        '
        Me.Name = "FormSinglePlayer"
        Me.Text = "Forceful 4 - Single player"
        Me.ResumeLayout(False)

    End Sub

End Class
