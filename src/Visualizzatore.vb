' Hosts a browser form for the weather site. Each menu handler points the VisualizzatorePagineWeb
' control at one fixed address, and the toolbar button reloads whatever page is current. The
' constructor also builds a separate ChromiumWebBrowser instance and ties its release to the
' form's own Disposed event. A timer started on Load keeps two labels showing the current time and
' date. Closing the window, or choosing the close menu item, opens the Conferma_Chiusura form.
Imports CefSharp
Imports CefSharp.WinForms

Public Class Visualizzatore
    Private WithEvents browser As CefSharp.WinForms.ChromiumWebBrowser

    ''' <summary>
    ''' InitializeComponent has to run first, because it creates the designer controls that every
    ''' handler below relies on.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        Dim settings = New CefSharp.WinForms.CefSettings()
        settings.RemoteDebuggingPort = 8888

        browser = New CefSharp.WinForms.ChromiumWebBrowser()
        ' Dock Fill makes the instance take its parent's whole client area once it is placed in a
        ' parent.
        browser.Dock = DockStyle.Fill
        ' Never added to Controls, so the form's own Dispose would not release it.
        AddHandler Me.Disposed, Sub() browser.Dispose()

    End Sub
    ''' <summary>
    ''' Reload asks the control to fetch its current page again. The notice is shown as soon as
    ''' Reload returns, whatever the outcome of the new load.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        VisualizzatorePagineWeb.Reload()
        MsgBox(" La Pagina e Stata Aggiornata", vbInformation, "Il Meteo a Prato Plus Edition")
    End Sub
    Private Sub AttivitàGiornaliereToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Attività_Giornaliere.Click
        ' Load replaces the page being shown with a fixed address. The handlers further down
        ' follow the same pattern, so a new menu entry needs only one such handler with a Handles
        ' clause naming the menu item.
        VisualizzatorePagineWeb.Load("http://skywatch.example/Attivita.htm")
    End Sub
    ''' <summary>
    ''' MsgBox blocks until the user dismisses it, so the traffic page starts loading only after the
    ''' notice is closed.
    ''' </summary>
    Private Sub InformazioniSulTrafficoAutostradaA11ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Informazioni_Sul_Traffico_Autostrada_A11.Click
        MsgBox("il seguente visualizzatore mostrerà solamente la situazione del trafico sul Autostrada a11 Tratta Prato Est - Prato Ovest", vbInformation, "Il Meteo a Prato Plus Edition")
        VisualizzatorePagineWeb.Load("http://skywatch.example/A11infotrafic/Statoautostrada.htm")
    End Sub
    Private Sub ForumToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Forum.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Forum/index.php")
    End Sub
    Private Sub MeteoWikiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Meteo_Wiki.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/MeteoWiki/")
    End Sub
    Private Sub NotizieMeteorologicheToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Notizie_Meteorologiche.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/News/News.htm")
    End Sub
    Private Sub PaginaFacebookToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Pagina_Facebook.Click
        ' Social and video pages load in the same control as the site's own pages, so navigating
        ' back to the site means choosing another menu entry.
        VisualizzatorePagineWeb.Load("https://www.facebook.com/skywatch")
    End Sub
    Private Sub CanaleYoutubeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Canale_Youtube.Click
        VisualizzatorePagineWeb.Load("https://www.youtube.com/channel/YOUTUBE_CHANNEL_ID")
    End Sub
    Private Sub CantieriStradaliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Cantieri_Stradali.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Statostrade/Statostrade.htm")
    End Sub
    Private Sub ContattaciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Contattaci.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Contatti/Contatti.htm")
    End Sub
    Private Sub NumeriUtiliToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Numeri_Utili.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Numeriutili.htm")
    End Sub
    Private Sub RadarMeteorologicoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Radar_Meteorologico.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Radar/radar.htm")
    End Sub
    Private Sub VernioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Vernio.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Webcam/Vernio.htm")
    End Sub
    Private Sub VaianoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Vaiano.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Webcam/Vaiano.htm")
    End Sub
    Private Sub CantagalloToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Cantagallo.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Webcam/Cantagallo.htm")
    End Sub
    Private Sub SofignanoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Sofignano.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Webcam/Sofignano.htm")
    End Sub
    Private Sub UscitàAutostradalePratoEstToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Uscità_Autostradale_PratoEst.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Webcam/A11PratoEst.htm")
    End Sub
    Private Sub UscitaAutostradalePratoOvestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Uscita_Autostradale_PratoOvest.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Webcam/A11PratoOvest.htm")
    End Sub
    ''' <summary>
    ''' Closed is raised after this form has already closed, so Conferma_Chiusura appears with the
    ''' viewer window gone. The name refers to that form's default instance.
    ''' </summary>
    Private Sub Visualizzatore_closed(sender As Object, e As EventArgs) Handles Me.Closed
        Conferma_Chiusura.Show()
    End Sub
    ''' <summary>
    ''' Unlike closing the window, this leaves the viewer open behind the confirmation form. Show is
    ''' modeless, so both windows stay usable at once.
    ''' </summary>
    Private Sub ChiudiIlVisualizzatoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChiudiIlVisualizzatoreToolStripMenuItem.Click
        Conferma_Chiusura.Show()
    End Sub
    Private Sub Ordinanze_del_Comune_Click(sender As Object, e As EventArgs) Handles Ordinanze_del_Comune.Click
        ' Public-service pages from the municipality and civil protection also open inside this
        ' viewer rather than in an external browser.
        VisualizzatorePagineWeb.Load("http://www.comune.prato.it/servizicomunali/ordinanze/trasporti/")
    End Sub
    Private Sub Vab_Di_Prato_Click(sender As Object, e As EventArgs) Handles Vab_Di_Prato.Click
        VisualizzatorePagineWeb.Load("https://www.vabprato.it/")
    End Sub
    Private Sub Protezione_Civile_Click(sender As Object, e As EventArgs) Handles Protezione_Civile.Click
        VisualizzatorePagineWeb.Load("https://protezionecivile.comune.prato.it/")
    End Sub
    Private Sub MontepianoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MontepianoToolStripMenuItem.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Webcam/Montepiano.htm")
    End Sub
    Private Sub TwitterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TwitterToolStripMenuItem.Click
        VisualizzatorePagineWeb.Load("https://twitter.com/skywatch")
    End Sub
    Private Sub SezioneShopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SezioneShopToolStripMenuItem.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Shop/Shoping.htm")
    End Sub
    Private Sub PaginaPatreonToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaginaPatreonToolStripMenuItem.Click
        VisualizzatorePagineWeb.Load("http://patreon.com/SkyWatch")
    End Sub
    ''' <summary>
    ''' A timer's first tick comes only after one interval has elapsed, so the two labels keep their
    ''' designer text until then.
    ''' </summary>
    Private Sub Visualizzatore_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each Date value is turned into text using the current culture. TimeOfDay carries the
        ' date 1/1/0001, so its string shows only the time, for example 14:05:09. Now.Date falls
        ' at midnight, so its string shows only the date.
        Label2.Text = TimeOfDay 'qui comparira  l'ora 
        Label4.Text = Now.Date 'qui verra mostrato la data 
    End Sub

    Private Sub WebcamUfficialeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebcamUfficialeToolStripMenuItem.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Webcam/OfficialCam/Official.htm")
    End Sub

    Private Sub RegolamentoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RegolamentoToolStripMenuItem.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Community/Community.htm")
    End Sub

    ''' <summary>
    ''' This entry opens a community group page on a social site, not a page of the weather site
    ''' itself.
    ''' </summary>
    Private Sub EntraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EntraToolStripMenuItem.Click
        VisualizzatorePagineWeb.Load("https://www.facebook.com/groups/skywatchcommunity")
    End Sub

    Private Sub AereoRadarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AereoRadarToolStripMenuItem.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Radar/Aereoradar.htm")
    End Sub

    ''' <summary>
    ''' The river monitoring page is loaded like every other entry, and this form does nothing
    ''' further to refresh it automatically.
    ''' </summary>
    Private Sub MonitoraggioDelFiumeBisenzioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MonitoraggioDelFiumeBisenzioToolStripMenuItem.Click
        VisualizzatorePagineWeb.Load("http://skywatch.example/Bisenzio/FiumeBisenzio.htm")
    End Sub

End Class
