<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInfo))
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.picVALLELIN = New System.Windows.Forms.PictureBox()
        Me.picTitel = New System.Windows.Forms.PictureBox()
        CType(Me.picVALLELIN,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picTitel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'lblVersion
        '
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblVersion.Location = New System.Drawing.Point(12, 236)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(291, 28)
        Me.lblVersion.TabIndex = 1
        Me.lblVersion.Text = "Version x.x.x"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picVALLELIN
        '
        Me.picVALLELIN.Image = My.Resources.Resources.VALLELIN_Logo_SW_01
        Me.picVALLELIN.Location = New System.Drawing.Point(12, 267)
        Me.picVALLELIN.Name = "picVALLELIN"
        Me.picVALLELIN.Size = New System.Drawing.Size(291, 52)
        Me.picVALLELIN.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picVALLELIN.TabIndex = 2
        Me.picVALLELIN.TabStop = false
        '
        'picTitel
        '
        Me.picTitel.Image = My.Resources.Resources.titel
        Me.picTitel.Location = New System.Drawing.Point(12, 12)
        Me.picTitel.Name = "picTitel"
        Me.picTitel.Size = New System.Drawing.Size(291, 221)
        Me.picTitel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picTitel.TabIndex = 0
        Me.picTitel.TabStop = false
        '
        'frmInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(317, 334)
        Me.Controls.Add(Me.picVALLELIN)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.picTitel)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "frmInfo"
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Über TropiNa"
        CType(Me.picVALLELIN,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.picTitel,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

    End Sub
    Friend WithEvents picTitel As System.Windows.Forms.PictureBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents picVALLELIN As System.Windows.Forms.PictureBox
End Class
