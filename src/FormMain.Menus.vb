' Handles the main window's menu and toolbar commands for a banner layout: saving the layout as
' XML, building a banner link from the form fields, and opening the preview, link, manual,
' language and about windows. Toolbar buttons forward to the matching menu handlers, so each
' command has a single implementation. makeLink reads the shared Pseudo field along with the
' login, rank and score boxes and label colours. The preview and link commands refresh Pseudo from
' an input box before calling it. Each child window receives this form through Setpapa, and the
' main form is disabled while it is open; Mylink's close button enables it again.
#Region "Imports"

Imports System.Xml

#End Region

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Menu"

    Private Sub menuSauv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuSauv.Click
        DlgSave.Filter = "(Sign'O'Matic File)*.som|*.som"
        Dim sav As Integer

        sav = DlgSave.ShowDialog
        If sav = DialogResult.OK Then
            Dim UnicodeEncoding As New System.Text.UnicodeEncoding()
            ' UnicodeEncoding makes the writer produce UTF-16, and WriteStartDocument records that
            ' encoding in the XML declaration.
            Dim write As New XmlTextWriter(DlgSave.FileName, UnicodeEncoding)

#Region "write xml"
            With write
                .Formatting = System.Xml.Formatting.Indented
                .Indentation = 3

                .WriteStartDocument()
                .WriteComment("XML crée par Sign'O'Matic")
                .WriteComment("bientot le site")
                .WriteStartElement("banniere")
                .WriteElementString("image", txtUrl.Text)
                .WriteElementString("numeroId", txtnum.Text)
                ' The name in the box, which the user may also have typed.
                .WriteElementString("police", Cboxfont.Text)


                .WriteStartElement("login")
                .WriteElementString("x", txtlogX.Text)
                .WriteElementString("y", txtlogY.Text)
                ' For an opaque colour, Hex gives eight digits with alpha first, and Mid from
                ' position 3 drops the alpha: opaque orange FFFF8040 is stored as FF8040. The rank
                ' and score colours below follow the same rule.
                .WriteElementString("color", Microsoft.VisualBasic.Mid(Hex(lbllogin.ForeColor.ToArgb()), 3))
                .WriteEndElement()

                .WriteStartElement("rank")
                .WriteElementString("x", txtposX.Text)
                .WriteElementString("y", txtposY.Text)
                .WriteElementString("color", Microsoft.VisualBasic.Mid(Hex(lblposition.ForeColor.ToArgb()), 3))
                .WriteEndElement()

                .WriteStartElement("score")
                .WriteElementString("x", txtptsX.Text)
                .WriteElementString("y", txtptsY.Text)
                .WriteElementString("color", Microsoft.VisualBasic.Mid(Hex(lblpoints.ForeColor.ToArgb()), 3))
                .WriteEndElement()

                ' Close flushes and releases the file, so it comes before the status line reports
                ' the save.
                .Close()
