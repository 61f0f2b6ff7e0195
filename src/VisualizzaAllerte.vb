' Shows a fixed text page in the designer-placed browser control VisualizzatoreAllerteMeteo,
' starting the load when the form loads; Button1 closes the form.
Imports CefSharp
Imports CefSharp.WinForms
Public Class VisualizzaAllerte
    Private WithEvents browser As ChromiumWebBrowser
    Public Sub New()
        InitializeComponent()
        Dim settings As New CefSettings
        settings.RemoteDebuggingPort = 8888
        browser = New ChromiumWebBrowser With {.Dock = DockStyle.Fill}
        ' Never added to Controls, so the form's own Dispose would not release it.
        AddHandler Me.Disposed, Sub() browser.Dispose()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.Close()
    End Sub
    Private Sub VisualizzaAllerte_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Load runs after the constructor's InitializeComponent has created
        ' VisualizzatoreAllerteMeteo, so the control exists by the time this call is made.
        VisualizzatoreAllerteMeteo.Load("http://weather-alerts.example/allerta.txt")
    End Sub
    Private Sub VisualizzatoreAllerteMeteo_LoadingStateChanged(sender As Object, e As LoadingStateChangedEventArgs) Handles VisualizzatoreAllerteMeteo.LoadingStateChanged

    End Sub
End Class
