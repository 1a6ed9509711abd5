' Holds the editor side of the main form: a background picture carries three labels whose pixel
' offsets from the picture's corner are kept in step across a text box, a scroll bar and mouse
' dragging. The picture comes from a local .jpg, a downloaded .jpg or an image fetched by ID.
' Every route to a new offset ends by writing the box's text, whose TextChanged handler moves the
' label through ChangePosLeft or ChangePosTop and syncs the bar. ChangeScroll must run after each
' new picture so the bars' maxima match its size, because offsets above a bar's maximum are
' ignored. menuOuvrir_Click restores a whole layout from a .som XML file, reading its elements in
' a fixed order.
Option Strict Off
Option Explicit On
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the localized strings used for status messages and dialogs; it is set on load from the
    ''' language file and can be replaced through setlang.
    ''' </summary>
    Dim lang As Lang


    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The language name comes from the general/lang key of Option.ini beside the executable,
        ' and .ini is appended to it to form the language file name.
        lang = New Lang(LireINI("general", "lang", Application.StartupPath & "\Option.ini") & ".ini")
        lang.ChargeMainFrom(Me)

        ' Each assignment raises TextChanged, which places the label at that offset from the
        ' picture's top-left corner and moves its bar, as long as the value does not exceed the
        ' bar's maximum; Option Strict Off lets the integers become text.
        txtlogX.Text = 10
        txtposX.Text = 10
        txtptsX.Text = 10
        txtlogY.Text = 11
        txtposY.Text = 36
        txtptsY.Text = 63
        ' Mono stacks the picture's window over the labels that stand on it, so they are raised.
        lbllogin.BringToFront() : lblposition.BringToFront() : lblpoints.BringToFront()

        ' The font names must be in the list before an index can be selected.
        ChargerPolice()

        Cboxfont.SelectedIndex = 0

        ' Gives the save dialog a default name in the program folder; file is cleared here and
        ' takes the path of a .som file once one is opened.
        DlgSave.FileName = Application.StartupPath & "\myXml"
        file = ""

        Statut.Text = lang.hello
        Statut.Width = Me.Width

        txtmylog.Text = LireINI("general", "Login", Application.StartupPath & "\Option.ini")
        Me.Text = Me.Text & Version
    End Sub

    ''' <summary>
    ''' Swaps in another language object; messages set after this call use it.
    ''' </summary>
    Public Sub setlang(ByRef lg As Lang)
        lang = lg
    End Sub

    Private Sub txtlogX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlogX.TextChanged
        ' The label moves first; an empty box leaves it where it is, and then writing 0 raises
        ' TextChanged again, so the label moves to the picture's left edge.
        ChangePosLeft(lbllogin, txtlogX, HsrLogX)

        If txtlogX.Text = "" Then
            txtlogX.Text = 0
        End If
    End Sub

    Private Sub txtlogY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlogY.TextChanged
        ' Works like the X box but along the top edge; 0 puts the label at the picture's top.
        ChangePosTop(lbllogin, txtlogY, HsrLogY)

        If txtlogY.Text = "" Then
            txtlogY.Text = 0
        End If
    End Sub

    Private Sub cmdColorlog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColorlog.Click
        ' The button's back colour serves as the stored colour of the login label.
        ChangeColor(cmdColorlog, lbllogin)
    End Sub

    Private Sub HsrLogX_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HsrLogX.Scroll
        ' Writing the bar's value into the box goes through TextChanged, which moves the label and
        ' sets the bar back to the same value.
        txtlogX.Text = HsrLogX.Value
    End Sub

    Private Sub HsrLogY_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HsrLogY.Scroll
        txtlogY.Text = HsrLogY.Value
    End Sub

    Private Sub lbllogin_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbllogin.MouseDown
        ' The first click only brings up the login tab (index 2); a click while that tab is shown
        ' arms dragging by setting selected to 1, which ChangeMouse checks.
        If TabControl1.SelectedIndex <> 2 Then
            TabControl1.SelectedIndex = 2
        Else
            selected = 1
        End If
    End Sub

    Private Sub lbllogin_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbllogin.MouseMove
        ' Moves follow the cursor only while selected is 1, that is, between an armed MouseDown
        ' and MouseUp.
        ChangeMouse(e, txtlogX, txtlogY, 1)
    End Sub

    Private Sub lbllogin_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbllogin.MouseUp
        selected = 0
    End Sub

    Private Sub txtlogX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtlogX.KeyPress
        ' The empty Then branch lets digits and Backspace through; any other key is marked handled
        ' so it never reaches the box, and typed offsets hold only digits.
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = vbBack Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtlogY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtlogY.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = vbBack Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtposX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtposX.TextChanged
        ' Offsets for the position label work the same way as for the login label.
        ChangePosLeft(lblposition, txtposX, HsrposX)

        If txtposX.Text = "" Then
            txtposX.Text = 0
        End If
    End Sub

    Private Sub txtposY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtposY.TextChanged
        ChangePosTop(lblposition, txtposY, HsrposY)

        If txtposY.Text = "" Then
            txtposY.Text = 0
        End If
    End Sub

    Private Sub cmdColorpos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColorpos.Click
        ChangeColor(cmdColorpos, lblposition)
    End Sub

    Private Sub HsrposX_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HsrposX.Scroll
        txtposX.Text = HsrposX.Value
    End Sub

    Private Sub HsrposY_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HsrposY.Scroll
        txtposY.Text = HsrposY.Value
    End Sub

    Private Sub lblposition_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblposition.MouseDown
        ' The position label uses the same click-then-drag scheme, on tab index 3 with selected
        ' set to 2.
        If TabControl1.SelectedIndex <> 3 Then
            TabControl1.SelectedIndex = 3
        Else
            selected = 2
        End If
    End Sub

    Private Sub lblposition_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblposition.MouseMove
        ChangeMouse(e, txtposX, txtposY, 2)
    End Sub

    Private Sub lblposition_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblposition.MouseUp
        selected = 0
    End Sub

    Private Sub txtposX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtposX.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = vbBack Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtposY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtposY.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = vbBack Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtptsX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtptsX.TextChanged
        ChangePosLeft(lblpoints, txtptsX, HsrptsX)

        If txtptsX.Text = "" Then
            txtptsX.Text = 0
        End If
    End Sub

    Private Sub txtptsY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtptsY.TextChanged
        ChangePosTop(lblpoints, txtptsY, HsrptsY)

        If txtptsY.Text = "" Then
            txtptsY.Text = 0
        End If
    End Sub

    Private Sub cmdColorpts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColorpts.Click
        ChangeColor(cmdColorpts, lblpoints)
    End Sub

    Private Sub HsrptsX_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HsrptsX.Scroll
        txtptsX.Text = HsrptsX.Value
    End Sub

    Private Sub HsrptsY_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HsrptsY.Scroll
        txtptsY.Text = HsrptsY.Value
    End Sub

    Private Sub lblpoints_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblpoints.MouseDown
        ' Tab index 4 and the selected value 3 belong to the points label.
        If TabControl1.SelectedIndex <> 4 Then
            TabControl1.SelectedIndex = 4
        Else
            selected = 3
        End If
    End Sub

    Private Sub lblpoints_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblpoints.MouseMove
        ChangeMouse(e, txtptsX, txtptsY, 3)
    End Sub

    Private Sub lblpoints_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblpoints.MouseUp
        selected = 0
    End Sub

    Private Sub txtptsX_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtptsX.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = vbBack Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtptsY_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtptsY.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9") Or e.KeyChar = vbBack Then
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub cmdRafraichir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRafraichir.Click
        Dim lecteur As System.IO.StreamReader
        Dim chaine As String

        ' With choix1 the picture comes from txtUrl; otherwise txtnum holds an ID whose image is
        ' downloaded, and an empty ID does nothing.
        If choix1.Checked = True Then
            rafraichir()
        Else
            If txtnum.Text = "" Then
            Else
                Statut.Text = lang.cherchefile
                ' The searching message is shown while the download runs synchronously on the UI
                ' thread.
                GetImage("http://images.example/l.php?i=" & txtnum.Text)
                ' From here on an error, such as the missing tmp.jpg of a failed download or an image
                ' that does not load, is reported as an unknown ID.
                On Error GoTo errloadimg
                ' The download is first read as text to see whether the service sent markup
                ' instead of picture data.
                lecteur = New System.IO.StreamReader(Application.StartupPath & "\tmp.jpg")

                ' Only the second line is checked; a body whose second line begins with "<b" is
                ' taken as the error page for an unknown ID.
                chaine = lecteur.ReadLine
                chaine = lecteur.ReadLine
                lecteur.Close()

                If Mid(chaine, 1, 2) = "<b" Then
                    suppfile()
                    Statut.Text = lang.IDfaile
                    picImg.Image = Nothing
                Else
                    picImg.Image = Image.FromFile(Application.StartupPath & "/tmp.jpg")
                    ' Resizes the bars' ranges to the new picture before any position is edited.
                    ChangeScroll(picImg.Image.Width, picImg.Image.Height)
                    Statut.Text = ""
                End If
            End If
        End If
        ' Leaves before the handler so a successful load is not undone.
        Exit Sub
errloadimg:
        suppfile()
        Statut.Text = lang.IDfaile
        picImg.Image = Nothing
    End Sub

    ''' <summary>
    ''' For each of the three offsets, a value beyond the new width w or height h is reset to 0
    ''' before the bar's maximum changes; the reset raises TextChanged, which checks against the old
    ''' maximum, and 0 always passes, so the label moves to the edge. Example: with w = 300, an X
    ''' offset of 350 becomes 0 and the bar then goes up to 300.
    ''' </summary>
    Private Sub ChangeScroll(ByVal w As Integer, ByVal h As Integer)
        If CDbl(txtlogX.Text) > w Then
            txtlogX.Text = 0
        End If
        HsrLogX.Maximum = w

        If CDbl(txtlogY.Text) > h Then
            txtlogY.Text = 0
        End If
        HsrLogY.Maximum = h

        If CDbl(txtposX.Text) > w Then
            txtposX.Text = 0
        End If
        HsrposX.Maximum = w

        If CDbl(txtposY.Text) > h Then
            txtposY.Text = 0
        End If
        HsrposY.Maximum = h

        If CDbl(txtptsX.Text) > w Then
            txtptsX.Text = 0
        End If
        HsrptsX.Maximum = w

        If CDbl(txtptsY.Text) > h Then
            txtptsY.Text = 0
        End If
        HsrptsY.Maximum = h
    End Sub

    Private Sub ChangeColor(ByRef cmd As System.Windows.Forms.Button, ByRef lbl As System.Windows.Forms.Label)
        ' The dialog opens on the button's current colour; after Cancel, ColorDialog keeps that
        ' colour, so the button and label get the colour the button already had.
        color.Color = cmd.BackColor
        color.ShowDialog()
        cmd.BackColor = color.Color
        lbl.ForeColor = color.Color
    End Sub

    ''' <summary>
    ''' Offsets are relative to picImg, so the label's Left is the picture's Left plus the box
    ''' value: with picImg.Left = 12 and a box of 10, the label lands at 22 and the bar shows 10.
    ''' </summary>
    Private Sub ChangePosLeft(ByRef lbl As System.Windows.Forms.Label, ByRef txt As System.Windows.Forms.TextBox, ByRef hsr As System.Windows.Forms.ScrollBar)
        If txt.Text = "" Then
        Else
            ' A value past the bar's maximum leaves both the label and the bar unmoved.
            If (CDbl(txt.Text) > hsr.Maximum) Then
                Exit Sub
            End If

            lbl.Left = picImg.Left + CDbl(txt.Text)
            hsr.Value = CInt(txt.Text)
        End If
    End Sub

    ''' <summary>
    ''' Vertical twin of ChangePosLeft, measuring from picImg.Top.
    ''' </summary>
    Private Sub ChangePosTop(ByRef lbl As System.Windows.Forms.Label, ByRef txt As System.Windows.Forms.TextBox, ByRef hsr As System.Windows.Forms.ScrollBar)
        If txt.Text = "" Then
        Else
            ' A value past the bar's maximum, which the bar would refuse, leaves both unmoved.
            If CDbl(txt.Text) > hsr.Maximum Then Exit Sub

            lbl.Top = picImg.Top + CDbl(txt.Text)
            hsr.Value = CInt(txt.Text)
        End If

    End Sub

    ''' <summary>
    ''' e.X and e.Y are relative to the dragged label, so adding them to its offset brings the
    ''' label's corner under the cursor, and the next move reports a small delta from there.
    ''' Example: an offset of 40 and e.X = 15 give 55 if that is within range. X is bounded by
    ''' HsrLogX.Maximum for all three labels, which ChangeScroll gives the same width to; Y stops 15
    ''' short of HsrLogY.Maximum.
    ''' </summary>
    Private Sub ChangeMouse(ByVal e As System.Windows.Forms.MouseEventArgs, ByRef txtX As TextBox, ByRef txtY As System.Windows.Forms.TextBox, ByVal sel As Integer)
        If selected = sel Then
            If CDbl(txtX.Text) + e.X <= HsrLogX.Maximum And CDbl(txtX.Text) + e.X >= 0 Then
                txtX.Text = CDbl(txtX.Text) + e.X
            End If

            If CDbl(txtY.Text) + e.Y <= HsrLogY.Maximum - 15 And CDbl(txtY.Text) + e.Y >= 0 Then
                txtY.Text = CDbl(txtY.Text) + e.Y
            End If
        End If

    End Sub

    ''' <summary>
    ''' The ten names are listed in the same order as the previews imgfont/1.jpg to 10.jpg, so list
    ''' index i matches ImgPolice(i) and file i + 1.
    ''' </summary>
    Private Sub ChargerPolice()
        Cboxfont.Items.Add("Firestarter")
        Cboxfont.Items.Add("Simpson")
        Cboxfont.Items.Add("Beltane")
        Cboxfont.Items.Add("Excalibur")
        Cboxfont.Items.Add("SF Comic Age")
        Cboxfont.Items.Add("Cry Uncial")
        Cboxfont.Items.Add("Deng Thick")
        Cboxfont.Items.Add("Swerve Bold")
        Cboxfont.Items.Add("Zero Hour")
        Cboxfont.Items.Add("Amerika Sans")

        For i As Integer = 0 To 9
            ImgPolice(i) = Image.FromFile(Application.StartupPath & "/imgfont/" & i + 1 & ".jpg")
        Next i
    End Sub

    ''' <summary>
    ''' Reads forward until a node named s, then steps once more onto its content so the caller can
    ''' take x.Value; returns False when found and True when the document ends first. The search
    ''' only moves forward, so callers must ask for elements in file order, and a repeated name such
    ''' as x finds the next one after the reader's position.
    ''' </summary>
    Private Function lire(ByVal x As Xml.XmlTextReader, ByVal s As String) As Boolean
        Do While (x.Read())
            If (x.Name = s) Then
                x.Read()
                Return (False)
            End If
        Loop

        Return (True)
    End Function

    ''' <summary>
    ''' Expects six hex digits in RRGGBB order: "FF8000" gives red 255, green 128 and blue 0. Fewer
    ''' than six characters or non-hex digits throw.
    ''' </summary>
    Private Function HexToRGB(ByVal Hex As String) As Color
        Dim Red As Integer
        Dim Green As Integer
        Dim Blue As Integer

        Red = Convert.ToInt32(Hex.Substring(0, 2), 16)
        Green = Convert.ToInt32(Hex.Substring(2, 2), 16)
        Blue = Convert.ToInt32(Hex.Substring(4, 2), 16)

        HexToRGB = System.Drawing.Color.FromArgb(Red, Green, Blue)
    End Function

    Private Sub rafraichir()
        ' Blank text leaves the current picture untouched.
        If Trim(txtUrl.Text) = "" Then
            Exit Sub
        End If

        Statut.Text = lang.cherchefile

        If txtUrl.Text.Length > 7 AndAlso txtUrl.Text.Substring(0, 7) = "http://" Then
            If txtUrl.Text.Substring(txtUrl.Text.Length - 4, 4) = ".jpg" Then
                GetImage(txtUrl.Text)
                ' From here on, a failed download (no tmp.jpg) or an unreadable image jumps to
                ' errchargeur.
                On Error GoTo errchargeur
                picImg.Image = Image.FromFile(Application.StartupPath & "/tmp.jpg")

                ' Pictures larger than 621 by 151 pixels are refused: a 700 x 100 image fails on
                ' width, and a 600 x 200 image fails on height.
                If picImg.Image.Width > 621 Or picImg.Image.Height > 151 Then
                    GoTo errgrande
                Else
                    Statut.Text = ""
                    ChangeScroll(picImg.Image.Width, picImg.Image.Height)
                End If
            Else
                Statut.Text = "Cette adresse n'est pas valide ! "
            End If
        Else
            If txtUrl.Text.Length > 4 Then
                If txtUrl.Text.Substring(txtUrl.Text.Length - 4, 4) = ".jpg" Then
                    On Error GoTo errchargeur
                    ' A local file is loaded straight from its path, without being copied to
                    ' tmp.jpg.
                    picImg.Image = Image.FromFile(Trim(txtUrl.Text))

                    If picImg.Image.Width > 621 Or picImg.Image.Height > 151 Then
                        GoTo errgrande
                    Else
                        Statut.Text = ""
                        ChangeScroll(picImg.Image.Width, picImg.Image.Height)
                    End If
                Else
                    Statut.Text = "Ceci n'est pas une image ou n'est pas un format valide"
                End If
            End If
        End If

        Exit Sub
errchargeur:
        picImg.Image = Nothing
        Statut.Text = "Image innexistante"
        ' Each handler ends with its own exit so errchargeur does not fall through into errgrande.
        Exit Sub
errgrande:
        ' Disposing lets go of the file that Image.FromFile keeps open.
        picImg.Image.Dispose()
        picImg.Image = Nothing
        Statut.Text = "Image trop grande"
    End Sub

    Private Sub GetImage(ByVal adresse As String)
        Dim objWebClient As Net.WebClient = New Net.WebClient
        ' Clearing first releases the displayed picture's hold on tmp.jpg and removes the old
        ' download, so a failed download leaves no file behind.
        suppfile()
        Try

            ' Any download error is swallowed; callers find out when tmp.jpg cannot be opened.
            objWebClient.DownloadFile(adresse, Application.StartupPath & "\tmp.jpg")
        Catch ex As Exception
        Finally
            objWebClient.Dispose()
        End Try
    End Sub

    Private Sub suppfile()
        ' Errors are ignored so a picture that is Nothing or a file that is absent is not fatal.
        ' The image is disposed first to release tmp.jpg before Kill deletes it, and picImg.Image
        ' is left holding the disposed image, so callers clear or replace it.
        On Error Resume Next
        picImg.Image.Dispose()
        Kill(Application.StartupPath & "\tmp.jpg")
    End Sub

    Private Sub menuOuvrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menuOuvrir.Click
        Dim selBoutton As Integer

        Dim lecteur As Xml.XmlTextReader
        Dim i As Short

        DlgOpen.Filter = "(Sign'O'Matic File)*.som|*.som"
        selBoutton = DlgOpen.ShowDialog()
        If selBoutton = System.Windows.Forms.DialogResult.OK Then
            ' The reader expects, in order: image, numeroId, police, then login, rank and score,
            ' each holding x, y and color.
            lecteur = New Xml.XmlTextReader(DlgOpen.FileName)
            ' With no resolver, the reader does not fetch external resources that the file refers
            ' to.
            lecteur.XmlResolver = Nothing
            ' A bad colour or broken XML throws, which also counts as a bad file.
            On Error GoTo err

            ' An empty element leaves the reader on the line break and indent after it, which
            ' String.Trim removes (VB's Trim keeps line breaks).
            If lire(lecteur, "image") = True Then GoTo err
            txtUrl.Text = lecteur.Value.Trim()

            If lire(lecteur, "numeroId") = True Then GoTo err
            txtnum.Text = lecteur.Value.Trim()
            ' A non-empty ID switches to ID mode; an empty one keeps whichever mode is selected.
            If txtnum.Text <> "" Then
                choix2.Checked = True
            End If

            ' The picture loads before any offset is read so ChangeScroll has already set the
            ' bars' maxima; otherwise ChangePosLeft and ChangePosTop would ignore offsets above an
            ' older, smaller maximum.
            cmdRafraichir_Click(sender, e)

            If lire(lecteur, "police") = True Then GoTo err

            ' Exit For keeps i at the matching index; with no match the loop ends with i equal to
            ' Count, which counts as a bad file.
            For i = 0 To Cboxfont.Items.Count - 1
                If Cboxfont.Items(i) = lecteur.Value Then Exit For
            Next i

            If i <> Cboxfont.Items.Count Then
                Cboxfont.SelectedIndex = i
            Else
                GoTo err
            End If

            If lire(lecteur, "login") = True Then GoTo err
            If lire(lecteur, "x") = True Then GoTo err
            ' These assignments move the labels through their TextChanged handlers.
            txtlogX.Text = lecteur.Value
            If lire(lecteur, "y") = True Then GoTo err
            txtlogY.Text = lecteur.Value
            If lire(lecteur, "color") = True Then GoTo err
            ' Both the label and the button take the colour so the button stays the colour's
            ' swatch, just as ChangeColor keeps it.
            lbllogin.ForeColor = HexToRGB(lecteur.Value)
            cmdColorlog.BackColor = HexToRGB(lecteur.Value)

            If lire(lecteur, "rank") = True Then GoTo err
            If lire(lecteur, "x") = True Then GoTo err
            txtposX.Text = lecteur.Value
            If lire(lecteur, "y") = True Then GoTo err
            txtposY.Text = lecteur.Value
            If lire(lecteur, "color") = True Then GoTo err
            lblposition.ForeColor = HexToRGB(lecteur.Value)
            cmdColorpos.BackColor = HexToRGB(lecteur.Value)

            If lire(lecteur, "score") = True Then GoTo err
            If lire(lecteur, "x") = True Then GoTo err
            txtptsX.Text = lecteur.Value
            If lire(lecteur, "y") = True Then GoTo err
            txtptsY.Text = lecteur.Value
            If lire(lecteur, "color") = True Then GoTo err
            lblpoints.ForeColor = HexToRGB(lecteur.Value)
            cmdColorpts.BackColor = HexToRGB(lecteur.Value)

            ' The save dialog now defaults to the opened file, and file records its path.
            DlgSave.FileName = DlgOpen.FileName
            file = DlgSave.FileName
            lecteur.Close()
            Statut.Text = lang.endload
        End If

        Exit Sub
' Values already read stay in the form; only the reader is closed and the error shown.
err:
        lecteur.Close()
        MsgBox(lang.badfile, MsgBoxStyle.Critical)
    End Sub

End Class
