' Jobs 16 and 17, and the INI rules of ModINI that they rest on.
Public Class SettingsTests
    Inherits FormTest

    ' Opens the language dialog from the menu, as loaded and shown to the user.
    Private Shared Function OpenLanguages(ByVal f As FormMain) As Choixlang
        ' DoEvents lets the dialog opened by the menu load and show; Single fails unless exactly
        ' one such dialog is open.
        f.menulangue.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of Choixlang).Single()
    End Function

    <Fact>
    Public Sub TheLanguageDialogListsTheLanguagesAndTurnsTheWindowToTheChosenOne()
        Dim f As FormMain = Open()
        Dim dialog As Choixlang = OpenLanguages(f)
        ' The main window stays disabled while the dialog is open and is enabled again once a
        ' language is confirmed.
        Assert.False(f.Enabled)
        ' Sorted, so the list's own order does not matter.
        Assert.Equal({"English", "Francais"}, dialog.Cbxlang.Items.Cast(Of String).OrderBy(Function(s) s))
        Assert.Equal("Francais", dialog.Cbxlang.SelectedItem)
        Assert.Equal("Valider", dialog.cmdvalide.Text)

        dialog.Cbxlang.SelectedItem = "English"
        dialog.cmdvalide.PerformClick()
        Assert.True(f.Enabled)
        Assert.Equal("Picture", f.TabImage.Text)
        Assert.Equal("Language", f.menulangue.Text)
        Assert.Equal("Rank", f.lblposition.Text)
        ' Messages shown after the change use the chosen language too.
        f.cmdnew.PerformClick()
        Assert.Equal("New banner.", f.Statut.Text)
    End Sub

    <Fact>
    Public Sub ClosingTheWindowKeepsTheLanguageAndLoginForTheNextStart()
        Dim f As FormMain = Open()
        f.txtmylog.Text = "Lancelot"
        Dim dialog As Choixlang = OpenLanguages(f)
        dialog.Cbxlang.SelectedItem = "English"
        dialog.cmdvalide.PerformClick()
        ' Closing writes the language and the login to Option.ini, and the next opening reads them
        ' back.
        f.Close()
        Assert.Equal("English", LireINI("general", "lang", OptionIni))
        Assert.Equal("Lancelot", LireINI("general", "Login", OptionIni))

        f = Open()
        Assert.Equal("Lancelot", f.lbllogin.Text)
        Assert.Equal("Score", f.TabPoint.Text)
        Assert.Equal("Picture", f.TabImage.Text)
    End Sub

    ''' <summary>
    ''' A temp file of its own, so the ModINI rules are tested without touching Option.ini.
    ''' </summary>
    Private ReadOnly ini As String = Path.Combine(Path.GetTempPath(), "som-" & Guid.NewGuid().ToString() & ".ini")

    Protected Overrides Sub CleanUp()
        File.Delete(ini)
    End Sub

    <Fact>
    Public Sub ReadingMatchesSectionAndKeyWhateverTheirCase()
        ' The header has spaces around it, a comment line sits before the key, and the key has
        ' spaces around its name and "="; all still match, and the value comes back trimmed.
        File.WriteAllText(ini, "[Other]" & vbLf & "key=no" & vbLf & " [General] " & vbLf & "; note" & vbLf & "Key = yes" & vbLf)
        Assert.Equal("yes", LireINI("general", "KEY", ini))
        Assert.Equal("no", LireINI("OTHER", "key", ini))
    End Sub

    <Fact>
    Public Sub AMissingFileSectionOrKeyReadsEmpty()
        Assert.Equal("", LireINI("general", "key", ini))
        File.WriteAllText(ini, "[general]" & vbLf & "key=1" & vbLf & "[next]" & vbLf & "other=2" & vbLf)
        Assert.Equal("", LireINI("missing", "key", ini))
        ' The search for a key stops at the next section header, so "other" under [next] is not
        ' found in [general].
        Assert.Equal("", LireINI("general", "other", ini))
    End Sub

    <Fact>
    Public Sub ALongValueIsCutToTheBuffer()
        File.WriteAllText(ini, "[general]" & vbLf & "key=" & New String("x"c, 40000) & vbLf)
        ' The value is cut to one less than the buffer size, so 32767 characters means a
        ' 32768-character buffer.
        Assert.Equal(32767, LireINI("general", "key", ini).Length)
    End Sub

    <Fact>
    Public Sub WritingCreatesTheFileSectionAndKeyAndKeepsTheRest()
        EcrireINI("general", "lang", "Francais", ini)
        EcrireINI("general", "Login", "Perceval", ini)
        EcrireINI("other", "key", "é à ç", ini)
        ' Matches the existing section and key whatever their case; the line is rewritten with the
        ' key as written here, LANG.
        EcrireINI("GENERAL", "LANG", "English", ini)
        ' A new section goes at the end of the file and a new key after the last non-blank line of
        ' its section; the accented text passes through the system code page both ways.
        Assert.Equal({"[general]", "LANG=English", "Login=Perceval", "[other]", "key=é à ç"}, File.ReadAllLines(ini))
        Assert.Equal("é à ç", LireINI("other", "key", ini))
    End Sub

    <Fact>
    Public Sub WritingNothingDeletesTheKey()
        EcrireINI("general", "Login", "Gauvain", ini)
        EcrireINI("general", "lang", "English", ini)
        EcrireINI("general", "Login", Nothing, ini)
        ' Writing Nothing removes the key's line and leaves the other key in place.
        Assert.Equal({"[general]", "lang=English"}, File.ReadAllLines(ini))
    End Sub

End Class
