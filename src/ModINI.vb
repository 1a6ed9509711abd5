Imports Microsoft.VisualBasic
Imports System.text
Module ModINI
    'Module lire, écrire dans un fichier .ini
    ''' <summary>
    ''' This is the buffer size in characters. The API truncates longer values to fit.
    ''' </summary>
    Private Const MAX_ENTRY As Integer = 32768


    Function LireINI(ByVal Entete As String, ByVal Variable As String, ByVal fichier As String) As String

        'Entete =Entete dans lequel se trouve la variable
        'Variable =Variable que l'on veut récuperer
        'Défault = valeur de retour si probleme
        'fichier = Emplacement du fichier .ini
        Dim retour As String
        Dim Defaut As String = ""

        Try

            Dim value As New StringBuilder(MAX_ENTRY)
            ' A missing file, section or key copies Defaut into the buffer. Text goes through the
            ' system code page.
            GetPrivateProfileString(Entete, Variable, Defaut, value, MAX_ENTRY, fichier)
            retour = value.ToString

        Catch
            ' This only catches failures of the call itself, and also returns "".
            retour = Defaut

        End Try
        Return retour

    End Function

    Sub EcrireINI(ByVal Entete As String, ByVal Variable As String, ByVal Valeur As String, ByVal fichier As String)


        ' This creates the file, section or key when absent. Passing Nothing as Valeur deletes the
        ' key.
        WritePrivateProfileString(Entete, Variable, Valeur, fichier)


    End Sub

End Module
