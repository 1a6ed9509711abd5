Imports System.Collections.Generic
Imports System.Reflection

' Mono's Windows Forms wants its forms on one thread, so every test that opens one is in this
' collection, which runs its tests one after the other.
<CollectionDefinition("Forms")>
Public Class FormsCollection
    Implements ICollectionFixture(Of BannerSite)
End Class

' Opens the main window as the program does, and puts back Option.ini and closes every window
' when the test ends.
<Collection("Forms")>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Shared ReadOnly Dir As String = Application.StartupPath
    Protected Shared ReadOnly OptionIni As String = Path.Combine(Dir, "Option.ini")
    Private ReadOnly savedOptions As String = File.ReadAllText(OptionIni)

    Protected Function Open() As FormMain
        Dim f As New FormMain()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToArray()
            frm.Dispose()
        Next
        File.WriteAllText(OptionIni, savedOptions)
        CleanUp()
    End Sub

    Protected Overridable Sub CleanUp()
    End Sub

    ' Runs action, handing each modal dialog that it opens to the next answer, as a user meets them.
    Protected Shared Sub Answering(ByVal action As Action, ByVal ParamArray answers() As Action(Of Form))
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(frm) frm.Modal AndAlso Not answered.Contains(frm))
                If dialog IsNot Nothing AndAlso answered.Count < answers.Length Then
                    answered.Add(dialog)
                    answers(answered.Count - 1)(dialog)
                End If
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Assert.Equal(answers.Length, answered.Count)
    End Sub

    Protected Shared Function Find(Of T As Control)(ByVal parent As Control, Optional ByVal text As String = Nothing) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso (text Is Nothing OrElse c.Text = text) Then Return DirectCast(c, T)
            Dim inner As T = Find(Of T)(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Protected Shared Sub Press(ByVal dialog As Form, ByVal text As String)
        Find(Of Button)(dialog, text).PerformClick()
    End Sub

    ' Answers the program's InputBox with the nickname.
    Protected Shared Sub Reply(ByVal dialog As Form, ByVal nickname As String)
        Find(Of TextBox)(dialog).Text = nickname
        Press(dialog, "OK")
    End Sub

    ' The text of a message box, which Mono's box keeps to itself.
    Protected Shared Function MessageOf(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

    ' Types the path into a file dialog and presses its button.
    Protected Shared Sub ChooseFile(ByVal dialog As Form, ByVal file As String, ByVal button As String)
        Dim label As Label = Find(Of Label)(dialog, "File name:")
        dialog.Controls.OfType(Of ComboBox).First(Function(c) c.Top = label.Top).Text = file
        Press(dialog, button)
    End Sub

    ' Raises a control's event the way Windows Forms does when the user acts on it.
    Protected Shared Sub Raise(ByVal c As Control, ByVal onEvent As String, ByVal args As EventArgs)
        c.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(c, {args})
    End Sub

End Class
