<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Visualizzatore
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Visualizzatore))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.VisualizzatorePagineWeb = New CefSharp.WinForms.ChromiumWebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.VisualizzaLeNostrePagineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Attività_Giornaliere = New System.Windows.Forms.ToolStripMenuItem()
        Me.Informazioni_Sul_Traffico_Autostrada_A11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Forum = New System.Windows.Forms.ToolStripMenuItem()
        Me.Meteo_Wiki = New System.Windows.Forms.ToolStripMenuItem()
        Me.Notizie_Meteorologiche = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cantieri_Stradali = New System.Windows.Forms.ToolStripMenuItem()
        Me.Social_Network = New System.Windows.Forms.ToolStripMenuItem()
        Me.Pagina_Facebook = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunityFacebbokToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegolamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Canale_Youtube = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaginaPatreonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SezioneShopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Contattaci = New System.Windows.Forms.ToolStripMenuItem()
        Me.Numeri_Utili = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link_Utili = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ordinanze_del_Comune = New System.Windows.Forms.ToolStripMenuItem()
        Me.Vab_Di_Prato = New System.Windows.Forms.ToolStripMenuItem()
        Me.Protezione_Civile = New System.Windows.Forms.ToolStripMenuItem()
        Me.Radar_Meteorologico = New System.Windows.Forms.ToolStripMenuItem()
        Me.AereoRadarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Webcam = New System.Windows.Forms.ToolStripMenuItem()
        Me.Vernio = New System.Windows.Forms.ToolStripMenuItem()
        Me.Vaiano = New System.Windows.Forms.ToolStripMenuItem()
        Me.Cantagallo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sofignano = New System.Windows.Forms.ToolStripMenuItem()
        Me.MontepianoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Uscità_Autostradale_PratoEst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Uscita_Autostradale_PratoOvest = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebcamUfficialeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChiudiIlVisualizzatoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MonitoraggioDelFiumeBisenzioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.VisualizzatorePagineWeb)
        Me.Panel1.Controls.Add(Me.MenuStrip1)
        Me.Panel1.Location = New System.Drawing.Point(6, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1173, 658)
        Me.Panel1.TabIndex = 0
        '
        'VisualizzatorePagineWeb
        '
        Me.VisualizzatorePagineWeb.ActivateBrowserOnCreation = False
        Me.VisualizzatorePagineWeb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VisualizzatorePagineWeb.Location = New System.Drawing.Point(7, 27)
        Me.VisualizzatorePagineWeb.Name = "VisualizzatorePagineWeb"
        Me.VisualizzatorePagineWeb.Size = New System.Drawing.Size(1163, 628)
        Me.VisualizzatorePagineWeb.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisualizzaLeNostrePagineToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1173, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'VisualizzaLeNostrePagineToolStripMenuItem
        '
        Me.VisualizzaLeNostrePagineToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Attività_Giornaliere, Me.Informazioni_Sul_Traffico_Autostrada_A11, Me.Forum, Me.Meteo_Wiki, Me.Notizie_Meteorologiche, Me.Cantieri_Stradali, Me.Social_Network, Me.SezioneShopToolStripMenuItem, Me.Contattaci, Me.Numeri_Utili, Me.MonitoraggioDelFiumeBisenzioToolStripMenuItem, Me.Link_Utili, Me.Radar_Meteorologico, Me.AereoRadarToolStripMenuItem, Me.Webcam, Me.ChiudiIlVisualizzatoreToolStripMenuItem})
        Me.VisualizzaLeNostrePagineToolStripMenuItem.Name = "VisualizzaLeNostrePagineToolStripMenuItem"
        Me.VisualizzaLeNostrePagineToolStripMenuItem.Size = New System.Drawing.Size(156, 20)
        Me.VisualizzaLeNostrePagineToolStripMenuItem.Text = "Visualizza le nostre pagine"
        '
        'Attività_Giornaliere
        '
        Me.Attività_Giornaliere.Name = "Attività_Giornaliere"
        Me.Attività_Giornaliere.Size = New System.Drawing.Size(286, 22)
        Me.Attività_Giornaliere.Text = "Attività Giornaliere"
        '
        'Informazioni_Sul_Traffico_Autostrada_A11
        '
        Me.Informazioni_Sul_Traffico_Autostrada_A11.Name = "Informazioni_Sul_Traffico_Autostrada_A11"
        Me.Informazioni_Sul_Traffico_Autostrada_A11.Size = New System.Drawing.Size(286, 22)
        Me.Informazioni_Sul_Traffico_Autostrada_A11.Text = "Informazioni sul Traffico Autostrada A11"
        '
        'Forum
        '
        Me.Forum.Name = "Forum"
        Me.Forum.Size = New System.Drawing.Size(286, 22)
        Me.Forum.Text = "Forum"
        '
        'Meteo_Wiki
        '
        Me.Meteo_Wiki.Name = "Meteo_Wiki"
        Me.Meteo_Wiki.Size = New System.Drawing.Size(286, 22)
        Me.Meteo_Wiki.Text = "Meteo Wiki"
        '
        'Notizie_Meteorologiche
        '
        Me.Notizie_Meteorologiche.Name = "Notizie_Meteorologiche"
        Me.Notizie_Meteorologiche.Size = New System.Drawing.Size(286, 22)
        Me.Notizie_Meteorologiche.Text = "Notizie Meteorologiche"
        '
        'Cantieri_Stradali
        '
        Me.Cantieri_Stradali.Name = "Cantieri_Stradali"
        Me.Cantieri_Stradali.Size = New System.Drawing.Size(286, 22)
        Me.Cantieri_Stradali.Text = "Cantieri Stradali"
        '
        'Social_Network
        '
        Me.Social_Network.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Pagina_Facebook, Me.CommunityFacebbokToolStripMenuItem, Me.Canale_Youtube, Me.TwitterToolStripMenuItem, Me.PaginaPatreonToolStripMenuItem})
        Me.Social_Network.Name = "Social_Network"
        Me.Social_Network.Size = New System.Drawing.Size(286, 22)
        Me.Social_Network.Text = "Social Network"
        '
        'Pagina_Facebook
        '
        Me.Pagina_Facebook.Name = "Pagina_Facebook"
        Me.Pagina_Facebook.Size = New System.Drawing.Size(192, 22)
        Me.Pagina_Facebook.Text = "Pagina Facebook"
        '
        'CommunityFacebbokToolStripMenuItem
        '
        Me.CommunityFacebbokToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegolamentoToolStripMenuItem, Me.EntraToolStripMenuItem})
        Me.CommunityFacebbokToolStripMenuItem.Name = "CommunityFacebbokToolStripMenuItem"
        Me.CommunityFacebbokToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.CommunityFacebbokToolStripMenuItem.Text = "Community Facebbok"
        '
        'RegolamentoToolStripMenuItem
        '
        Me.RegolamentoToolStripMenuItem.Name = "RegolamentoToolStripMenuItem"
        Me.RegolamentoToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.RegolamentoToolStripMenuItem.Text = "Regolamento"
        '
        'EntraToolStripMenuItem
        '
        Me.EntraToolStripMenuItem.Name = "EntraToolStripMenuItem"
        Me.EntraToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.EntraToolStripMenuItem.Text = "Entra"
        '
        'Canale_Youtube
        '
        Me.Canale_Youtube.Name = "Canale_Youtube"
        Me.Canale_Youtube.Size = New System.Drawing.Size(192, 22)
        Me.Canale_Youtube.Text = "Canale Youtube"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.TwitterToolStripMenuItem.Text = "X"
        '
        'PaginaPatreonToolStripMenuItem
        '
        Me.PaginaPatreonToolStripMenuItem.Name = "PaginaPatreonToolStripMenuItem"
        Me.PaginaPatreonToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.PaginaPatreonToolStripMenuItem.Text = "Pagina Patreon"
        '
        'SezioneShopToolStripMenuItem
        '
        Me.SezioneShopToolStripMenuItem.Name = "SezioneShopToolStripMenuItem"
        Me.SezioneShopToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.SezioneShopToolStripMenuItem.Text = "Sezione Shop"
        '
        'Contattaci
        '
        Me.Contattaci.Name = "Contattaci"
        Me.Contattaci.Size = New System.Drawing.Size(286, 22)
        Me.Contattaci.Text = "Contattaci "
        '
        'Numeri_Utili
        '
        Me.Numeri_Utili.Name = "Numeri_Utili"
        Me.Numeri_Utili.Size = New System.Drawing.Size(286, 22)
        Me.Numeri_Utili.Text = "Numeri Utili"
        '
        'Link_Utili
        '
        Me.Link_Utili.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Ordinanze_del_Comune, Me.Vab_Di_Prato, Me.Protezione_Civile})
        Me.Link_Utili.Name = "Link_Utili"
        Me.Link_Utili.Size = New System.Drawing.Size(286, 22)
        Me.Link_Utili.Text = "Link Utili"
        '
        'Ordinanze_del_Comune
        '
        Me.Ordinanze_del_Comune.Name = "Ordinanze_del_Comune"
        Me.Ordinanze_del_Comune.Size = New System.Drawing.Size(196, 22)
        Me.Ordinanze_del_Comune.Text = "Ordinanze del Comune"
        '
        'Vab_Di_Prato
        '
        Me.Vab_Di_Prato.Name = "Vab_Di_Prato"
        Me.Vab_Di_Prato.Size = New System.Drawing.Size(196, 22)
        Me.Vab_Di_Prato.Text = "Vab di Prato"
        '
        'Protezione_Civile
        '
        Me.Protezione_Civile.Name = "Protezione_Civile"
        Me.Protezione_Civile.Size = New System.Drawing.Size(196, 22)
        Me.Protezione_Civile.Text = "Protezione Civile"
        '
        'Radar_Meteorologico
        '
        Me.Radar_Meteorologico.Name = "Radar_Meteorologico"
        Me.Radar_Meteorologico.Size = New System.Drawing.Size(286, 22)
        Me.Radar_Meteorologico.Text = "Radar Meteorologico"
        '
        'AereoRadarToolStripMenuItem
        '
        Me.AereoRadarToolStripMenuItem.Name = "AereoRadarToolStripMenuItem"
        Me.AereoRadarToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.AereoRadarToolStripMenuItem.Text = " Radar Aereo"
        '
        'Webcam
        '
        Me.Webcam.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Vernio, Me.Vaiano, Me.Cantagallo, Me.Sofignano, Me.MontepianoToolStripMenuItem, Me.Uscità_Autostradale_PratoEst, Me.Uscita_Autostradale_PratoOvest, Me.WebcamUfficialeToolStripMenuItem})
        Me.Webcam.Name = "Webcam"
        Me.Webcam.Size = New System.Drawing.Size(286, 22)
        Me.Webcam.Text = "Webcam"
        '
        'Vernio
        '
        Me.Vernio.Name = "Vernio"
        Me.Vernio.Size = New System.Drawing.Size(240, 22)
        Me.Vernio.Text = "Vernio"
        '
        'Vaiano
        '
        Me.Vaiano.Name = "Vaiano"
        Me.Vaiano.Size = New System.Drawing.Size(240, 22)
        Me.Vaiano.Text = "Vaiano"
        '
        'Cantagallo
        '
        Me.Cantagallo.Name = "Cantagallo"
        Me.Cantagallo.Size = New System.Drawing.Size(240, 22)
        Me.Cantagallo.Text = "Cantagallo"
        '
        'Sofignano
        '
        Me.Sofignano.Name = "Sofignano"
        Me.Sofignano.Size = New System.Drawing.Size(240, 22)
        Me.Sofignano.Text = "Sofignano"
        '
        'MontepianoToolStripMenuItem
        '
        Me.MontepianoToolStripMenuItem.Name = "MontepianoToolStripMenuItem"
        Me.MontepianoToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.MontepianoToolStripMenuItem.Text = "Montepiano"
        '
        'Uscità_Autostradale_PratoEst
        '
        Me.Uscità_Autostradale_PratoEst.Name = "Uscità_Autostradale_PratoEst"
        Me.Uscità_Autostradale_PratoEst.Size = New System.Drawing.Size(240, 22)
        Me.Uscità_Autostradale_PratoEst.Text = "Uscità Autostradale Prato Est"
        '
        'Uscita_Autostradale_PratoOvest
        '
        Me.Uscita_Autostradale_PratoOvest.Name = "Uscita_Autostradale_PratoOvest"
        Me.Uscita_Autostradale_PratoOvest.Size = New System.Drawing.Size(240, 22)
        Me.Uscita_Autostradale_PratoOvest.Text = "Uscita Autostradale Prato Ovest"
        '
        'WebcamUfficialeToolStripMenuItem
        '
        Me.WebcamUfficialeToolStripMenuItem.Name = "WebcamUfficialeToolStripMenuItem"
        Me.WebcamUfficialeToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.WebcamUfficialeToolStripMenuItem.Text = "Webcam Ufficiale"
        '
        'ChiudiIlVisualizzatoreToolStripMenuItem
        '
        Me.ChiudiIlVisualizzatoreToolStripMenuItem.Name = "ChiudiIlVisualizzatoreToolStripMenuItem"
        Me.ChiudiIlVisualizzatoreToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.ChiudiIlVisualizzatoreToolStripMenuItem.Text = "Chiudi il Visualizzatore"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(669, 666)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(286, 30)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Aggiorna la pagina"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Label1.Location = New System.Drawing.Point(18, 672)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Sono le Ore"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Label2.Location = New System.Drawing.Point(154, 672)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Ore"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Label3.Location = New System.Drawing.Point(244, 673)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Del Giorno"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!)
        Me.Label4.Location = New System.Drawing.Point(379, 672)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 24)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Giorno"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 678)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 13)
        Me.Label5.TabIndex = 6
        '
        'MonitoraggioDelFiumeBisenzioToolStripMenuItem
        '
        Me.MonitoraggioDelFiumeBisenzioToolStripMenuItem.Name = "MonitoraggioDelFiumeBisenzioToolStripMenuItem"
        Me.MonitoraggioDelFiumeBisenzioToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.MonitoraggioDelFiumeBisenzioToolStripMenuItem.Text = "Monitoraggio del Fiume Bisenzio"
        '
        'Visualizzatore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1191, 703)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Visualizzatore"
        Me.Text = "Il Meteo a Prato v 3.7.2 Plus Edition (Visualizzatore Dati )"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents VisualizzatorePagineWeb As CefSharp.WinForms.ChromiumWebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents VisualizzaLeNostrePagineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Attività_Giornaliere As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Informazioni_Sul_Traffico_Autostrada_A11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Forum As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Meteo_Wiki As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Notizie_Meteorologiche As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Social_Network As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Pagina_Facebook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Canale_Youtube As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Contattaci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Numeri_Utili As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Radar_Meteorologico As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Webcam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Vernio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Vaiano As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cantagallo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sofignano As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Uscità_Autostradale_PratoEst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Uscita_Autostradale_PratoOvest As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChiudiIlVisualizzatoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Cantieri_Stradali As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link_Utili As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ordinanze_del_Comune As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Vab_Di_Prato As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Protezione_Civile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MontepianoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SezioneShopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PaginaPatreonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebcamUfficialeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CommunityFacebbokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegolamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AereoRadarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonitoraggioDelFiumeBisenzioToolStripMenuItem As ToolStripMenuItem
End Class
