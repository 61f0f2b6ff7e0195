' Stand-in for CefSharp, the embedded Chromium browser: it is not served here and its renderer can't run
' on this machine. It holds only the members that RenvaRia calls. A browser renders no page and goes to no
' network: it keeps the address it was asked to load and shows it, so a person sees which page it would show.

Public Class Cef
    Public Shared Sub Initialize(settings As WinForms.CefSettings)
    End Sub
End Class

Public Class LoadingStateChangedEventArgs
    Inherits EventArgs
End Class

Namespace WinForms
    Public Class CefSettings
        Public Property RemoteDebuggingPort As Integer
    End Class

    Public Class ChromiumWebBrowser
        Inherits Control

        Public Property ActivateBrowserOnCreation As Boolean
        Public Event LoadingStateChanged As EventHandler(Of LoadingStateChangedEventArgs)

        ''' <summary>Keeps the address as the control's text, shows it and reports the load.</summary>
        Public Sub Load(url As String)
            Text = url
            Invalidate()
            RaiseEvent LoadingStateChanged(Me, New LoadingStateChangedEventArgs())
        End Sub

        Public Sub Reload()
            Load(Text)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFormatFlags.Left)
        End Sub
    End Class
End Namespace
