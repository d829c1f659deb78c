<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWeltkarte
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWeltkarte))
Me.lblWelt = New System.Windows.Forms.Label
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.imgAustralien = New System.Windows.Forms.PictureBox
Me.imgAsien = New System.Windows.Forms.PictureBox
Me.imgEuropa = New System.Windows.Forms.PictureBox
Me.imgAfrika = New System.Windows.Forms.PictureBox
Me.imgGrönland = New System.Windows.Forms.PictureBox
Me.imgSüdamerika = New System.Windows.Forms.PictureBox
Me.imgAmerika = New System.Windows.Forms.PictureBox
Me.lblWeltkarte = New System.Windows.Forms.Label
Me.pcbGroßeWelt = New System.Windows.Forms.PictureBox
Me.pcbWelt = New System.Windows.Forms.Panel
Me.rtbQuellenangabe = New System.Windows.Forms.RichTextBox
CType(Me.imgAustralien, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.imgAsien, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.imgEuropa, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.imgAfrika, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.imgGrönland, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.imgSüdamerika, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.imgAmerika, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.pcbGroßeWelt, System.ComponentModel.ISupportInitialize).BeginInit()
Me.pcbWelt.SuspendLayout()
Me.SuspendLayout()
'
'lblWelt
'
Me.lblWelt.BackColor = System.Drawing.Color.White
Me.lblWelt.Cursor = System.Windows.Forms.Cursors.Default
Me.lblWelt.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblWelt.ForeColor = System.Drawing.SystemColors.ControlText
Me.lblWelt.Location = New System.Drawing.Point(14, 247)
Me.lblWelt.Name = "lblWelt"
Me.lblWelt.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.lblWelt.Size = New System.Drawing.Size(237, 36)
Me.lblWelt.TabIndex = 6
Me.lblWelt.Text = "Klicken Sie auf die kleine Karte um Teile davon zu vergrößern!!!"
Me.lblWelt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'imgAustralien
'
Me.imgAustralien.BackColor = System.Drawing.Color.Transparent
Me.imgAustralien.Cursor = System.Windows.Forms.Cursors.Hand
Me.imgAustralien.Location = New System.Drawing.Point(158, 99)
Me.imgAustralien.Margin = New System.Windows.Forms.Padding(0)
Me.imgAustralien.Name = "imgAustralien"
Me.imgAustralien.Size = New System.Drawing.Size(72, 52)
Me.imgAustralien.TabIndex = 0
Me.imgAustralien.TabStop = False
Me.ToolTip1.SetToolTip(Me.imgAustralien, "Australien")
'
'imgAsien
'
Me.imgAsien.BackColor = System.Drawing.Color.Transparent
Me.imgAsien.Cursor = System.Windows.Forms.Cursors.Hand
Me.imgAsien.Location = New System.Drawing.Point(150, 21)
Me.imgAsien.Margin = New System.Windows.Forms.Padding(0)
Me.imgAsien.Name = "imgAsien"
Me.imgAsien.Size = New System.Drawing.Size(80, 78)
Me.imgAsien.TabIndex = 1
Me.imgAsien.TabStop = False
Me.ToolTip1.SetToolTip(Me.imgAsien, "Asien")
'
'imgEuropa
'
Me.imgEuropa.BackColor = System.Drawing.Color.Transparent
Me.imgEuropa.Cursor = System.Windows.Forms.Cursors.Hand
Me.imgEuropa.Location = New System.Drawing.Point(100, 39)
Me.imgEuropa.Margin = New System.Windows.Forms.Padding(0)
Me.imgEuropa.Name = "imgEuropa"
Me.imgEuropa.Size = New System.Drawing.Size(50, 45)
Me.imgEuropa.TabIndex = 2
Me.imgEuropa.TabStop = False
Me.ToolTip1.SetToolTip(Me.imgEuropa, "Europa")
'
'imgAfrika
'
Me.imgAfrika.BackColor = System.Drawing.Color.Transparent
Me.imgAfrika.Cursor = System.Windows.Forms.Cursors.Hand
Me.imgAfrika.Location = New System.Drawing.Point(92, 84)
Me.imgAfrika.Margin = New System.Windows.Forms.Padding(0)
Me.imgAfrika.Name = "imgAfrika"
Me.imgAfrika.Size = New System.Drawing.Size(58, 60)
Me.imgAfrika.TabIndex = 3
Me.imgAfrika.TabStop = False
Me.ToolTip1.SetToolTip(Me.imgAfrika, "Afrika")
'
'imgGrönland
'
Me.imgGrönland.BackColor = System.Drawing.Color.Transparent
Me.imgGrönland.Cursor = System.Windows.Forms.Cursors.Hand
Me.imgGrönland.Location = New System.Drawing.Point(65, 0)
Me.imgGrönland.Margin = New System.Windows.Forms.Padding(0)
Me.imgGrönland.Name = "imgGrönland"
Me.imgGrönland.Size = New System.Drawing.Size(43, 62)
Me.imgGrönland.TabIndex = 4
Me.imgGrönland.TabStop = False
Me.ToolTip1.SetToolTip(Me.imgGrönland, "Grönland")
'
'imgSüdamerika
'
Me.imgSüdamerika.BackColor = System.Drawing.Color.Transparent
Me.imgSüdamerika.Cursor = System.Windows.Forms.Cursors.Hand
Me.imgSüdamerika.Location = New System.Drawing.Point(54, 99)
Me.imgSüdamerika.Margin = New System.Windows.Forms.Padding(0)
Me.imgSüdamerika.Name = "imgSüdamerika"
Me.imgSüdamerika.Size = New System.Drawing.Size(38, 62)
Me.imgSüdamerika.TabIndex = 5
Me.imgSüdamerika.TabStop = False
Me.ToolTip1.SetToolTip(Me.imgSüdamerika, "Südamerika")
'
'imgAmerika
'
Me.imgAmerika.BackColor = System.Drawing.Color.Transparent
Me.imgAmerika.Cursor = System.Windows.Forms.Cursors.Hand
Me.imgAmerika.Location = New System.Drawing.Point(3, 39)
Me.imgAmerika.Margin = New System.Windows.Forms.Padding(0)
Me.imgAmerika.Name = "imgAmerika"
Me.imgAmerika.Size = New System.Drawing.Size(73, 60)
Me.imgAmerika.TabIndex = 6
Me.imgAmerika.TabStop = False
Me.ToolTip1.SetToolTip(Me.imgAmerika, "Nordamerika")
'
'lblWeltkarte
'
Me.lblWeltkarte.AutoSize = True
Me.lblWeltkarte.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.lblWeltkarte.Location = New System.Drawing.Point(12, 9)
Me.lblWeltkarte.Name = "lblWeltkarte"
Me.lblWeltkarte.Size = New System.Drawing.Size(106, 24)
Me.lblWeltkarte.TabIndex = 73
Me.lblWeltkarte.Text = "Weltkarte"
'
'pcbGroßeWelt
'
Me.pcbGroßeWelt.BackColor = System.Drawing.Color.White
Me.pcbGroßeWelt.Cursor = System.Windows.Forms.Cursors.Default
Me.pcbGroßeWelt.ForeColor = System.Drawing.SystemColors.ControlText
Me.pcbGroßeWelt.Location = New System.Drawing.Point(280, 42)
Me.pcbGroßeWelt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
Me.pcbGroßeWelt.Name = "pcbGroßeWelt"
Me.pcbGroßeWelt.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.pcbGroßeWelt.Size = New System.Drawing.Size(457, 241)
Me.pcbGroßeWelt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
Me.pcbGroßeWelt.TabIndex = 5
Me.pcbGroßeWelt.TabStop = False
Me.pcbGroßeWelt.Visible = False
'
'pcbWelt
'
Me.pcbWelt.BackColor = System.Drawing.SystemColors.Control
Me.pcbWelt.BackgroundImage = CType(resources.GetObject("pcbWelt.BackgroundImage"), System.Drawing.Image)
Me.pcbWelt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
Me.pcbWelt.Controls.Add(Me.imgAustralien)
Me.pcbWelt.Controls.Add(Me.imgAsien)
Me.pcbWelt.Controls.Add(Me.imgEuropa)
Me.pcbWelt.Controls.Add(Me.imgAfrika)
Me.pcbWelt.Controls.Add(Me.imgGrönland)
Me.pcbWelt.Controls.Add(Me.imgSüdamerika)
Me.pcbWelt.Controls.Add(Me.imgAmerika)
Me.pcbWelt.Cursor = System.Windows.Forms.Cursors.Default
Me.pcbWelt.ForeColor = System.Drawing.SystemColors.ControlText
Me.pcbWelt.Location = New System.Drawing.Point(14, 297)
Me.pcbWelt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
Me.pcbWelt.Name = "pcbWelt"
Me.pcbWelt.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.pcbWelt.Size = New System.Drawing.Size(230, 161)
Me.pcbWelt.TabIndex = 4
Me.pcbWelt.TabStop = True
'
'rtbQuellenangabe
'
Me.rtbQuellenangabe.BackColor = System.Drawing.Color.White
Me.rtbQuellenangabe.BorderStyle = System.Windows.Forms.BorderStyle.None
Me.rtbQuellenangabe.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.rtbQuellenangabe.Location = New System.Drawing.Point(280, 478)
Me.rtbQuellenangabe.Name = "rtbQuellenangabe"
Me.rtbQuellenangabe.ReadOnly = True
Me.rtbQuellenangabe.RightToLeft = System.Windows.Forms.RightToLeft.Yes
Me.rtbQuellenangabe.Size = New System.Drawing.Size(391, 18)
Me.rtbQuellenangabe.TabIndex = 74
Me.rtbQuellenangabe.TabStop = False
Me.rtbQuellenangabe.Text = "Karten und Kartendaten von OpenStreetmap - http://www.openstreetmap.org"
'
'frmWeltkarte
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.White
Me.ClientSize = New System.Drawing.Size(789, 508)
Me.ControlBox = False
Me.Controls.Add(Me.rtbQuellenangabe)
Me.Controls.Add(Me.lblWeltkarte)
Me.Controls.Add(Me.pcbGroßeWelt)
Me.Controls.Add(Me.pcbWelt)
Me.Controls.Add(Me.lblWelt)
Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
Me.MaximizeBox = False
Me.MinimizeBox = False
Me.Name = "frmWeltkarte"
Me.Text = "Weltkarte"
CType(Me.imgAustralien, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.imgAsien, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.imgEuropa, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.imgAfrika, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.imgGrönland, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.imgSüdamerika, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.imgAmerika, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.pcbGroßeWelt, System.ComponentModel.ISupportInitialize).EndInit()
Me.pcbWelt.ResumeLayout(False)
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
	Public WithEvents imgAsien As System.Windows.Forms.PictureBox
	Public WithEvents imgAfrika As System.Windows.Forms.PictureBox
	Public WithEvents pcbGroßeWelt As System.Windows.Forms.PictureBox
	Public WithEvents imgAustralien As System.Windows.Forms.PictureBox
	Public WithEvents imgEuropa As System.Windows.Forms.PictureBox
	Public WithEvents imgGrönland As System.Windows.Forms.PictureBox
	Public WithEvents pcbWelt As System.Windows.Forms.Panel
	Public WithEvents imgSüdamerika As System.Windows.Forms.PictureBox
	Public WithEvents imgAmerika As System.Windows.Forms.PictureBox
	Public WithEvents lblWelt As System.Windows.Forms.Label
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents lblWeltkarte As System.Windows.Forms.Label
	Friend WithEvents rtbQuellenangabe As System.Windows.Forms.RichTextBox
#End Region 
End Class
