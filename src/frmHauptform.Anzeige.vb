' Fills the two plant-name combo boxes from dtaPflanzen and shows the chosen plant's record on the
' form's tabs. PflanzenlistenFuellen builds both lists and their ID-to-position maps, sets
' intDBStellePflanze and intIDPflanze, and then calls PflanzeAnzeigen. PflanzeAnzeigen reads every
' text column of that row into stacked text boxes and runs one Bilder query per section to fill
' thumbnail strips and a first large picture. The BildClick handlers later read the per-section
' arrays that PflanzeAnzeigen filled, and choosing a name in the German combo sets
' intDBStellePflanze and repeats the display.
Imports System.Data.SQLite

Partial Public Class frmHauptform
    Inherits System.Windows.Forms.Form

#Region "Anzeige der Pflanze"

    ''' <summary>
    ''' Rebuilds both name lists from the intAnzahlPflanzen rows of dtaPflanzen and picks the plant
    ''' to show: with intID = 0 the first row, otherwise the row whose ID equals intID. Row numbers
    ''' passed to EinzelAnzeige are 1-based, so row i becomes combo position i - 1. If intID matches
    ''' no row, intDBStellePflanze and intIDPflanze keep their earlier values. Example: intID = 17
    ''' found in row 3 gives intDBStellePflanze = 3 and German index 2.
    ''' </summary>
    Private Sub PflanzenlistenFuellen(Optional ByVal intID As Integer = 0)
        Dim i As Integer
        Dim intPflanzenID As Integer = 0

        Dim Item As MyCboItem = CType(cboPflanzennameDeutsch.SelectedItem, MyCboItem)

        cboPflanzennameDeutsch.Items.Clear()
        If intAnzahlPflanzen > 0 Then
            For i = 1 To intAnzahlPflanzen
                intPflanzenID = CInt(EinzelAnzeige(i, "ID", dtaPflanzen))
                cboPflanzennameDeutsch.Items.Add(New MyCboItem(EinzelAnzeige(i, "dName", dtaPflanzen), intPflanzenID, ""))
                ' Maps the plant ID to its zero-based position in the German list.
                ZuordnungCBODeutsch.Add(intPflanzenID, i - 1)
                If intID = 0 Then
                    ' With no requested ID only row 1 is recorded, which selects the first plant.
                    If i = 1 Then
                        intDBStellePflanze = 1
                        intIDPflanze = intPflanzenID
                    End If
                Else
                    ' A match records the row position and ID, but the loop keeps scanning, so
                    ' with a duplicate ID the last matching row wins.
                    If CInt(EinzelAnzeige(i, "ID", dtaPflanzen)) = intID Then
                        intDBStellePflanze = i
                        intIDPflanze = intID
                    End If
                End If
            Next
        End If

        cboPflanzennameBotanisch.Items.Clear()
        If intAnzahlPflanzen > 0 Then
            For i = 1 To intAnzahlPflanzen
                cboPflanzennameBotanisch.Items.Add(New MyCboItem(EinzelAnzeige(i, "wName", dtaPflanzen), CInt(EinzelAnzeige(i, "ID", dtaPflanzen)), ""))
            Next
            ' The second pass reads the items back from the botanical combo, so each ID is mapped
            ' to the position its item actually holds in that list.
            For i = 0 To intAnzahlPflanzen - 1

                Item = CType(cboPflanzennameBotanisch.Items(i), MyCboItem)
                ZuordnungCBOBotanisch.Add(Item.ItemIntData, i)

            Next
        End If

        ' German positions equal the row number minus one, while the botanical position is looked
        ' up by ID through ZuordnungCBOBotanisch.
        cboPflanzennameDeutsch.SelectedIndex = intDBStellePflanze - 1
        cboPflanzennameBotanisch.SelectedIndex = ZuordnungCBOBotanisch.StelleFromID(intIDPflanze)

        ' The change handler below acts only while the German combo has focus, so the display is
        ' requested explicitly here.
        PflanzeAnzeigen()
    End Sub

    ''' <summary>
    ''' Shows the plant at row intDBStellePflanze of dtaPflanzen. It first clears every section's
    ''' strip, large picture and caption, then fills and lays out the rich-text boxes, then runs one
    ''' Bilder query per section. RubrikID 0 goes to Botanik, 2 to Öko, 3 to Anbau, 4 to
    ''' Pflanzenschutz, 5 to Ernte and 6 to Verarbeitung. After it returns, dtaBilder and msdDA01
    ''' hold the RubrikID 6 query.
    ''' </summary>
    Private Sub PflanzeAnzeigen()
        Dim SQLcmd As SQLiteCommand
        Dim strSql As String
        Dim i As Integer
        Dim intRecNumber As Integer = 0
        Dim intPflanzenID As Integer = 0
        Dim x As Integer

        ' The wait cursor covers the text layout and all six picture queries and is reset at the
        ' end.
        Cursor.Current = Cursors.WaitCursor
        '' Abrufen der Texte
        lblBotanikKeineBilder.Visible = False
        ' Each section starts hidden and empty, so a plant without pictures does not show the
        ' previous plant's thumbnails; a section's 'keine Bilder' label is turned on later when
        ' its query returns no rows.
        ubaBotanik.Visible = False
        ubaBotanik.Clear()

        pcbBotanik.Image = Nothing
        pcbBotanik.Enabled = False
        txtBildbeschreibungBotanik.Text = ""

        lblGeschichteKeineBilder.Visible = False
        ubaGeschichte.Visible = False
        ubaGeschichte.Clear()
        pcbGeschichte.Image = Nothing
        pcbGeschichte.Enabled = False
        txtBildbeschreibungGeschichte.Text = ""

        lblÖkoKeineBilder.Visible = False
        ubaÖko.Visible = False
        ubaÖko.Clear()
        pcbÖko.Image = Nothing
        pcbÖko.Enabled = False
        txtBildbeschreibungÖko.Text = ""

        lblAnbauKeineBilder.Visible = False
        ubaAnbau.Visible = False
        ubaAnbau.Clear()
        pcbAnbau.Image = Nothing
        pcbAnbau.Enabled = False
        txtBildbeschreibungAnbau.Text = ""

        lblPSKeineBilder.Visible = False
        ubaPflanzenschutz.Visible = False
        ubaPflanzenschutz.Clear()
        pcbPflanzenschutz.Image = Nothing
        pcbPflanzenschutz.Enabled = False
        txtBildbeschreibungPflanzenschutz.Text = ""

        lblErnteKeineBilder.Visible = False
        ubaErnte.Visible = False
        ubaErnte.Clear()
        pcbErnte.Image = Nothing
        pcbErnte.Enabled = False
        txtBildbeschreibungErnte.Text = ""

        lblVerarbeitungKeineBilder.Visible = False
        ubaVerarbeitung.Visible = False
        ubaVerarbeitung.Clear()
        pcbVerarbeitung.Image = Nothing
        pcbVerarbeitung.Enabled = False
        txtBildbeschreibungVerarbeitung.Text = ""

        ' Lets the form repaint the cleared state before the slower text and picture loading.
        Application.DoEvents()

        '------------------------ Familie, Verwandte, Botanik
        rtfFamilie.AutoSize = True
        ' AutoSize is switched on before the text is set and Height is read only afterwards, so
        ' each following Top is computed from the box's height for the new text.
        rtfFamilie.TagText = EinzelAnzeige(intDBStellePflanze, "Familie", dtaPflanzen).Trim
        ' Layout rule used for every stacked section: heading Top = previous box bottom + 19, box
        ' Top = heading bottom + 6, panel Height = last box bottom + 3. Example: rtfFamilie at Top
        ' 8 with Height 40 puts lblVerwandte at 67; a heading Height of 13 then puts rtfVerwandte
        ' at 86.
        lblVerwandte.Top = rtfFamilie.Top + rtfFamilie.Height + 19
        rtfVerwandte.Top = lblVerwandte.Top + lblVerwandte.Height + 6
        rtfVerwandte.AutoSize = True
        rtfVerwandte.TagText = EinzelAnzeige(intDBStellePflanze, "Verwandte", dtaPflanzen).Trim
        lblBotanik.Top = rtfVerwandte.Top + rtfVerwandte.Height + 19
        rtfBotanik.Top = lblBotanik.Top + lblBotanik.Height + 6
        rtfBotanik.AutoSize = True
        rtfBotanik.TagText = EinzelAnzeige(intDBStellePflanze, "Botanik", dtaPflanzen).Trim
        ' The panel is sized to end 3 pixels below its last box, so it grows or shrinks with the
        ' text before ResizeReiter runs.
        panBotanikTexte.Height = rtfBotanik.Top + rtfBotanik.Height + 3
        txtBildbeschreibungBotanik.Text = ""

        '------------------------ Geschichte
        rtfGeschichte.AutoSize = True
        rtfGeschichte.TagText = EinzelAnzeige(intDBStellePflanze, "Geschichte", dtaPflanzen).Trim
        panGeschichteTexte.Height = rtfGeschichte.Top + rtfGeschichte.Height + 3
        txtBildbeschreibungGeschichte.Text = ""

        '------------------------ Ökophysiologie
        rtfHerkunft.AutoSize = True
        rtfHerkunft.TagText = EinzelAnzeige(intDBStellePflanze, "Herkunft", dtaPflanzen).Trim
        lblAnbauländer.Top = rtfHerkunft.Top + rtfHerkunft.Height + 19
        rtfAnbauländer.Top = lblAnbauländer.Top + lblAnbauländer.Height + 6
        rtfAnbauländer.AutoSize = True
        rtfAnbauländer.TagText = EinzelAnzeige(intDBStellePflanze, "Anbauländer", dtaPflanzen).Trim
        lblÖko.Top = rtfAnbauländer.Top + rtfAnbauländer.Height + 19
        rtfÖko.Top = lblÖko.Top + lblÖko.Height + 6
        rtfÖko.AutoSize = True
        rtfÖko.TagText = EinzelAnzeige(intDBStellePflanze, "Ökophysiologie", dtaPflanzen).Trim
        panÖkoTexte.Height = rtfÖko.Top + rtfÖko.Height + 3
        txtBildbeschreibungÖko.Text = ""

        '------------------------ Anbau
        rtbVermehrung.AutoSize = True
        rtbVermehrung.TagText = EinzelAnzeige(intDBStellePflanze, "Vermehrung", dtaPflanzen).Trim
        lblDüngung.Top = rtbVermehrung.Top + rtbVermehrung.Height + 19
        rtbDüngung.Top = lblDüngung.Top + lblDüngung.Height + 6
        rtbDüngung.AutoSize = True
        rtbDüngung.TagText = EinzelAnzeige(intDBStellePflanze, "Düngung", dtaPflanzen).Trim
        lblPflege.Top = rtbDüngung.Top + rtbDüngung.Height + 19
        rtbPflege.Top = lblPflege.Top + lblPflege.Height + 6
        rtbPflege.AutoSize = True
        rtbPflege.TagText = EinzelAnzeige(intDBStellePflanze, "Pflege", dtaPflanzen).Trim
        panAnbauTexte.Height = rtbPflege.Top + rtbPflege.Height + 3
        txtBildbeschreibungAnbau.Text = ""

        '------------------------ Pflanzenschutz
        rtfPflanzenschutz.AutoSize = True
        ' The Pflanzenschutz box shows the Krankheiten column.
        rtfPflanzenschutz.TagText = EinzelAnzeige(intDBStellePflanze, "Krankheiten", dtaPflanzen).Trim
        panPSTexte.Height = rtfPflanzenschutz.Top + rtfPflanzenschutz.Height + 3
        txtBildbeschreibungPflanzenschutz.Text = ""

        '------------------------ Ernte

        rtfErnte.AutoSize = True
        rtfErnte.TagText = EinzelAnzeige(intDBStellePflanze, "Ernte", dtaPflanzen).Trim
        lblLagerungTransport.Top = rtfErnte.Top + rtfErnte.Height + 19
        rtfLagerung.Top = lblLagerungTransport.Top + lblLagerungTransport.Height + 6
        rtfLagerung.AutoSize = True
        rtfLagerung.TagText = EinzelAnzeige(intDBStellePflanze, "Transport/Lagerung", dtaPflanzen).Trim
        panErnteTexte.Height = rtfLagerung.Top + rtfLagerung.Height + 3
        txtBildbeschreibungErnte.Text = ""

        '------------------------ Verarbeitung
        rtfVerwendung.AutoSize = True
        ' The Verwendung box shows the Produkte column.
        rtfVerwendung.TagText = EinzelAnzeige(intDBStellePflanze, "Produkte", dtaPflanzen).Trim
        lblNutzwert.Top = rtfVerwendung.Top + rtfVerwendung.Height + 19
        rtfNutzwert.Top = lblNutzwert.Top + lblNutzwert.Height + 6
        rtfNutzwert.AutoSize = True
        rtfNutzwert.TagText = EinzelAnzeige(intDBStellePflanze, "Nutzwert", dtaPflanzen).Trim
        panVerarbeitungTexte.Height = rtfNutzwert.Top + rtfNutzwert.Height + 3
        txtBildbeschreibungVerarbeitung.Text = ""

        '------------------------ Zubereitung
        rtfInhaltsstoffe.AutoSize = True
        rtfInhaltsstoffe.TagText = EinzelAnzeige(intDBStellePflanze, "Inhaltsstoffe", dtaPflanzen)
        lblRezepte.Top = rtfInhaltsstoffe.Top + rtfInhaltsstoffe.Height + 19
        rtfRezepte.Top = lblRezepte.Top + lblRezepte.Height + 6
        rtfRezepte.AutoSize = True
        ' The Rezepte box gets fixed text rather than a column of the plant row.
        rtfRezepte.TagText = "Rezepte finden Sie im Internet unter http://rezeptewiki.example. Dort können Sie sich die Rezepte anderer TropiNa-Nutzer ansehen und eigene Rezepte einstellen."
        panZubereitungTexte.Height = rtfRezepte.Top + rtfRezepte.Height + 3

        '------------------------ Wintergarten
        rtfWintergarten.TagText = EinzelAnzeige(intDBStellePflanze, "Wintergarten", dtaPflanzen)

        '------------------------ Literatur
        rtfLiteratur.AutoSize = True
        rtfLiteratur.TagText = EinzelAnzeige(intDBStellePflanze, "Literatur", dtaPflanzen)
        panLiteraturTexte.Height = rtfLiteratur.Top + rtfLiteratur.Height + 3

        ' Runs after all panel heights are set, and DoEvents lets the texts appear before the
        ' picture queries start.
        ResizeReiter()
        Application.DoEvents()

        '' Bilder auslesen
        intPflanzenID = CInt(EinzelAnzeige(intDBStellePflanze, "ID", dtaPflanzen))
        ' Picture rows are selected by plant ID and section number and ordered by Sortierung,
        ' which fixes the thumbnail order and which picture is shown first.
        strSql = "Select * From Bilder Where PflanzenID = '" & intPflanzenID & "' And RubrikID = '0' Order by Sortierung"
        SQLcmd = SQLconnect.CreateCommand
        SQLcmd.CommandText = strSql
        msdDA01 = New SQLiteDataAdapter(SQLcmd)

        dtaBilder = New DataTable("Bilder")
        ' A new DataTable per query keeps one section's rows from mixing with the previous one;
        ' the command is disposed once Fill has run, while the adapter stays in msdDA01.
        msdDA01.Fill(dtaBilder)
        SQLcmd.Dispose()
        intRecNumber = dtaBilder.Rows.Count

        ' ReDim to intRecNumber gives slots 0 to intRecNumber; slot 0 stays unused and picture k
        ' of the query sits at index k, matching the 1-based row numbers given to EinzelAnzeige.
        ' With zero rows the array has only slot 0.
        ReDim BilderBotanik(intRecNumber)
        If intRecNumber <> 0 Then
            For i = 1 To intRecNumber
                BilderBotanik(i).DateiName = EinzelAnzeige(i, "Bilder", dtaBilder)
                ' The preview name drops the last four characters, which assumes a dot plus
                ' three-letter extension; each file name must be longer than four characters, or
                ' Substring throws here or on the next line.
                Dim strVorschau As String = BilderBotanik(i).DateiName.Substring(0, BilderBotanik(i).DateiName.Length - 4)
                Dim intAsciWert As Integer
                intAsciWert = Asc(strVorschau.Substring(0, 1))
                ' ASCII 48 to 57 are the digits 0 to 9, so a name starting with a digit gets a
                ' leading underscore. Example: '3 rote Blüte.jpg' becomes '3 rote Blüte', then '_3
                ' rote Blüte', and after Ersetze swaps spaces for underscores '_3_rote_Blüte'.
                If intAsciWert > 47 And intAsciWert < 58 Then
                    strVorschau = "_" & strVorschau
                End If
                strVorschau = Ersetze(strVorschau, " ", "_")
                BilderBotanik(i).DateiVorschauName = strVorschau
                BilderBotanik(i).Beschreibung = EinzelAnzeige(i, "Bildbeschreibung", dtaBilder)
            Next
        End If
        ' Thumbnails are added in query order and then shown in one ShowImages call; each full
        ' path is the program folder plus gpics plus the stored file name.
        For x = 1 To intRecNumber
            Dim strBildPfad As String = strProgrammPfad & "\gpics\" & BilderBotanik(x).DateiName
            ubaBotanik.Add(strBildPfad, BilderBotanik(x).DateiVorschauName)
        Next
        ubaBotanik.ShowImages()

        ' With pictures, the first one is loaded into the large picture box with its caption and
        ' the box is enabled; without any, the 'keine Bilder' label becomes visible instead.
        If intRecNumber > 0 Then
            ubaBotanik.Visible = True

            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderBotanik(1).DateiName, pcbBotanik, 0, 0, False)
            txtBildbeschreibungBotanik.Text = BilderBotanik(1).Beschreibung
            pcbBotanik.Enabled = True
        Else
            lblBotanikKeineBilder.Visible = True
        End If

        ' Same steps as the Botanik block, for RubrikID 2, filling BilderÖkophysiologie and the
        ' Öko controls.
        strSql = "Select * From Bilder Where PflanzenID = '" & intPflanzenID & "' And RubrikID = '2' Order by Sortierung"
        SQLcmd = SQLconnect.CreateCommand
        SQLcmd.CommandText = strSql
        msdDA01 = New SQLiteDataAdapter(SQLcmd)

        dtaBilder = New DataTable("Bilder")
        msdDA01.Fill(dtaBilder)
        SQLcmd.Dispose()
        intRecNumber = dtaBilder.Rows.Count

        ReDim BilderÖkophysiologie(intRecNumber)
        If intRecNumber <> 0 Then
            For i = 1 To intRecNumber
                BilderÖkophysiologie(i).DateiName = EinzelAnzeige(i, "Bilder", dtaBilder)
                Dim strVorschau As String = BilderÖkophysiologie(i).DateiName.Substring(0, BilderÖkophysiologie(i).DateiName.Length - 4)
                Dim intAsciWert As Integer
                intAsciWert = Asc(strVorschau.Substring(0, 1))
                If intAsciWert > 47 And intAsciWert < 58 Then
                    strVorschau = "_" & strVorschau
                End If
                strVorschau = Ersetze(strVorschau, " ", "_")
                BilderÖkophysiologie(i).DateiVorschauName = strVorschau
                BilderÖkophysiologie(i).Beschreibung = EinzelAnzeige(i, "Bildbeschreibung", dtaBilder)
            Next
        End If
        For x = 1 To intRecNumber
            Dim strBildPfad As String = strProgrammPfad & "\gpics\" & BilderÖkophysiologie(x).DateiName
            ubaÖko.Add(strBildPfad, BilderÖkophysiologie(x).DateiVorschauName)
        Next
        ubaÖko.ShowImages()

        If intRecNumber > 0 Then
            ubaÖko.Visible = True
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderÖkophysiologie(1).DateiName, pcbÖko, 0, 0, False)
            txtBildbeschreibungÖko.Text = BilderÖkophysiologie(1).Beschreibung
            pcbÖko.Enabled = True
        Else
            lblÖkoKeineBilder.Visible = True
        End If

        ' RubrikID 3 fills BilderAnbau and the Anbau controls in the same way.
        strSql = "Select * From Bilder Where PflanzenID = '" & intPflanzenID & "' And RubrikID = '3' Order by Sortierung"
        SQLcmd = SQLconnect.CreateCommand
        SQLcmd.CommandText = strSql
        msdDA01 = New SQLiteDataAdapter(SQLcmd)

        dtaBilder = New DataTable("Bilder")
        msdDA01.Fill(dtaBilder)
        SQLcmd.Dispose()
        intRecNumber = dtaBilder.Rows.Count

        ReDim BilderAnbau(intRecNumber)
        If intRecNumber <> 0 Then
            For i = 1 To intRecNumber
                BilderAnbau(i).DateiName = EinzelAnzeige(i, "Bilder", dtaBilder)
                Dim strVorschau As String = BilderAnbau(i).DateiName.Substring(0, BilderAnbau(i).DateiName.Length - 4)
                Dim intAsciWert As Integer
                intAsciWert = Asc(strVorschau.Substring(0, 1))
                If intAsciWert > 47 And intAsciWert < 58 Then
                    strVorschau = "_" & strVorschau
                End If
                strVorschau = Ersetze(strVorschau, " ", "_")
                BilderAnbau(i).DateiVorschauName = strVorschau
                BilderAnbau(i).Beschreibung = EinzelAnzeige(i, "Bildbeschreibung", dtaBilder)
            Next
        End If
        For x = 1 To intRecNumber
            Dim strBildPfad As String = strProgrammPfad & "\gpics\" & BilderAnbau(x).DateiName
            ubaAnbau.Add(strBildPfad, BilderAnbau(x).DateiVorschauName)
        Next
        ubaAnbau.ShowImages()

        If intRecNumber > 0 Then
            ubaAnbau.Visible = True
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderAnbau(1).DateiName, pcbAnbau, 0, 0, False)
            txtBildbeschreibungAnbau.Text = BilderAnbau(1).Beschreibung
            pcbAnbau.Enabled = True
        Else
            lblAnbauKeineBilder.Visible = True
        End If

        ' RubrikID 4 fills BilderPflanzenschutz and the Pflanzenschutz controls.
        strSql = "Select * From Bilder Where PflanzenID = '" & intPflanzenID & "' And RubrikID = '4' Order by Sortierung"
        SQLcmd = SQLconnect.CreateCommand
        SQLcmd.CommandText = strSql
        msdDA01 = New SQLiteDataAdapter(SQLcmd)

        dtaBilder = New DataTable("Bilder")
        msdDA01.Fill(dtaBilder)
        SQLcmd.Dispose()
        intRecNumber = dtaBilder.Rows.Count

        ReDim BilderPflanzenschutz(intRecNumber)
        If intRecNumber <> 0 Then
            For i = 1 To intRecNumber
                BilderPflanzenschutz(i).DateiName = EinzelAnzeige(i, "Bilder", dtaBilder)
                Dim strVorschau As String = BilderPflanzenschutz(i).DateiName.Substring(0, BilderPflanzenschutz(i).DateiName.Length - 4)
                Dim intAsciWert As Integer
                intAsciWert = Asc(strVorschau.Substring(0, 1))
                If intAsciWert > 47 And intAsciWert < 58 Then
                    strVorschau = "_" & strVorschau
                End If
                strVorschau = Ersetze(strVorschau, " ", "_")
                BilderPflanzenschutz(i).DateiVorschauName = strVorschau
                BilderPflanzenschutz(i).Beschreibung = EinzelAnzeige(i, "Bildbeschreibung", dtaBilder)
            Next
        End If
        For x = 1 To intRecNumber
            Dim strBildPfad As String = strProgrammPfad & "\gpics\" & BilderPflanzenschutz(x).DateiName
            ubaPflanzenschutz.Add(strBildPfad, BilderPflanzenschutz(x).DateiVorschauName)
        Next
        ubaPflanzenschutz.ShowImages()

        If intRecNumber > 0 Then
            ubaPflanzenschutz.Visible = True
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderPflanzenschutz(1).DateiName, pcbPflanzenschutz, 0, 0, False)
            txtBildbeschreibungPflanzenschutz.Text = BilderPflanzenschutz(1).Beschreibung
            pcbPflanzenschutz.Enabled = True
        Else
            lblPSKeineBilder.Visible = True
        End If

        ' RubrikID 5 fills BilderErnte and the Ernte controls.
        strSql = "Select * From Bilder Where PflanzenID = '" & intPflanzenID & "' And RubrikID = '5' Order by Sortierung"
        SQLcmd = SQLconnect.CreateCommand
        SQLcmd.CommandText = strSql
        msdDA01 = New SQLiteDataAdapter(SQLcmd)

        dtaBilder = New DataTable("Bilder")
        msdDA01.Fill(dtaBilder)
        SQLcmd.Dispose()
        intRecNumber = dtaBilder.Rows.Count

        ReDim BilderErnte(intRecNumber)
        If intRecNumber <> 0 Then
            For i = 1 To intRecNumber
                BilderErnte(i).DateiName = EinzelAnzeige(i, "Bilder", dtaBilder)
                Dim strVorschau As String = BilderErnte(i).DateiName.Substring(0, BilderErnte(i).DateiName.Length - 4)
                Dim intAsciWert As Integer
                intAsciWert = Asc(strVorschau.Substring(0, 1))
                If intAsciWert > 47 And intAsciWert < 58 Then
                    strVorschau = "_" & strVorschau
                End If
                strVorschau = Ersetze(strVorschau, " ", "_")
                BilderErnte(i).DateiVorschauName = strVorschau
                BilderErnte(i).Beschreibung = EinzelAnzeige(i, "Bildbeschreibung", dtaBilder)
            Next
        End If
        For x = 1 To intRecNumber
            Dim strBildPfad As String = strProgrammPfad & "\gpics\" & BilderErnte(x).DateiName
            ubaErnte.Add(strBildPfad, BilderErnte(x).DateiVorschauName)
        Next
        ubaErnte.ShowImages()

        If intRecNumber > 0 Then
            ubaErnte.Visible = True
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderErnte(1).DateiName, pcbErnte, 0, 0, False)
            txtBildbeschreibungErnte.Text = BilderErnte(1).Beschreibung
            pcbErnte.Enabled = True
        Else
            lblErnteKeineBilder.Visible = True
        End If

        ' RubrikID 6 fills BilderVerarbeitung; as the last query, its rows stay in dtaBilder after
        ' the method returns.
        strSql = "Select * From Bilder Where PflanzenID = '" & intPflanzenID & "' And RubrikID = '6' Order by Sortierung"
        SQLcmd = SQLconnect.CreateCommand
        SQLcmd.CommandText = strSql
        msdDA01 = New SQLiteDataAdapter(SQLcmd)

        dtaBilder = New DataTable("Bilder")
        msdDA01.Fill(dtaBilder)
        SQLcmd.Dispose()
        intRecNumber = dtaBilder.Rows.Count

        ReDim BilderVerarbeitung(intRecNumber)
        If intRecNumber <> 0 Then
            For i = 1 To intRecNumber
                BilderVerarbeitung(i).DateiName = EinzelAnzeige(i, "Bilder", dtaBilder)
                Dim strVorschau As String = BilderVerarbeitung(i).DateiName.Substring(0, BilderVerarbeitung(i).DateiName.Length - 4)
                Dim intAsciWert As Integer
                intAsciWert = Asc(strVorschau.Substring(0, 1))
                If intAsciWert > 47 And intAsciWert < 58 Then
                    strVorschau = "_" & strVorschau
                End If
                strVorschau = Ersetze(strVorschau, " ", "_")
                BilderVerarbeitung(i).DateiVorschauName = strVorschau
                BilderVerarbeitung(i).Beschreibung = EinzelAnzeige(i, "Bildbeschreibung", dtaBilder)
            Next
        End If
        For x = 1 To intRecNumber
            Dim strBildPfad As String = strProgrammPfad & "\gpics\" & BilderVerarbeitung(x).DateiName
            ubaVerarbeitung.Add(strBildPfad, BilderVerarbeitung(x).DateiVorschauName)
        Next
        ubaVerarbeitung.ShowImages()

        If intRecNumber > 0 Then
            ubaVerarbeitung.Visible = True
            LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderVerarbeitung(1).DateiName, pcbVerarbeitung, 0, 0, False)
            txtBildbeschreibungVerarbeitung.Text = BilderVerarbeitung(1).Beschreibung
            pcbVerarbeitung.Enabled = True
        Else
            lblVerarbeitungKeineBilder.Visible = True
        End If

        Cursor.Current = Cursors.Default

        ' Lets the last strip and picture paint before control returns to the caller.
        Application.DoEvents()

    End Sub


    ''' <summary>
    ''' Shows the clicked thumbnail's caption and large picture. intNummer is used directly as the
    ''' array index, so it has to follow the fill loop's numbering, where picture k sits at index k
    ''' and slot 0 is empty.
    ''' </summary>
    Private Sub ubaBotanik_BildClick(ByVal intNummer As Integer) Handles ubaBotanik.BildClick
        txtBildbeschreibungBotanik.Text = BilderBotanik(intNummer).Beschreibung
        LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderBotanik(intNummer).DateiName, pcbBotanik, 0, 0, False)
    End Sub

    Private Sub ubaGeschichte_BildClick(ByVal intNummer As Integer) Handles ubaGeschichte.BildClick

    End Sub

    ''' <summary>
    ''' Same as the Botanik handler, reading BilderAnbau from the RubrikID 3 query.
    ''' </summary>
    Private Sub ubaAnbau_BildClick(ByVal intNummer As Integer) Handles ubaAnbau.BildClick
        txtBildbeschreibungAnbau.Text = BilderAnbau(intNummer).Beschreibung
        LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderAnbau(intNummer).DateiName, pcbAnbau, 0, 0, False)
    End Sub

    ''' <summary>
    ''' Same as the Botanik handler, reading BilderÖkophysiologie from the RubrikID 2 query.
    ''' </summary>
    Private Sub ubaÖko_BildClick(ByVal intNummer As Integer) Handles ubaÖko.BildClick
        txtBildbeschreibungÖko.Text = BilderÖkophysiologie(intNummer).Beschreibung
        LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderÖkophysiologie(intNummer).DateiName, pcbÖko, 0, 0, False)
    End Sub

    ''' <summary>
    ''' Same as the Botanik handler, reading BilderPflanzenschutz from the RubrikID 4 query.
    ''' </summary>
    Private Sub ubaPflanzenschutz_BildClick(ByVal intNummer As Integer) Handles ubaPflanzenschutz.BildClick
        txtBildbeschreibungPflanzenschutz.Text = BilderPflanzenschutz(intNummer).Beschreibung
        LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderPflanzenschutz(intNummer).DateiName, pcbPflanzenschutz, 0, 0, False)
    End Sub

    ''' <summary>
    ''' Same as the Botanik handler, reading BilderErnte from the RubrikID 5 query.
    ''' </summary>
    Private Sub ubaErnte_BildClick(ByVal intNummer As Integer) Handles ubaErnte.BildClick
        txtBildbeschreibungErnte.Text = BilderErnte(intNummer).Beschreibung
        LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderErnte(intNummer).DateiName, pcbErnte, 0, 0, False)
    End Sub

    ''' <summary>
    ''' Same as the Botanik handler, reading BilderVerarbeitung from the RubrikID 6 query.
    ''' </summary>
    Private Sub ubaVerarbeitung_BildClick(ByVal intNummer As Integer) Handles ubaVerarbeitung.BildClick
        txtBildbeschreibungVerarbeitung.Text = BilderVerarbeitung(intNummer).Beschreibung
        LadeBildInPicturebox(strProgrammPfad & "\gpics\" & BilderVerarbeitung(intNummer).DateiName, pcbVerarbeitung, 0, 0, False)
    End Sub

    Private Sub ubaZubereitung_BildClick(ByVal intNummer As Integer)

    End Sub

    Private Sub ubaWintergarten_BildClick(ByVal intNummer As Integer)

    End Sub

    Private Sub ubaLiteratur_BildClick(ByVal intNummer As Integer)

    End Sub

    ''' <summary>
    ''' Reapplies ResizeReiter whenever the visible tab changes, the same call PflanzeAnzeigen makes
    ''' after sizing the text panels.
    ''' </summary>
    Private Sub Haupttabelle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Haupttabelle.SelectedIndexChanged
        ResizeReiter()
    End Sub

    ''' <summary>
    ''' Reacts only while the German combo has focus, so index changes made in code, such as in
    ''' PflanzenlistenFuellen, do not redisplay. The botanical combo is moved to the same plant by
    ''' ID, and the zero-based index plus one gives the 1-based row for PflanzeAnzeigen; for
    ''' example, index 4 shows row 5.
    ''' </summary>
    Private Sub cboPflanzennameDeutsch_Echter_SelectedIndexChanged(intIndex As Integer, blnEchterKlick As Boolean) Handles cboPflanzennameDeutsch.Echter_SelectedIndexChanged
        Dim Item As MyCboItem = CType(cboPflanzennameDeutsch.SelectedItem, MyCboItem)

        If cboPflanzennameDeutsch.Focused Then
            cboPflanzennameBotanisch.SelectedIndex = ZuordnungCBOBotanisch.StelleFromID(Item.ItemIntData)
            intDBStellePflanze = cboPflanzennameDeutsch.SelectedIndex + 1
            PflanzeAnzeigen()
        End If
    End Sub
#End Region


End Class
