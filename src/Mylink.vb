Partial Public Class Mylink

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

    End Sub

    Dim papa As Windows.Forms.Form

    ''' <summary>
    ''' Puts the current language's text on the button and the help label.
    ''' </summary>
    Public Sub settext(ByRef lg As Lang)
        cmdClose.Text = lg.close
        lblhelp.Text = lg.message
    End Sub

    Public Sub Setpapa(ByVal f)
        papa = f
    End Sub

    Public Sub Setlink(ByVal s As String)
        txtlink.Text = s
        ' Copy takes the selection, which a new text leaves empty.
        txtlink.SelectAll()
        txtlink.Copy()
    End Sub


    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' The parent was disabled when this form opened, so it is enabled again before closing.
        papa.Enabled = True
        Me.Close()
    End Sub
End Class
