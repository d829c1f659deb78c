Imports System.Data.SQLite
Imports TropiNa.mdlVariablen

Partial Public Class frmHauptform
    Inherits System.Windows.Forms.Form

    Private Sub cboPflanzennameBotanisch_Echter_SelectedIndexChanged(ByVal intIndex As Integer, ByVal blnEchterKlick As Boolean) Handles cboPflanzennameBotanisch.Echter_SelectedIndexChanged

        Dim Item As MyCboItem = cboPflanzennameBotanisch.SelectedItem

        ' The plant is loaded only while this combo has focus, so index changes made by code, such
        ' as syncing the combos, do not reload the plant a second time.
        If cboPflanzennameBotanisch.Focused Then
            'Hier wählen wir die Pflanze aus und schreiben sie in die anderen dtenfelder...
            cboPflanzennameDeutsch.SelectedIndex = ZuordnungCBODeutsch.StelleFromID(Item.ItemIntData)
            ' The record number comes from the German combo's index after ZuordnungCBODeutsch has
            ' mapped the ID, so the two combos may list plants in different orders. Index 0
            ' becomes record 1.
            intDBStellePflanze = cboPflanzennameDeutsch.SelectedIndex + 1 'da die Datenbank bei 1 anfängt und nicht bei 0
            ' PflanzeAnzeigen must run after intDBStellePflanze is set, since that is the record
            ' position this handler computes.
            PflanzeAnzeigen()
        End If

    End Sub


    Private Sub rtfLiteratur_LinkClicked(sender As Object, e As LinkClickedEventArgs)
        Process.Start(e.LinkText) ' wenn man auf einen Link klickt, wird er gestartet
    End Sub

    Private Sub rtfInhaltsstoffe_LinkClicked(sender As Object, e As LinkClickedEventArgs)
        Process.Start(e.LinkText) ' wenn man auf einen Link klickt, wird er gestartet
    End Sub

    Private Sub rtfZubereitung_LinkClicked(sender As Object, e As LinkClickedEventArgs)
        Process.Start(e.LinkText) ' wenn man auf einen Link klickt, wird er gestartet
    End Sub

    ''' <summary>
    ''' Process.Start hands the link text to the Windows shell, which opens it with the handler
    ''' registered for it, usually the browser for http links.
    ''' </summary>
    Private Sub rtfWintergarten_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles rtfWintergarten.LinkClicked
        Process.Start(e.LinkText) ' wenn man auf einen Link klickt, wird er gestartet
    End Sub

    ''' <summary>
    ''' Shared click handler for the tab pictures. The sender must be a PictureBox. Because the
    ''' Select Case matches pcb.Name, renaming a picture control in the designer makes its click do
    ''' nothing beyond showing the panel.
    ''' </summary>
    Private Sub BildVergroessern(sender As Object, e As System.EventArgs)

        Dim pcb As PictureBox

        pcb = sender 'wir wandeln das sender-objekt in eine picturebox um

        ' The large panel is shown and brought to front before GroessenAenderung runs and before
        ' any picture is loaded into it.
        panBildGross.Visible = True
        panBildGross.BringToFront()

        Call GroessenAenderung()

        Select Case pcb.Name
            Case "pcbBotanik"
                ' The large view loads the same file as the tab picture, chosen by the strip's
                ' selected index, and takes over the tab's caption text.
                LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderBotanik(ubaBotanik.AusgewaehltesBild).DateiName, picBildGross, 0, 0, False)
                lblBildGrossUnterschrift.Text = txtBildbeschreibungBotanik.Text
            Case "pcbGeschichte"
                LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderGeschichte(ubaGeschichte.AusgewaehltesBild).DateiName, picBildGross, 0, 0, False)
                lblBildGrossUnterschrift.Text = txtBildbeschreibungGeschichte.Text
            Case "pcbÖko"
                LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderÖkophysiologie(ubaÖko.AusgewaehltesBild).DateiName, picBildGross, 0, 0, False)
                lblBildGrossUnterschrift.Text = txtBildbeschreibungÖko.Text
            Case "pcbAnbau"
                LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderAnbau(ubaAnbau.AusgewaehltesBild).DateiName, picBildGross, 0, 0, False)
                lblBildGrossUnterschrift.Text = txtBildbeschreibungAnbau.Text
            Case "pcbPflanzenschutz"
                LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderPflanzenschutz(ubaPflanzenschutz.AusgewaehltesBild).DateiName, picBildGross, 0, 0, False)
                lblBildGrossUnterschrift.Text = txtBildbeschreibungPflanzenschutz.Text
            Case "pcbErnte"
                LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderErnte(ubaErnte.AusgewaehltesBild).DateiName, picBildGross, 0, 0, False)
                lblBildGrossUnterschrift.Text = txtBildbeschreibungErnte.Text
            Case "pcbVerarbeitung"
                LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderVerarbeitung(ubaVerarbeitung.AusgewaehltesBild).DateiName, picBildGross, 0, 0, False)
                lblBildGrossUnterschrift.Text = txtBildbeschreibungVerarbeitung.Text
            Case "pcbZubereitung"
            Case "pcbWintergarten"
            Case "pcbLiteratur"
        End Select

    End Sub

    ''' <summary>
    ''' Clicking the picture, the close button or the caption all close the large view. The panel is
    ''' only hidden; nothing is cleared here.
    ''' </summary>
    Private Sub picBildGross_Click(sender As Object, e As System.EventArgs) Handles picBildGross.Click

        panBildGross.Visible = False

    End Sub

    Private Sub cmdBildGross_Click(sender As Object, e As System.EventArgs) Handles cmdBildGross.Click
        panBildGross.Visible = False
    End Sub

    Private Sub lblBildGrossUnterschrift_Click(sender As Object, e As System.EventArgs) Handles lblBildGrossUnterschrift.Click
        panBildGross.Visible = False
    End Sub

    ''' <summary>
    ''' Scrolls the text panel inside the fixed panel by moving its Top. intMaximum is how far the
    ''' text panel extends below the visible area.
    ''' </summary>
    Private Sub vsbVerarbeitung_ValueChanged(sender As Object, e As System.EventArgs) Handles vsbVerarbeitung.ValueChanged
        Dim intMaximum As Integer
        Dim fltProzent As Single

        'Hier erzeugen wir die Scrollbar für die Verarbeitung und Vermarktung. Texte über den Bildern
        intMaximum = (panVerarbeitungTexte.Height - panVerarbeitungFest.Height)

        ' Maximum - LargeChange + 1 is the highest Value a user can reach with the bar, so that
        ' position maps to 1.0. The / operator divides in floating point, so the fraction is not
        ' truncated to 0.
        fltProzent = CSng(vsbVerarbeitung.Value / (vsbVerarbeitung.Maximum - vsbVerarbeitung.LargeChange + 1)) 'Prozent ergibt sich aus Wert der Scrollbar als von grösstemm Wert

        ' For example, with Texte height 1200 and Fest height 400, intMaximum is 800. With Maximum
        ' 100, LargeChange 10 and Value 45, the fraction is 45/91 ≈ 0.495, and Top becomes about
        ' -396.
        panVerarbeitungTexte.Top = -1 * intMaximum * fltProzent
    End Sub

    ''' <summary>
    ''' Same mapping as vsbVerarbeitung_ValueChanged, applied to the botany texts.
    ''' </summary>
    Private Sub vsbBotanik_ValueChanged(sender As Object, e As System.EventArgs) Handles vsbBotanik.ValueChanged
        Dim intMaximum As Integer
        Dim fltProzent As Single

        'Hier erzeugen wir die Scrollbar für die Botanik. Texte über den Bildern!
        intMaximum = (panBotanikTexte.Height - panBotanikFest.Height)

        fltProzent = CSng(vsbBotanik.Value / (vsbBotanik.Maximum - vsbBotanik.LargeChange + 1)) 'Prozent ergibt sich aus Wert der Scrollbar als von grösstemm Wert

        panBotanikTexte.Top = -1 * intMaximum * fltProzent
    End Sub

    Private Sub vsbGeschichte_ValueChanged(sender As Object, e As System.EventArgs) Handles vsbGeschichte.ValueChanged
        Dim intMaximum As Integer
        Dim fltProzent As Single

        'Hier erzeugen wir die Scrollbar für die Geschichte.
        intMaximum = (panGeschichteTexte.Height - panGeschichteFest.Height)

        fltProzent = CSng(vsbGeschichte.Value / (vsbGeschichte.Maximum - vsbGeschichte.LargeChange + 1)) 'Prozent ergibt sich aus Wert der Scrollbar als von grösstemm Wert

        panGeschichteTexte.Top = -1 * intMaximum * fltProzent
    End Sub

    Private Sub vsbÖko_ValueChanged(sender As Object, e As System.EventArgs) Handles vsbÖko.ValueChanged
        Dim intMaximum As Integer
        Dim fltProzent As Single

        'Hier erzeugen wir die Scrollbar für die Öko-physiologie. Texte über den Bildern
        intMaximum = (panÖkoTexte.Height - panÖkoFest.Height)

        fltProzent = CSng(vsbÖko.Value / (vsbÖko.Maximum - vsbÖko.LargeChange + 1)) 'Prozent ergibt sich aus Wert der Scrollbar als von grösstemm Wert

        panÖkoTexte.Top = -1 * intMaximum * fltProzent
    End Sub

    Private Sub vsbAnbau_ValueChanged(sender As Object, e As System.EventArgs) Handles vsbAnbau.ValueChanged
        Dim intMaximum As Integer
        Dim fltProzent As Single

        'Hier erzeugen wir die Scrollbar für den Anbau. Texte über den Bildern
        intMaximum = (panAnbauTexte.Height - panAnbauFest.Height)

        fltProzent = CSng(vsbAnbau.Value / (vsbAnbau.Maximum - vsbAnbau.LargeChange + 1)) 'Prozent ergibt sich aus Wert der Scrollbar als von grösstemm Wert

        panAnbauTexte.Top = -1 * intMaximum * fltProzent
    End Sub

    Private Sub vsbPS_ValueChanged(sender As Object, e As System.EventArgs) Handles vsbPS.ValueChanged
        Dim intMaximum As Integer
        Dim fltProzent As Single

        'Hier erzeugen wir die Scrollbar für den Pflanzenschutz. Texte über den Bildern
        intMaximum = (panPSTexte.Height - panPSFest.Height)

        fltProzent = CSng(vsbPS.Value / (vsbPS.Maximum - vsbPS.LargeChange + 1)) 'Prozent ergibt sich aus Wert der Scrollbar als von grösstemm Wert

        panPSTexte.Top = -1 * intMaximum * fltProzent
    End Sub

    Private Sub vsbErnte_ValueChanged(sender As Object, e As System.EventArgs) Handles vsbErnte.ValueChanged
        Dim intMaximum As Integer
        Dim fltProzent As Single

        'Scrollbar für ernte
        intMaximum = (panErnteTexte.Height - panErnteFest.Height)

        fltProzent = CSng(vsbErnte.Value / (vsbErnte.Maximum - vsbErnte.LargeChange + 1))

        panErnteTexte.Top = -1 * intMaximum * fltProzent
    End Sub

    Private Sub vsbZubereitung_ValueChanged(sender As Object, e As System.EventArgs) Handles vsbZubereitung.ValueChanged
        Dim intMaximum As Integer
        Dim fltProzent As Single

        'Scrollbar für Zubereitung
        intMaximum = (panZubereitungTexte.Height - panZubereitungFest.Height)

        fltProzent = CSng(vsbZubereitung.Value / (vsbZubereitung.Maximum - vsbZubereitung.LargeChange + 1))

        panZubereitungTexte.Top = -1 * intMaximum * fltProzent
    End Sub

    Private Sub vsbLiteratur_ValueChanged(sender As Object, e As System.EventArgs) Handles vsbLiteratur.ValueChanged
        Dim intMaximum As Integer
        Dim fltProzent As Single

        'Hier erzeugen wir die Scrollbar für die Literatur.
        intMaximum = (panLiteraturTexte.Height - panLiteraturFest.Height)

        fltProzent = CSng(vsbLiteratur.Value / (vsbLiteratur.Maximum - vsbLiteratur.LargeChange + 1)) 'Prozent ergibt sich aus Wert der Scrollbar als von grösstemm Wert

        panLiteraturTexte.Top = -1 * intMaximum * fltProzent
    End Sub

    Private Sub rtfLiteratur_LinkClicked1(sender As Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles rtfLiteratur.LinkClicked
        Process.Start(e.LinkText) ' wenn man auf einen Link klickt, wird er gestartet
    End Sub

    Private Sub rtfRezepte_LinkClicked(sender As Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles rtfRezepte.LinkClicked
        Process.Start(e.LinkText) ' wenn man auf einen Link klickt, wird er gestartet
    End Sub

    Private Sub rtfInhaltsstoffe_LinkClicked1(sender As Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles rtfInhaltsstoffe.LinkClicked
        Process.Start(e.LinkText)
    End Sub

    ''' <summary>
    ''' Only the selected tab is laid out. Hidden tabs are not touched here, so each tab's layout
    ''' must be redone whenever it becomes selected.
    ''' </summary>
    Private Sub ResizeReiter()
        'Hier wird für jeden Reiter, der gerade aktiv ist, bestimmt, welche
        'Funktion für die Grössenanpassung aufgerufen werden muss.
        '
        '(die einzeln definierten Prozeduren stehen weiter unten

        'Reiter Botanik
        If Haupttabelle.SelectedTab Is Botanik Then
            Call ResizeReiterBotanik()
        End If

        'Reiter Geschichte
        If Haupttabelle.SelectedTab Is Geschichte Then
            Call ResizeReiterGeschichte()
        End If

        'Reiter Ökophysiologie
        If Haupttabelle.SelectedTab Is Ökophysiologie Then
            Call ResizeReiterÖkophysiologie()
        End If

        'Reiter Anbau
        If Haupttabelle.SelectedTab Is Anbau Then
            Call ResizeReiterAnbau()
        End If

        'Reiter Pflanzenschutz
        If Haupttabelle.SelectedTab Is Pflanzenschutz Then
            Call ResizeReiterPflanzenschutz()
        End If

        'Reiter Ernte
        If Haupttabelle.SelectedTab Is Ernte Then
            Call ResizeReiterErnte()
        End If

        'Reiter Verarbeitung
        If Haupttabelle.SelectedTab Is Verarbeitung Then
            Call ResizeReiterVerarbeitung()
        End If

        'Reiter Zubereitung
        If Haupttabelle.SelectedTab Is Zubereitung Then
            Call ResizeReiterZubereitung()
        End If

        'Reiter Wintergarten
        If Haupttabelle.SelectedTab Is Wintergarten Then
            Call ResizeReiterWintergarten()
        End If

        'Reiter Literatur
        If Haupttabelle.SelectedTab Is Literatur Then
            Call ResizeReiterLiteratur()
        End If


    End Sub

    ''' <summary>
    ''' The fixed panel gets the same gap at the bottom as at the top. panBotanikTexte.Height is not
    ''' recalculated here, so the scroll decision uses the height it already has.
    ''' </summary>
    Private Sub ResizeReiterBotanik()
        'Diese Function wird aufgerufen, beim wechseln auf den Botanik-Reiter oder wenn
        'sich die Grösse ändert, da der Reiter aktiv ist. in dieser function kann die Grösse
        'der Objekte auf dem Reiter angepasst werden

        panBotanikFest.Height = (Botanik.Height - (2 * panBotanikFest.Top))

        'Muss hier noch checken, ob die Scrollbar überhaupt gebraucht wird, oder nicht
        If panBotanikFest.Height > panBotanikTexte.Height Then
            'dann brauchen wir keine ScrollBar und dementsprechend sollte die Scrollbar auch nicht sichtbar sein
            panBotanikTexte.Top = 0
            ' Top was reset just above: a leftover negative offset would hide the start of the
            ' text with no scrollbar left to bring it back.
            vsbBotanik.Visible = False
        Else
            'Dann brauchen wir eine Scrollbar und diese sollte sichtbar sein. Sie sollte auch den kompletten Platz
            'zur verfügung haben um zu scrollen
            vsbBotanik.Value = 0
            ' Setting Value fires ValueChanged only when the value actually changes, so Top is
            ' also zeroed directly.
            panBotanikTexte.Top = 0
            ' The bar spans the whole fixed panel. The test above is strict, so with equal heights
            ' the bar is shown although intMaximum is 0 and scrolling moves nothing.
            vsbBotanik.Height = panBotanikFest.Height
            vsbBotanik.Visible = True
        End If

        'Schauen wir uns mal die Sache mit den Bildern und den zugeordneten Labels an...

        lblBotanikKeineBilder.Width = Botanik.Width - lblBotanikKeineBilder.Left
        lblBotanikKeineBilder.Height = Botanik.Height - lblBotanikKeineBilder.Top

        ' The thumbnail strip sits flush with the bottom of the fixed panel. For example, Fest.Top
        ' 8, Fest.Height 500 and strip height 60 give a strip Top of 448.
        ubaBotanik.Top = panBotanikFest.Top + panBotanikFest.Height - ubaBotanik.Height
        ' Haupttabelle.Left is subtracted as a right margin matching the tab control's left
        ' offset.
        ubaBotanik.Width = Botanik.Width - ubaBotanik.Left - Haupttabelle.Left

        ' These three steps must stay in this order: the caption goes 10 px above the strip, and
        ' the picture then fills down to 5 px above the caption.
        txtBildbeschreibungBotanik.Top = ubaBotanik.Top - txtBildbeschreibungBotanik.Height - 10
        txtBildbeschreibungBotanik.Width = ubaBotanik.Width

        ' Continuing the example, a caption height of 40 puts the caption at 398. With
        ' pcbBotanik.Top 20, the picture height becomes 373.
        pcbBotanik.Height = txtBildbeschreibungBotanik.Top - pcbBotanik.Top - 5
        pcbBotanik.Width = ubaBotanik.Width

        ' rtfBotanik.Left serves as the bottom margin, so the separator stops as far from the
        ' bottom as the text sits from the left edge.
        picTrennerBotanik.Height = Botanik.Height - picTrennerBotanik.Top - rtfBotanik.Left


        ' The picture is reloaded at its new size only when the strip holds pictures, so
        ' BilderBotanik is never indexed for a plant without pictures.
        If ubaBotanik.AnzahlBilder > 0 Then
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderBotanik(ubaBotanik.AusgewaehltesBild).DateiName, pcbBotanik, 0, 0, False)
        End If
    End Sub

    ''' <summary>
    ''' Tabs with rich text boxes derive their height from the text, so the width has to be fixed
    ''' first.
    ''' </summary>
    Private Sub ResizeReiterGeschichte()
        'Grössen für die Geschichte
        panGeschichteFest.Width = Geschichte.Width - (2 * panGeschichteFest.Left)

        ' For example, a tab 800 wide with Fest.Left 6 gives a fixed panel 788 wide. A bar 17 wide
        ' then sits at 771, and the texts get 768.
        vsbGeschichte.Left = panGeschichteFest.Width - vsbGeschichte.Width
        panGeschichteTexte.Width = vsbGeschichte.Left - 3

        rtfGeschichte.Width = panGeschichteTexte.Width

        ' The text panel height is read only after the width is set and SizeRefresh has run, so
        ' this order must hold.
        rtfGeschichte.SizeRefresh()

        ' The text panel ends 3 px below the text box, so its height follows the text length and
        ' decides below whether the bar appears.
        panGeschichteTexte.Height = rtfGeschichte.Top + rtfGeschichte.Height + 3

        panGeschichteFest.Height = Geschichte.Height - (2 * panGeschichteFest.Top)

        If panGeschichteFest.Height > panGeschichteTexte.Height Then
            'dann brauchen wir keine ScrollBar und dementsprechend sollte die Scrollbar auch nicht sichtbar sein
            panGeschichteTexte.Top = 0
            vsbGeschichte.Visible = False
        Else
            'Dann brauchen wir eine Scrollbar und diese sollte sichtbar sein. Sie sollte auch den kompletten Platz
            'zur verfügung haben um zu scrollen
            vsbGeschichte.Value = 0
            panGeschichteTexte.Top = 0
            vsbGeschichte.Height = panGeschichteFest.Height
            vsbGeschichte.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same layout as ResizeReiterBotanik, with the Öko controls.
    ''' </summary>
    Private Sub ResizeReiterÖkophysiologie()
        panÖkoFest.Height = (Ökophysiologie.Height - (2 * panÖkoFest.Top))

        'Muss hier noch checken, ob die Scrollbar überhaupt gebraucht wird, oder nicht
        If panÖkoFest.Height > panÖkoTexte.Height Then
            'dann brauchen wir keine ScrollBar und dementsprechend sollte die Scrollbar auch nicht sichtbar sein
            panÖkoTexte.Top = 0
            vsbÖko.Visible = False
        Else
            'Dann brauchen wir eine Scrollbar und diese sollte sichtbar sein. Sie sollte auch den kompletten Platz
            'zur verfügung haben um zu scrollen
            vsbÖko.Value = 0
            panÖkoTexte.Top = 0
            vsbÖko.Height = panÖkoFest.Height
            vsbÖko.Visible = True
        End If

        'Schauen wir uns mal die Sache mit den Bildern und den zugeordneten Labels an...

        lblÖkoKeineBilder.Width = Ökophysiologie.Width - lblÖkoKeineBilder.Left
        lblÖkoKeineBilder.Height = Ökophysiologie.Height - lblÖkoKeineBilder.Top

        ubaÖko.Top = panÖkoFest.Top + panÖkoFest.Height - ubaÖko.Height
        ubaÖko.Width = Ökophysiologie.Width - ubaÖko.Left - Haupttabelle.Left

        txtBildbeschreibungÖko.Top = ubaÖko.Top - txtBildbeschreibungÖko.Height - 10
        txtBildbeschreibungÖko.Width = ubaÖko.Width

        pcbÖko.Height = txtBildbeschreibungÖko.Top - pcbÖko.Top - 5
        pcbÖko.Width = ubaÖko.Width

        picTrennerÖko.Height = Ökophysiologie.Height - picTrennerÖko.Top - rtfÖko.Left

        If ubaÖko.AnzahlBilder > 0 Then
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderÖkophysiologie(ubaÖko.AusgewaehltesBild).DateiName, pcbÖko, 0, 0, False)
        End If
    End Sub

    ''' <summary>
    ''' Same layout as ResizeReiterBotanik, with the Anbau controls.
    ''' </summary>
    Private Sub ResizeReiterAnbau()
        panAnbauFest.Height = (Anbau.Height - (2 * panAnbauFest.Top))

        'Muss hier noch checken, ob die Scrollbar überhaupt gebraucht wird, oder nicht
        If panAnbauFest.Height > panAnbauTexte.Height Then
            'dann brauchen wir keine ScrollBar und dementsprechend sollte die Scrollbar auch nicht sichtbar sein
            panAnbauTexte.Top = 0
            vsbAnbau.Visible = False
        Else
            'Dann brauchen wir eine Scrollbar und diese sollte sichtbar sein. Sie sollte auch den kompletten Platz
            'zur verfügung haben um zu scrollen
            vsbAnbau.Value = 0
            panAnbauTexte.Top = 0
            vsbAnbau.Height = panAnbauFest.Height
            vsbAnbau.Visible = True
        End If


        lblAnbauKeineBilder.Width = Anbau.Width - lblAnbauKeineBilder.Left
        lblAnbauKeineBilder.Height = Anbau.Height - lblAnbauKeineBilder.Top

        ubaAnbau.Top = panAnbauFest.Top + panAnbauFest.Height - ubaAnbau.Height
        ubaAnbau.Width = Anbau.Width - ubaAnbau.Left - Haupttabelle.Left

        txtBildbeschreibungAnbau.Top = ubaAnbau.Top - txtBildbeschreibungAnbau.Height - 10
        txtBildbeschreibungAnbau.Width = ubaAnbau.Width

        pcbAnbau.Height = txtBildbeschreibungAnbau.Top - pcbAnbau.Top - 5
        pcbAnbau.Width = ubaAnbau.Width

        ' The bottom margin here comes from rtbPflege.Left, not from a control named after the
        ' tab.
        picTrennerAnbau.Height = Anbau.Height - picTrennerAnbau.Top - rtbPflege.Left

        If ubaAnbau.AnzahlBilder > 0 Then
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderAnbau(ubaAnbau.AusgewaehltesBild).DateiName, pcbAnbau, 0, 0, False)
        End If
    End Sub

    ''' <summary>
    ''' Same layout as ResizeReiterBotanik, with the PS and Pflanzenschutz controls.
    ''' </summary>
    Private Sub ResizeReiterPflanzenschutz()
        panPSFest.Height = (Pflanzenschutz.Height - (2 * panPSFest.Top))

        'Muss hier noch checken, ob die Scrollbar überhaupt gebraucht wird, oder nicht
        If panPSFest.Height > panPSTexte.Height Then
            'dann brauchen wir keine ScrollBar und dementsprechend sollte die Scrollbar auch nicht sichtbar sein
            panPSTexte.Top = 0
            vsbPS.Visible = False
        Else
            'Dann brauchen wir eine Scrollbar und diese sollte sichtbar sein. Sie sollte auch den kompletten Platz
            'zur verfügung haben um zu scrollen
            vsbPS.Value = 0
            panPSTexte.Top = 0
            vsbPS.Height = panPSFest.Height
            vsbPS.Visible = True
        End If


        lblPSKeineBilder.Width = Pflanzenschutz.Width - lblPSKeineBilder.Left
        lblPSKeineBilder.Height = Pflanzenschutz.Height - lblPSKeineBilder.Top

        ubaPflanzenschutz.Top = panPSFest.Top + panPSFest.Height - ubaPflanzenschutz.Height
        ubaPflanzenschutz.Width = Pflanzenschutz.Width - ubaPflanzenschutz.Left - Haupttabelle.Left

        txtBildbeschreibungPflanzenschutz.Top = ubaPflanzenschutz.Top - txtBildbeschreibungPflanzenschutz.Height - 10
        txtBildbeschreibungPflanzenschutz.Width = ubaPflanzenschutz.Width

        pcbPflanzenschutz.Height = txtBildbeschreibungPflanzenschutz.Top - pcbPflanzenschutz.Top - 5
        pcbPflanzenschutz.Width = ubaPflanzenschutz.Width

        picTrennerPflanzenschutz.Height = Pflanzenschutz.Height - picTrennerPflanzenschutz.Top - rtfPflanzenschutz.Left

        If ubaPflanzenschutz.AnzahlBilder > 0 Then
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderPflanzenschutz(ubaPflanzenschutz.AusgewaehltesBild).DateiName, pcbPflanzenschutz, 0, 0, False)
        End If
    End Sub

    ''' <summary>
    ''' Same layout as ResizeReiterBotanik, with the Ernte controls. The separator margin comes from
    ''' rtfLagerung.Left.
    ''' </summary>
    Private Sub ResizeReiterErnte()
        panErnteFest.Height = (Ernte.Height - (2 * panErnteFest.Top))

        'Muss hier noch checken, ob die Scrollbar überhaupt gebraucht wird, oder nicht
        If panErnteFest.Height > panErnteTexte.Height Then
            'dann brauchen wir keine ScrollBar und dementsprechend sollte die Scrollbar auch nicht sichtbar sein
            panErnteTexte.Top = 0
            vsbErnte.Visible = False
        Else
            'Dann brauchen wir eine Scrollbar und diese sollte sichtbar sein. Sie sollte auch den kompletten Platz
            'zur verfügung haben um zu scrollen
            vsbErnte.Value = 0
            panErnteTexte.Top = 0
            vsbErnte.Height = panErnteFest.Height
            vsbErnte.Visible = True
        End If


        lblErnteKeineBilder.Width = Ernte.Width - lblErnteKeineBilder.Left
        lblErnteKeineBilder.Height = Ernte.Height - lblErnteKeineBilder.Top

        ubaErnte.Top = panErnteFest.Top + panErnteFest.Height - ubaErnte.Height
        ubaErnte.Width = Ernte.Width - ubaErnte.Left - Haupttabelle.Left

        txtBildbeschreibungErnte.Top = ubaErnte.Top - txtBildbeschreibungErnte.Height - 10
        txtBildbeschreibungErnte.Width = ubaErnte.Width

        pcbErnte.Height = txtBildbeschreibungErnte.Top - pcbErnte.Top - 5
        pcbErnte.Width = ubaErnte.Width

        picTrennerErnte.Height = Ernte.Height - picTrennerErnte.Top - rtfLagerung.Left

        If ubaErnte.AnzahlBilder > 0 Then
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderErnte(ubaErnte.AusgewaehltesBild).DateiName, pcbErnte, 0, 0, False)
        End If
    End Sub

    ''' <summary>
    ''' Same layout as ResizeReiterBotanik, with the Verarbeitung controls. The separator margin
    ''' comes from rtfNutzwert.Left.
    ''' </summary>
    Private Sub ResizeReiterVerarbeitung()
        panVerarbeitungFest.Height = (Verarbeitung.Height - (2 * panVerarbeitungFest.Top))

        'Muss hier noch checken, ob die Scrollbar überhaupt gebraucht wird, oder nicht
        If panVerarbeitungFest.Height > panVerarbeitungTexte.Height Then
            'dann brauchen wir keine ScrollBar und dementsprechend sollte die Scrollbar auch nicht sichtbar sein
            panVerarbeitungTexte.Top = 0
            vsbVerarbeitung.Visible = False
        Else
            'Dann brauchen wir eine Scrollbar und diese sollte sichtbar sein. Sie sollte auch den kompletten Platz
            'zur verfügung haben um zu scrollen
            vsbVerarbeitung.Value = 0
            panVerarbeitungTexte.Top = 0
            vsbVerarbeitung.Height = panVerarbeitungFest.Height
            vsbVerarbeitung.Visible = True
        End If


        lblVerarbeitungKeineBilder.Width = Verarbeitung.Width - lblVerarbeitungKeineBilder.Left
        lblVerarbeitungKeineBilder.Height = Verarbeitung.Height - lblVerarbeitungKeineBilder.Top

        ubaVerarbeitung.Top = panVerarbeitungFest.Top + panVerarbeitungFest.Height - ubaVerarbeitung.Height
        ubaVerarbeitung.Width = Verarbeitung.Width - ubaVerarbeitung.Left - Haupttabelle.Left

        txtBildbeschreibungVerarbeitung.Top = ubaVerarbeitung.Top - txtBildbeschreibungVerarbeitung.Height - 10
        txtBildbeschreibungVerarbeitung.Width = ubaVerarbeitung.Width

        pcbVerarbeitung.Height = txtBildbeschreibungVerarbeitung.Top - pcbVerarbeitung.Top - 5
        pcbVerarbeitung.Width = ubaVerarbeitung.Width

        picTrennerVerarbeitung.Height = Verarbeitung.Height - picTrennerVerarbeitung.Top - rtfNutzwert.Left

        If ubaVerarbeitung.AnzahlBilder > 0 Then
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderVerarbeitung(ubaVerarbeitung.AusgewaehltesBild).DateiName, pcbVerarbeitung, 0, 0, False)
        End If
    End Sub

    ''' <summary>
    ''' Two text boxes share one scrolled panel, and both widths must be set and refreshed before
    ''' the panel height is taken.
    ''' </summary>
    Private Sub ResizeReiterZubereitung()
        panZubereitungFest.Width = (Zubereitung.Width - (2 * panZubereitungFest.Left))

        vsbZubereitung.Left = panZubereitungFest.Width - vsbZubereitung.Width
        panZubereitungTexte.Width = vsbZubereitung.Left - 3

        rtfInhaltsstoffe.Width = panZubereitungTexte.Width

        rtfInhaltsstoffe.SizeRefresh()

        rtfRezepte.Width = panZubereitungTexte.Width

        rtfRezepte.SizeRefresh()

        ' The panel height follows rtfRezepte alone, so rtfRezepte must stay the lowest control on
        ' the panel, or anything below it is cut off.
        panZubereitungTexte.Height = rtfRezepte.Top + rtfRezepte.Height + 3

        panZubereitungFest.Height = Zubereitung.Height - (2 * panZubereitungFest.Top)

        If panZubereitungFest.Height > panZubereitungTexte.Height Then
            'dann brauchen wir keine ScrollBar und dementsprechend sollte die Scrollbar auch nicht sichtbar sein
            panZubereitungTexte.Top = 0
            vsbZubereitung.Visible = False
        Else
            'Dann brauchen wir eine Scrollbar und diese sollte sichtbar sein. Sie sollte auch den kompletten Platz
            'zur verfügung haben um zu scrollen
            vsbZubereitung.Value = 0
            panZubereitungTexte.Top = 0
            vsbZubereitung.Height = panZubereitungFest.Height
            vsbZubereitung.Visible = True
        End If

    End Sub


    ''' <summary>
    ''' The text box's Left is used as the margin on every side. For example, with Left 6 the width
    ''' is the tab width minus 12.
    ''' </summary>
    Private Sub ResizeReiterWintergarten()
        rtfWintergarten.Height = Wintergarten.Height - rtfWintergarten.Top - rtfWintergarten.Left
        rtfWintergarten.Width = Wintergarten.Width - (2 * rtfWintergarten.Left)
    End Sub

    ''' <summary>
    ''' Same width-then-height sequence as ResizeReiterGeschichte, applied to the literature text.
    ''' </summary>
    Private Sub ResizeReiterLiteratur()
        panLiteraturFest.Width = Literatur.Width - (2 * panLiteraturFest.Left)

        vsbLiteratur.Left = panLiteraturFest.Width - vsbLiteratur.Width
        panLiteraturTexte.Width = vsbLiteratur.Left - 3

        rtfLiteratur.Width = panLiteraturTexte.Width

        rtfLiteratur.SizeRefresh()

        panLiteraturTexte.Height = rtfLiteratur.Top + rtfLiteratur.Height + 3

        panLiteraturFest.Height = Literatur.Height - (2 * panLiteraturFest.Top)

        If panLiteraturFest.Height > panLiteraturTexte.Height Then
            'dann brauchen wir keine ScrollBar und dementsprechend sollte die Scrollbar auch nicht sichtbar sein
            panLiteraturTexte.Top = 0
            vsbLiteratur.Visible = False
        Else
            'Dann brauchen wir eine Scrollbar und diese sollte sichtbar sein. Sie sollte auch den kompletten Platz
            'zur verfügung haben um zu scrollen
            vsbLiteratur.Value = 0
            panLiteraturTexte.Top = 0
            vsbLiteratur.Height = panLiteraturFest.Height
            vsbLiteratur.Visible = True
        End If
    End Sub
End Class
