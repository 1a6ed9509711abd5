' Jobs 1, 4 to 8: the main window, the font and the three labels.
Public Class FormTests
    Inherits FormTest

    Private ReadOnly site As BannerSite

    Public Sub New(ByVal site As BannerSite)
        Me.site = site
    End Sub

    <Fact>
    Public Sub StartLaysOutTheWindowInTheLanguageAndWithTheLoginOfOptionIni()
        ' Written before opening so the form reads it at start; Dispose puts the earlier
        ' Option.ini back.
        EcrireINI("general", "Login", "Arthur", OptionIni)
        Dim f As FormMain = Open()
        ' The default texts expected here are the French ones.
        Assert.Equal("Sign'O'Matic 1.2c", f.Text)
        Assert.Equal({"Image", "Police", "Login", "Rang", "Score"}, f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
        Assert.Equal("Fichier", f.Menufichier.Text)
        Assert.Equal("Bienvenue dans Sign'O'Matic !", f.Statut.Text)
        Assert.Equal("Arthur", f.txtmylog.Text)
        Assert.Equal("Arthur", f.lbllogin.Text)
        ' Default places: all three labels 10 to the right of picImg's corner, at 11, 36 and 63
        ' down; cmdnew restores the same numbers.
        Assert.Equal(New Point(f.picImg.Left + 10, f.picImg.Top + 11), f.lbllogin.Location)
        Assert.Equal(New Point(f.picImg.Left + 10, f.picImg.Top + 36), f.lblposition.Location)
        Assert.Equal(New Point(f.picImg.Left + 10, f.picImg.Top + 63), f.lblpoints.Location)
        Assert.Equal(10, f.Cboxfont.Items.Count)
        Assert.Equal("Firestarter", f.Cboxfont.Text)
        Assert.NotNull(f.picFont.Image)
    End Sub

    <Fact>
    Public Sub ChoosingAFontShowsItsPreview()
        Dim f As FormMain = Open()
        ' Kept so the test can check that choosing a font builds a new preview image instead of
        ' keeping the old one.
        Dim first As Image = f.picFont.Image
        f.TabControl1.SelectedTab = f.Tabtxtgale
        f.Cboxfont.SelectedIndex = 4
        Assert.NotNull(f.picFont.Image)
        Assert.NotSame(first, f.picFont.Image)
    End Sub

    ' Jobs 5, 6 and 7: each label is moved by its boxes, its scroll bars and by dragging, and coloured.
    <Theory>
    <InlineData(2, "lbllogin", "txtlogX", "txtlogY", "HsrLogX", "HsrLogY", "cmdColorlog")>
    <InlineData(3, "lblposition", "txtposX", "txtposY", "HsrposX", "HsrposY", "cmdColorpos")>
    <InlineData(4, "lblpoints", "txtptsX", "txtptsY", "HsrptsX", "HsrptsY", "cmdColorpts")>
    Public Sub ALabelIsPlacedAndColouredFromItsTab(ByVal tab As Integer, ByVal label As String, ByVal boxX As String,
            ByVal boxY As String, ByVal barX As String, ByVal barY As String, ByVal colour As String)
        Dim f As FormMain = Open()
        Dim lbl As Label = CType(f.Controls(label), Label)
        ' Tabs 2, 3 and 4 belong to the login, rank and score labels; the labels sit on the form
        ' itself, while their boxes and bars sit on the page.
        Dim page As TabPage = f.TabControl1.TabPages(tab)
        Dim txtX As TextBox = CType(page.Controls(boxX), TextBox), txtY As TextBox = CType(page.Controls(boxY), TextBox)
        ' The tab is brought up first because a label whose tab is not shown only brings that tab
        ' up on its first click, and the drag below needs the label to move.
        f.TabControl1.SelectedIndex = tab

        txtX.Text = "120"
        txtY.Text = "40"
        ' Typing a number moves the label at once, measured from picImg's top-left corner.
        Assert.Equal(New Point(f.picImg.Left + 120, f.picImg.Top + 40), lbl.Location)

        Dim letter As New KeyPressEventArgs("a"c), digit As New KeyPressEventArgs("7"c)
        ' A letter is marked Handled, so the box refuses it; a digit passes through.
        Raise(txtX, "OnKeyPress", letter)
        Raise(txtY, "OnKeyPress", digit)
        Assert.True(letter.Handled)
        Assert.False(digit.Handled)

        Dim bar As HScrollBar = CType(page.Controls(barX), HScrollBar)
        ' Setting Value raises no Scroll event, so OnScroll is raised by hand, as a user's drag of
        ' the thumb would raise it.
        bar.Value = 200
        Raise(bar, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, 200))
        Assert.Equal("200", txtX.Text)
        bar = CType(page.Controls(barY), HScrollBar)
        bar.Value = 30
        Raise(bar, "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbPosition, 30))
        Assert.Equal(New Point(f.picImg.Left + 200, f.picImg.Top + 30), lbl.Location)

        ' A press at (2, 2) and a move to (7, 5) with the left button shift the label by (5, 3),
        ' from 200, 30 to 207, 35; the move after the button is released changes nothing.
        Raise(lbl, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
        Raise(lbl, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 7, 5, 0))
        Raise(lbl, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 7, 5, 0))
        Raise(lbl, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 9, 9, 0))
        Assert.Equal(New Point(f.picImg.Left + 207, f.picImg.Top + 35), lbl.Location)

        Dim button As Button = CType(page.Controls(colour), Button)
        Answering(AddressOf button.PerformClick,
                  Sub(dialog)
                      ' f.color is the colour dialog that the button shows; its colour is set
                      ' before OK, as a user's pick would be.
                      f.color.Color = Color.FromArgb(255, 128, 0)
                      Press(dialog, "OK")
                  End Sub)
        ' Compared as ARGB numbers, so only the colour value counts.
        Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), lbl.ForeColor.ToArgb())
        Assert.Equal(lbl.ForeColor, button.BackColor)
    End Sub

    <Fact>
    Public Sub TheLoginTabShowsTheTypedNicknameOnTheLabel()
        Dim f As FormMain = Open()
        f.TabControl1.SelectedTab = f.TabLogin
        f.txtmylog.Text = "Merlin"
        Assert.Equal("Merlin", f.lbllogin.Text)
    End Sub

    <Fact>
    Public Sub ALabelFirstClickedOnlyBringsUpItsTab()
        Dim f As FormMain = Open()
        ' Pressed while another tab is shown: the press only brings up the score tab and the move
        ' does not drag, so X keeps its default of 10.
        Raise(f.lblpoints, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
        Raise(f.lblpoints, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 20, 20, 0))
        Assert.Same(f.TabPoint, f.TabControl1.SelectedTab)
        Assert.Equal("10", f.txtptsX.Text)
    End Sub

    <Fact>
    Public Sub AnEmptiedPositionBoxFallsBackToZero()
        Dim f As FormMain = Open()
        ' An emptied box is put back to "0", so the label sits on picImg's top edge.
        f.txtposY.Text = ""
        Assert.Equal("0", f.txtposY.Text)
        Assert.Equal(f.picImg.Top, f.lblposition.Top)
    End Sub

    <Fact>
    Public Sub APositionPastItsScrollBarLeavesTheLabelWhereItIs()
        Dim f As FormMain = Open()
        Dim place As Point = f.lbllogin.Location
        ' Both values lie past what the bars allow, so neither the label nor the bars leave the
        ' defaults (10, 11).
        f.txtlogX.Text = "700"
        f.txtlogY.Text = "151"
        Assert.Equal(place, f.lbllogin.Location)
        Assert.Equal({10, 11}, {f.HsrLogX.Value, f.HsrLogY.Value})
    End Sub

    <Fact>
    Public Sub NewPutsEverythingBackToTheDefaults()
        Dim f As FormMain = Open()
        f.txtlogX.Text = "300"
        f.txtUrl.Text = Path.Combine(site.Folder, "pics", "small.jpg")
        f.cmdRafraichir.PerformClick()
        f.txtnum.Text = "12"
        f.cmdnew.PerformClick()
        ' All six boxes return to the same (10, 11), (10, 36) and (10, 63) that the start test
        ' checks.
        Assert.Equal({"10", "11", "10", "36", "10", "63"}, {f.txtlogX.Text, f.txtlogY.Text, f.txtposX.Text, f.txtposY.Text, f.txtptsX.Text, f.txtptsY.Text})
        Assert.Null(f.picImg.Image)
        Assert.Equal("", f.txtnum.Text)
        Assert.Equal("", f.txtUrl.Text)
        Assert.Equal("Nouvelle bannière.", f.Statut.Text)
    End Sub

End Class
