<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmlinkgenerator
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmlinkgenerator))
        Me.txtASIN = New System.Windows.Forms.TextBox
        Me.btnStart = New System.Windows.Forms.Button
        Me.lblASIN = New System.Windows.Forms.Label
        Me.lblurl = New System.Windows.Forms.Label
        Me.txturl = New System.Windows.Forms.TextBox
        Me.lblPartnerID = New System.Windows.Forms.Label
        Me.txtPartnerID = New System.Windows.Forms.TextBox
        Me.wbAmazon = New System.Windows.Forms.WebBrowser
        Me.btnKopieren = New System.Windows.Forms.Button
        Me.btnInfo = New System.Windows.Forms.Button
        Me.txtBildlink = New System.Windows.Forms.TextBox
        Me.lblBildlink = New System.Windows.Forms.Label
        Me.btnBildlinkKopieren = New System.Windows.Forms.Button
        Me.llDirektlink = New System.Windows.Forms.LinkLabel
        Me.btnhtmlkopieren = New System.Windows.Forms.Button
        Me.txthtml = New System.Windows.Forms.TextBox
        Me.lblhtml = New System.Windows.Forms.Label
        Me.cbCodeauswahl = New System.Windows.Forms.ComboBox
        Me.lblCodeAuswählen = New System.Windows.Forms.Label
        Me.pbFortschritt = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'txtASIN
        '
        Me.txtASIN.Location = New System.Drawing.Point(22, 31)
        Me.txtASIN.MaxLength = 10
        Me.txtASIN.Name = "txtASIN"
        Me.txtASIN.Size = New System.Drawing.Size(78, 20)
        Me.txtASIN.TabIndex = 0
        Me.txtASIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnStart
        '
        Me.btnStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.Location = New System.Drawing.Point(327, 65)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(150, 40)
        Me.btnStart.TabIndex = 3
        Me.btnStart.Text = "&Code generieren"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'lblASIN
        '
        Me.lblASIN.AutoSize = True
        Me.lblASIN.Location = New System.Drawing.Point(23, 9)
        Me.lblASIN.Name = "lblASIN"
        Me.lblASIN.Size = New System.Drawing.Size(112, 13)
        Me.lblASIN.TabIndex = 3
        Me.lblASIN.Text = "ASIN/ISBN (10-stellig)"
        '
        'lblurl
        '
        Me.lblurl.AutoSize = True
        Me.lblurl.Location = New System.Drawing.Point(23, 116)
        Me.lblurl.Name = "lblurl"
        Me.lblurl.Size = New System.Drawing.Size(106, 13)
        Me.lblurl.TabIndex = 4
        Me.lblurl.Text = "Partnerlink (nur URL)"
        '
        'txturl
        '
        Me.txturl.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txturl.Location = New System.Drawing.Point(22, 132)
        Me.txturl.Name = "txturl"
        Me.txturl.Size = New System.Drawing.Size(455, 20)
        Me.txturl.TabIndex = 4
        '
        'lblPartnerID
        '
        Me.lblPartnerID.AutoSize = True
        Me.lblPartnerID.Location = New System.Drawing.Point(23, 65)
        Me.lblPartnerID.Name = "lblPartnerID"
        Me.lblPartnerID.Size = New System.Drawing.Size(101, 13)
        Me.lblPartnerID.TabIndex = 12
        Me.lblPartnerID.Text = "Partner-ID (optional)"
        '
        'txtPartnerID
        '
        Me.txtPartnerID.Location = New System.Drawing.Point(22, 81)
        Me.txtPartnerID.Name = "txtPartnerID"
        Me.txtPartnerID.Size = New System.Drawing.Size(190, 20)
        Me.txtPartnerID.TabIndex = 1
        '
        'wbAmazon
        '
        Me.wbAmazon.Location = New System.Drawing.Point(511, 15)
        Me.wbAmazon.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAmazon.Name = "wbAmazon"
        Me.wbAmazon.Size = New System.Drawing.Size(196, 274)
        Me.wbAmazon.TabIndex = 10
        Me.wbAmazon.TabStop = False
        Me.wbAmazon.Url = New System.Uri("", System.UriKind.Relative)
        '
        'btnKopieren
        '
        Me.btnKopieren.Location = New System.Drawing.Point(356, 158)
        Me.btnKopieren.Name = "btnKopieren"
        Me.btnKopieren.Size = New System.Drawing.Size(121, 23)
        Me.btnKopieren.TabIndex = 5
        Me.btnKopieren.Text = "Partnerlink kopieren"
        Me.btnKopieren.UseVisualStyleBackColor = True
        '
        'btnInfo
        '
        Me.btnInfo.Location = New System.Drawing.Point(667, 366)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(40, 23)
        Me.btnInfo.TabIndex = 12
        Me.btnInfo.Text = "&Info"
        Me.btnInfo.UseVisualStyleBackColor = True
        '
        'txtBildlink
        '
        Me.txtBildlink.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtBildlink.Location = New System.Drawing.Point(22, 280)
        Me.txtBildlink.Multiline = True
        Me.txtBildlink.Name = "txtBildlink"
        Me.txtBildlink.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBildlink.Size = New System.Drawing.Size(455, 86)
        Me.txtBildlink.TabIndex = 8
        '
        'lblBildlink
        '
        Me.lblBildlink.AutoSize = True
        Me.lblBildlink.Location = New System.Drawing.Point(23, 264)
        Me.lblBildlink.Name = "lblBildlink"
        Me.lblBildlink.Size = New System.Drawing.Size(93, 13)
        Me.lblBildlink.TabIndex = 18
        Me.lblBildlink.Text = "Partnerlink mit Bild"
        '
        'btnBildlinkKopieren
        '
        Me.btnBildlinkKopieren.Location = New System.Drawing.Point(356, 372)
        Me.btnBildlinkKopieren.Name = "btnBildlinkKopieren"
        Me.btnBildlinkKopieren.Size = New System.Drawing.Size(121, 23)
        Me.btnBildlinkKopieren.TabIndex = 9
        Me.btnBildlinkKopieren.Text = "Bildlink kopieren"
        Me.btnBildlinkKopieren.UseVisualStyleBackColor = True
        '
        'llDirektlink
        '
        Me.llDirektlink.AutoSize = True
        Me.llDirektlink.Location = New System.Drawing.Point(554, 303)
        Me.llDirektlink.Name = "llDirektlink"
        Me.llDirektlink.Size = New System.Drawing.Size(113, 13)
        Me.llDirektlink.TabIndex = 11
        Me.llDirektlink.TabStop = True
        Me.llDirektlink.Text = "Direktlink zum Produkt"
        '
        'btnhtmlkopieren
        '
        Me.btnhtmlkopieren.Location = New System.Drawing.Point(356, 241)
        Me.btnhtmlkopieren.Name = "btnhtmlkopieren"
        Me.btnhtmlkopieren.Size = New System.Drawing.Size(121, 23)
        Me.btnhtmlkopieren.TabIndex = 7
        Me.btnhtmlkopieren.Text = "Textlink kopieren"
        Me.btnhtmlkopieren.UseVisualStyleBackColor = True
        '
        'txthtml
        '
        Me.txthtml.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txthtml.Location = New System.Drawing.Point(22, 196)
        Me.txthtml.Multiline = True
        Me.txthtml.Name = "txthtml"
        Me.txthtml.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txthtml.Size = New System.Drawing.Size(455, 39)
        Me.txthtml.TabIndex = 6
        '
        'lblhtml
        '
        Me.lblhtml.AutoSize = True
        Me.lblhtml.Location = New System.Drawing.Point(23, 180)
        Me.lblhtml.Name = "lblhtml"
        Me.lblhtml.Size = New System.Drawing.Size(103, 13)
        Me.lblhtml.TabIndex = 22
        Me.lblhtml.Text = "Partnerlink (Textlink)"
        '
        'cbCodeauswahl
        '
        Me.cbCodeauswahl.FormattingEnabled = True
        Me.cbCodeauswahl.Items.AddRange(New Object() {"BB (Foren)", "HTML (Websites)"})
        Me.cbCodeauswahl.Location = New System.Drawing.Point(356, 30)
        Me.cbCodeauswahl.Name = "cbCodeauswahl"
        Me.cbCodeauswahl.Size = New System.Drawing.Size(121, 21)
        Me.cbCodeauswahl.TabIndex = 2
        Me.cbCodeauswahl.Text = "HTML (Websites)"
        '
        'lblCodeAuswählen
        '
        Me.lblCodeAuswählen.AutoSize = True
        Me.lblCodeAuswählen.Location = New System.Drawing.Point(353, 9)
        Me.lblCodeAuswählen.Name = "lblCodeAuswählen"
        Me.lblCodeAuswählen.Size = New System.Drawing.Size(86, 13)
        Me.lblCodeAuswählen.TabIndex = 25
        Me.lblCodeAuswählen.Text = "Code auswählen"
        '
        'pbFortschritt
        '
        Me.pbFortschritt.Location = New System.Drawing.Point(511, 328)
        Me.pbFortschritt.Name = "pbFortschritt"
        Me.pbFortschritt.Size = New System.Drawing.Size(196, 23)
        Me.pbFortschritt.TabIndex = 26
        Me.pbFortschritt.Visible = False
        '
        'frmlinkgenerator
        '
        Me.AcceptButton = Me.btnStart
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 401)
        Me.Controls.Add(Me.pbFortschritt)
        Me.Controls.Add(Me.lblCodeAuswählen)
        Me.Controls.Add(Me.cbCodeauswahl)
        Me.Controls.Add(Me.btnhtmlkopieren)
        Me.Controls.Add(Me.txthtml)
        Me.Controls.Add(Me.lblhtml)
        Me.Controls.Add(Me.llDirektlink)
        Me.Controls.Add(Me.btnBildlinkKopieren)
        Me.Controls.Add(Me.lblBildlink)
        Me.Controls.Add(Me.txtBildlink)
        Me.Controls.Add(Me.btnInfo)
        Me.Controls.Add(Me.btnKopieren)
        Me.Controls.Add(Me.wbAmazon)
        Me.Controls.Add(Me.txtPartnerID)
        Me.Controls.Add(Me.lblPartnerID)
        Me.Controls.Add(Me.txturl)
        Me.Controls.Add(Me.lblurl)
        Me.Controls.Add(Me.lblASIN)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.txtASIN)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmlinkgenerator"
        Me.Text = "Amazon-Linkgenerator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtASIN As System.Windows.Forms.TextBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents lblASIN As System.Windows.Forms.Label
    Friend WithEvents lblurl As System.Windows.Forms.Label
    Friend WithEvents txturl As System.Windows.Forms.TextBox
    Friend WithEvents lblPartnerID As System.Windows.Forms.Label
    Friend WithEvents txtPartnerID As System.Windows.Forms.TextBox
    Friend WithEvents wbAmazon As System.Windows.Forms.WebBrowser
    Friend WithEvents btnKopieren As System.Windows.Forms.Button
    Friend WithEvents btnInfo As System.Windows.Forms.Button
    Friend WithEvents txtBildlink As System.Windows.Forms.TextBox
    Friend WithEvents lblBildlink As System.Windows.Forms.Label
    Friend WithEvents btnBildlinkKopieren As System.Windows.Forms.Button
    Friend WithEvents llDirektlink As System.Windows.Forms.LinkLabel
    Friend WithEvents btnhtmlkopieren As System.Windows.Forms.Button
    Friend WithEvents txthtml As System.Windows.Forms.TextBox
    Friend WithEvents lblhtml As System.Windows.Forms.Label
    Friend WithEvents cbCodeauswahl As System.Windows.Forms.ComboBox
    Friend WithEvents lblCodeAuswählen As System.Windows.Forms.Label
    Friend WithEvents pbFortschritt As System.Windows.Forms.ProgressBar

End Class
