Partial Public Class frmSkins5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmSkins5
        '
        Me.ClientSize = New System.Drawing.Size(292, 173)
        Me.Name = "frmSkins5"
        Me.Text = "Skins5"
        Me.ResumeLayout(False)

    End Sub

End Class
