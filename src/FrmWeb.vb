Option Strict On

Public Class frmWeb

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim papa As Form
    Public Sub setPage(ByVal link As String)
        WebBrowser.Navigate(link) 'Navigue sur l'Url

    End Sub
    ''' <summary>
    ''' The argument must be a Form, or this cast throws.
    ''' </summary>
    Public Sub Setpapa(ByVal f As Object)
        papa = CType(f, Form)
    End Sub
    ''' <summary>
    ''' Setpapa must be called before closing.
    ''' </summary>
    Private Sub frmWeb_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        papa.Enabled = True
    End Sub
End Class
