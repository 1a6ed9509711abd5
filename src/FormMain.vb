' Declares the main window of a Windows Forms application, which is also the program's entry
' point. Main starts the message loop on a new instance, and the constructor builds the controls
' before the form is shown. The controls are tab pages holding a picture box, X/Y text boxes,
' horizontal scroll bars and color buttons alongside one color dialog. The private fields at the
' end hold form-wide state.
Option Strict On

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    ''' <summary>
    ''' Windows Forms and its common dialogs, such as the color dialog, require a single-threaded
    ''' apartment, so the entry thread is marked STA.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Run blocks until this form closes, and then the process ends.
        Application.Run(New FormMain())
    End Sub

    Public Sub New()
        MyBase.New()


        'REMARQUE : l'appel de procédure est requis par le Concepteur Windows Form
        'Ne le modifiez pas en utilisant l'éditeur de code.
        InitializeComponent()

    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose and not during finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is always disposed, whichever path was taken above.
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabImage As System.Windows.Forms.TabPage
    Friend WithEvents TabLogin As System.Windows.Forms.TabPage
    Friend WithEvents Tabplace As System.Windows.Forms.TabPage
    Friend WithEvents TabPoint As System.Windows.Forms.TabPage
    Friend WithEvents txtUrl As System.Windows.Forms.TextBox
    Friend WithEvents lblurl As System.Windows.Forms.Label
    Friend WithEvents cmdRafraichir As System.Windows.Forms.Button
    Friend WithEvents picImg As System.Windows.Forms.PictureBox
    Friend WithEvents txtlogX As System.Windows.Forms.TextBox
    Friend WithEvents txtlogY As System.Windows.Forms.TextBox
    Friend WithEvents color As System.Windows.Forms.ColorDialog
    Friend WithEvents lbllogin As System.Windows.Forms.Label
    Friend WithEvents cmdColorlog As System.Windows.Forms.Button
    Friend WithEvents lblposition As System.Windows.Forms.Label
    Friend WithEvents lblpoints As System.Windows.Forms.Label
    Friend WithEvents txtposX As System.Windows.Forms.TextBox
    Friend WithEvents txtposY As System.Windows.Forms.TextBox
    Friend WithEvents cmdColorpos As System.Windows.Forms.Button
    Friend WithEvents cmdColorpts As System.Windows.Forms.Button
    Friend WithEvents txtptsX As System.Windows.Forms.TextBox
    Friend WithEvents txtptsY As System.Windows.Forms.TextBox
    Friend WithEvents HsrLogX As System.Windows.Forms.HScrollBar
    Friend WithEvents HsrLogY As System.Windows.Forms.HScrollBar
    Friend WithEvents HsrposY As System.Windows.Forms.HScrollBar
    Friend WithEvents HsrposX As System.Windows.Forms.HScrollBar
    Friend WithEvents HsrptsY As System.Windows.Forms.HScrollBar
    Friend WithEvents HsrptsX As System.Windows.Forms.HScrollBar
#End Region

#Region " Private Members "

    Private file As String
    Private selected As Integer
    Private Pseudo As String
    ''' <summary>
    ''' The bound 10 gives eleven slots, indices 0 to 10, and each slot is Nothing until an image is
    ''' assigned.
    ''' </summary>
    Private ImgPolice(10) As Image
    Private langue As Lang

    Private Version As String = "1.2c"
#End Region
End Class
