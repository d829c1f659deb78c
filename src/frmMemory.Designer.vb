<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMemory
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
        Me.cmdStart = New System.Windows.Forms.Button
        Me.panBilder = New System.Windows.Forms.Panel
        Me.lblMemory = New System.Windows.Forms.Label
        Me.lblHinweise = New System.Windows.Forms.Label
        Me.lblBemerkungEnde = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'cmdStart
        '
        Me.cmdStart.BackColor = System.Drawing.Color.White
        Me.cmdStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdStart.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdStart.Location = New System.Drawing.Point(469, 39)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdStart.Size = New System.Drawing.Size(225, 30)
        Me.cmdStart.TabIndex = 18
        Me.cmdStart.Text = "Bilder laden"
        Me.cmdStart.UseVisualStyleBackColor = False
        '
        'panBilder
        '
        Me.panBilder.BackColor = System.Drawing.Color.White
        Me.panBilder.Location = New System.Drawing.Point(12, 39)
        Me.panBilder.Name = "panBilder"
        Me.panBilder.Size = New System.Drawing.Size(451, 461)
        Me.panBilder.TabIndex = 40
        '
        'lblMemory
        '
        Me.lblMemory.AutoSize = True
        Me.lblMemory.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMemory.Location = New System.Drawing.Point(12, 9)
        Me.lblMemory.Name = "lblMemory"
        Me.lblMemory.Size = New System.Drawing.Size(90, 24)
        Me.lblMemory.TabIndex = 73
        Me.lblMemory.Text = "Memory"
        '
        'lblHinweise
        '
        Me.lblHinweise.AutoSize = True
        Me.lblHinweise.BackColor = System.Drawing.Color.White
        Me.lblHinweise.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHinweise.Location = New System.Drawing.Point(469, 86)
        Me.lblHinweise.MaximumSize = New System.Drawing.Size(225, 0)
        Me.lblHinweise.MinimumSize = New System.Drawing.Size(100, 0)
        Me.lblHinweise.Name = "lblHinweise"
        Me.lblHinweise.Size = New System.Drawing.Size(100, 16)
        Me.lblHinweise.TabIndex = 74
        Me.lblHinweise.Text = "lblHinweise"
        '
        'lblBemerkungEnde
        '
        Me.lblBemerkungEnde.AutoSize = True
        Me.lblBemerkungEnde.BackColor = System.Drawing.Color.White
        Me.lblBemerkungEnde.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBemerkungEnde.Location = New System.Drawing.Point(472, 210)
        Me.lblBemerkungEnde.MaximumSize = New System.Drawing.Size(225, 0)
        Me.lblBemerkungEnde.MinimumSize = New System.Drawing.Size(100, 0)
        Me.lblBemerkungEnde.Name = "lblBemerkungEnde"
        Me.lblBemerkungEnde.Size = New System.Drawing.Size(129, 16)
        Me.lblBemerkungEnde.TabIndex = 75
        Me.lblBemerkungEnde.Text = "lblBemerkungEnde"
        '
        'frmMemory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(726, 544)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblBemerkungEnde)
        Me.Controls.Add(Me.lblHinweise)
        Me.Controls.Add(Me.lblMemory)
        Me.Controls.Add(Me.panBilder)
        Me.Controls.Add(Me.cmdStart)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMemory"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Memory"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cmdStart As System.Windows.Forms.Button
    Public WithEvents _pcbProfs_15 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_14 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_13 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_12 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_11 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_10 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_9 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_8 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_7 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_6 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_5 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_4 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_3 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_2 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_1 As System.Windows.Forms.PictureBox
    Public WithEvents _pcbProfs_0 As System.Windows.Forms.PictureBox
    Friend WithEvents panBilder As System.Windows.Forms.Panel
    Friend WithEvents lblMemory As System.Windows.Forms.Label
    Friend WithEvents lblHinweise As System.Windows.Forms.Label
    Friend WithEvents lblBemerkungEnde As System.Windows.Forms.Label
End Class
