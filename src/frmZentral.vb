''' <summary>
''' Zentralfenster: öffnet alle Masken als maximierte MDI-Kinder.
''' </summary>
Public Class frmZentral

    Private Sub frmZentral_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Position aus der Registry (RegLesen in frmStart)
        Me.Left = intHauptformLeft
        Me.Top = intHauptformTop
        Me.Width = intHauptformWidth
        Me.Height = intHauptformHeight
        ' The bounds are set first and the state last, so a maximized or minimized window keeps
        ' the stored bounds as its restore size.
        Me.WindowState = intHauptformStatus

        ' Hintergrund; sein Shown öffnet die Nahrungsmittel
        HG = New frmHG
        KindfensterZeigen(HG)
    End Sub

    Private Sub frmZentral_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Nothing here sets e.Cancel, so saving the settings never stops the central window from
        ' closing.
        RegSchreiben()
    End Sub

    Private Sub KindfensterZeigen(ByVal frmKind As Form)
        ' Neues Fenster maximiert öffnen, offenes nach vorne holen
        If frmKind.MdiParent Is Nothing Then
            frmKind.MdiParent = Me
            frmKind.WindowState = FormWindowState.Maximized
            frmKind.Show()
        End If
        frmKind.Activate()
    End Sub

    Public Sub NahrungsmittelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NahrungsmittelToolStripMenuItem.Click
        ' A closed MDI child is disposed, so a new instance replaces it; otherwise the open one is
        ' reused, giving at most one window per form variable.
        If IsNothing(Hauptform) OrElse Hauptform.IsDisposed Then Hauptform = New frmHauptform
        KindfensterZeigen(Hauptform)
    End Sub

    Private Sub LexikonToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles LexikonToolStripMenuItem.Click
        If IsNothing(Lexikon) OrElse Lexikon.IsDisposed Then Lexikon = New frmLexikon
        KindfensterZeigen(Lexikon)
    End Sub

    Private Sub WeltkarteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WeltkarteToolStripMenuItem.Click
        If IsNothing(Weltkarte) OrElse Weltkarte.IsDisposed Then Weltkarte = New frmWeltkarte
        KindfensterZeigen(Weltkarte)
    End Sub

    Private Sub MemoryToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MemoryToolStripMenuItem.Click
        If IsNothing(Memory) OrElse Memory.IsDisposed Then Memory = New frmMemory
        KindfensterZeigen(Memory)
    End Sub

    Private Sub InfoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so one instance is
        ' kept and reused without an IsDisposed check.
        If IsNothing(Info) Then Info = New frmInfo
        Info.ShowDialog(Me)
    End Sub

End Class
