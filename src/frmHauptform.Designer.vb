Partial Class frmHauptform
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblbotanisch = New System.Windows.Forms.Label()
        Me.lbldeutsch = New System.Windows.Forms.Label()
        Me.Haupttabelle = New System.Windows.Forms.TabControl()
        Me.Botanik = New System.Windows.Forms.TabPage()
        Me.panBotanikFest = New System.Windows.Forms.Panel()
        Me.vsbBotanik = New System.Windows.Forms.VScrollBar()
        Me.panBotanikTexte = New System.Windows.Forms.Panel()
        Me.rtfFamilie = New TropiNa.clsRTFmitTags()
        Me.rtfVerwandte = New TropiNa.clsRTFmitTags()
        Me.rtfBotanik = New TropiNa.clsRTFmitTags()
        Me.lblVerwandte = New System.Windows.Forms.Label()
        Me.lblBotanik = New System.Windows.Forms.Label()
        Me.lblFamilie = New System.Windows.Forms.Label()
        Me.lblBotanikKeineBilder = New System.Windows.Forms.Label()
        Me.picTrennerBotanik = New System.Windows.Forms.PictureBox()
        Me.ubaBotanik = New TropiNa.ucoBilderAuswahl()
        Me.txtBildbeschreibungBotanik = New System.Windows.Forms.TextBox()
        Me.pcbBotanik = New System.Windows.Forms.PictureBox()
        Me.Geschichte = New System.Windows.Forms.TabPage()
        Me.panGeschichteFest = New System.Windows.Forms.Panel()
        Me.vsbGeschichte = New System.Windows.Forms.VScrollBar()
        Me.panGeschichteTexte = New System.Windows.Forms.Panel()
        Me.lblGeschichte = New System.Windows.Forms.Label()
        Me.rtfGeschichte = New TropiNa.clsRTFmitTags()
        Me.lblGeschichteKeineBilder = New System.Windows.Forms.Label()
        Me.txtBildbeschreibungGeschichte = New System.Windows.Forms.TextBox()
        Me.picTrennerGeschichte = New System.Windows.Forms.PictureBox()
        Me.pcbGeschichte = New System.Windows.Forms.PictureBox()
        Me.ubaGeschichte = New TropiNa.ucoBilderAuswahl()
        Me.Ökophysiologie = New System.Windows.Forms.TabPage()
        Me.panÖkoFest = New System.Windows.Forms.Panel()
        Me.vsbÖko = New System.Windows.Forms.VScrollBar()
        Me.panÖkoTexte = New System.Windows.Forms.Panel()
        Me.rtfAnbauländer = New TropiNa.clsRTFmitTags()
        Me.rtfHerkunft = New TropiNa.clsRTFmitTags()
        Me.rtfÖko = New TropiNa.clsRTFmitTags()
        Me.lblHerkunft = New System.Windows.Forms.Label()
        Me.lblAnbauländer = New System.Windows.Forms.Label()
        Me.lblÖko = New System.Windows.Forms.Label()
        Me.lblÖkoKeineBilder = New System.Windows.Forms.Label()
        Me.txtBildbeschreibungÖko = New System.Windows.Forms.TextBox()
        Me.picTrennerÖko = New System.Windows.Forms.PictureBox()
        Me.pcbÖko = New System.Windows.Forms.PictureBox()
        Me.ubaÖko = New TropiNa.ucoBilderAuswahl()
        Me.Anbau = New System.Windows.Forms.TabPage()
        Me.panAnbauFest = New System.Windows.Forms.Panel()
        Me.vsbAnbau = New System.Windows.Forms.VScrollBar()
        Me.panAnbauTexte = New System.Windows.Forms.Panel()
        Me.rtbVermehrung = New TropiNa.clsRTFmitTags()
        Me.rtbDüngung = New TropiNa.clsRTFmitTags()
        Me.rtbPflege = New TropiNa.clsRTFmitTags()
        Me.lblPflege = New System.Windows.Forms.Label()
        Me.lblDüngung = New System.Windows.Forms.Label()
        Me.lblVermehrung = New System.Windows.Forms.Label()
        Me.lblAnbauKeineBilder = New System.Windows.Forms.Label()
        Me.txtBildbeschreibungAnbau = New System.Windows.Forms.TextBox()
        Me.picTrennerAnbau = New System.Windows.Forms.PictureBox()
        Me.pcbAnbau = New System.Windows.Forms.PictureBox()
        Me.ubaAnbau = New TropiNa.ucoBilderAuswahl()
        Me.Pflanzenschutz = New System.Windows.Forms.TabPage()
        Me.panPSFest = New System.Windows.Forms.Panel()
        Me.vsbPS = New System.Windows.Forms.VScrollBar()
        Me.panPSTexte = New System.Windows.Forms.Panel()
        Me.lblPflanzenschutz = New System.Windows.Forms.Label()
        Me.rtfPflanzenschutz = New TropiNa.clsRTFmitTags()
        Me.lblPSKeineBilder = New System.Windows.Forms.Label()
        Me.picTrennerPflanzenschutz = New System.Windows.Forms.PictureBox()
        Me.txtBildbeschreibungPflanzenschutz = New System.Windows.Forms.TextBox()
        Me.pcbPflanzenschutz = New System.Windows.Forms.PictureBox()
        Me.ubaPflanzenschutz = New TropiNa.ucoBilderAuswahl()
        Me.Ernte = New System.Windows.Forms.TabPage()
        Me.panErnteFest = New System.Windows.Forms.Panel()
        Me.vsbErnte = New System.Windows.Forms.VScrollBar()
        Me.panErnteTexte = New System.Windows.Forms.Panel()
        Me.rtfErnte = New TropiNa.clsRTFmitTags()
        Me.lblLagerungTransport = New System.Windows.Forms.Label()
        Me.lblErnte = New System.Windows.Forms.Label()
        Me.rtfLagerung = New TropiNa.clsRTFmitTags()
        Me.lblErnteKeineBilder = New System.Windows.Forms.Label()
        Me.picTrennerErnte = New System.Windows.Forms.PictureBox()
        Me.pcbErnte = New System.Windows.Forms.PictureBox()
        Me.txtBildbeschreibungErnte = New System.Windows.Forms.TextBox()
        Me.ubaErnte = New TropiNa.ucoBilderAuswahl()
        Me.Verarbeitung = New System.Windows.Forms.TabPage()
        Me.panVerarbeitungFest = New System.Windows.Forms.Panel()
        Me.vsbVerarbeitung = New System.Windows.Forms.VScrollBar()
        Me.panVerarbeitungTexte = New System.Windows.Forms.Panel()
        Me.rtfVerwendung = New TropiNa.clsRTFmitTags()
        Me.lblVerwendung = New System.Windows.Forms.Label()
        Me.lblNutzwert = New System.Windows.Forms.Label()
        Me.rtfNutzwert = New TropiNa.clsRTFmitTags()
        Me.lblVerarbeitungKeineBilder = New System.Windows.Forms.Label()
        Me.picTrennerVerarbeitung = New System.Windows.Forms.PictureBox()
        Me.pcbVerarbeitung = New System.Windows.Forms.PictureBox()
        Me.txtBildbeschreibungVerarbeitung = New System.Windows.Forms.TextBox()
        Me.ubaVerarbeitung = New TropiNa.ucoBilderAuswahl()
        Me.Zubereitung = New System.Windows.Forms.TabPage()
        Me.panZubereitungFest = New System.Windows.Forms.Panel()
        Me.vsbZubereitung = New System.Windows.Forms.VScrollBar()
        Me.panZubereitungTexte = New System.Windows.Forms.Panel()
        Me.rtfInhaltsstoffe = New TropiNa.clsRTFmitTags()
        Me.rtfRezepte = New TropiNa.clsRTFmitTags()
        Me.lblInhaltsstoffe = New System.Windows.Forms.Label()
        Me.lblRezepte = New System.Windows.Forms.Label()
        Me.Wintergarten = New System.Windows.Forms.TabPage()
        Me.lblWintergarten = New System.Windows.Forms.Label()
        Me.rtfWintergarten = New TropiNa.clsRTFmitTags()
        Me.Literatur = New System.Windows.Forms.TabPage()
        Me.panLiteraturFest = New System.Windows.Forms.Panel()
        Me.vsbLiteratur = New System.Windows.Forms.VScrollBar()
        Me.panLiteraturTexte = New System.Windows.Forms.Panel()
        Me.lblLiteratur = New System.Windows.Forms.Label()
        Me.rtfLiteratur = New TropiNa.clsRTFmitTags()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblUeberschrift = New System.Windows.Forms.Label()
        Me.Haupttabelle.SuspendLayout()
        Me.Botanik.SuspendLayout()
        Me.panBotanikFest.SuspendLayout()
        Me.panBotanikTexte.SuspendLayout()
        CType(Me.picTrennerBotanik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbBotanik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Geschichte.SuspendLayout()
        Me.panGeschichteFest.SuspendLayout()
        Me.panGeschichteTexte.SuspendLayout()
        CType(Me.picTrennerGeschichte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbGeschichte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ökophysiologie.SuspendLayout()
        Me.panÖkoFest.SuspendLayout()
        Me.panÖkoTexte.SuspendLayout()
        CType(Me.picTrennerÖko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbÖko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Anbau.SuspendLayout()
        Me.panAnbauFest.SuspendLayout()
        Me.panAnbauTexte.SuspendLayout()
        CType(Me.picTrennerAnbau, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbAnbau, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pflanzenschutz.SuspendLayout()
        Me.panPSFest.SuspendLayout()
        Me.panPSTexte.SuspendLayout()
        CType(Me.picTrennerPflanzenschutz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbPflanzenschutz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ernte.SuspendLayout()
        Me.panErnteFest.SuspendLayout()
        Me.panErnteTexte.SuspendLayout()
        CType(Me.picTrennerErnte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbErnte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Verarbeitung.SuspendLayout()
        Me.panVerarbeitungFest.SuspendLayout()
        Me.panVerarbeitungTexte.SuspendLayout()
        CType(Me.picTrennerVerarbeitung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbVerarbeitung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Zubereitung.SuspendLayout()
        Me.panZubereitungFest.SuspendLayout()
        Me.panZubereitungTexte.SuspendLayout()
        Me.Wintergarten.SuspendLayout()
        Me.Literatur.SuspendLayout()
        Me.panLiteraturFest.SuspendLayout()
        Me.panLiteraturTexte.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblbotanisch
        '
        Me.lblbotanisch.AutoSize = True
        Me.lblbotanisch.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbotanisch.Location = New System.Drawing.Point(463, 45)
        Me.lblbotanisch.Name = "lblbotanisch"
        Me.lblbotanisch.Size = New System.Drawing.Size(141, 18)
        Me.lblbotanisch.TabIndex = 8
        Me.lblbotanisch.Text = "Botanischer Name:"
        '
        'lbldeutsch
        '
        Me.lbldeutsch.AutoSize = True
        Me.lbldeutsch.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldeutsch.Location = New System.Drawing.Point(16, 45)
        Me.lbldeutsch.Name = "lbldeutsch"
        Me.lbldeutsch.Size = New System.Drawing.Size(129, 18)
        Me.lbldeutsch.TabIndex = 7
        Me.lbldeutsch.Text = "Deutscher Name:"
        '
        'Haupttabelle
        '
        Me.Haupttabelle.Controls.Add(Me.Botanik)
        Me.Haupttabelle.Controls.Add(Me.Geschichte)
        Me.Haupttabelle.Controls.Add(Me.Ökophysiologie)
        Me.Haupttabelle.Controls.Add(Me.Anbau)
        Me.Haupttabelle.Controls.Add(Me.Pflanzenschutz)
        Me.Haupttabelle.Controls.Add(Me.Ernte)
        Me.Haupttabelle.Controls.Add(Me.Verarbeitung)
        Me.Haupttabelle.Controls.Add(Me.Zubereitung)
        Me.Haupttabelle.Controls.Add(Me.Wintergarten)
        Me.Haupttabelle.Controls.Add(Me.Literatur)
        Me.Haupttabelle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Haupttabelle.ItemSize = New System.Drawing.Size(42, 18)
        Me.Haupttabelle.Location = New System.Drawing.Point(15, 76)
        Me.Haupttabelle.Name = "Haupttabelle"
        Me.Haupttabelle.SelectedIndex = 0
        Me.Haupttabelle.Size = New System.Drawing.Size(961, 663)
        Me.Haupttabelle.TabIndex = 10
        '
        'Botanik
        '
        Me.Botanik.Controls.Add(Me.panBotanikFest)
        Me.Botanik.Controls.Add(Me.lblBotanikKeineBilder)
        Me.Botanik.Controls.Add(Me.picTrennerBotanik)
        Me.Botanik.Controls.Add(Me.ubaBotanik)
        Me.Botanik.Controls.Add(Me.txtBildbeschreibungBotanik)
        Me.Botanik.Controls.Add(Me.pcbBotanik)
        Me.Botanik.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Botanik.Location = New System.Drawing.Point(4, 22)
        Me.Botanik.Name = "Botanik"
        Me.Botanik.Size = New System.Drawing.Size(953, 637)
        Me.Botanik.TabIndex = 0
        Me.Botanik.Text = "Botanik"
        Me.Botanik.UseVisualStyleBackColor = True
        '
        'panBotanikFest
        '
        Me.panBotanikFest.BackColor = System.Drawing.Color.Transparent
        Me.panBotanikFest.Controls.Add(Me.vsbBotanik)
        Me.panBotanikFest.Controls.Add(Me.panBotanikTexte)
        Me.panBotanikFest.Location = New System.Drawing.Point(3, 14)
        Me.panBotanikFest.Name = "panBotanikFest"
        Me.panBotanikFest.Size = New System.Drawing.Size(475, 460)
        Me.panBotanikFest.TabIndex = 83
        '
        'vsbBotanik
        '
        Me.vsbBotanik.Location = New System.Drawing.Point(457, 0)
        Me.vsbBotanik.Name = "vsbBotanik"
        Me.vsbBotanik.Size = New System.Drawing.Size(18, 147)
        Me.vsbBotanik.TabIndex = 1
        '
        'panBotanikTexte
        '
        Me.panBotanikTexte.BackColor = System.Drawing.Color.Transparent
        Me.panBotanikTexte.Controls.Add(Me.rtfFamilie)
        Me.panBotanikTexte.Controls.Add(Me.rtfVerwandte)
        Me.panBotanikTexte.Controls.Add(Me.rtfBotanik)
        Me.panBotanikTexte.Controls.Add(Me.lblVerwandte)
        Me.panBotanikTexte.Controls.Add(Me.lblBotanik)
        Me.panBotanikTexte.Controls.Add(Me.lblFamilie)
        Me.panBotanikTexte.Location = New System.Drawing.Point(3, 0)
        Me.panBotanikTexte.Name = "panBotanikTexte"
        Me.panBotanikTexte.Size = New System.Drawing.Size(454, 405)
        Me.panBotanikTexte.TabIndex = 0
        '
        'rtfFamilie
        '
        Me.rtfFamilie.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfFamilie.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfFamilie.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfFamilie.Location = New System.Drawing.Point(5, 19)
        Me.rtfFamilie.Name = "rtfFamilie"
        Me.rtfFamilie.Size = New System.Drawing.Size(446, 29)
        Me.rtfFamilie.TabIndex = 79
        Me.rtfFamilie.TagText = "Familie"
        Me.rtfFamilie.Text = "Familie"
        '
        'rtfVerwandte
        '
        Me.rtfVerwandte.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfVerwandte.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfVerwandte.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfVerwandte.Location = New System.Drawing.Point(5, 73)
        Me.rtfVerwandte.Name = "rtfVerwandte"
        Me.rtfVerwandte.Size = New System.Drawing.Size(446, 48)
        Me.rtfVerwandte.TabIndex = 78
        Me.rtfVerwandte.TagText = "Verwandte"
        Me.rtfVerwandte.Text = "Verwandte"
        '
        'rtfBotanik
        '
        Me.rtfBotanik.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfBotanik.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfBotanik.FontNormal = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtfBotanik.Location = New System.Drawing.Point(5, 150)
        Me.rtfBotanik.Name = "rtfBotanik"
        Me.rtfBotanik.Size = New System.Drawing.Size(446, 105)
        Me.rtfBotanik.TabIndex = 77
        Me.rtfBotanik.TagText = ""
        Me.rtfBotanik.Text = "Botanik"
        '
        'lblVerwandte
        '
        Me.lblVerwandte.AutoSize = True
        Me.lblVerwandte.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerwandte.Location = New System.Drawing.Point(0, 54)
        Me.lblVerwandte.Margin = New System.Windows.Forms.Padding(3)
        Me.lblVerwandte.Name = "lblVerwandte"
        Me.lblVerwandte.Size = New System.Drawing.Size(80, 16)
        Me.lblVerwandte.TabIndex = 76
        Me.lblVerwandte.Text = "Verwandte:"
        '
        'lblBotanik
        '
        Me.lblBotanik.AutoSize = True
        Me.lblBotanik.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBotanik.Location = New System.Drawing.Point(0, 131)
        Me.lblBotanik.Name = "lblBotanik"
        Me.lblBotanik.Size = New System.Drawing.Size(60, 16)
        Me.lblBotanik.TabIndex = 75
        Me.lblBotanik.Text = "Botanik:"
        '
        'lblFamilie
        '
        Me.lblFamilie.AutoSize = True
        Me.lblFamilie.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFamilie.Location = New System.Drawing.Point(0, 0)
        Me.lblFamilie.Margin = New System.Windows.Forms.Padding(3)
        Me.lblFamilie.Name = "lblFamilie"
        Me.lblFamilie.Size = New System.Drawing.Size(60, 16)
        Me.lblFamilie.TabIndex = 74
        Me.lblFamilie.Text = "Familie:"
        '
        'lblBotanikKeineBilder
        '
        Me.lblBotanikKeineBilder.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBotanikKeineBilder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblBotanikKeineBilder.Location = New System.Drawing.Point(491, 14)
        Me.lblBotanikKeineBilder.Name = "lblBotanikKeineBilder"
        Me.lblBotanikKeineBilder.Size = New System.Drawing.Size(290, 197)
        Me.lblBotanikKeineBilder.TabIndex = 82
        Me.lblBotanikKeineBilder.Text = "keine Bilder"
        Me.lblBotanikKeineBilder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblBotanikKeineBilder.Visible = False
        '
        'picTrennerBotanik
        '
        Me.picTrennerBotanik.BackColor = System.Drawing.Color.LightGray
        Me.picTrennerBotanik.Location = New System.Drawing.Point(484, 14)
        Me.picTrennerBotanik.Name = "picTrennerBotanik"
        Me.picTrennerBotanik.Size = New System.Drawing.Size(1, 605)
        Me.picTrennerBotanik.TabIndex = 70
        Me.picTrennerBotanik.TabStop = False
        '
        'ubaBotanik
        '
        Me.ubaBotanik.BackColor = System.Drawing.Color.White
        Me.ubaBotanik.BildNummerAn = True
        Me.ubaBotanik.Location = New System.Drawing.Point(495, 425)
        Me.ubaBotanik.Name = "ubaBotanik"
        Me.ubaBotanik.RahmenAn = True
        Me.ubaBotanik.Size = New System.Drawing.Size(393, 154)
        Me.ubaBotanik.TabIndex = 65
        '
        'txtBildbeschreibungBotanik
        '
        Me.txtBildbeschreibungBotanik.AcceptsReturn = True
        Me.txtBildbeschreibungBotanik.BackColor = System.Drawing.SystemColors.Window
        Me.txtBildbeschreibungBotanik.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBildbeschreibungBotanik.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBildbeschreibungBotanik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBildbeschreibungBotanik.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBildbeschreibungBotanik.Location = New System.Drawing.Point(495, 400)
        Me.txtBildbeschreibungBotanik.MaxLength = 0
        Me.txtBildbeschreibungBotanik.Multiline = True
        Me.txtBildbeschreibungBotanik.Name = "txtBildbeschreibungBotanik"
        Me.txtBildbeschreibungBotanik.ReadOnly = True
        Me.txtBildbeschreibungBotanik.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBildbeschreibungBotanik.Size = New System.Drawing.Size(393, 19)
        Me.txtBildbeschreibungBotanik.TabIndex = 61
        Me.txtBildbeschreibungBotanik.Text = "Bildbeschreibung"
        Me.txtBildbeschreibungBotanik.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pcbBotanik
        '
        Me.pcbBotanik.BackColor = System.Drawing.Color.White
        Me.pcbBotanik.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pcbBotanik.Enabled = False
        Me.pcbBotanik.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pcbBotanik.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pcbBotanik.Location = New System.Drawing.Point(495, 14)
        Me.pcbBotanik.Name = "pcbBotanik"
        Me.pcbBotanik.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pcbBotanik.Size = New System.Drawing.Size(410, 380)
        Me.pcbBotanik.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pcbBotanik.TabIndex = 19
        Me.pcbBotanik.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pcbBotanik, "Klicken zum vergrößern!")
        '
        'Geschichte
        '
        Me.Geschichte.Controls.Add(Me.panGeschichteFest)
        Me.Geschichte.Controls.Add(Me.lblGeschichteKeineBilder)
        Me.Geschichte.Controls.Add(Me.txtBildbeschreibungGeschichte)
        Me.Geschichte.Controls.Add(Me.picTrennerGeschichte)
        Me.Geschichte.Controls.Add(Me.pcbGeschichte)
        Me.Geschichte.Controls.Add(Me.ubaGeschichte)
        Me.Geschichte.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Geschichte.Location = New System.Drawing.Point(4, 22)
        Me.Geschichte.Name = "Geschichte"
        Me.Geschichte.Size = New System.Drawing.Size(953, 637)
        Me.Geschichte.TabIndex = 1
        Me.Geschichte.Text = "Geschichte"
        Me.Geschichte.UseVisualStyleBackColor = True
        '
        'panGeschichteFest
        '
        Me.panGeschichteFest.Controls.Add(Me.vsbGeschichte)
        Me.panGeschichteFest.Controls.Add(Me.panGeschichteTexte)
        Me.panGeschichteFest.Location = New System.Drawing.Point(3, 14)
        Me.panGeschichteFest.Name = "panGeschichteFest"
        Me.panGeschichteFest.Size = New System.Drawing.Size(475, 233)
        Me.panGeschichteFest.TabIndex = 84
        '
        'vsbGeschichte
        '
        Me.vsbGeschichte.Location = New System.Drawing.Point(457, 0)
        Me.vsbGeschichte.Name = "vsbGeschichte"
        Me.vsbGeschichte.Size = New System.Drawing.Size(18, 147)
        Me.vsbGeschichte.TabIndex = 1
        '
        'panGeschichteTexte
        '
        Me.panGeschichteTexte.Controls.Add(Me.lblGeschichte)
        Me.panGeschichteTexte.Controls.Add(Me.rtfGeschichte)
        Me.panGeschichteTexte.Location = New System.Drawing.Point(0, 0)
        Me.panGeschichteTexte.Name = "panGeschichteTexte"
        Me.panGeschichteTexte.Size = New System.Drawing.Size(454, 201)
        Me.panGeschichteTexte.TabIndex = 0
        '
        'lblGeschichte
        '
        Me.lblGeschichte.AutoSize = True
        Me.lblGeschichte.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeschichte.Location = New System.Drawing.Point(0, 0)
        Me.lblGeschichte.Name = "lblGeschichte"
        Me.lblGeschichte.Size = New System.Drawing.Size(82, 16)
        Me.lblGeschichte.TabIndex = 72
        Me.lblGeschichte.Text = "Geschichte:"
        '
        'rtfGeschichte
        '
        Me.rtfGeschichte.BackColor = System.Drawing.Color.White
        Me.rtfGeschichte.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfGeschichte.DetectUrls = False
        Me.rtfGeschichte.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfGeschichte.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfGeschichte.Location = New System.Drawing.Point(5, 22)
        Me.rtfGeschichte.Name = "rtfGeschichte"
        Me.rtfGeschichte.ReadOnly = True
        Me.rtfGeschichte.Size = New System.Drawing.Size(446, 117)
        Me.rtfGeschichte.TabIndex = 73
        Me.rtfGeschichte.TagText = ""
        Me.rtfGeschichte.Text = "Geschichte"
        '
        'lblGeschichteKeineBilder
        '
        Me.lblGeschichteKeineBilder.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGeschichteKeineBilder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblGeschichteKeineBilder.Location = New System.Drawing.Point(491, 14)
        Me.lblGeschichteKeineBilder.Name = "lblGeschichteKeineBilder"
        Me.lblGeschichteKeineBilder.Size = New System.Drawing.Size(290, 197)
        Me.lblGeschichteKeineBilder.TabIndex = 83
        Me.lblGeschichteKeineBilder.Text = "keine Bilder"
        Me.lblGeschichteKeineBilder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblGeschichteKeineBilder.Visible = False
        '
        'txtBildbeschreibungGeschichte
        '
        Me.txtBildbeschreibungGeschichte.AcceptsReturn = True
        Me.txtBildbeschreibungGeschichte.BackColor = System.Drawing.SystemColors.Window
        Me.txtBildbeschreibungGeschichte.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBildbeschreibungGeschichte.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBildbeschreibungGeschichte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBildbeschreibungGeschichte.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBildbeschreibungGeschichte.Location = New System.Drawing.Point(495, 400)
        Me.txtBildbeschreibungGeschichte.MaxLength = 0
        Me.txtBildbeschreibungGeschichte.Multiline = True
        Me.txtBildbeschreibungGeschichte.Name = "txtBildbeschreibungGeschichte"
        Me.txtBildbeschreibungGeschichte.ReadOnly = True
        Me.txtBildbeschreibungGeschichte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBildbeschreibungGeschichte.Size = New System.Drawing.Size(393, 19)
        Me.txtBildbeschreibungGeschichte.TabIndex = 74
        Me.txtBildbeschreibungGeschichte.Text = "Bildbeschreibung"
        Me.txtBildbeschreibungGeschichte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'picTrennerGeschichte
        '
        Me.picTrennerGeschichte.BackColor = System.Drawing.Color.LightGray
        Me.picTrennerGeschichte.Location = New System.Drawing.Point(484, 14)
        Me.picTrennerGeschichte.Name = "picTrennerGeschichte"
        Me.picTrennerGeschichte.Size = New System.Drawing.Size(1, 605)
        Me.picTrennerGeschichte.TabIndex = 73
        Me.picTrennerGeschichte.TabStop = False
        Me.picTrennerGeschichte.Visible = False
        '
        'pcbGeschichte
        '
        Me.pcbGeschichte.BackColor = System.Drawing.Color.White
        Me.pcbGeschichte.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pcbGeschichte.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pcbGeschichte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pcbGeschichte.Location = New System.Drawing.Point(495, 14)
        Me.pcbGeschichte.Name = "pcbGeschichte"
        Me.pcbGeschichte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pcbGeschichte.Size = New System.Drawing.Size(410, 380)
        Me.pcbGeschichte.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pcbGeschichte.TabIndex = 72
        Me.pcbGeschichte.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pcbGeschichte, "Klicken zum vergrößern!")
        '
        'ubaGeschichte
        '
        Me.ubaGeschichte.BackColor = System.Drawing.Color.White
        Me.ubaGeschichte.BildNummerAn = True
        Me.ubaGeschichte.Location = New System.Drawing.Point(495, 434)
        Me.ubaGeschichte.Name = "ubaGeschichte"
        Me.ubaGeschichte.RahmenAn = True
        Me.ubaGeschichte.Size = New System.Drawing.Size(409, 154)
        Me.ubaGeschichte.TabIndex = 75
        '
        'Ökophysiologie
        '
        Me.Ökophysiologie.Controls.Add(Me.panÖkoFest)
        Me.Ökophysiologie.Controls.Add(Me.lblÖkoKeineBilder)
        Me.Ökophysiologie.Controls.Add(Me.txtBildbeschreibungÖko)
        Me.Ökophysiologie.Controls.Add(Me.picTrennerÖko)
        Me.Ökophysiologie.Controls.Add(Me.pcbÖko)
        Me.Ökophysiologie.Controls.Add(Me.ubaÖko)
        Me.Ökophysiologie.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ökophysiologie.Location = New System.Drawing.Point(4, 22)
        Me.Ökophysiologie.Name = "Ökophysiologie"
        Me.Ökophysiologie.Size = New System.Drawing.Size(953, 637)
        Me.Ökophysiologie.TabIndex = 2
        Me.Ökophysiologie.Text = "Ökophysiologie"
        Me.Ökophysiologie.UseVisualStyleBackColor = True
        '
        'panÖkoFest
        '
        Me.panÖkoFest.Controls.Add(Me.vsbÖko)
        Me.panÖkoFest.Controls.Add(Me.panÖkoTexte)
        Me.panÖkoFest.Location = New System.Drawing.Point(3, 14)
        Me.panÖkoFest.Name = "panÖkoFest"
        Me.panÖkoFest.Size = New System.Drawing.Size(475, 330)
        Me.panÖkoFest.TabIndex = 84
        '
        'vsbÖko
        '
        Me.vsbÖko.Location = New System.Drawing.Point(457, 0)
        Me.vsbÖko.Name = "vsbÖko"
        Me.vsbÖko.Size = New System.Drawing.Size(18, 147)
        Me.vsbÖko.TabIndex = 1
        '
        'panÖkoTexte
        '
        Me.panÖkoTexte.Controls.Add(Me.rtfAnbauländer)
        Me.panÖkoTexte.Controls.Add(Me.rtfHerkunft)
        Me.panÖkoTexte.Controls.Add(Me.rtfÖko)
        Me.panÖkoTexte.Controls.Add(Me.lblHerkunft)
        Me.panÖkoTexte.Controls.Add(Me.lblAnbauländer)
        Me.panÖkoTexte.Controls.Add(Me.lblÖko)
        Me.panÖkoTexte.Location = New System.Drawing.Point(0, 0)
        Me.panÖkoTexte.Name = "panÖkoTexte"
        Me.panÖkoTexte.Size = New System.Drawing.Size(454, 295)
        Me.panÖkoTexte.TabIndex = 0
        '
        'rtfAnbauländer
        '
        Me.rtfAnbauländer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfAnbauländer.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfAnbauländer.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfAnbauländer.Location = New System.Drawing.Point(5, 81)
        Me.rtfAnbauländer.Name = "rtfAnbauländer"
        Me.rtfAnbauländer.Size = New System.Drawing.Size(457, 38)
        Me.rtfAnbauländer.TabIndex = 86
        Me.rtfAnbauländer.TagText = "Anbauländer"
        Me.rtfAnbauländer.Text = "Anbauländer"
        '
        'rtfHerkunft
        '
        Me.rtfHerkunft.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfHerkunft.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfHerkunft.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfHerkunft.Location = New System.Drawing.Point(5, 22)
        Me.rtfHerkunft.Name = "rtfHerkunft"
        Me.rtfHerkunft.Size = New System.Drawing.Size(457, 28)
        Me.rtfHerkunft.TabIndex = 85
        Me.rtfHerkunft.TagText = "Herkunft"
        Me.rtfHerkunft.Text = "Herkunft"
        '
        'rtfÖko
        '
        Me.rtfÖko.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfÖko.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfÖko.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfÖko.Location = New System.Drawing.Point(5, 141)
        Me.rtfÖko.Name = "rtfÖko"
        Me.rtfÖko.Size = New System.Drawing.Size(457, 56)
        Me.rtfÖko.TabIndex = 84
        Me.rtfÖko.TagText = ""
        Me.rtfÖko.Text = "Ökophysiologie"
        '
        'lblHerkunft
        '
        Me.lblHerkunft.AutoSize = True
        Me.lblHerkunft.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHerkunft.Location = New System.Drawing.Point(0, 0)
        Me.lblHerkunft.Name = "lblHerkunft"
        Me.lblHerkunft.Size = New System.Drawing.Size(65, 16)
        Me.lblHerkunft.TabIndex = 83
        Me.lblHerkunft.Text = "Herkunft:"
        '
        'lblAnbauländer
        '
        Me.lblAnbauländer.AutoSize = True
        Me.lblAnbauländer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnbauländer.Location = New System.Drawing.Point(0, 62)
        Me.lblAnbauländer.Name = "lblAnbauländer"
        Me.lblAnbauländer.Size = New System.Drawing.Size(94, 16)
        Me.lblAnbauländer.TabIndex = 82
        Me.lblAnbauländer.Text = "Anbauländer:"
        '
        'lblÖko
        '
        Me.lblÖko.AutoSize = True
        Me.lblÖko.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblÖko.Location = New System.Drawing.Point(0, 122)
        Me.lblÖko.Name = "lblÖko"
        Me.lblÖko.Size = New System.Drawing.Size(110, 16)
        Me.lblÖko.TabIndex = 81
        Me.lblÖko.Text = "Ökophysiologie:"
        '
        'lblÖkoKeineBilder
        '
        Me.lblÖkoKeineBilder.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblÖkoKeineBilder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblÖkoKeineBilder.Location = New System.Drawing.Point(491, 14)
        Me.lblÖkoKeineBilder.Name = "lblÖkoKeineBilder"
        Me.lblÖkoKeineBilder.Size = New System.Drawing.Size(290, 197)
        Me.lblÖkoKeineBilder.TabIndex = 81
        Me.lblÖkoKeineBilder.Text = "keine Bilder"
        Me.lblÖkoKeineBilder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblÖkoKeineBilder.Visible = False
        '
        'txtBildbeschreibungÖko
        '
        Me.txtBildbeschreibungÖko.AcceptsReturn = True
        Me.txtBildbeschreibungÖko.BackColor = System.Drawing.SystemColors.Window
        Me.txtBildbeschreibungÖko.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBildbeschreibungÖko.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBildbeschreibungÖko.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBildbeschreibungÖko.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBildbeschreibungÖko.Location = New System.Drawing.Point(495, 400)
        Me.txtBildbeschreibungÖko.MaxLength = 0
        Me.txtBildbeschreibungÖko.Multiline = True
        Me.txtBildbeschreibungÖko.Name = "txtBildbeschreibungÖko"
        Me.txtBildbeschreibungÖko.ReadOnly = True
        Me.txtBildbeschreibungÖko.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBildbeschreibungÖko.Size = New System.Drawing.Size(412, 19)
        Me.txtBildbeschreibungÖko.TabIndex = 63
        Me.txtBildbeschreibungÖko.Text = "Bildbeschreibung"
        Me.txtBildbeschreibungÖko.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'picTrennerÖko
        '
        Me.picTrennerÖko.BackColor = System.Drawing.Color.LightGray
        Me.picTrennerÖko.Location = New System.Drawing.Point(484, 14)
        Me.picTrennerÖko.Name = "picTrennerÖko"
        Me.picTrennerÖko.Size = New System.Drawing.Size(1, 605)
        Me.picTrennerÖko.TabIndex = 77
        Me.picTrennerÖko.TabStop = False
        '
        'pcbÖko
        '
        Me.pcbÖko.BackColor = System.Drawing.Color.White
        Me.pcbÖko.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pcbÖko.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pcbÖko.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pcbÖko.Location = New System.Drawing.Point(495, 14)
        Me.pcbÖko.Name = "pcbÖko"
        Me.pcbÖko.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pcbÖko.Size = New System.Drawing.Size(410, 380)
        Me.pcbÖko.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pcbÖko.TabIndex = 73
        Me.pcbÖko.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pcbÖko, "Klicken zum vergrößern!")
        '
        'ubaÖko
        '
        Me.ubaÖko.BackColor = System.Drawing.Color.White
        Me.ubaÖko.BildNummerAn = True
        Me.ubaÖko.Location = New System.Drawing.Point(495, 455)
        Me.ubaÖko.Name = "ubaÖko"
        Me.ubaÖko.RahmenAn = True
        Me.ubaÖko.Size = New System.Drawing.Size(412, 154)
        Me.ubaÖko.TabIndex = 76
        '
        'Anbau
        '
        Me.Anbau.Controls.Add(Me.panAnbauFest)
        Me.Anbau.Controls.Add(Me.lblAnbauKeineBilder)
        Me.Anbau.Controls.Add(Me.txtBildbeschreibungAnbau)
        Me.Anbau.Controls.Add(Me.picTrennerAnbau)
        Me.Anbau.Controls.Add(Me.pcbAnbau)
        Me.Anbau.Controls.Add(Me.ubaAnbau)
        Me.Anbau.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Anbau.Location = New System.Drawing.Point(4, 22)
        Me.Anbau.Name = "Anbau"
        Me.Anbau.Size = New System.Drawing.Size(953, 637)
        Me.Anbau.TabIndex = 3
        Me.Anbau.Text = "Anbau"
        Me.Anbau.UseVisualStyleBackColor = True
        '
        'panAnbauFest
        '
        Me.panAnbauFest.Controls.Add(Me.vsbAnbau)
        Me.panAnbauFest.Controls.Add(Me.panAnbauTexte)
        Me.panAnbauFest.Location = New System.Drawing.Point(3, 14)
        Me.panAnbauFest.Name = "panAnbauFest"
        Me.panAnbauFest.Size = New System.Drawing.Size(475, 325)
        Me.panAnbauFest.TabIndex = 87
        '
        'vsbAnbau
        '
        Me.vsbAnbau.Location = New System.Drawing.Point(457, 0)
        Me.vsbAnbau.Name = "vsbAnbau"
        Me.vsbAnbau.Size = New System.Drawing.Size(18, 147)
        Me.vsbAnbau.TabIndex = 1
        '
        'panAnbauTexte
        '
        Me.panAnbauTexte.Controls.Add(Me.rtbVermehrung)
        Me.panAnbauTexte.Controls.Add(Me.rtbDüngung)
        Me.panAnbauTexte.Controls.Add(Me.rtbPflege)
        Me.panAnbauTexte.Controls.Add(Me.lblPflege)
        Me.panAnbauTexte.Controls.Add(Me.lblDüngung)
        Me.panAnbauTexte.Controls.Add(Me.lblVermehrung)
        Me.panAnbauTexte.Location = New System.Drawing.Point(0, 0)
        Me.panAnbauTexte.Name = "panAnbauTexte"
        Me.panAnbauTexte.Size = New System.Drawing.Size(454, 282)
        Me.panAnbauTexte.TabIndex = 0
        '
        'rtbVermehrung
        '
        Me.rtbVermehrung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbVermehrung.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtbVermehrung.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtbVermehrung.Location = New System.Drawing.Point(5, 22)
        Me.rtbVermehrung.Name = "rtbVermehrung"
        Me.rtbVermehrung.Size = New System.Drawing.Size(446, 41)
        Me.rtbVermehrung.TabIndex = 91
        Me.rtbVermehrung.TagText = ""
        Me.rtbVermehrung.Text = "Vermehrung"
        '
        'rtbDüngung
        '
        Me.rtbDüngung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbDüngung.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtbDüngung.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtbDüngung.Location = New System.Drawing.Point(5, 96)
        Me.rtbDüngung.Name = "rtbDüngung"
        Me.rtbDüngung.Size = New System.Drawing.Size(446, 31)
        Me.rtbDüngung.TabIndex = 90
        Me.rtbDüngung.TagText = ""
        Me.rtbDüngung.Text = "Düngung"
        '
        'rtbPflege
        '
        Me.rtbPflege.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPflege.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtbPflege.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtbPflege.Location = New System.Drawing.Point(5, 177)
        Me.rtbPflege.Name = "rtbPflege"
        Me.rtbPflege.Size = New System.Drawing.Size(446, 62)
        Me.rtbPflege.TabIndex = 89
        Me.rtbPflege.TagText = ""
        Me.rtbPflege.Text = "Pflege"
        '
        'lblPflege
        '
        Me.lblPflege.AutoSize = True
        Me.lblPflege.BackColor = System.Drawing.Color.Transparent
        Me.lblPflege.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPflege.Location = New System.Drawing.Point(0, 155)
        Me.lblPflege.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPflege.Name = "lblPflege"
        Me.lblPflege.Size = New System.Drawing.Size(53, 16)
        Me.lblPflege.TabIndex = 88
        Me.lblPflege.Text = "Pflege:"
        '
        'lblDüngung
        '
        Me.lblDüngung.AutoSize = True
        Me.lblDüngung.BackColor = System.Drawing.Color.Transparent
        Me.lblDüngung.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDüngung.Location = New System.Drawing.Point(0, 74)
        Me.lblDüngung.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDüngung.Name = "lblDüngung"
        Me.lblDüngung.Size = New System.Drawing.Size(69, 16)
        Me.lblDüngung.TabIndex = 87
        Me.lblDüngung.Text = "Düngung:"
        '
        'lblVermehrung
        '
        Me.lblVermehrung.AutoSize = True
        Me.lblVermehrung.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVermehrung.Location = New System.Drawing.Point(0, 0)
        Me.lblVermehrung.Margin = New System.Windows.Forms.Padding(3)
        Me.lblVermehrung.Name = "lblVermehrung"
        Me.lblVermehrung.Size = New System.Drawing.Size(90, 16)
        Me.lblVermehrung.TabIndex = 86
        Me.lblVermehrung.Text = "Vermehrung:"
        '
        'lblAnbauKeineBilder
        '
        Me.lblAnbauKeineBilder.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnbauKeineBilder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAnbauKeineBilder.Location = New System.Drawing.Point(491, 14)
        Me.lblAnbauKeineBilder.Name = "lblAnbauKeineBilder"
        Me.lblAnbauKeineBilder.Size = New System.Drawing.Size(290, 197)
        Me.lblAnbauKeineBilder.TabIndex = 86
        Me.lblAnbauKeineBilder.Text = "keine Bilder"
        Me.lblAnbauKeineBilder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnbauKeineBilder.Visible = False
        '
        'txtBildbeschreibungAnbau
        '
        Me.txtBildbeschreibungAnbau.AcceptsReturn = True
        Me.txtBildbeschreibungAnbau.BackColor = System.Drawing.SystemColors.Window
        Me.txtBildbeschreibungAnbau.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBildbeschreibungAnbau.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBildbeschreibungAnbau.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBildbeschreibungAnbau.Location = New System.Drawing.Point(495, 385)
        Me.txtBildbeschreibungAnbau.MaxLength = 0
        Me.txtBildbeschreibungAnbau.Multiline = True
        Me.txtBildbeschreibungAnbau.Name = "txtBildbeschreibungAnbau"
        Me.txtBildbeschreibungAnbau.ReadOnly = True
        Me.txtBildbeschreibungAnbau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBildbeschreibungAnbau.Size = New System.Drawing.Size(410, 19)
        Me.txtBildbeschreibungAnbau.TabIndex = 64
        Me.txtBildbeschreibungAnbau.Text = "Bildbeschreibung"
        Me.txtBildbeschreibungAnbau.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'picTrennerAnbau
        '
        Me.picTrennerAnbau.BackColor = System.Drawing.Color.LightGray
        Me.picTrennerAnbau.Location = New System.Drawing.Point(484, 14)
        Me.picTrennerAnbau.Name = "picTrennerAnbau"
        Me.picTrennerAnbau.Size = New System.Drawing.Size(1, 605)
        Me.picTrennerAnbau.TabIndex = 78
        Me.picTrennerAnbau.TabStop = False
        '
        'pcbAnbau
        '
        Me.pcbAnbau.BackColor = System.Drawing.Color.White
        Me.pcbAnbau.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pcbAnbau.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pcbAnbau.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pcbAnbau.Location = New System.Drawing.Point(495, 14)
        Me.pcbAnbau.Name = "pcbAnbau"
        Me.pcbAnbau.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pcbAnbau.Size = New System.Drawing.Size(410, 355)
        Me.pcbAnbau.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pcbAnbau.TabIndex = 25
        Me.pcbAnbau.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pcbAnbau, "Klicken zum vergrößern!")
        '
        'ubaAnbau
        '
        Me.ubaAnbau.BackColor = System.Drawing.Color.White
        Me.ubaAnbau.BildNummerAn = True
        Me.ubaAnbau.Location = New System.Drawing.Point(495, 436)
        Me.ubaAnbau.Name = "ubaAnbau"
        Me.ubaAnbau.RahmenAn = True
        Me.ubaAnbau.Size = New System.Drawing.Size(419, 154)
        Me.ubaAnbau.TabIndex = 68
        '
        'Pflanzenschutz
        '
        Me.Pflanzenschutz.Controls.Add(Me.panPSFest)
        Me.Pflanzenschutz.Controls.Add(Me.lblPSKeineBilder)
        Me.Pflanzenschutz.Controls.Add(Me.picTrennerPflanzenschutz)
        Me.Pflanzenschutz.Controls.Add(Me.txtBildbeschreibungPflanzenschutz)
        Me.Pflanzenschutz.Controls.Add(Me.pcbPflanzenschutz)
        Me.Pflanzenschutz.Controls.Add(Me.ubaPflanzenschutz)
        Me.Pflanzenschutz.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pflanzenschutz.Location = New System.Drawing.Point(4, 22)
        Me.Pflanzenschutz.Name = "Pflanzenschutz"
        Me.Pflanzenschutz.Size = New System.Drawing.Size(953, 637)
        Me.Pflanzenschutz.TabIndex = 4
        Me.Pflanzenschutz.Text = "Pflanzenschutz"
        Me.Pflanzenschutz.UseVisualStyleBackColor = True
        '
        'panPSFest
        '
        Me.panPSFest.Controls.Add(Me.vsbPS)
        Me.panPSFest.Controls.Add(Me.panPSTexte)
        Me.panPSFest.Location = New System.Drawing.Point(3, 14)
        Me.panPSFest.Name = "panPSFest"
        Me.panPSFest.Size = New System.Drawing.Size(475, 317)
        Me.panPSFest.TabIndex = 88
        '
        'vsbPS
        '
        Me.vsbPS.Location = New System.Drawing.Point(457, 0)
        Me.vsbPS.Name = "vsbPS"
        Me.vsbPS.Size = New System.Drawing.Size(18, 147)
        Me.vsbPS.TabIndex = 1
        '
        'panPSTexte
        '
        Me.panPSTexte.Controls.Add(Me.lblPflanzenschutz)
        Me.panPSTexte.Controls.Add(Me.rtfPflanzenschutz)
        Me.panPSTexte.Location = New System.Drawing.Point(0, 0)
        Me.panPSTexte.Name = "panPSTexte"
        Me.panPSTexte.Size = New System.Drawing.Size(454, 260)
        Me.panPSTexte.TabIndex = 0
        '
        'lblPflanzenschutz
        '
        Me.lblPflanzenschutz.AutoSize = True
        Me.lblPflanzenschutz.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPflanzenschutz.Location = New System.Drawing.Point(0, 0)
        Me.lblPflanzenschutz.Name = "lblPflanzenschutz"
        Me.lblPflanzenschutz.Size = New System.Drawing.Size(108, 16)
        Me.lblPflanzenschutz.TabIndex = 72
        Me.lblPflanzenschutz.Text = "Pflanzenschutz:"
        '
        'rtfPflanzenschutz
        '
        Me.rtfPflanzenschutz.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfPflanzenschutz.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfPflanzenschutz.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfPflanzenschutz.Location = New System.Drawing.Point(5, 22)
        Me.rtfPflanzenschutz.Name = "rtfPflanzenschutz"
        Me.rtfPflanzenschutz.Size = New System.Drawing.Size(446, 116)
        Me.rtfPflanzenschutz.TabIndex = 73
        Me.rtfPflanzenschutz.TagText = ""
        Me.rtfPflanzenschutz.Text = "Pflanzenschutz"
        '
        'lblPSKeineBilder
        '
        Me.lblPSKeineBilder.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPSKeineBilder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblPSKeineBilder.Location = New System.Drawing.Point(491, 14)
        Me.lblPSKeineBilder.Name = "lblPSKeineBilder"
        Me.lblPSKeineBilder.Size = New System.Drawing.Size(290, 197)
        Me.lblPSKeineBilder.TabIndex = 87
        Me.lblPSKeineBilder.Text = "keine Bilder"
        Me.lblPSKeineBilder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPSKeineBilder.Visible = False
        '
        'picTrennerPflanzenschutz
        '
        Me.picTrennerPflanzenschutz.BackColor = System.Drawing.Color.LightGray
        Me.picTrennerPflanzenschutz.Location = New System.Drawing.Point(484, 14)
        Me.picTrennerPflanzenschutz.Name = "picTrennerPflanzenschutz"
        Me.picTrennerPflanzenschutz.Size = New System.Drawing.Size(1, 605)
        Me.picTrennerPflanzenschutz.TabIndex = 72
        Me.picTrennerPflanzenschutz.TabStop = False
        '
        'txtBildbeschreibungPflanzenschutz
        '
        Me.txtBildbeschreibungPflanzenschutz.AcceptsReturn = True
        Me.txtBildbeschreibungPflanzenschutz.BackColor = System.Drawing.SystemColors.Window
        Me.txtBildbeschreibungPflanzenschutz.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBildbeschreibungPflanzenschutz.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBildbeschreibungPflanzenschutz.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBildbeschreibungPflanzenschutz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBildbeschreibungPflanzenschutz.Location = New System.Drawing.Point(495, 397)
        Me.txtBildbeschreibungPflanzenschutz.MaxLength = 0
        Me.txtBildbeschreibungPflanzenschutz.Multiline = True
        Me.txtBildbeschreibungPflanzenschutz.Name = "txtBildbeschreibungPflanzenschutz"
        Me.txtBildbeschreibungPflanzenschutz.ReadOnly = True
        Me.txtBildbeschreibungPflanzenschutz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBildbeschreibungPflanzenschutz.Size = New System.Drawing.Size(418, 18)
        Me.txtBildbeschreibungPflanzenschutz.TabIndex = 65
        Me.txtBildbeschreibungPflanzenschutz.Text = "Bildbeschreibung"
        Me.txtBildbeschreibungPflanzenschutz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pcbPflanzenschutz
        '
        Me.pcbPflanzenschutz.BackColor = System.Drawing.Color.White
        Me.pcbPflanzenschutz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pcbPflanzenschutz.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pcbPflanzenschutz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pcbPflanzenschutz.Location = New System.Drawing.Point(495, 14)
        Me.pcbPflanzenschutz.Name = "pcbPflanzenschutz"
        Me.pcbPflanzenschutz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pcbPflanzenschutz.Size = New System.Drawing.Size(410, 355)
        Me.pcbPflanzenschutz.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pcbPflanzenschutz.TabIndex = 70
        Me.pcbPflanzenschutz.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pcbPflanzenschutz, "Klicken zum vergrößern!")
        '
        'ubaPflanzenschutz
        '
        Me.ubaPflanzenschutz.BackColor = System.Drawing.Color.White
        Me.ubaPflanzenschutz.BildNummerAn = True
        Me.ubaPflanzenschutz.Location = New System.Drawing.Point(495, 436)
        Me.ubaPflanzenschutz.Name = "ubaPflanzenschutz"
        Me.ubaPflanzenschutz.RahmenAn = True
        Me.ubaPflanzenschutz.Size = New System.Drawing.Size(402, 154)
        Me.ubaPflanzenschutz.TabIndex = 69
        '
        'Ernte
        '
        Me.Ernte.Controls.Add(Me.panErnteFest)
        Me.Ernte.Controls.Add(Me.lblErnteKeineBilder)
        Me.Ernte.Controls.Add(Me.picTrennerErnte)
        Me.Ernte.Controls.Add(Me.pcbErnte)
        Me.Ernte.Controls.Add(Me.txtBildbeschreibungErnte)
        Me.Ernte.Controls.Add(Me.ubaErnte)
        Me.Ernte.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ernte.Location = New System.Drawing.Point(4, 22)
        Me.Ernte.Name = "Ernte"
        Me.Ernte.Size = New System.Drawing.Size(953, 637)
        Me.Ernte.TabIndex = 5
        Me.Ernte.Text = "Ernte"
        Me.Ernte.UseVisualStyleBackColor = True
        '
        'panErnteFest
        '
        Me.panErnteFest.Controls.Add(Me.vsbErnte)
        Me.panErnteFest.Controls.Add(Me.panErnteTexte)
        Me.panErnteFest.Location = New System.Drawing.Point(3, 14)
        Me.panErnteFest.Name = "panErnteFest"
        Me.panErnteFest.Size = New System.Drawing.Size(475, 314)
        Me.panErnteFest.TabIndex = 89
        '
        'vsbErnte
        '
        Me.vsbErnte.Location = New System.Drawing.Point(457, 0)
        Me.vsbErnte.Name = "vsbErnte"
        Me.vsbErnte.Size = New System.Drawing.Size(18, 147)
        Me.vsbErnte.TabIndex = 1
        '
        'panErnteTexte
        '
        Me.panErnteTexte.Controls.Add(Me.rtfErnte)
        Me.panErnteTexte.Controls.Add(Me.lblLagerungTransport)
        Me.panErnteTexte.Controls.Add(Me.lblErnte)
        Me.panErnteTexte.Controls.Add(Me.rtfLagerung)
        Me.panErnteTexte.Location = New System.Drawing.Point(0, 0)
        Me.panErnteTexte.Name = "panErnteTexte"
        Me.panErnteTexte.Size = New System.Drawing.Size(454, 243)
        Me.panErnteTexte.TabIndex = 0
        '
        'rtfErnte
        '
        Me.rtfErnte.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfErnte.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfErnte.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfErnte.Location = New System.Drawing.Point(5, 22)
        Me.rtfErnte.Name = "rtfErnte"
        Me.rtfErnte.Size = New System.Drawing.Size(446, 27)
        Me.rtfErnte.TabIndex = 80
        Me.rtfErnte.TagText = "Ernte"
        Me.rtfErnte.Text = "Ernte"
        '
        'lblLagerungTransport
        '
        Me.lblLagerungTransport.AutoSize = True
        Me.lblLagerungTransport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLagerungTransport.Location = New System.Drawing.Point(0, 83)
        Me.lblLagerungTransport.Name = "lblLagerungTransport"
        Me.lblLagerungTransport.Size = New System.Drawing.Size(164, 16)
        Me.lblLagerungTransport.TabIndex = 78
        Me.lblLagerungTransport.Text = "Lagerung und Transport:"
        '
        'lblErnte
        '
        Me.lblErnte.AutoSize = True
        Me.lblErnte.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErnte.Location = New System.Drawing.Point(0, 0)
        Me.lblErnte.Name = "lblErnte"
        Me.lblErnte.Size = New System.Drawing.Size(45, 16)
        Me.lblErnte.TabIndex = 77
        Me.lblErnte.Text = "Ernte:"
        '
        'rtfLagerung
        '
        Me.rtfLagerung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfLagerung.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfLagerung.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfLagerung.Location = New System.Drawing.Point(5, 102)
        Me.rtfLagerung.Name = "rtfLagerung"
        Me.rtfLagerung.Size = New System.Drawing.Size(446, 120)
        Me.rtfLagerung.TabIndex = 79
        Me.rtfLagerung.TagText = ""
        Me.rtfLagerung.Text = "Lagerung"
        '
        'lblErnteKeineBilder
        '
        Me.lblErnteKeineBilder.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErnteKeineBilder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblErnteKeineBilder.Location = New System.Drawing.Point(491, 14)
        Me.lblErnteKeineBilder.Name = "lblErnteKeineBilder"
        Me.lblErnteKeineBilder.Size = New System.Drawing.Size(290, 197)
        Me.lblErnteKeineBilder.TabIndex = 88
        Me.lblErnteKeineBilder.Text = "keine Bilder"
        Me.lblErnteKeineBilder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblErnteKeineBilder.Visible = False
        '
        'picTrennerErnte
        '
        Me.picTrennerErnte.BackColor = System.Drawing.Color.LightGray
        Me.picTrennerErnte.Location = New System.Drawing.Point(484, 14)
        Me.picTrennerErnte.Name = "picTrennerErnte"
        Me.picTrennerErnte.Size = New System.Drawing.Size(1, 605)
        Me.picTrennerErnte.TabIndex = 75
        Me.picTrennerErnte.TabStop = False
        '
        'pcbErnte
        '
        Me.pcbErnte.BackColor = System.Drawing.Color.White
        Me.pcbErnte.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pcbErnte.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pcbErnte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pcbErnte.Location = New System.Drawing.Point(495, 14)
        Me.pcbErnte.Name = "pcbErnte"
        Me.pcbErnte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pcbErnte.Size = New System.Drawing.Size(410, 303)
        Me.pcbErnte.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pcbErnte.TabIndex = 74
        Me.pcbErnte.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pcbErnte, "Klicken zum vergrößern!")
        '
        'txtBildbeschreibungErnte
        '
        Me.txtBildbeschreibungErnte.AcceptsReturn = True
        Me.txtBildbeschreibungErnte.BackColor = System.Drawing.SystemColors.Window
        Me.txtBildbeschreibungErnte.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBildbeschreibungErnte.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBildbeschreibungErnte.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBildbeschreibungErnte.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBildbeschreibungErnte.Location = New System.Drawing.Point(495, 337)
        Me.txtBildbeschreibungErnte.MaxLength = 0
        Me.txtBildbeschreibungErnte.Multiline = True
        Me.txtBildbeschreibungErnte.Name = "txtBildbeschreibungErnte"
        Me.txtBildbeschreibungErnte.ReadOnly = True
        Me.txtBildbeschreibungErnte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBildbeschreibungErnte.Size = New System.Drawing.Size(390, 19)
        Me.txtBildbeschreibungErnte.TabIndex = 66
        Me.txtBildbeschreibungErnte.Text = "Bildbeschreibung"
        Me.txtBildbeschreibungErnte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ubaErnte
        '
        Me.ubaErnte.BackColor = System.Drawing.Color.White
        Me.ubaErnte.BildNummerAn = True
        Me.ubaErnte.Location = New System.Drawing.Point(495, 374)
        Me.ubaErnte.Name = "ubaErnte"
        Me.ubaErnte.RahmenAn = True
        Me.ubaErnte.Size = New System.Drawing.Size(410, 154)
        Me.ubaErnte.TabIndex = 73
        '
        'Verarbeitung
        '
        Me.Verarbeitung.Controls.Add(Me.panVerarbeitungFest)
        Me.Verarbeitung.Controls.Add(Me.lblVerarbeitungKeineBilder)
        Me.Verarbeitung.Controls.Add(Me.picTrennerVerarbeitung)
        Me.Verarbeitung.Controls.Add(Me.pcbVerarbeitung)
        Me.Verarbeitung.Controls.Add(Me.txtBildbeschreibungVerarbeitung)
        Me.Verarbeitung.Controls.Add(Me.ubaVerarbeitung)
        Me.Verarbeitung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Verarbeitung.Location = New System.Drawing.Point(4, 22)
        Me.Verarbeitung.Name = "Verarbeitung"
        Me.Verarbeitung.Size = New System.Drawing.Size(953, 637)
        Me.Verarbeitung.TabIndex = 6
        Me.Verarbeitung.Text = "Verarbeitung"
        Me.Verarbeitung.UseVisualStyleBackColor = True
        '
        'panVerarbeitungFest
        '
        Me.panVerarbeitungFest.Controls.Add(Me.vsbVerarbeitung)
        Me.panVerarbeitungFest.Controls.Add(Me.panVerarbeitungTexte)
        Me.panVerarbeitungFest.Location = New System.Drawing.Point(3, 14)
        Me.panVerarbeitungFest.Name = "panVerarbeitungFest"
        Me.panVerarbeitungFest.Size = New System.Drawing.Size(475, 484)
        Me.panVerarbeitungFest.TabIndex = 90
        '
        'vsbVerarbeitung
        '
        Me.vsbVerarbeitung.Location = New System.Drawing.Point(457, 0)
        Me.vsbVerarbeitung.Name = "vsbVerarbeitung"
        Me.vsbVerarbeitung.Size = New System.Drawing.Size(18, 484)
        Me.vsbVerarbeitung.TabIndex = 1
        Me.vsbVerarbeitung.Visible = False
        '
        'panVerarbeitungTexte
        '
        Me.panVerarbeitungTexte.Controls.Add(Me.rtfVerwendung)
        Me.panVerarbeitungTexte.Controls.Add(Me.lblVerwendung)
        Me.panVerarbeitungTexte.Controls.Add(Me.lblNutzwert)
        Me.panVerarbeitungTexte.Controls.Add(Me.rtfNutzwert)
        Me.panVerarbeitungTexte.Location = New System.Drawing.Point(0, 0)
        Me.panVerarbeitungTexte.Name = "panVerarbeitungTexte"
        Me.panVerarbeitungTexte.Size = New System.Drawing.Size(454, 397)
        Me.panVerarbeitungTexte.TabIndex = 0
        '
        'rtfVerwendung
        '
        Me.rtfVerwendung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfVerwendung.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfVerwendung.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfVerwendung.Location = New System.Drawing.Point(5, 24)
        Me.rtfVerwendung.Name = "rtfVerwendung"
        Me.rtfVerwendung.Size = New System.Drawing.Size(446, 73)
        Me.rtfVerwendung.TabIndex = 82
        Me.rtfVerwendung.TagText = "Verwendung"
        Me.rtfVerwendung.Text = "Verwendung"
        '
        'lblVerwendung
        '
        Me.lblVerwendung.AutoSize = True
        Me.lblVerwendung.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerwendung.Location = New System.Drawing.Point(0, 0)
        Me.lblVerwendung.Name = "lblVerwendung"
        Me.lblVerwendung.Size = New System.Drawing.Size(92, 16)
        Me.lblVerwendung.TabIndex = 80
        Me.lblVerwendung.Text = "Verwendung:"
        '
        'lblNutzwert
        '
        Me.lblNutzwert.AutoSize = True
        Me.lblNutzwert.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNutzwert.Location = New System.Drawing.Point(0, 130)
        Me.lblNutzwert.Name = "lblNutzwert"
        Me.lblNutzwert.Size = New System.Drawing.Size(68, 16)
        Me.lblNutzwert.TabIndex = 79
        Me.lblNutzwert.Text = "Nutzwert:"
        '
        'rtfNutzwert
        '
        Me.rtfNutzwert.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfNutzwert.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfNutzwert.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfNutzwert.Location = New System.Drawing.Point(5, 149)
        Me.rtfNutzwert.Name = "rtfNutzwert"
        Me.rtfNutzwert.Size = New System.Drawing.Size(446, 116)
        Me.rtfNutzwert.TabIndex = 81
        Me.rtfNutzwert.TagText = ""
        Me.rtfNutzwert.Text = "Nutzwert"
        '
        'lblVerarbeitungKeineBilder
        '
        Me.lblVerarbeitungKeineBilder.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerarbeitungKeineBilder.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblVerarbeitungKeineBilder.Location = New System.Drawing.Point(491, 14)
        Me.lblVerarbeitungKeineBilder.Name = "lblVerarbeitungKeineBilder"
        Me.lblVerarbeitungKeineBilder.Size = New System.Drawing.Size(290, 197)
        Me.lblVerarbeitungKeineBilder.TabIndex = 89
        Me.lblVerarbeitungKeineBilder.Text = "keine Bilder"
        Me.lblVerarbeitungKeineBilder.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVerarbeitungKeineBilder.Visible = False
        '
        'picTrennerVerarbeitung
        '
        Me.picTrennerVerarbeitung.BackColor = System.Drawing.Color.LightGray
        Me.picTrennerVerarbeitung.Location = New System.Drawing.Point(484, 14)
        Me.picTrennerVerarbeitung.Name = "picTrennerVerarbeitung"
        Me.picTrennerVerarbeitung.Size = New System.Drawing.Size(1, 605)
        Me.picTrennerVerarbeitung.TabIndex = 77
        Me.picTrennerVerarbeitung.TabStop = False
        '
        'pcbVerarbeitung
        '
        Me.pcbVerarbeitung.BackColor = System.Drawing.Color.White
        Me.pcbVerarbeitung.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pcbVerarbeitung.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pcbVerarbeitung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pcbVerarbeitung.Location = New System.Drawing.Point(495, 14)
        Me.pcbVerarbeitung.Name = "pcbVerarbeitung"
        Me.pcbVerarbeitung.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pcbVerarbeitung.Size = New System.Drawing.Size(410, 303)
        Me.pcbVerarbeitung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pcbVerarbeitung.TabIndex = 75
        Me.pcbVerarbeitung.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pcbVerarbeitung, "Klicken zum vergrößern!")
        '
        'txtBildbeschreibungVerarbeitung
        '
        Me.txtBildbeschreibungVerarbeitung.AcceptsReturn = True
        Me.txtBildbeschreibungVerarbeitung.BackColor = System.Drawing.SystemColors.Window
        Me.txtBildbeschreibungVerarbeitung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBildbeschreibungVerarbeitung.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBildbeschreibungVerarbeitung.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBildbeschreibungVerarbeitung.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBildbeschreibungVerarbeitung.Location = New System.Drawing.Point(495, 332)
        Me.txtBildbeschreibungVerarbeitung.MaxLength = 0
        Me.txtBildbeschreibungVerarbeitung.Multiline = True
        Me.txtBildbeschreibungVerarbeitung.Name = "txtBildbeschreibungVerarbeitung"
        Me.txtBildbeschreibungVerarbeitung.ReadOnly = True
        Me.txtBildbeschreibungVerarbeitung.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBildbeschreibungVerarbeitung.Size = New System.Drawing.Size(410, 20)
        Me.txtBildbeschreibungVerarbeitung.TabIndex = 67
        Me.txtBildbeschreibungVerarbeitung.Text = "Bildbeschreibung"
        Me.txtBildbeschreibungVerarbeitung.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ubaVerarbeitung
        '
        Me.ubaVerarbeitung.BackColor = System.Drawing.Color.White
        Me.ubaVerarbeitung.BildNummerAn = True
        Me.ubaVerarbeitung.Location = New System.Drawing.Point(495, 401)
        Me.ubaVerarbeitung.Name = "ubaVerarbeitung"
        Me.ubaVerarbeitung.RahmenAn = True
        Me.ubaVerarbeitung.Size = New System.Drawing.Size(410, 154)
        Me.ubaVerarbeitung.TabIndex = 76
        '
        'Zubereitung
        '
        Me.Zubereitung.Controls.Add(Me.panZubereitungFest)
        Me.Zubereitung.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zubereitung.Location = New System.Drawing.Point(4, 22)
        Me.Zubereitung.Name = "Zubereitung"
        Me.Zubereitung.Size = New System.Drawing.Size(953, 637)
        Me.Zubereitung.TabIndex = 7
        Me.Zubereitung.Text = "Zubereitung"
        Me.Zubereitung.UseVisualStyleBackColor = True
        '
        'panZubereitungFest
        '
        Me.panZubereitungFest.Controls.Add(Me.vsbZubereitung)
        Me.panZubereitungFest.Controls.Add(Me.panZubereitungTexte)
        Me.panZubereitungFest.Location = New System.Drawing.Point(3, 14)
        Me.panZubereitungFest.Name = "panZubereitungFest"
        Me.panZubereitungFest.Size = New System.Drawing.Size(475, 233)
        Me.panZubereitungFest.TabIndex = 85
        '
        'vsbZubereitung
        '
        Me.vsbZubereitung.Location = New System.Drawing.Point(457, 0)
        Me.vsbZubereitung.Name = "vsbZubereitung"
        Me.vsbZubereitung.Size = New System.Drawing.Size(18, 147)
        Me.vsbZubereitung.TabIndex = 1
        '
        'panZubereitungTexte
        '
        Me.panZubereitungTexte.Controls.Add(Me.rtfInhaltsstoffe)
        Me.panZubereitungTexte.Controls.Add(Me.rtfRezepte)
        Me.panZubereitungTexte.Controls.Add(Me.lblInhaltsstoffe)
        Me.panZubereitungTexte.Controls.Add(Me.lblRezepte)
        Me.panZubereitungTexte.Location = New System.Drawing.Point(0, 0)
        Me.panZubereitungTexte.Name = "panZubereitungTexte"
        Me.panZubereitungTexte.Size = New System.Drawing.Size(454, 201)
        Me.panZubereitungTexte.TabIndex = 0
        '
        'rtfInhaltsstoffe
        '
        Me.rtfInhaltsstoffe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfInhaltsstoffe.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfInhaltsstoffe.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfInhaltsstoffe.Location = New System.Drawing.Point(5, 22)
        Me.rtfInhaltsstoffe.Name = "rtfInhaltsstoffe"
        Me.rtfInhaltsstoffe.Size = New System.Drawing.Size(186, 41)
        Me.rtfInhaltsstoffe.TabIndex = 88
        Me.rtfInhaltsstoffe.TagText = ""
        Me.rtfInhaltsstoffe.Text = "Inhaltsstoffe"
        '
        'rtfRezepte
        '
        Me.rtfRezepte.BackColor = System.Drawing.Color.White
        Me.rtfRezepte.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfRezepte.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfRezepte.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfRezepte.Location = New System.Drawing.Point(5, 97)
        Me.rtfRezepte.Name = "rtfRezepte"
        Me.rtfRezepte.Size = New System.Drawing.Size(290, 47)
        Me.rtfRezepte.TabIndex = 87
        Me.rtfRezepte.TagText = ""
        Me.rtfRezepte.Text = "Rezepte finden Sie im Internet ...."
        '
        'lblInhaltsstoffe
        '
        Me.lblInhaltsstoffe.AutoSize = True
        Me.lblInhaltsstoffe.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInhaltsstoffe.Location = New System.Drawing.Point(0, 0)
        Me.lblInhaltsstoffe.Name = "lblInhaltsstoffe"
        Me.lblInhaltsstoffe.Size = New System.Drawing.Size(88, 16)
        Me.lblInhaltsstoffe.TabIndex = 86
        Me.lblInhaltsstoffe.Text = "Inhaltsstoffe:"
        '
        'lblRezepte
        '
        Me.lblRezepte.AutoSize = True
        Me.lblRezepte.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRezepte.Location = New System.Drawing.Point(0, 78)
        Me.lblRezepte.Name = "lblRezepte"
        Me.lblRezepte.Size = New System.Drawing.Size(56, 16)
        Me.lblRezepte.TabIndex = 85
        Me.lblRezepte.Text = "Rezept:"
        '
        'Wintergarten
        '
        Me.Wintergarten.Controls.Add(Me.lblWintergarten)
        Me.Wintergarten.Controls.Add(Me.rtfWintergarten)
        Me.Wintergarten.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wintergarten.Location = New System.Drawing.Point(4, 22)
        Me.Wintergarten.Name = "Wintergarten"
        Me.Wintergarten.Size = New System.Drawing.Size(953, 637)
        Me.Wintergarten.TabIndex = 8
        Me.Wintergarten.Text = "Wintergarten"
        Me.Wintergarten.UseVisualStyleBackColor = True
        '
        'lblWintergarten
        '
        Me.lblWintergarten.AutoSize = True
        Me.lblWintergarten.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWintergarten.Location = New System.Drawing.Point(13, 14)
        Me.lblWintergarten.Name = "lblWintergarten"
        Me.lblWintergarten.Size = New System.Drawing.Size(95, 16)
        Me.lblWintergarten.TabIndex = 69
        Me.lblWintergarten.Text = "Wintergarten:"
        '
        'rtfWintergarten
        '
        Me.rtfWintergarten.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfWintergarten.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfWintergarten.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfWintergarten.Location = New System.Drawing.Point(18, 36)
        Me.rtfWintergarten.Name = "rtfWintergarten"
        Me.rtfWintergarten.Size = New System.Drawing.Size(916, 322)
        Me.rtfWintergarten.TabIndex = 73
        Me.rtfWintergarten.TagText = "Wintergarten"
        Me.rtfWintergarten.Text = "Wintergarten"
        '
        'Literatur
        '
        Me.Literatur.Controls.Add(Me.panLiteraturFest)
        Me.Literatur.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Literatur.Location = New System.Drawing.Point(4, 22)
        Me.Literatur.Name = "Literatur"
        Me.Literatur.Size = New System.Drawing.Size(953, 637)
        Me.Literatur.TabIndex = 9
        Me.Literatur.Text = "Literatur"
        Me.Literatur.UseVisualStyleBackColor = True
        '
        'panLiteraturFest
        '
        Me.panLiteraturFest.Controls.Add(Me.vsbLiteratur)
        Me.panLiteraturFest.Controls.Add(Me.panLiteraturTexte)
        Me.panLiteraturFest.Location = New System.Drawing.Point(3, 14)
        Me.panLiteraturFest.Name = "panLiteraturFest"
        Me.panLiteraturFest.Size = New System.Drawing.Size(475, 233)
        Me.panLiteraturFest.TabIndex = 86
        '
        'vsbLiteratur
        '
        Me.vsbLiteratur.Location = New System.Drawing.Point(457, 0)
        Me.vsbLiteratur.Name = "vsbLiteratur"
        Me.vsbLiteratur.Size = New System.Drawing.Size(18, 147)
        Me.vsbLiteratur.TabIndex = 1
        '
        'panLiteraturTexte
        '
        Me.panLiteraturTexte.Controls.Add(Me.lblLiteratur)
        Me.panLiteraturTexte.Controls.Add(Me.rtfLiteratur)
        Me.panLiteraturTexte.Location = New System.Drawing.Point(0, 0)
        Me.panLiteraturTexte.Name = "panLiteraturTexte"
        Me.panLiteraturTexte.Size = New System.Drawing.Size(454, 201)
        Me.panLiteraturTexte.TabIndex = 0
        '
        'lblLiteratur
        '
        Me.lblLiteratur.AutoSize = True
        Me.lblLiteratur.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLiteratur.Location = New System.Drawing.Point(0, 0)
        Me.lblLiteratur.Name = "lblLiteratur"
        Me.lblLiteratur.Size = New System.Drawing.Size(138, 16)
        Me.lblLiteratur.TabIndex = 72
        Me.lblLiteratur.Text = "Literaturverzeichnis:"
        '
        'rtfLiteratur
        '
        Me.rtfLiteratur.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtfLiteratur.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfLiteratur.FontNormal = New System.Drawing.Font("Arial", 10.0!)
        Me.rtfLiteratur.Location = New System.Drawing.Point(5, 22)
        Me.rtfLiteratur.Name = "rtfLiteratur"
        Me.rtfLiteratur.Size = New System.Drawing.Size(248, 86)
        Me.rtfLiteratur.TabIndex = 73
        Me.rtfLiteratur.TagText = ""
        Me.rtfLiteratur.Text = "Literatur"
        '
        'lblUeberschrift
        '
        Me.lblUeberschrift.AutoSize = True
        Me.lblUeberschrift.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUeberschrift.Location = New System.Drawing.Point(12, 9)
        Me.lblUeberschrift.Name = "lblUeberschrift"
        Me.lblUeberschrift.Size = New System.Drawing.Size(163, 24)
        Me.lblUeberschrift.TabIndex = 73
        Me.lblUeberschrift.Text = "Nahrungsmittel"
        '
        'frmHauptform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1009, 758)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblUeberschrift)
        Me.Controls.Add(Me.Haupttabelle)
        Me.Controls.Add(Me.lblbotanisch)
        Me.Controls.Add(Me.lbldeutsch)
        Me.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHauptform"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Vorstellung der Nahrungsmittel"
        Me.Haupttabelle.ResumeLayout(False)
        Me.Botanik.ResumeLayout(False)
        Me.Botanik.PerformLayout()
        Me.panBotanikFest.ResumeLayout(False)
        Me.panBotanikTexte.ResumeLayout(False)
        Me.panBotanikTexte.PerformLayout()
        CType(Me.picTrennerBotanik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbBotanik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Geschichte.ResumeLayout(False)
        Me.Geschichte.PerformLayout()
        Me.panGeschichteFest.ResumeLayout(False)
        Me.panGeschichteTexte.ResumeLayout(False)
        Me.panGeschichteTexte.PerformLayout()
        CType(Me.picTrennerGeschichte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbGeschichte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ökophysiologie.ResumeLayout(False)
        Me.Ökophysiologie.PerformLayout()
        Me.panÖkoFest.ResumeLayout(False)
        Me.panÖkoTexte.ResumeLayout(False)
        Me.panÖkoTexte.PerformLayout()
        CType(Me.picTrennerÖko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbÖko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Anbau.ResumeLayout(False)
        Me.Anbau.PerformLayout()
        Me.panAnbauFest.ResumeLayout(False)
        Me.panAnbauTexte.ResumeLayout(False)
        Me.panAnbauTexte.PerformLayout()
        CType(Me.picTrennerAnbau, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbAnbau, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pflanzenschutz.ResumeLayout(False)
        Me.Pflanzenschutz.PerformLayout()
        Me.panPSFest.ResumeLayout(False)
        Me.panPSTexte.ResumeLayout(False)
        Me.panPSTexte.PerformLayout()
        CType(Me.picTrennerPflanzenschutz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbPflanzenschutz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ernte.ResumeLayout(False)
        Me.Ernte.PerformLayout()
        Me.panErnteFest.ResumeLayout(False)
        Me.panErnteTexte.ResumeLayout(False)
        Me.panErnteTexte.PerformLayout()
        CType(Me.picTrennerErnte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbErnte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Verarbeitung.ResumeLayout(False)
        Me.Verarbeitung.PerformLayout()
        Me.panVerarbeitungFest.ResumeLayout(False)
        Me.panVerarbeitungTexte.ResumeLayout(False)
        Me.panVerarbeitungTexte.PerformLayout()
        CType(Me.picTrennerVerarbeitung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbVerarbeitung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Zubereitung.ResumeLayout(False)
        Me.panZubereitungFest.ResumeLayout(False)
        Me.panZubereitungTexte.ResumeLayout(False)
        Me.panZubereitungTexte.PerformLayout()
        Me.Wintergarten.ResumeLayout(False)
        Me.Wintergarten.PerformLayout()
        Me.Literatur.ResumeLayout(False)
        Me.panLiteraturFest.ResumeLayout(False)
        Me.panLiteraturTexte.ResumeLayout(False)
        Me.panLiteraturTexte.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
