<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBildgroß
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBildgroß))
        Me.pcbVBild = New System.Windows.Forms.PictureBox()
        CType(Me.pcbVBild, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pcbVBild
        '
        Me.pcbVBild.BackColor = System.Drawing.SystemColors.Control
        Me.pcbVBild.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pcbVBild.Cursor = System.Windows.Forms.Cursors.Default
        Me.pcbVBild.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pcbVBild.Location = New System.Drawing.Point(53, 59)
        Me.pcbVBild.Name = "pcbVBild"
        Me.pcbVBild.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pcbVBild.Size = New System.Drawing.Size(433, 281)
        Me.pcbVBild.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pcbVBild.TabIndex = 1
        Me.pcbVBild.TabStop = False
        '
        'frmBildgroß
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 401)
        Me.Controls.Add(Me.pcbVBild)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmBildgroß"
        Me.Text = "frmBildgroß"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.pcbVBild, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents pcbVBild As System.Windows.Forms.PictureBox
End Class
