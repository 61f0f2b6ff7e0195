<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VisualizzaAllerte
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VisualizzaAllerte))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.VisualizzatoreAllerteMeteo = New CefSharp.WinForms.ChromiumWebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.VisualizzatoreAllerteMeteo)
        Me.Panel1.Location = New System.Drawing.Point(3, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(969, 103)
        Me.Panel1.TabIndex = 0
        '
        'VisualizzatoreAllerteMeteo
        '
        Me.VisualizzatoreAllerteMeteo.ActivateBrowserOnCreation = False
        Me.VisualizzatoreAllerteMeteo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VisualizzatoreAllerteMeteo.Location = New System.Drawing.Point(6, 4)
        Me.VisualizzatoreAllerteMeteo.Name = "VisualizzatoreAllerteMeteo"
        Me.VisualizzatoreAllerteMeteo.Size = New System.Drawing.Size(952, 98)
        Me.VisualizzatoreAllerteMeteo.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(377, 118)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(222, 26)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Chiudi la Finestra"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'VisualizzaAllerte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(972, 144)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "VisualizzaAllerte"
        Me.Text = "Il Meteo a Prato v 3.7.2 Plus Edition ( Visualizza Allerte )"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button1 As Button
    Friend WithEvents VisualizzatoreAllerteMeteo As CefSharp.WinForms.ChromiumWebBrowser
End Class
