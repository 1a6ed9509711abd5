Imports System.Drawing.Imaging

' The banner server stand-in, started on this machine with a few pictures; the program reaches it
' through the http_proxy setting, as the README's start command does.
Public Class BannerSite
    ''' <summary>
    ''' A fresh folder under the temp directory for each fixture, so runs never share pictures; the
    ''' server answers its files by their path below it.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "som-banners-" & Guid.NewGuid().ToString())

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Folder, "pics"))
        ' The server answers l.php?i=1 with this copy, which the banner tests expect to measure
        ' 468 by 60.
        File.Copy(Path.Combine(Application.StartupPath, "banners", "1.jpg"), Path.Combine(Folder, "1.jpg"))
        Picture("pics/small.jpg", 300, 50)
        ' Wider than the other pictures; the theory below expects it to be refused as too big.
        Picture("big.jpg", 640, 60)
        Dim port As Integer = FreePort()
        ' Start returns once its listening thread runs, so the fixture's constructor does not
        ' block.
        Call New BannerServer(Folder).Start(port)
        ' Set for the whole process before the collection's tests run, so the program's downloads
        ' of images.example addresses land on this port.
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
    End Sub

    ' A port of this machine that nothing listens on.
    Public Shared Function FreePort() As Integer
        ' Port 0 lets the system pick a free port; the listener is stopped at once, so nothing
        ' listens there afterwards.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
    End Function

    Private Sub Picture(ByVal name As String, ByVal width As Integer, ByVal height As Integer)
        Using bmp As New Bitmap(width, height), g As Graphics = Graphics.FromImage(bmp)
            ' Only the size matters to the tests, so a plain fill is enough.
            g.Clear(Color.SteelBlue)
            bmp.Save(Path.Combine(Folder, name), ImageFormat.Jpeg)
        End Using
    End Sub
End Class

' Jobs 2 and 3: the background picture by address and the banner by ID.
Public Class BackgroundTests
    Inherits FormTest

    Private ReadOnly site As BannerSite

    Public Sub New(ByVal site As BannerSite)
        Me.site = site
    End Sub

    ''' <summary>
    ''' Ticking choix1 picks the address mode before Rafraichir loads the address; the form is
    ''' returned so calls can be chained.
    ''' </summary>
    Private Function Show(ByVal f As FormMain, ByVal address As String) As FormMain
        f.txtUrl.Text = address
        f.choix1.Checked = True
        f.cmdRafraichir.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub ALocalJpgIsShownAndTheScrollBarsFollowItsSize()
        Dim f As FormMain = Open()
        ' 350 lies past the 300-pixel width, and the test expects the box to be brought back to
        ' "0" once the bars shrink to the picture.
        f.txtptsX.Text = "350"
        Show(f, Path.Combine(site.Folder, "pics", "small.jpg"))
        Assert.Equal(New Size(300, 50), f.picImg.Image.Size)
        ' The two X bars take the width (300) and the two Y bars the height (50).
        Assert.Equal({300, 50, 300, 50}, {f.HsrLogX.Maximum, f.HsrLogY.Maximum, f.HsrptsX.Maximum, f.HsrptsY.Maximum})
        Assert.Equal("0", f.txtptsX.Text)
        Assert.Equal("", f.Statut.Text)
    End Sub

    <Fact>
    Public Sub AnHttpAddressOfAJpgIsDownloadedAndShown()
        Dim f As FormMain = Show(Open(), "http://images.example/pics/small.jpg")
        Assert.Equal(New Size(300, 50), f.picImg.Image.Size)
        Assert.Equal(300, f.HsrposX.Maximum)
    End Sub

    <Theory>
    <InlineData("big.jpg", "Image trop grande")>
    <InlineData("none.jpg", "Image innexistante")>
    <InlineData("pics/small.png", "Ceci n'est pas une image ou n'est pas un format valide")>
    <InlineData("http://images.example/pics/small.png", "Cette adresse n'est pas valide ! ")>
    <InlineData("http://images.example/none.jpg", "Image innexistante")>
    Public Sub AnAddressThatCannotBeShownSaysWhy(ByVal address As String, ByVal status As String)
        If Not address.StartsWith("http") Then address = Path.Combine(site.Folder, address)
        Dim f As FormMain = Open()
        ' A placeholder, so a cleared picture can be told from one that was never set.
        f.picImg.Image = New Bitmap(10, 10)
        Show(f, address)
        Assert.Equal(status, f.Statut.Text)
        ' For the .png cases only the message is checked.
        If Not address.EndsWith("png") Then Assert.Null(f.picImg.Image)
    End Sub

    <Fact>
    Public Sub ABannerIdShowsItsBannerFromTheServer()
        Dim f As FormMain = Open()
        f.txtnum.Text = "1"
        f.choix2.Checked = True
        f.cmdRafraichir.PerformClick()
        Assert.Equal(New Size(468, 60), f.picImg.Image.Size)
        Assert.Equal({468, 60}, {f.HsrLogX.Maximum, f.HsrLogY.Maximum})
    End Sub

    <Fact>
    Public Sub AnUnknownIdClearsThePictureAndAnEmptyOneDoesNothing()
        Dim f As FormMain = Open()
        f.choix2.Checked = True
        f.picImg.Image = New Bitmap(10, 10)
        ' With an empty ID the click leaves both the picture and the welcome text as they were.
        f.cmdRafraichir.PerformClick()
        Assert.NotNull(f.picImg.Image)
        Assert.Equal("Bienvenue dans Sign'O'Matic !", f.Statut.Text)

        ' No 9.jpg exists, so the server answers its HTML warning page with status 200, which the
        ' form must still report as an unknown ID.
        f.txtnum.Text = "9"
        f.cmdRafraichir.PerformClick()
        Assert.Null(f.picImg.Image)
        Assert.Equal("Cet ID de bannière est inconnu.", f.Statut.Text)
    End Sub

    <Fact>
    Public Sub AnIdWhoseDownloadFailsClearsThePicture()
        Dim f As FormMain = Open()
        f.txtnum.Text = "1"
        f.choix2.Checked = True
        f.picImg.Image = New Bitmap(10, 10)
        ' The banner server cannot be reached: the proxy points at a port that nothing listens on.
        Dim proxy As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
        ' A free port has no listener, so the download fails; the old proxy is put back in Finally
        ' so later tests in the collection still reach the server.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & BannerSite.FreePort())
        Try
            f.cmdRafraichir.PerformClick()
        Finally
            Net.WebRequest.DefaultWebProxy = proxy
        End Try
        Assert.Null(f.picImg.Image)
        Assert.Equal("Cet ID de bannière est inconnu.", f.Statut.Text)
    End Sub

End Class
