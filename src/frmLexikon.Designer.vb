<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLexikon
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLexikon))
        Me.lblsuche = New System.Windows.Forms.Label()
        Me.libBegriffe = New System.Windows.Forms.ListBox()
        Me.lblErklaerung = New System.Windows.Forms.Label()
        Me.rtbLexikon = New System.Windows.Forms.RichTextBox()
        Me.picTrenner = New System.Windows.Forms.PictureBox()
        Me.lblLexikon = New System.Windows.Forms.Label()
        Me.panQuelle = New System.Windows.Forms.Panel()
        Me.cmdQuelleSchliessen = New System.Windows.Forms.Button()
        Me.lblQuellenangabe = New System.Windows.Forms.Label()
        Me.txtQuelle = New System.Windows.Forms.TextBox()
        Me.cmdQuelleAnzeigen = New System.Windows.Forms.Button()
        CType(Me.picTrenner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panQuelle.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblsuche
        '
        Me.lblsuche.AutoSize = True
        Me.lblsuche.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsuche.Location = New System.Drawing.Point(12, 42)
        Me.lblsuche.Name = "lblsuche"
        Me.lblsuche.Size = New System.Drawing.Size(66, 19)
        Me.lblsuche.TabIndex = 11
        Me.lblsuche.Text = "Begriff:"
        '
        'libBegriffe
        '
        Me.libBegriffe.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.libBegriffe.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.libBegriffe.FormattingEnabled = True
        Me.libBegriffe.ItemHeight = 18
        Me.libBegriffe.Location = New System.Drawing.Point(16, 64)
        Me.libBegriffe.Name = "libBegriffe"
        Me.libBegriffe.Size = New System.Drawing.Size(328, 396)
        Me.libBegriffe.TabIndex = 12
        '
        'lblErklaerung
        '
        Me.lblErklaerung.AutoSize = True
        Me.lblErklaerung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErklaerung.Location = New System.Drawing.Point(359, 42)
        Me.lblErklaerung.Name = "lblErklaerung"
        Me.lblErklaerung.Size = New System.Drawing.Size(90, 19)
        Me.lblErklaerung.TabIndex = 13
        Me.lblErklaerung.Text = "Erklärung:"
        '
        'rtbLexikon
        '
        Me.rtbLexikon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbLexikon.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbLexikon.Location = New System.Drawing.Point(363, 64)
        Me.rtbLexikon.Name = "rtbLexikon"
        Me.rtbLexikon.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbLexikon.Size = New System.Drawing.Size(562, 319)
        Me.rtbLexikon.TabIndex = 14
        Me.rtbLexikon.Text = ""
        '
        'picTrenner
        '
        Me.picTrenner.BackColor = System.Drawing.Color.LightGray
        Me.picTrenner.Location = New System.Drawing.Point(353, 64)
        Me.picTrenner.Name = "picTrenner"
        Me.picTrenner.Size = New System.Drawing.Size(1, 605)
        Me.picTrenner.TabIndex = 71
        Me.picTrenner.TabStop = False
        '
        'lblLexikon
        '
        Me.lblLexikon.AutoSize = True
        Me.lblLexikon.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLexikon.Location = New System.Drawing.Point(12, 9)
        Me.lblLexikon.Name = "lblLexikon"
        Me.lblLexikon.Size = New System.Drawing.Size(90, 24)
        Me.lblLexikon.TabIndex = 72
        Me.lblLexikon.Text = "Lexikon"
        '
        'panQuelle
        '
        Me.panQuelle.BackColor = System.Drawing.Color.White
        Me.panQuelle.Controls.Add(Me.cmdQuelleSchliessen)
        Me.panQuelle.Controls.Add(Me.lblQuellenangabe)
        Me.panQuelle.Controls.Add(Me.txtQuelle)
        Me.panQuelle.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panQuelle.Location = New System.Drawing.Point(16, 175)
        Me.panQuelle.Name = "panQuelle"
        Me.panQuelle.Size = New System.Drawing.Size(479, 379)
        Me.panQuelle.TabIndex = 73
        Me.panQuelle.Visible = False
        '
        'cmdQuelleSchliessen
        '
        Me.cmdQuelleSchliessen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQuelleSchliessen.Location = New System.Drawing.Point(32, 308)
        Me.cmdQuelleSchliessen.Name = "cmdQuelleSchliessen"
        Me.cmdQuelleSchliessen.Size = New System.Drawing.Size(145, 21)
        Me.cmdQuelleSchliessen.TabIndex = 13
        Me.cmdQuelleSchliessen.Text = "Quellenangabe schliessen"
        Me.cmdQuelleSchliessen.UseVisualStyleBackColor = True
        '
        'lblQuellenangabe
        '
        Me.lblQuellenangabe.AutoSize = True
        Me.lblQuellenangabe.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuellenangabe.Location = New System.Drawing.Point(12, 9)
        Me.lblQuellenangabe.Name = "lblQuellenangabe"
        Me.lblQuellenangabe.Size = New System.Drawing.Size(130, 19)
        Me.lblQuellenangabe.TabIndex = 12
        Me.lblQuellenangabe.Text = "Quellenangabe:"
        '
        'txtQuelle
        '
        Me.txtQuelle.AcceptsReturn = True
        Me.txtQuelle.BackColor = System.Drawing.Color.White
        Me.txtQuelle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtQuelle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtQuelle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuelle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtQuelle.Location = New System.Drawing.Point(16, 34)
        Me.txtQuelle.MaxLength = 0
        Me.txtQuelle.Multiline = True
        Me.txtQuelle.Name = "txtQuelle"
        Me.txtQuelle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtQuelle.Size = New System.Drawing.Size(538, 251)
        Me.txtQuelle.TabIndex = 11
        Me.txtQuelle.Text = resources.GetString("txtQuelle.Text")
        '
        'cmdQuelleAnzeigen
        '
        Me.cmdQuelleAnzeigen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQuelleAnzeigen.Location = New System.Drawing.Point(789, 676)
        Me.cmdQuelleAnzeigen.Name = "cmdQuelleAnzeigen"
        Me.cmdQuelleAnzeigen.Size = New System.Drawing.Size(145, 21)
        Me.cmdQuelleAnzeigen.TabIndex = 74
        Me.cmdQuelleAnzeigen.Text = "Quellenangabe anzeigen"
        Me.cmdQuelleAnzeigen.UseVisualStyleBackColor = True
        '
        'frmLexikon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(986, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.panQuelle)
        Me.Controls.Add(Me.lblLexikon)
        Me.Controls.Add(Me.picTrenner)
        Me.Controls.Add(Me.lblErklaerung)
        Me.Controls.Add(Me.libBegriffe)
        Me.Controls.Add(Me.lblsuche)
        Me.Controls.Add(Me.cmdQuelleAnzeigen)
        Me.Controls.Add(Me.rtbLexikon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLexikon"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Lexikon"
        CType(Me.picTrenner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panQuelle.ResumeLayout(False)
        Me.panQuelle.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblsuche As System.Windows.Forms.Label
    Friend WithEvents libBegriffe As System.Windows.Forms.ListBox
    Friend WithEvents lblErklaerung As System.Windows.Forms.Label
    Friend WithEvents rtbLexikon As System.Windows.Forms.RichTextBox
    Friend WithEvents picTrenner As System.Windows.Forms.PictureBox
    Friend WithEvents lblLexikon As System.Windows.Forms.Label
    Friend WithEvents panQuelle As System.Windows.Forms.Panel
    Friend WithEvents cmdQuelleSchliessen As System.Windows.Forms.Button
    Friend WithEvents lblQuellenangabe As System.Windows.Forms.Label
    Public WithEvents txtQuelle As System.Windows.Forms.TextBox
    Friend WithEvents cmdQuelleAnzeigen As System.Windows.Forms.Button
End Class
