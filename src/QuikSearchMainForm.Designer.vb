<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuikSearchMainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.QuikSearchTabs = New System.Windows.Forms.TabControl
        Me.GoogleTab = New System.Windows.Forms.TabPage
        Me.GoogleBrowser = New System.Windows.Forms.WebBrowser
        Me.YahooTab = New System.Windows.Forms.TabPage
        Me.YahooBrowser = New System.Windows.Forms.WebBrowser
        Me.AltaVistaTab = New System.Windows.Forms.TabPage
        Me.AltaVistaBrowser = New System.Windows.Forms.WebBrowser
        Me.AskJeevesTab = New System.Windows.Forms.TabPage
        Me.AskJeevesBrowser = New System.Windows.Forms.WebBrowser
        Me.MSNSearchTab = New System.Windows.Forms.TabPage
        Me.MSNSearchBrowser = New System.Windows.Forms.WebBrowser
        Me.LycosTab = New System.Windows.Forms.TabPage
        Me.LycosBrowser = New System.Windows.Forms.WebBrowser
        Me.AOLSearchTab = New System.Windows.Forms.TabPage
        Me.AOLSearchBrowser = New System.Windows.Forms.WebBrowser
        Me.DogpileTab = New System.Windows.Forms.TabPage
        Me.DogpileBrowser = New System.Windows.Forms.WebBrowser
        Me.AboutQuikSearchTab = New System.Windows.Forms.TabPage
        Me.AboutQuikSearchBrowser = New System.Windows.Forms.WebBrowser
        Me.AboutThisVersionTab = New System.Windows.Forms.TabPage
        Me.AboutVersion1 = New System.Windows.Forms.Label
        Me.QuikSearchTabs.SuspendLayout()
        Me.GoogleTab.SuspendLayout()
        Me.YahooTab.SuspendLayout()
        Me.AltaVistaTab.SuspendLayout()
        Me.AskJeevesTab.SuspendLayout()
        Me.MSNSearchTab.SuspendLayout()
        Me.LycosTab.SuspendLayout()
        Me.AOLSearchTab.SuspendLayout()
        Me.DogpileTab.SuspendLayout()
        Me.AboutQuikSearchTab.SuspendLayout()
        Me.AboutThisVersionTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'QuikSearchTabs
        '
        Me.QuikSearchTabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.QuikSearchTabs.CausesValidation = False
        Me.QuikSearchTabs.Controls.Add(Me.GoogleTab)
        Me.QuikSearchTabs.Controls.Add(Me.YahooTab)
        Me.QuikSearchTabs.Controls.Add(Me.AltaVistaTab)
        Me.QuikSearchTabs.Controls.Add(Me.AskJeevesTab)
        Me.QuikSearchTabs.Controls.Add(Me.MSNSearchTab)
        Me.QuikSearchTabs.Controls.Add(Me.LycosTab)
        Me.QuikSearchTabs.Controls.Add(Me.AOLSearchTab)
        Me.QuikSearchTabs.Controls.Add(Me.DogpileTab)
        Me.QuikSearchTabs.Controls.Add(Me.AboutQuikSearchTab)
        Me.QuikSearchTabs.Controls.Add(Me.AboutThisVersionTab)
        Me.QuikSearchTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QuikSearchTabs.Location = New System.Drawing.Point(0, 0)
        Me.QuikSearchTabs.Multiline = True
        Me.QuikSearchTabs.Name = "QuikSearchTabs"
        Me.QuikSearchTabs.SelectedIndex = 0
        Me.QuikSearchTabs.Size = New System.Drawing.Size(736, 582)
        Me.QuikSearchTabs.TabIndex = 0
        '
        'GoogleTab
        '
        Me.GoogleTab.Controls.Add(Me.GoogleBrowser)
        Me.GoogleTab.Location = New System.Drawing.Point(4, 25)
        Me.GoogleTab.Name = "GoogleTab"
        Me.GoogleTab.Padding = New System.Windows.Forms.Padding(3)
        Me.GoogleTab.Size = New System.Drawing.Size(728, 553)
        Me.GoogleTab.TabIndex = 0
        Me.GoogleTab.Text = "Google"
        Me.GoogleTab.UseVisualStyleBackColor = True
        '
        'GoogleBrowser
        '
        Me.GoogleBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GoogleBrowser.Location = New System.Drawing.Point(3, 3)
        Me.GoogleBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.GoogleBrowser.Name = "GoogleBrowser"
        Me.GoogleBrowser.Size = New System.Drawing.Size(722, 547)
        Me.GoogleBrowser.TabIndex = 0
        Me.GoogleBrowser.Url = New System.Uri("http://www.google.com/", System.UriKind.Absolute)
        '
        'YahooTab
        '
        Me.YahooTab.Controls.Add(Me.YahooBrowser)
        Me.YahooTab.Location = New System.Drawing.Point(4, 25)
        Me.YahooTab.Name = "YahooTab"
        Me.YahooTab.Padding = New System.Windows.Forms.Padding(3)
        Me.YahooTab.Size = New System.Drawing.Size(728, 553)
        Me.YahooTab.TabIndex = 1
        Me.YahooTab.Text = "Yahoo"
        Me.YahooTab.UseVisualStyleBackColor = True
        '
        'YahooBrowser
        '
        Me.YahooBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.YahooBrowser.Location = New System.Drawing.Point(3, 3)
        Me.YahooBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.YahooBrowser.Name = "YahooBrowser"
        Me.YahooBrowser.Size = New System.Drawing.Size(722, 547)
        Me.YahooBrowser.TabIndex = 1
        Me.YahooBrowser.Url = New System.Uri("http://www.yahoo.com/", System.UriKind.Absolute)
        '
        'AltaVistaTab
        '
        Me.AltaVistaTab.Controls.Add(Me.AltaVistaBrowser)
        Me.AltaVistaTab.Location = New System.Drawing.Point(4, 25)
        Me.AltaVistaTab.Name = "AltaVistaTab"
        Me.AltaVistaTab.Size = New System.Drawing.Size(728, 553)
        Me.AltaVistaTab.TabIndex = 2
        Me.AltaVistaTab.Text = "AltaVista"
        Me.AltaVistaTab.UseVisualStyleBackColor = True
        '
        'AltaVistaBrowser
        '
        Me.AltaVistaBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AltaVistaBrowser.Location = New System.Drawing.Point(0, 0)
        Me.AltaVistaBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.AltaVistaBrowser.Name = "AltaVistaBrowser"
        Me.AltaVistaBrowser.Size = New System.Drawing.Size(728, 553)
        Me.AltaVistaBrowser.TabIndex = 1
        Me.AltaVistaBrowser.Url = New System.Uri("http://www.altavista.com/", System.UriKind.Absolute)
        '
        'AskJeevesTab
        '
        Me.AskJeevesTab.Controls.Add(Me.AskJeevesBrowser)
        Me.AskJeevesTab.Location = New System.Drawing.Point(4, 25)
        Me.AskJeevesTab.Name = "AskJeevesTab"
        Me.AskJeevesTab.Size = New System.Drawing.Size(728, 553)
        Me.AskJeevesTab.TabIndex = 3
        Me.AskJeevesTab.Text = "Ask Jeeves"
        Me.AskJeevesTab.UseVisualStyleBackColor = True
        '
        'AskJeevesBrowser
        '
        Me.AskJeevesBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AskJeevesBrowser.Location = New System.Drawing.Point(0, 0)
        Me.AskJeevesBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.AskJeevesBrowser.Name = "AskJeevesBrowser"
        Me.AskJeevesBrowser.Size = New System.Drawing.Size(728, 553)
        Me.AskJeevesBrowser.TabIndex = 1
        Me.AskJeevesBrowser.Url = New System.Uri("http://www.ask.com/", System.UriKind.Absolute)
        '
        'MSNSearchTab
        '
        Me.MSNSearchTab.Controls.Add(Me.MSNSearchBrowser)
        Me.MSNSearchTab.Location = New System.Drawing.Point(4, 25)
        Me.MSNSearchTab.Name = "MSNSearchTab"
        Me.MSNSearchTab.Size = New System.Drawing.Size(728, 553)
        Me.MSNSearchTab.TabIndex = 4
        Me.MSNSearchTab.Text = "MSN Search"
        Me.MSNSearchTab.UseVisualStyleBackColor = True
        '
        'MSNSearchBrowser
        '
        Me.MSNSearchBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MSNSearchBrowser.Location = New System.Drawing.Point(0, 0)
        Me.MSNSearchBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.MSNSearchBrowser.Name = "MSNSearchBrowser"
        Me.MSNSearchBrowser.Size = New System.Drawing.Size(728, 553)
        Me.MSNSearchBrowser.TabIndex = 1
        Me.MSNSearchBrowser.Url = New System.Uri("http://search.msn.com/", System.UriKind.Absolute)
        '
        'LycosTab
        '
        Me.LycosTab.Controls.Add(Me.LycosBrowser)
        Me.LycosTab.Location = New System.Drawing.Point(4, 25)
        Me.LycosTab.Name = "LycosTab"
        Me.LycosTab.Size = New System.Drawing.Size(728, 553)
        Me.LycosTab.TabIndex = 5
        Me.LycosTab.Text = "Lycos"
        Me.LycosTab.UseVisualStyleBackColor = True
        '
        'LycosBrowser
        '
        Me.LycosBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LycosBrowser.Location = New System.Drawing.Point(0, 0)
        Me.LycosBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.LycosBrowser.Name = "LycosBrowser"
        Me.LycosBrowser.Size = New System.Drawing.Size(728, 553)
        Me.LycosBrowser.TabIndex = 2
        Me.LycosBrowser.Url = New System.Uri("http://www.lycos.com/", System.UriKind.Absolute)
        '
        'AOLSearchTab
        '
        Me.AOLSearchTab.Controls.Add(Me.AOLSearchBrowser)
        Me.AOLSearchTab.Location = New System.Drawing.Point(4, 25)
        Me.AOLSearchTab.Name = "AOLSearchTab"
        Me.AOLSearchTab.Size = New System.Drawing.Size(728, 553)
        Me.AOLSearchTab.TabIndex = 6
        Me.AOLSearchTab.Text = "AOL Search"
        Me.AOLSearchTab.UseVisualStyleBackColor = True
        '
        'AOLSearchBrowser
        '
        Me.AOLSearchBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AOLSearchBrowser.Location = New System.Drawing.Point(0, 0)
        Me.AOLSearchBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.AOLSearchBrowser.Name = "AOLSearchBrowser"
        Me.AOLSearchBrowser.Size = New System.Drawing.Size(728, 553)
        Me.AOLSearchBrowser.TabIndex = 3
        Me.AOLSearchBrowser.Url = New System.Uri("http://search.aol.com/", System.UriKind.Absolute)
        '
        'DogpileTab
        '
        Me.DogpileTab.Controls.Add(Me.DogpileBrowser)
        Me.DogpileTab.Location = New System.Drawing.Point(4, 25)
        Me.DogpileTab.Name = "DogpileTab"
        Me.DogpileTab.Size = New System.Drawing.Size(728, 553)
        Me.DogpileTab.TabIndex = 7
        Me.DogpileTab.Text = "Dogpile"
        Me.DogpileTab.UseVisualStyleBackColor = True
        '
        'DogpileBrowser
        '
        Me.DogpileBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DogpileBrowser.Location = New System.Drawing.Point(0, 0)
        Me.DogpileBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.DogpileBrowser.Name = "DogpileBrowser"
        Me.DogpileBrowser.Size = New System.Drawing.Size(728, 553)
        Me.DogpileBrowser.TabIndex = 4
        Me.DogpileBrowser.Url = New System.Uri("http://www.dogpile.com/", System.UriKind.Absolute)
        '
        'AboutQuikSearchTab
        '
        Me.AboutQuikSearchTab.Controls.Add(Me.AboutQuikSearchBrowser)
        Me.AboutQuikSearchTab.Location = New System.Drawing.Point(4, 25)
        Me.AboutQuikSearchTab.Name = "AboutQuikSearchTab"
        Me.AboutQuikSearchTab.Size = New System.Drawing.Size(728, 553)
        Me.AboutQuikSearchTab.TabIndex = 8
        Me.AboutQuikSearchTab.Text = "About QuikSearch"
        Me.AboutQuikSearchTab.UseVisualStyleBackColor = True
        '
        'AboutQuikSearchBrowser
        '
        Me.AboutQuikSearchBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AboutQuikSearchBrowser.Location = New System.Drawing.Point(0, 0)
        Me.AboutQuikSearchBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.AboutQuikSearchBrowser.Name = "AboutQuikSearchBrowser"
        Me.AboutQuikSearchBrowser.Size = New System.Drawing.Size(728, 553)
        Me.AboutQuikSearchBrowser.TabIndex = 5
        Me.AboutQuikSearchBrowser.Url = New System.Uri("http://www.samplesoft.example/aboutqsvall.htm", System.UriKind.Absolute)
        '
        'AboutThisVersionTab
        '
        Me.AboutThisVersionTab.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AboutThisVersionTab.Controls.Add(Me.AboutVersion1)
        Me.AboutThisVersionTab.Location = New System.Drawing.Point(4, 25)
        Me.AboutThisVersionTab.Name = "AboutThisVersionTab"
        Me.AboutThisVersionTab.Padding = New System.Windows.Forms.Padding(3)
        Me.AboutThisVersionTab.Size = New System.Drawing.Size(728, 553)
        Me.AboutThisVersionTab.TabIndex = 9
        Me.AboutThisVersionTab.Text = "About This Version"
        Me.AboutThisVersionTab.UseVisualStyleBackColor = True
        '
        'AboutVersion1
        '
        Me.AboutVersion1.AutoSize = True
        Me.AboutVersion1.Dock = System.Windows.Forms.DockStyle.Top
        Me.AboutVersion1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutVersion1.Location = New System.Drawing.Point(3, 3)
        Me.AboutVersion1.Name = "AboutVersion1"
        Me.AboutVersion1.Size = New System.Drawing.Size(274, 155)
        Me.AboutVersion1.TabIndex = 0
        Me.AboutVersion1.Text = "QuikSearch America" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "By SampleSoft.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This Versi" & _
            "on: 1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Published: June 2006"
        Me.AboutVersion1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'QuikSearchMainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(736, 582)
        Me.Controls.Add(Me.QuikSearchTabs)
        Me.Name = "QuikSearchMainForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuikSearch America"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.QuikSearchTabs.ResumeLayout(False)
        Me.GoogleTab.ResumeLayout(False)
        Me.YahooTab.ResumeLayout(False)
        Me.AltaVistaTab.ResumeLayout(False)
        Me.AskJeevesTab.ResumeLayout(False)
        Me.MSNSearchTab.ResumeLayout(False)
        Me.LycosTab.ResumeLayout(False)
        Me.AOLSearchTab.ResumeLayout(False)
        Me.DogpileTab.ResumeLayout(False)
        Me.AboutQuikSearchTab.ResumeLayout(False)
        Me.AboutThisVersionTab.ResumeLayout(False)
        Me.AboutThisVersionTab.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents QuikSearchTabs As System.Windows.Forms.TabControl
    Friend WithEvents GoogleTab As System.Windows.Forms.TabPage
    Friend WithEvents YahooTab As System.Windows.Forms.TabPage
    Friend WithEvents AltaVistaTab As System.Windows.Forms.TabPage
    Friend WithEvents AskJeevesTab As System.Windows.Forms.TabPage
    Friend WithEvents MSNSearchTab As System.Windows.Forms.TabPage
    Friend WithEvents LycosTab As System.Windows.Forms.TabPage
    Friend WithEvents AOLSearchTab As System.Windows.Forms.TabPage
    Friend WithEvents DogpileTab As System.Windows.Forms.TabPage
    Friend WithEvents AboutQuikSearchTab As System.Windows.Forms.TabPage
    Friend WithEvents GoogleBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents YahooBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents AltaVistaBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents AskJeevesBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents MSNSearchBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents LycosBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents AOLSearchBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents DogpileBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents AboutQuikSearchBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents AboutThisVersionTab As System.Windows.Forms.TabPage
    Friend WithEvents AboutVersion1 As System.Windows.Forms.Label

End Class
