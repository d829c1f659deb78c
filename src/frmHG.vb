Public Class frmHG

    Private Sub frmHG_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Shown fires once, after the background is visible. The handler is called with Nothing, so it
    ''' must not use sender or e.
    ''' </summary>
    Private Sub frmHG_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown

        'Mit dem Hintergrundbild soll das Startbild ausgelöst werden.
        'Zu diesem Zweck wird die Maske, die Pflanzengruppe mit Auswahl der
        'Pflanze, bereitgestellt.
        Call Zentral.NahrungsmittelToolStripMenuItem_Click(Nothing, Nothing)

    End Sub
End Class
