' Jobs 11 to 15: the windows that the main window opens.
Public Class WindowTests
    Inherits FormTest

    ''' <summary>
    ''' Single throws unless exactly one frmWeb is open, so each test that reads the address this
    ''' way also proves that one web window, and only one, was opened.
    ''' </summary>
    Private Shared Function Web() As String
        Return Application.OpenForms.OfType(Of frmWeb).Single().WebBrowser.Text
    End Function

    <Fact>
    Public Sub SendOpensTheSignUpPageUntilTheWebWindowCloses()
        Dim f As FormMain = Open()
        f.cmdEnv.PerformClick()
        Assert.Equal("http://banners.example/sign.php", Web())
        ' The main window stays disabled while the web window is open and is enabled again once
        ' that window closes.
        Assert.False(f.Enabled)
        Application.OpenForms.OfType(Of frmWeb).Single().Close()
        Assert.True(f.Enabled)
    End Sub

    <Fact>
    Public Sub PreviewAndLinkWantABannerId()
        Dim f As FormMain = Open()
        f.cmdAper.PerformClick()
        Assert.Equal("Il faut un ID de bannière pour cela.", f.Statut.Text)
        ' Clearing the status line means the next assertion proves cmdlink wrote the message
        ' itself.
        f.Statut.Text = ""
        f.cmdlink.PerformClick()
        Assert.Equal("Il faut un ID de bannière pour cela.", f.Statut.Text)
        ' A count of one means neither button opened a window without a banner ID.
        Assert.Equal(1, Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub PreviewAsksTheNicknameAndOpensTheBannerLink()
        Dim f As FormMain = Open()
        f.txtnum.Text = "3"
        Answering(AddressOf f.cmdAper.PerformClick, Sub(box) Reply(box, "Merlin"))
        ' With only the ID set to 3, every other parameter shows the main window's defaults:
        ' colours 000, fixed positions and p=1.
        Assert.Equal("http://banners.example/l.php?l=Merlin&i=3&c=000&c2=000&c3=000&x=10&y=27&x2=10&y2=52&x3=10&y3=79&p=1", Web())
        Assert.False(f.Enabled)
    End Sub

    <Fact>
    Public Sub LinkShowsTheBannerLinkAndCopiesIt()
        Dim f As FormMain = Open()
        f.txtnum.Text = "0042"
        f.txtposX.Text = "25"
        f.txtptsY.Text = "100"
        f.lbllogin.ForeColor = Color.FromArgb(255, 128, 64)
        f.lblpoints.ForeColor = Color.FromArgb(18, 52, 86)
        f.Cboxfont.SelectedIndex = 9
        Answering(AddressOf f.cmdlink.PerformClick, Sub(box) Reply(box, "Arthur & Co"))
        ' Traced from the inputs: "0042" loses its leading zeros (i=42), and the nickname is
        ' escaped as %20 and %26. Each colour keeps the high hex digit of each channel, so
        ' 255,128,64 gives F84 and 18,52,86 gives 135. Font index 9 gives p=10, and Y 100 gives
        ' y3=116.
        Dim link As String = "http://banners.example/l.php?l=Arthur%20%26%20Co&i=42&c=F84&c2=000&c3=135&x=10&y=27&x2=25&y2=52&x3=10&y3=116&p=10"
        Dim window As Mylink = Application.OpenForms.OfType(Of Mylink).Single()
        Assert.Equal(link, window.txtlink.Text)
        Assert.Equal(link, Clipboard.GetText())
        Assert.Equal("Fermer", window.cmdClose.Text)
        Assert.False(f.Enabled)
        window.cmdClose.PerformClick()
        Assert.True(f.Enabled)
        Assert.Empty(Application.OpenForms.OfType(Of Mylink))
    End Sub

    <Fact>
    Public Sub CancellingTheNicknameOpensNothing()
        Dim f As FormMain = Open()
        f.txtnum.Text = "3"
        ' Cancelling leaves the main window enabled and opens nothing.
        Answering(AddressOf f.cmdlink.PerformClick, Sub(box) Press(box, "Cancel"))
        Assert.Equal(1, Application.OpenForms.Count)
        Assert.True(f.Enabled)
    End Sub

    <Fact>
    Public Sub ManualOpensTheEnglishManualWhereTheLanguageHasNone()
        Dim f As FormMain = Open()
        f.menuManuel.PerformClick()
        Assert.Equal(Dir & "\doc\English\manuel.htm", Web())
        ' The expected path also has to exist on disk.
        Assert.True(File.Exists(Path.Combine(Dir, "doc", "English", "manuel.htm")))
    End Sub

    <Fact>
    Public Sub AboutShowsTheTextTheSitesAndTheVersion()
        Dim f As FormMain = Open()
        Dim caption As String = "", text As String = ""
        ' Caption and text are captured before OK closes the box.
        Answering(AddressOf f.MenuItem1.PerformClick,
                  Sub(box)
                      caption = box.Text
                      text = MessageOf(box)
                      Press(box, "OK")
                  End Sub)
        Assert.Equal("Sign'O'Matic version 1.2c", caption)
        Assert.StartsWith("Sign'O'Matic crée la bannière de votre signature de forum." & vbCrLf & "Placez", text)
        Assert.Contains("http://banners.example/sign.php", text)
    End Sub

End Class
