''' <summary>
''' Drop-down that completes typed text with the first list entry starting with it and raises
''' Echter_SelectedIndexChanged with a one-based index.
''' </summary>
Public Class CboAuto

    Inherits ComboBox


    Private blnBackspaced As Boolean = False
    Private blnNoChange As Boolean = False
    Private blnAenderung As Boolean = False
    Private blnKeyDown As Boolean = False

    Public Sub New()
        MyBase.New()
    End Sub


    ''' <summary>intIndex enthält den neuen index der angeklickten Gruppe und blnEchterKlick besagt ob durch diesen Klick eine Aktion eingeleitet wurde durch Eingabe oder ob der klick durch das Aufbauen des Datasets erfolgte</summary>
    Public Event Echter_SelectedIndexChanged(intIndex As Integer, blnEchterKlick As Boolean)


    Private Sub CBO_TextChanged()
        Dim I As Integer
        Dim intStart As Integer
        If blnNoChange Then Exit Sub
        If blnBackspaced = True Or Me.Text = "" Then
            blnBackspaced = False
            Exit Sub
        End If

        For I = 0 To Me.Items.Count - 1
            ' A nonzero result means the entry starts with the typed text, case-sensitive.
            If InStrRev(Me.Items(I).ToString, Me.Text, Len(Me.Text)) Then
                intStart = Me.SelectionStart
                ' Setting Text raises TextChanged and SelectedIndexChanged again; the flag blocks
                ' both.
                blnNoChange = True
                Me.Text = Me.Items(I).ToString
                blnNoChange = False
                RaiseEvent Echter_SelectedIndexChanged(Me.SelectedIndex + 1, False)
                Me.SelectionStart = intStart
                ' Typed "Ro" into "Rose" selects "se", so the next keystroke replaces the
                ' suggestion.
                Me.SelectionLength = Len(Me.Text) - intStart
                Exit For
            End If
        Next
    End Sub



    Private Sub CboAuto_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Back Or e.KeyCode = Keys.Delete Then
            If Me.Text <> "" Then
                ' Skips one completion so a deletion is not filled back in.
                blnBackspaced = True
            End If
        End If
        blnKeyDown = True
    End Sub

    Private Sub CboAuto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        Dim intTemp As Integer

        intTemp = Asc(e.KeyChar)
        If Me.SelectionStart = 0 Then
            ' Codes 97 to 122 (a to z) minus 32 become uppercase, only at the first position.
            If intTemp > Asc("`") And intTemp < Asc("{") Then intTemp = intTemp - 32
        End If
        e.KeyChar = Chr(intTemp)
        If intTemp = 0 Then e.Handled = True
    End Sub

    Private Sub CboAuto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Me.SelectedIndexChanged
        If Me.Focused And blnNoChange = False Then
            RaiseEvent Echter_SelectedIndexChanged(Me.SelectedIndex + 1, True)
        End If
    End Sub

    Private Sub CboAuto_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged
        If Me.Focused Then
            ' Only text changed by a key press is completed, not text set from code.
            If blnKeyDown Then
                blnKeyDown = False
            Else
                Exit Sub
            End If
            CBO_TextChanged()
        End If
    End Sub


End Class
