Partial Class Choixlang
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblchoose As System.Windows.Forms.Label
    Friend WithEvents cmdvalide As System.Windows.Forms.Button
    Friend WithEvents Cbxlang As System.Windows.Forms.ComboBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblchoose = New System.Windows.Forms.Label
        Me.cmdvalide = New System.Windows.Forms.Button
        Me.Cbxlang = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'lblchoose
        '
        Me.lblchoose.Location = New System.Drawing.Point(32, 24)
        Me.lblchoose.Name = "lblchoose"
        Me.lblchoose.Size = New System.Drawing.Size(248, 16)
        Me.lblchoose.TabIndex = 0
        '
        'cmdvalide
        '
        Me.cmdvalide.Location = New System.Drawing.Point(88, 96)
        Me.cmdvalide.Name = "cmdvalide"
        Me.cmdvalide.Size = New System.Drawing.Size(136, 32)
        Me.cmdvalide.TabIndex = 1
        Me.cmdvalide.Text = "Button1"
        '
        'Cbxlang
        '
        Me.Cbxlang.Location = New System.Drawing.Point(64, 48)
        Me.Cbxlang.Name = "Cbxlang"
        Me.Cbxlang.Size = New System.Drawing.Size(192, 21)
        Me.Cbxlang.TabIndex = 2
        Me.Cbxlang.Text = "ComboBox1"
        '
        'Choixlang
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 144)
        Me.ControlBox = False
        Me.Controls.Add(Me.Cbxlang)
        Me.Controls.Add(Me.cmdvalide)
        Me.Controls.Add(Me.lblchoose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Choixlang"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "  "
        Me.ResumeLayout(False)

    End Sub

End Class
