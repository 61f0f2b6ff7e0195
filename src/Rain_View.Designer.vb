<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rain_View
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rain_View))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.VisualizzatoreDellaPioggia = New CefSharp.WinForms.ChromiumWebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.VisualizzatoreDellaPioggia)
        Me.Panel1.Location = New System.Drawing.Point(5, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 198)
        Me.Panel1.TabIndex = 0
        '
        'VisualizzatoreDellaPioggia
        '
        Me.VisualizzatoreDellaPioggia.ActivateBrowserOnCreation = False
        Me.VisualizzatoreDellaPioggia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.VisualizzatoreDellaPioggia.Location = New System.Drawing.Point(5, 3)
        Me.VisualizzatoreDellaPioggia.Name = "VisualizzatoreDellaPioggia"
        Me.VisualizzatoreDellaPioggia.Size = New System.Drawing.Size(788, 194)
        Me.VisualizzatoreDellaPioggia.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(333, 214)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(221, 26)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Chiudi la Finestra"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Rain_View
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(800, 244)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Rain_View"
        Me.Text = "Il Meteo a Prato v 3.7.2 Plus Edition ( Visualizzatore di Piogga ) "
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents VisualizzatoreDellaPioggia As CefSharp.WinForms.ChromiumWebBrowser
End Class
