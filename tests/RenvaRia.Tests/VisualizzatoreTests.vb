''' <summary>
''' Visualizzatore, the main viewer, and Conferma_Chiusura, which confirms its closing.
''' </summary>
Public Class VisualizzatoreTests
    <Fact>
    Sub EachMenuItemLoadsItsPageAndTheA11ItemShowsItsNoticeFirst()
        ProgramThread.Run(
            Sub()
                Dim viewer = Program.Forms.Visualizzatore
                viewer.Show()
                ' -1 makes the final assertion fail if no load is ever reported. Each load
                ' overwrites the value with the running box count, so the value left is the count
                ' at the last load.
                Dim boxesAtLoad = -1
                AddHandler viewer.VisualizzatorePagineWeb.LoadingStateChanged, Sub() boxesAtLoad = ProgramThread.MessageBoxes
                ' The A11 traffic item is placed last. MessageBoxes is cumulative, so a final
                ' value of 1 proves two things: its notice was shown and closed before its page
                ' loaded, and no earlier item or the viewer's opening showed any box.
                Dim pages = {
                    (viewer.Attività_Giornaliere, "http://skywatch.example/Attivita.htm"),
                    (viewer.Forum, "http://skywatch.example/Forum/index.php"),
                    (viewer.Meteo_Wiki, "http://skywatch.example/MeteoWiki/"),
                    (viewer.Notizie_Meteorologiche, "http://skywatch.example/News/News.htm"),
                    (viewer.Pagina_Facebook, "https://www.facebook.com/skywatch"),
                    (viewer.Canale_Youtube, "https://www.youtube.com/channel/YOUTUBE_CHANNEL_ID"),
                    (viewer.Cantieri_Stradali, "http://skywatch.example/Statostrade/Statostrade.htm"),
                    (viewer.Contattaci, "http://skywatch.example/Contatti/Contatti.htm"),
                    (viewer.Numeri_Utili, "http://skywatch.example/Numeriutili.htm"),
                    (viewer.Radar_Meteorologico, "http://skywatch.example/Radar/radar.htm"),
                    (viewer.Vernio, "http://skywatch.example/Webcam/Vernio.htm"),
                    (viewer.Vaiano, "http://skywatch.example/Webcam/Vaiano.htm"),
                    (viewer.Cantagallo, "http://skywatch.example/Webcam/Cantagallo.htm"),
                    (viewer.Sofignano, "http://skywatch.example/Webcam/Sofignano.htm"),
                    (viewer.Uscità_Autostradale_PratoEst, "http://skywatch.example/Webcam/A11PratoEst.htm"),
                    (viewer.Uscita_Autostradale_PratoOvest, "http://skywatch.example/Webcam/A11PratoOvest.htm"),
                    (viewer.Ordinanze_del_Comune, "http://www.comune.prato.it/servizicomunali/ordinanze/trasporti/"),
                    (viewer.Vab_Di_Prato, "https://www.vabprato.it/"),
                    (viewer.Protezione_Civile, "https://protezionecivile.comune.prato.it/"),
                    (viewer.MontepianoToolStripMenuItem, "http://skywatch.example/Webcam/Montepiano.htm"),
                    (viewer.TwitterToolStripMenuItem, "https://twitter.com/skywatch"),
                    (viewer.SezioneShopToolStripMenuItem, "http://skywatch.example/Shop/Shoping.htm"),
                    (viewer.PaginaPatreonToolStripMenuItem, "http://patreon.com/SkyWatch"),
                    (viewer.WebcamUfficialeToolStripMenuItem, "http://skywatch.example/Webcam/OfficialCam/Official.htm"),
                    (viewer.RegolamentoToolStripMenuItem, "http://skywatch.example/Community/Community.htm"),
                    (viewer.EntraToolStripMenuItem, "https://www.facebook.com/groups/skywatchcommunity"),
                    (viewer.AereoRadarToolStripMenuItem, "http://skywatch.example/Radar/Aereoradar.htm"),
                    (viewer.MonitoraggioDelFiumeBisenzioToolStripMenuItem, "http://skywatch.example/Bisenzio/FiumeBisenzio.htm"),
                    (viewer.Informazioni_Sul_Traffico_Autostrada_A11, "http://skywatch.example/A11infotrafic/Statoautostrada.htm")}
                For Each page In pages
                    page.Item1.PerformClick()
                    ' The browser keeps the loaded address as its Text, so each click must set it
                    ' to that item's page.
                    Assert.Equal(page.Item2, viewer.VisualizzatorePagineWeb.Text)
                Next
                Assert.Equal(1, boxesAtLoad)
            End Sub)
    End Sub

    <Fact>
    Sub RefreshReloadsThePageAndSaysSo()
        ProgramThread.Run(
            Sub()
                Dim viewer = Program.Forms.Visualizzatore
                viewer.Show()
                ' A page is loaded first so that the refresh has an address to reload. The handler
                ' is added afterwards, so only the refresh's loads are counted.
                viewer.Forum.PerformClick()
                Dim loads = 0
                AddHandler viewer.VisualizzatorePagineWeb.LoadingStateChanged, Sub() loads += 1
                viewer.Button1.PerformClick()
                ' Reload loads the browser's Text again, so exactly one load occurs and the
                ' address is unchanged. The one box is the notice saying the page was refreshed.
                Assert.Equal(1, loads)
                Assert.Equal("http://skywatch.example/Forum/index.php", viewer.VisualizzatorePagineWeb.Text)
                Assert.Equal(1, ProgramThread.MessageBoxes)
            End Sub)
    End Sub

    <Fact>
    Sub TheTimerShowsTheTimeAndTheDate()
        ProgramThread.Run(
            Sub()
                Dim viewer = Program.Forms.Visualizzatore
                viewer.Show()
                Dim until = Now.AddSeconds(5)
                ' The test runs on the UI thread, so without DoEvents the Windows Forms timer
                ' would never tick. Messages are pumped until the first tick replaces "Ore",
                ' giving up after 5 seconds.
                Do While viewer.Label2.Text = "Ore" AndAlso Now < until
                    Application.DoEvents()
                Loop
                ' CDate of a time-only text and TimeOfDay share the same date, so the difference
                ' is the time gap alone. For example, label 10:00:03 at 10:00:04 gives -1. The
                ' label is shown earlier and in whole seconds, so the gap is never positive.
                Assert.InRange((CDate(viewer.Label2.Text) - TimeOfDay).TotalSeconds, -5, 0)
                ' CStr of a date at midnight gives the short date in the current culture, the form
                ' Label4 must show.
                Assert.Equal(CStr(Today), viewer.Label4.Text)
            End Sub)
    End Sub

    <Fact>
    Sub TheCloseItemAndClosingTheWindowAskForConfirmation()
        ProgramThread.Run(
            Sub()
                Dim viewer = Program.Forms.Visualizzatore
                viewer.Show()
                viewer.ChiudiIlVisualizzatoreToolStripMenuItem.PerformClick()
                ' The close item only asks: the viewer stays open until the answer comes.
                Assert.True(Program.Forms.Conferma_Chiusura.Visible)
                Assert.True(viewer.Visible)
                ' Closing the confirmation disposes that default instance. Asking for it again
                ' later yields a fresh one, so the check below sees the window opened by the
                ' viewer's own closing.
                Program.Forms.Conferma_Chiusura.Close()
                viewer.Close()
                ' Closing the viewer directly still reaches its Closed handler, which shows the
                ' confirmation again.
                Assert.True(Program.Forms.Conferma_Chiusura.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub YesClosesTheViewerAndNoLeavesItOpen()
        ProgramThread.Run(
            Sub()
                Dim viewer = Program.Forms.Visualizzatore
                viewer.Show()
                viewer.ChiudiIlVisualizzatoreToolStripMenuItem.PerformClick()
                Program.Forms.Conferma_Chiusura.Button1.PerformClick()
                ' Yes closes the viewer first, while the confirmation is still open, so the
                ' viewer's Closed handler adds no second window. Then the confirmation closes
                ' itself, leaving none open.
                Assert.True(viewer.IsDisposed)
                Assert.Empty(Application.OpenForms.OfType(Of Conferma_Chiusura)())

                ' The disposed viewer is replaced by a fresh default instance for the second half.
                viewer = Program.Forms.Visualizzatore
                viewer.Show()
                viewer.ChiudiIlVisualizzatoreToolStripMenuItem.PerformClick()
                ' No closes only the confirmation.
                Program.Forms.Conferma_Chiusura.Button2.PerformClick()
                Assert.True(viewer.Visible)
                Assert.Empty(Application.OpenForms.OfType(Of Conferma_Chiusura)())
            End Sub)
    End Sub
End Class
