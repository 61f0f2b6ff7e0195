' Start is the startup form, which gates the rest of the program on local files and the user's
' choice. Its constructor initializes CefSharp once for the process and creates a browser that is
' never shown. On load it checks the Windows version, shows a warning, and then either asks for
' certification or loads the terms page, and exits if Licenza.pdf is missing. Its buttons hide it
' and open Intro or RifiutoTermini, and closing it ends the whole application.
Imports System.IO

Public Class Start
    Private WithEvents browser As CefSharp.WinForms.ChromiumWebBrowser
    <STAThread>
    Public Shared Sub Main()
        Application.Run(My.Forms.Start)
    End Sub
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        Dim settings As CefSharp.WinForms.CefSettings = New CefSharp.WinForms.CefSettings()
        ' CefSharp must be initialized before any ChromiumWebBrowser is created, so this call has
        ' to stay ahead of the browser construction below.
        CefSharp.Cef.Initialize(settings)
        browser = New CefSharp.WinForms.ChromiumWebBrowser() With {
            .Dock = DockStyle.Fill ' Occupa tutto lo spazio del form
        }
        ' Never added to Controls, so the form's own Dispose would not release it.
        AddHandler Me.Disposed, Sub() browser.Dispose()


        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hide rather than Close: closing would raise Start_close and end the whole application.
        Me.Hide()
        Intro.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        RifiutoTermini.Show()
        Me.Hide()

    End Sub

    Private Sub Start_close(sender As Object, e As EventArgs) Handles Me.Closed
        ' Closing Start has to stop the program explicitly, because Intro or RifiutoTermini may
        ' still be open.
        Application.Exit()
    End Sub

    Private Sub Start_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim osInfo As OperatingSystem = Environment.OSVersion

        ' 6.1 is Windows 7. Without a manifest, Windows 8 and later all report 6.2 to this program.
        If osInfo.Platform = PlatformID.Win32NT AndAlso osInfo.Version.Major = 6 AndAlso osInfo.Version.Minor = 1 Then
            MessageBox.Show("Attenzione: questo programma non è compatibile con la versione di Windows del tuo pc. ti consigliamo di aggiornare il tuo pc ad una versione superiore ", "Impossibile Eseuire il Programma, Versione Windows non Compatibile", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessageBox.Show("In alternativa puoi usare la versione Web del programma ", "Il Meteo a Prato Plus Edition", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Application.Exit()

        End If
        MsgBox("ATTENZIONE !!!!!!! L'uso di questo progamma su Pc Aziendali potrebbe comportare ad un richiamo disciplinare da parte del vostro datore di lavoro. Non utilizzare questo programma se non sei stato autorizzato", MsgBoxStyle.Critical, "Il Meteo a Prato Plus Edition")

        ' The relative path is resolved against the current working directory. Without
        ' Certification.txt, accepting and declining are blocked, and only the support and license
        ' buttons stay usable.
        If System.IO.File.Exists("Certification.txt") = False Then
            TextBox1.Show()
            Button1.Enabled = False
            Button2.Enabled = False
            Button4.Enabled = True
            Button3.Enabled = True
        Else
            VisualizzatoreLicenza.Load("http://weatherstation.example/MeteoProgram/Win10/TerminiUso_Wind10.htm")

        End If

        ' Licenza.pdf is the same file Button4 opens, so the program refuses to run without it.
        If System.IO.File.Exists("Licenza.pdf") = False Then
            MsgBox("Errore il File della licenza non è stato trovato ho e stato eliminato", MsgBoxStyle.Critical, "Il Meteo a Prato Plus Edition")
            MsgBox("Se per caso hai eliminato il file per errore contatta l'assistenza per ricevere il file fornendo il file di certificazione", MsgBoxStyle.Critical, "Il Meteo a Prato Plus Edition")
            Application.Exit()
        Else
        End If

    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' This replaces whatever page the viewer shows, including the terms loaded at startup.
        VisualizzatoreLicenza.Load("http://weatherstation.example/MeteoProgram/Win10/Assistenza_Wind10.htm")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Process.Start("Licenza.pdf")
    End Sub
End Class
