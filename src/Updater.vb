Imports CefSharp

Public Class Updater
    Private WithEvents browser As CefSharp.WinForms.ChromiumWebBrowser
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' No Cef.Initialize here; this relies on Start having initialized CefSharp first.
        Dim settings As CefSharp.WinForms.CefSettings = New CefSharp.WinForms.CefSettings()
        browser = New CefSharp.WinForms.ChromiumWebBrowser() With {
            .Dock = DockStyle.Fill ' Occupa tutto lo spazio del form
        }
        ' Never added to Controls, so the form's own Dispose would not release it.
        AddHandler Me.Disposed, Sub() browser.Dispose()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only closes this window; Start's Closed handler is what exits the program.
        Me.Close()

    End Sub
    Private Sub Updater_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        VisualizzatoreDegliAggiornamenti.Load("http://weatherstation.example/MeteoProgram/Win10/Update.htm")
    End Sub
End Class
