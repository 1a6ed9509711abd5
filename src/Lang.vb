''' <summary>
''' Holds the interface text for one language, read from an INI file in the lang folder beside the
''' executable. The constructor reads the message, link and langue sections once into public fields.
''' ChargeMainFrom reads the general, boutons, tab, texte and Menu sections afresh on each call and
''' writes them straight onto the main form's controls and tooltips. Choixlang builds one of these
''' from the chosen file name, applies it with ChargeMainFrom, and matches langue against its list
''' entries to preselect the current language. Keys absent from the file come back from LireINI as
''' empty strings, so the matching control text is blanked rather than kept.
''' </summary>
Public Class Lang

    Public hello, cherchefile, IDfaile As String
    Public noID, noimg, nofile, toobig, endload As String
    Public badfile, endSave, about, newfile, demandlogin As String
    Public close, message, chooselang, cmdvalide As String
    Public file As String
    Public langue As String

    Public Sub New(ByVal choix As String)
        file = Application.StartupPath & "\lang\" & choix
        ' For "fr.ini" this keeps Mid(choix, 1, 2) = "fr", the same name Choixlang lists. choix
        ' needs at least four characters, or Mid gets a negative length and throws.
        langue = Mid(choix, 1, choix.Length - 4)
        hello = LireINI("message", "hello", file)

        cherchefile = LireINI("message", "cherchefile", file)
        IDfaile = LireINI("message", "IDfaile", file)
        noID = LireINI("message", "noID", file)
        noimg = LireINI("message", "noimg", file)
        nofile = LireINI("message", "nofile", file)
        toobig = LireINI("message", "toobig", file)
        endload = LireINI("message", "endload", file)
        badfile = LireINI("message", "badfile", file)
        endSave = LireINI("message", "endSave", file)
        about = LireINI("message", "about", file)
        ' INI values sit on one line, so the two characters \n in the file stand for line breaks
        ' and are turned into CRLF here, as they are for message below.
        about = Replace(about, "\n", vbCrLf)
        newfile = LireINI("message", "newfile", file)
        demandlogin = LireINI("message", "demandlogin", file)

        close = LireINI("link", "close", file)
        message = LireINI("link", "message", file)
        message = Replace(message, "\n", vbCrLf)

        chooselang = LireINI("langue", "chooselang", file)
        cmdvalide = LireINI("langue", "cmdvalide", file)

    End Sub

    ''' <summary>
    ''' Each call reads from the file named in file rather than from the fields above, so an edited
    ''' INI shows up on the next call.
    ''' </summary>
    Public Sub ChargeMainFrom(ByRef frm As FormMain)

        'On change les text a afficher en fonction du langage

        'General
        frm.lblurl.Text = LireINI("general", "lblurl", file)
        frm.Tooltip.SetToolTip(frm.txtUrl, LireINI("general", "txtUrl", file))
        frm.lblnum.Text = LireINI("general", "lblnum", file)
        frm.Tooltip.SetToolTip(frm.txtnum, LireINI("general", "txtnum", file))
        frm.cmdRafraichir.Text = LireINI("general", "cmdrafraichir", file)
        frm.lblPolice.Text = LireINI("general", "lblpolice", file)
        ' One txtcolor key labels all three colour fields, so they always show the same text.
        frm.lblcolpos.Text = LireINI("general", "txtcolor", file)
        frm.lblcollog.Text = LireINI("general", "txtcolor", file)
        frm.lblcolpts.Text = LireINI("general", "txtcolor", file)
        frm.lblaffLogin.Text = LireINI("general", "lblafflogin", file)

        ' --- Boutons ---

        frm.Tooltip.SetToolTip(frm.cmdnew, LireINI("boutons", "cmdnew", file))
        frm.Tooltip.SetToolTip(frm.cmdopen, LireINI("boutons", "cmdopen", file))
        frm.Tooltip.SetToolTip(frm.cmdSave, LireINI("boutons", "cmdsave", file))
        frm.Tooltip.SetToolTip(frm.cmdEnv, LireINI("boutons", "cmdEnv", file))
        frm.Tooltip.SetToolTip(frm.cmdAper, LireINI("boutons", "cmdaper", file))
        frm.Tooltip.SetToolTip(frm.cmdlink, LireINI("boutons", "cmdlink", file))

        ' --- Tabs ---

        frm.TabImage.Text = LireINI("tab", "tabimage", file)
        frm.Tabtxtgale.Text = LireINI("tab", "tabtxtgale", file)
        frm.TabLogin.Text = LireINI("tab", "tablogin", file)
        frm.Tabplace.Text = LireINI("tab", "tabplace", file)
        frm.TabPoint.Text = LireINI("tab", "tabpoint", file)

        ' --- TextTitre ---

        frm.lblposition.Text = LireINI("texte", "lblposition", file)
        frm.lblpoints.Text = LireINI("texte", "lblpoints", file)

        ' --- Menus ---

        frm.Menufichier.Text = LireINI("Menu", "menufichier", file)
        frm.Menunew.Text = LireINI("Menu", "menunew", file)
        frm.menuOuvrir.Text = LireINI("Menu", "menuouvrir", file)
        frm.menuSauv.Text = LireINI("Menu", "menusauv", file)
        frm.MenuQuit.Text = LireINI("Menu", "menuquit", file)
        frm.menuCreation.Text = LireINI("Menu", "menucreation", file)
        frm.menuEnv.Text = LireINI("Menu", "menuenv", file)
        frm.menuApercu.Text = LireINI("Menu", "menuapercu", file)
        frm.Menulink.Text = LireINI("Menu", "menulink", file)
        frm.menuManuel.Text = LireINI("Menu", "menumanuel", file)
        ' MenuItem1 carries the about menu entry, keyed menuapropos.
        frm.MenuItem1.Text = LireINI("Menu", "menuapropos", file)
        frm.menulangue.Text = LireINI("Menu", "menulangue", file)

    End Sub

End Class
