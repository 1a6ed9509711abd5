Imports System.Reflection
Imports System.Xml.Linq

' Jobs 9 and 10: saving and opening a .som file.
Public Class FileTests
    Inherits FormTest

    Private ReadOnly site As BannerSite
    ''' <summary>
    ''' A unique path for each test; CleanUp, called from Dispose, deletes it.
    ''' </summary>
    Private ReadOnly som As String = Path.Combine(Path.GetTempPath(), "som-" & Guid.NewGuid().ToString() & ".som")

    Public Sub New(ByVal site As BannerSite)
        Me.site = site
    End Sub

    Protected Overrides Sub CleanUp()
        File.Delete(som)
    End Sub

    Private Sub Save(ByVal f As FormMain)
        ' The dialog that cmdSave opens gets the path typed in and its "Save" button pressed;
        ' Answering fails the test if no dialog shows.
        Answering(AddressOf f.cmdSave.PerformClick, Sub(dialog) ChooseFile(dialog, som, "Save"))
    End Sub

    Private Sub OpenFile(ByVal f As FormMain)
        Answering(AddressOf f.cmdopen.PerformClick, Sub(dialog) ChooseFile(dialog, som, "Open"))
    End Sub

    Private Shared Sub Design(ByVal f As FormMain)
        ' Index 6 is the font that the assertions below read back from the file and from the box.
        f.Cboxfont.SelectedIndex = 6
        f.txtlogX.Text = "30" : f.txtlogY.Text = "12"
        f.txtposX.Text = "200" : f.txtposY.Text = "24"
        f.txtptsX.Text = "300" : f.txtptsY.Text = "40"
        f.lbllogin.ForeColor = Color.FromArgb(255, 0, 0)
        ' 18, 52 and 86 are 0x12, 0x34 and 0x56, which is why the rank colour is expected as
        ' "123456".
        f.lblposition.ForeColor = Color.FromArgb(18, 52, 86)
        f.lblpoints.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub

    <Fact>
    Public Sub SaveWritesTheDesignAsUtf16Xml()
        Dim f As FormMain = Open()
        f.txtUrl.Text = "http://images.example/pics/small.jpg"
        Design(f)
        Save(f)
        Assert.Equal("Fichier enregistré.", f.Statut.Text)
        ' FF FE is the UTF-16 little-endian byte order mark.
        Assert.Equal({&HFF, &HFE}, File.ReadAllBytes(som).Take(2).Select(Function(b) CInt(b)))
        Dim banner As XElement = XDocument.Load(som).Root
        Assert.Equal("banniere", banner.Name.LocalName)
        ' The children must come in exactly this order.
        Assert.Equal({"image", "numeroId", "police", "login", "rank", "score"}, banner.Elements().Select(Function(e) e.Name.LocalName))
        Assert.Equal("http://images.example/pics/small.jpg", banner.Element("image").Value)
        ' In address mode the ID element is written empty.
        Assert.Equal("", banner.Element("numeroId").Value)
        Assert.Equal("Deng Thick", banner.Element("police").Value)
        ' Each label element holds x, y and the colour as six hex digits, red first.
        Assert.Equal({"30", "12", "FF0000"}, banner.Element("login").Elements().Select(Function(e) e.Value))
        Assert.Equal({"200", "24", "123456"}, banner.Element("rank").Elements().Select(Function(e) e.Value))
        Assert.Equal({"300", "40", "000000"}, banner.Element("score").Elements().Select(Function(e) e.Value))
    End Sub

    <Fact>
    Public Sub OpenBringsBackTheBannerIdItsPictureAndTheLabels()
        Dim f As FormMain = Open()
        ' Rafraichir is not clicked, yet opening the file is expected to fetch banner 1 from the
        ' server by its ID.
        f.txtnum.Text = "1"
        Design(f)
        Save(f)
        f.cmdnew.PerformClick()
        ' Index 0 differs from the saved font, so the font asserted after opening can only have
        ' come from the file.
        f.Cboxfont.SelectedIndex = 0

        OpenFile(f)
        Assert.Equal("Fichier chargé.", f.Statut.Text)
        Assert.Equal("1", f.txtnum.Text)
        Assert.Equal("", f.txtUrl.Text)
        Assert.True(f.choix2.Checked)
        Assert.Equal(New Size(468, 60), f.picImg.Image.Size)
        Assert.Equal("Deng Thick", f.Cboxfont.Text)
        ' Saved coordinates are offsets from picImg's corner, here 200 and 24.
        Assert.Equal(New Point(f.picImg.Left + 200, f.picImg.Top + 24), f.lblposition.Location)
        Assert.Equal(New Point(f.picImg.Left + 300, f.picImg.Top + 40), f.lblpoints.Location)
        Assert.Equal("12", f.txtlogY.Text)
        Assert.Equal(Color.FromArgb(18, 52, 86), f.lblposition.ForeColor)
        ' The colour button shows the same colour as its label.
        Assert.Equal(Color.FromArgb(18, 52, 86), f.cmdColorpos.BackColor)
        Assert.Equal(Color.FromArgb(255, 0, 0), f.lbllogin.ForeColor)
        ' The opened path is kept in the save dialog.
        Assert.Equal(som, f.DlgSave.FileName)
    End Sub

    <Fact>
    Public Sub OpenBringsBackAnAddressAndReloadsIt()
        Dim f As FormMain = Open()
        f.txtUrl.Text = Path.Combine(site.Folder, "pics", "small.jpg")
        ' Loaded before saving, so the saved address is one that shows.
        f.cmdRafraichir.PerformClick()
        Save(f)
        f.cmdnew.PerformClick()
        OpenFile(f)
        Assert.Equal(Path.Combine(site.Folder, "pics", "small.jpg"), f.txtUrl.Text)
        Assert.True(f.choix1.Checked)
        Assert.Equal("", f.txtnum.Text)
        ' Opening reloads the address, bringing back the 300 by 50 picture.
        Assert.Equal(New Size(300, 50), f.picImg.Image.Size)
    End Sub

    <Theory>
    <InlineData("<banniere><image/><numeroId/><police>Firestarter</police><login><x>5</x></login></banniere>")>
    <InlineData("<banniere><image></image><numeroId></numeroId><police>Comic Sans</police></banniere>")>
    Public Sub ABrokenFileGivesTheBadFileMessage(ByVal xml As String)
        ' The first file's login lacks y and colour and the file has no rank or score; the second
        ' has no label elements at all.
        File.WriteAllText(som, xml)
        Dim f As FormMain = Open()
        Dim text As String = ""
        ' Two dialogs come in turn, the file dialog and then the message box, whose text is kept
        ' before OK closes it.
        Answering(AddressOf f.cmdopen.PerformClick,
                  Sub(dialog) ChooseFile(dialog, som, "Open"),
                  Sub(box)
                      text = MessageOf(box)
                      Press(box, "OK")
                  End Sub)
        Assert.Equal("Ce fichier Sign'O'Matic est illisible ou abîmé.", text)
    End Sub

    <Fact>
    Public Sub SaveWritesAFontNameTypedInTheBox()
        Dim f As FormMain = Open()
        ' Typing into the box's own text box leaves no font selected.
        Dim box As TextBox = DirectCast(GetType(ComboBox).GetField("textbox_ctrl", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f.Cboxfont), TextBox)
        ' The key press comes first; the test expects it to drop the selection, leaving index -1,
        ' before the name is set.
        Raise(box, "OnKeyPress", New KeyPressEventArgs("C"c))
        box.Text = "Comic Sans"
        Save(f)
        Assert.Equal(-1, f.Cboxfont.SelectedIndex)
        ' What gets saved is the box's text, not a listed font.
        Assert.Equal("Comic Sans", XDocument.Load(som).Root.Element("police").Value)
    End Sub

End Class
