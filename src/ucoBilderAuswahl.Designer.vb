<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucoBilderAuswahl
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.components = New System.ComponentModel.Container()
        Me.picHintergrund = New System.Windows.Forms.Panel()
        Me.picBilderLeiste = New System.Windows.Forms.Panel()
        Me.vscBilder = New System.Windows.Forms.HScrollBar()
        Me.picNaviZurueck = New System.Windows.Forms.PictureBox()
        Me.picRahmenUnten = New System.Windows.Forms.PictureBox()
        Me.picRahmenOben = New System.Windows.Forms.PictureBox()
        Me.picRahmenRechts = New System.Windows.Forms.PictureBox()
        Me.picRahmenLinks = New System.Windows.Forms.PictureBox()
        Me.picNaviVor = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.picHintergrund.SuspendLayout()
        CType(Me.picNaviZurueck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRahmenUnten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRahmenOben, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRahmenRechts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRahmenLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNaviVor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picHintergrund
        '
        Me.picHintergrund.BackColor = System.Drawing.Color.White
        Me.picHintergrund.Controls.Add(Me.picBilderLeiste)
        Me.picHintergrund.Cursor = System.Windows.Forms.Cursors.Default
        Me.picHintergrund.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picHintergrund.Location = New System.Drawing.Point(15, 3)
        Me.picHintergrund.Name = "picHintergrund"
        Me.picHintergrund.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picHintergrund.Size = New System.Drawing.Size(750, 121)
        Me.picHintergrund.TabIndex = 4
        Me.picHintergrund.TabStop = True
        '
        'picBilderLeiste
        '
        Me.picBilderLeiste.BackColor = System.Drawing.Color.White
        Me.picBilderLeiste.Cursor = System.Windows.Forms.Cursors.Default
        Me.picBilderLeiste.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picBilderLeiste.Location = New System.Drawing.Point(0, 0)
        Me.picBilderLeiste.Name = "picBilderLeiste"
        Me.picBilderLeiste.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picBilderLeiste.Size = New System.Drawing.Size(700, 121)
        Me.picBilderLeiste.TabIndex = 3
        Me.picBilderLeiste.TabStop = True
        '
        'vscBilder
        '
        Me.vscBilder.Cursor = System.Windows.Forms.Cursors.Default
        Me.vscBilder.Location = New System.Drawing.Point(15, 123)
        Me.vscBilder.Name = "vscBilder"
        Me.vscBilder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.vscBilder.Size = New System.Drawing.Size(750, 17)
        Me.vscBilder.TabIndex = 3
        Me.vscBilder.TabStop = True
        '
        'picNaviZurueck
        '
        Me.picNaviZurueck.BackColor = System.Drawing.Color.LightGray
        Me.picNaviZurueck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picNaviZurueck.Image = My.Resources.Resources.Navi_Zurueck
        Me.picNaviZurueck.Location = New System.Drawing.Point(3, 3)
        Me.picNaviZurueck.Name = "picNaviZurueck"
        Me.picNaviZurueck.Size = New System.Drawing.Size(10, 137)
        Me.picNaviZurueck.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNaviZurueck.TabIndex = 75
        Me.picNaviZurueck.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picNaviZurueck, "ein Bild zurück")
        '
        'picRahmenUnten
        '
        Me.picRahmenUnten.BackColor = System.Drawing.Color.LightGray
        Me.picRahmenUnten.Location = New System.Drawing.Point(805, 74)
        Me.picRahmenUnten.Name = "picRahmenUnten"
        Me.picRahmenUnten.Size = New System.Drawing.Size(130, 1)
        Me.picRahmenUnten.TabIndex = 74
        Me.picRahmenUnten.TabStop = False
        '
        'picRahmenOben
        '
        Me.picRahmenOben.BackColor = System.Drawing.Color.LightGray
        Me.picRahmenOben.Location = New System.Drawing.Point(805, 37)
        Me.picRahmenOben.Name = "picRahmenOben"
        Me.picRahmenOben.Size = New System.Drawing.Size(130, 1)
        Me.picRahmenOben.TabIndex = 73
        Me.picRahmenOben.TabStop = False
        '
        'picRahmenRechts
        '
        Me.picRahmenRechts.BackColor = System.Drawing.Color.LightGray
        Me.picRahmenRechts.Location = New System.Drawing.Point(841, 4)
        Me.picRahmenRechts.Name = "picRahmenRechts"
        Me.picRahmenRechts.Size = New System.Drawing.Size(1, 130)
        Me.picRahmenRechts.TabIndex = 72
        Me.picRahmenRechts.TabStop = False
        '
        'picRahmenLinks
        '
        Me.picRahmenLinks.BackColor = System.Drawing.Color.LightGray
        Me.picRahmenLinks.Location = New System.Drawing.Point(821, 1)
        Me.picRahmenLinks.Name = "picRahmenLinks"
        Me.picRahmenLinks.Size = New System.Drawing.Size(1, 130)
        Me.picRahmenLinks.TabIndex = 71
        Me.picRahmenLinks.TabStop = False
        '
        'picNaviVor
        '
        Me.picNaviVor.BackColor = System.Drawing.Color.LightGray
        Me.picNaviVor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picNaviVor.Image = My.Resources.Resources.Navi_Vor
        Me.picNaviVor.Location = New System.Drawing.Point(771, 4)
        Me.picNaviVor.Name = "picNaviVor"
        Me.picNaviVor.Size = New System.Drawing.Size(10, 137)
        Me.picNaviVor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picNaviVor.TabIndex = 76
        Me.picNaviVor.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picNaviVor, "ein Bild vor")
        '
        'ucoBilderAuswahl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.picNaviVor)
        Me.Controls.Add(Me.picNaviZurueck)
        Me.Controls.Add(Me.picRahmenUnten)
        Me.Controls.Add(Me.picRahmenOben)
        Me.Controls.Add(Me.picRahmenRechts)
        Me.Controls.Add(Me.picRahmenLinks)
        Me.Controls.Add(Me.picHintergrund)
        Me.Controls.Add(Me.vscBilder)
        Me.Name = "ucoBilderAuswahl"
        Me.Size = New System.Drawing.Size(918, 156)
        Me.picHintergrund.ResumeLayout(False)
        CType(Me.picNaviZurueck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRahmenUnten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRahmenOben, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRahmenRechts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRahmenLinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNaviVor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents picHintergrund As System.Windows.Forms.Panel
    Public WithEvents picBilderLeiste As System.Windows.Forms.Panel
    Public WithEvents vscBilder As System.Windows.Forms.HScrollBar
    Friend WithEvents picRahmenLinks As System.Windows.Forms.PictureBox
    Friend WithEvents picRahmenRechts As System.Windows.Forms.PictureBox
    Friend WithEvents picRahmenOben As System.Windows.Forms.PictureBox
    Friend WithEvents picRahmenUnten As System.Windows.Forms.PictureBox
    Friend WithEvents picNaviZurueck As System.Windows.Forms.PictureBox
    Friend WithEvents picNaviVor As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
