' Stand-in for the Internet Explorer ActiveX control (AxSHDocVw.AxWebBrowser) that frmWeb holds.
' There is no COM and no browser engine here, so it renders no page: it shows the address it was
' sent to.
Namespace AxSHDocVw

    Public Class AxWebBrowser
        Inherits Label
        Implements System.ComponentModel.ISupportInitialize

        ' The designer hands over the saved state of the ActiveX control; there is nothing to restore.
        Public Property OcxState As AxHost.State

        Public Sub Navigate(ByVal URL As String)
            UseMnemonic = False
            Text = URL
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
