Imports Microsoft.VisualBasic
Imports System.Windows.Forms.Panel
Imports System.Windows.Forms.Application
Imports System.windows.forms.UserControl
Imports System.IO

Public Class Choixlang

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim papa As FormMain
    Dim langue As String
    Private Sub Choixlang_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim files() As String
        Dim i As Integer, nom As Integer


        Cbxlang.Items.Clear()
        files = Directory.GetFiles(Application.StartupPath & "\lang\")
        For i = 0 To files.Length - 1
            ' Mid is 1-based, so this takes the last four characters. The match is case-sensitive,
            ' so ".INI" files are skipped.
            If Mid(files(i), files(i).Length - 3, 4) = ".ini" Then
                nom = files(i).Length - 4
                While nom >= 0
                    If files(i)(nom) = "\" Or files(i)(nom) = "/" Then Exit While
                    nom -= 1
                End While
                ' For "C:\lang\fr.ini" (length 14, backslash at index 7) this is Mid(f, 9, 2) =
                ' "fr", the name without folder or extension. Mono joins the folder with "/", so
                ' either separator ends the name.
                Cbxlang.Items.Add(Mid(files(i), nom + 2, (files(i).Length - nom) - 5))
            End If
        Next
        ' The lang folder must hold at least one .ini file for this index to exist.
        Cbxlang.SelectedIndex = 0

        ' Preselects the current language, which settext must set before the form loads.
        For i = 0 To Cbxlang.Items.Count - 1
            If Cbxlang.Items(i) = langue Then
                Cbxlang.SelectedIndex = i
                Exit For
            End If
        Next

    End Sub
    Public Sub settext(ByRef lg As Lang)

        cmdvalide.Text = lg.cmdvalide
        lblchoose.Text = lg.chooselang
        langue = lg.langue
    End Sub
    Public Sub Setpapa(ByVal f As Object)
        papa = f
    End Sub
    ''' <summary>
    ''' Setpapa must be called before the form closes.
    ''' </summary>
    Private Sub Choixlang_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        papa.Enabled = True
    End Sub
    Private Sub cmdvalide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdvalide.Click
        Dim lan As New Lang(Cbxlang.SelectedItem & ".ini")
        lan.ChargeMainFrom(papa)
        papa.Enabled = True
        papa.setlang(lan)
        Me.Close()
    End Sub
End Class