#End Region
            End With
            ' The saved path goes into the shared file field, which Menunew resets to empty.
            file = DlgSave.FileName
            Statut.Text = lang.endSave

        End If
    End Sub

    Private Sub menuEnv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuEnv.Click
        Dim vue As New frmWeb
        vue.Show()
        vue.Setpapa(Me)
        vue.setPage("http://banners.example/sign.php")

        ' Disabling the main form keeps the user from editing the layout or opening another window
        ' while the page is shown.
        Me.Enabled = False
    End Sub

    Private Sub menuApercu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuApercu.Click
        ' A link needs the numeric banner ID, so an empty ID stops here with a status message.
        If txtnum.Text = "" Then
            Statut.Text = lang.noID
            Exit Sub
        End If

        Dim reponse As String

        reponse = InputBox(lang.demandlogin, "Pseudo", Pseudo)
        ' InputBox returns an empty string both on Cancel and on an empty entry, so either case
        ' leaves Pseudo unchanged.
        If reponse = "" Then Exit Sub
        ' Pseudo must be set before makeLink, which reads it for the l parameter.
        Pseudo = reponse

        Dim vue As New frmWeb
        vue.Show()

        vue.setPage(makeLink())

        vue.Setpapa(Me)
        Me.Enabled = False

    End Sub

    Private Sub cmdopen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdopen.Click
        ' Each toolbar button reuses its menu handler, so both paths behave the same.
        menuOuvrir_Click(sender, e)
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        menuSauv_Click(sender, e)
    End Sub

    Private Sub cmdEnv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnv.Click
        menuEnv_Click(sender, e)
    End Sub

    Private Sub cmdAper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAper.Click
        menuApercu_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Closing first runs FormMain_Closed, which writes Option.ini; End then stops the process.
    ''' </summary>
    Private Sub MenuQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuQuit.Click
        Me.Close()
        End
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        MsgBox(lang.about & vbCrLf & "http://www.game-community.example" & vbCrLf & "http://www.focus.com" & vbCrLf & "http://banners.example/sign.php", MsgBoxStyle.Information, "Sign'O'Matic version " & Version)
    End Sub

    Private Sub Menunew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menunew.Click
        ' Default layout: every row starts at x 10, and y values 11, 36 and 63 stack the login,
        ' rank and score rows.
        txtlogX.Text = 10
        txtposX.Text = 10
        txtptsX.Text = 10

        txtlogY.Text = 11
        txtposY.Text = 36
        txtptsY.Text = 63

        Statut.Text = lang.newfile
        DlgSave.FileName = Application.StartupPath & "\myXml"
        file = ""

        ' From here on, errors are ignored. With no image loaded, Image is Nothing and Dispose
        ' raises, but execution continues so the remaining fields are still cleared.
        On Error Resume Next

        picImg.Image.Dispose()
        suppfile()
        picImg.Image = Nothing
        txtnum.Text = ""
        txtUrl.Text = ""

    End Sub

    Private Sub Menulink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Menulink.Click
        If txtnum.Text = "" Then
            Statut.Text = lang.noID
            Exit Sub
        End If
        Dim reponse As String
        reponse = InputBox(lang.demandlogin, "Pseudo", Pseudo)
        If reponse = "" Then Exit Sub
        Pseudo = reponse

        Dim vue As Mylink
        Dim lien As String
        lien = makeLink()

        vue = New Mylink
        vue.Show()
        vue.Setpapa(Me)
        ' settext labels the close button and help text in the current language.
        vue.settext(lang)

        ' Setlink also selects the link and copies it to the clipboard, ready to paste.
        vue.Setlink(lien)
        Me.Enabled = False
        Statut.Text = ""
    End Sub

    Private Sub cmdlink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlink.Click
        Menulink_Click(sender, e)
    End Sub

    Private Sub cmdnew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnew.Click
        Menunew_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Builds the banner URL from positions, colours, font number, ID and nickname. The text boxes
    ''' are converted to Integer implicitly, so a non-numeric entry raises a conversion error here.
    ''' </summary>
    Private Function makeLink() As String
        Dim mlogX As Integer
        Dim mposX As Integer
        Dim mptsX As Integer
        Dim mlogY As Integer
        Dim mposY As Integer
        Dim mptsY As Integer
        Dim mlogF As String
        Dim mposF As String
        Dim mptsF As String
        Dim numID As Integer
        Dim numPolice As Integer

        Dim retour As String

        mlogX = txtlogX.Text
        mposX = txtposX.Text
        mptsX = txtptsX.Text

        ' Y values are shifted by 16 only in the link: a login y of 11 becomes 27, while the saved
        ' XML keeps 11.
        mlogY = txtlogY.Text + 16
        mposY = txtposY.Text + 16
        mptsY = txtptsY.Text + 16


        mlogF = Mid(Hex(lbllogin.ForeColor.ToArgb()), 3)
        mposF = Mid(Hex(lblposition.ForeColor.ToArgb()), 3)
        mptsF = Mid(Hex(lblpoints.ForeColor.ToArgb()), 3)

        ' Keeping the first digit of each channel pair shortens six-digit hex to three: FF8040
        ' becomes F84, so each channel keeps only its high four bits.
        mlogF = Mid(mlogF, 1, 1) & Mid(mlogF, 3, 1) & Mid(mlogF, 5, 1)
        mposF = Mid(mposF, 1, 1) & Mid(mposF, 3, 1) & Mid(mposF, 5, 1)
        mptsF = Mid(mptsF, 1, 1) & Mid(mptsF, 3, 1) & Mid(mptsF, 5, 1)

        ' The link numbers fonts from 1, so the first entry gives p=1. With nothing selected,
        ' SelectedIndex is -1 and p becomes 0.
        numPolice = Cboxfont.SelectedIndex
        numPolice = numPolice + 1

        numID = txtnum.Text


        ' The nickname is escaped, so a space or "&" in it cannot break the link.
        retour = "http://banners.example/l.php?l=" & Uri.EscapeDataString(Pseudo) & "&i=" & numID & "&c=" & mlogF & "&c2=" & mposF & "&c3=" & mptsF & "&x=" & mlogX & "&y=" & mlogY & "&x2=" & mposX & "&y2=" & mposY & "&x3=" & mptsX & "&y3=" & mptsY & "&p=" & numPolice

        Return retour
    End Function

    Private Sub menuManuel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuManuel.Click
        Dim vue As New frmWeb
        vue.Show()

        Dim chemin As String

        ' Falls back to the English manual when no folder exists for the current language.
        If Not System.IO.Directory.Exists(Application.StartupPath & "\doc\" & lang.langue) Then
            chemin = "English"
        Else
            chemin = lang.langue
        End If

        vue.setPage(Application.StartupPath & "\doc\" & chemin & "\manuel.htm")

        vue.Setpapa(Me)
        Me.Enabled = False
    End Sub
#End Region

    Private Sub txtnum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtnum.KeyPress

        ' Digits and Backspace pass through; setting Handled drops any other key, so the typed ID
        ' stays numeric.
        If (CStr(e.KeyChar) <= "9" And CStr(e.KeyChar) >= "0") Or CStr(e.KeyChar) = vbBack Then Exit Sub

        e.Handled = True

    End Sub

    Private Sub choix1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles choix1.CheckedChanged
        ' The two options stay mutually exclusive. The echo back into choix2's handler stops
        ' because assigning Checked its current value raises no further CheckedChanged event.
        choix2.Checked = Not choix1.Checked
    End Sub

    Private Sub choix2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles choix2.CheckedChanged
        choix1.Checked = Not choix2.Checked
    End Sub

    Private Sub txtnum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnum.Click
        ' Clicking a field selects the option it belongs to: the ID box selects choix2 and the URL
        ' box selects choix1.
        choix2.Checked = True
    End Sub

    Private Sub txtUrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUrl.Click
        choix1.Checked = True
    End Sub

    Private Sub Cboxfont_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cboxfont.SelectedIndexChanged
        ' Shows the preview image at the same index as the chosen font.
        picFont.Image = ImgPolice(Cboxfont.SelectedIndex)
    End Sub

    Private Sub txtmylog_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtmylog.TextChanged
        ' Typing a nickname updates both the value used by links and the login label on the
        ' preview.
        Pseudo = txtmylog.Text
        lbllogin.Text = Pseudo
    End Sub

    Private Sub FormMain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Language and nickname persist in Option.ini beside the executable, under section
        ' general, whenever the main form closes.
        EcrireINI("general", "lang", lang.langue, Application.StartupPath & "\Option.ini")
        EcrireINI("general", "Login", Pseudo, Application.StartupPath & "\Option.ini")
    End Sub

    Private Sub menulangue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menulangue.Click
        Dim vue As New Choixlang
        vue.Setpapa(Me)
        vue.settext(lang)
        vue.Show()
        ' The status line is cleared while the language window is open.
        Me.Enabled = False
        Statut.Text = ""
    End Sub

    Private Sub picImg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picImg.Click

    End Sub
End Class
