<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZentral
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.NahrungsmittelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LexikonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WeltkarteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NahrungsmittelToolStripMenuItem, Me.LexikonToolStripMenuItem, Me.WeltkarteToolStripMenuItem, Me.MemoryToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(684, 24)
        Me.MenuStrip1.TabIndex = 1
        '
        'NahrungsmittelToolStripMenuItem
        '
        Me.NahrungsmittelToolStripMenuItem.Name = "NahrungsmittelToolStripMenuItem"
        Me.NahrungsmittelToolStripMenuItem.Text = "Nahrungsmittel"
        '
        'LexikonToolStripMenuItem
        '
        Me.LexikonToolStripMenuItem.Name = "LexikonToolStripMenuItem"
        Me.LexikonToolStripMenuItem.Text = "Lexikon"
        '
        'WeltkarteToolStripMenuItem
        '
        Me.WeltkarteToolStripMenuItem.Name = "WeltkarteToolStripMenuItem"
        Me.WeltkarteToolStripMenuItem.Text = "Weltkarte"
        '
        'MemoryToolStripMenuItem
        '
        Me.MemoryToolStripMenuItem.Name = "MemoryToolStripMenuItem"
        Me.MemoryToolStripMenuItem.Text = "Memory"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'frmZentral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(684, 461)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmZentral"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TropiNa"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents NahrungsmittelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LexikonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WeltkarteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MemoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
