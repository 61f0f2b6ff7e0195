' On load, fills the designer's viewer control with a fixed news page, and the button closes the
' form. The constructor builds a second browser and frees it when the form is disposed.
Imports CefSharp.WinForms
Public Class Novità

    Private WithEvents Browser As ChromiumWebBrowser
    Sub New()
        InitializeComponent()
        Dim Settings As New CefSharp.WinForms.CefSettings()
        Settings.RemoteDebuggingPort = 8888
        Me.Browser = New CefSharp.WinForms.ChromiumWebBrowser() With {.Dock = DockStyle.Fill}
        ' Never added to Controls, so the form's own Dispose would not release it.
        AddHandler Me.Disposed, Sub() Me.Browser.Dispose()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Novità_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Load fires once per form instance, so each newly shown window requests the page again.
        VisualizzatoreDelleNovità.Load("http://weather-news.example/MeteoProgram/Win10/NewsPlusEdition_Wind10.htm")
    End Sub


End Class
