Partial Public Class Mylink
    Inherits System.Windows.Forms.Form

    'La méthode substituée Dispose du formulaire pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    Friend WithEvents txtlink As System.Windows.Forms.TextBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblhelp As System.Windows.Forms.Label
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Mylink))
        Me.txtlink = New System.Windows.Forms.TextBox
        Me.cmdClose = New System.Windows.Forms.Button
        Me.lblhelp = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtlink
        '
        Me.txtlink.Location = New System.Drawing.Point(16, 32)
        Me.txtlink.Name = "txtlink"
        Me.txtlink.Size = New System.Drawing.Size(480, 20)
        Me.txtlink.TabIndex = 0
        Me.txtlink.Text = ""
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(376, 112)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(112, 32)
        Me.cmdClose.TabIndex = 1
        Me.cmdClose.Text = "Femer"
        '
        'lblhelp
        '
        Me.lblhelp.Location = New System.Drawing.Point(32, 72)
        Me.lblhelp.Name = "lblhelp"
        Me.lblhelp.Size = New System.Drawing.Size(296, 72)
        Me.lblhelp.TabIndex = 2
        Me.lblhelp.Text = "Voici le lien qui va permettre de générer votre banniere. "
        '
        'Mylink
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(512, 166)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblhelp)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.txtlink)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Mylink"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mylink"
        Me.ResumeLayout(False)

    End Sub

End Class
