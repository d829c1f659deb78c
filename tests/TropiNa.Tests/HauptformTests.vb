''' <summary>
''' UI tests that drive the main form the way a user would and check that its views stay in step.
''' Each test calls Starten and then works on the global Hauptform. PflanzeWaehlen and Tippen first
''' give a combo box focus, then change its selection or simulate a keystroke, and pump the message
''' queue so the form's handlers finish before the asserts run. The expected values rest on the test
''' data: the German list holds Kakao at index 0 and Mango at index 1, Theobroma cacao sits at index
''' 1 of the botanical list, and Mango has three images while Kakao has none.
''' </summary>
Public Class HauptformTests

    Private Sub PflanzeWaehlen(ByVal cbo As CboAuto, ByVal intIndex As Integer)
        ' wie ein Benutzer: Liste im Fokus, dann Eintrag wählen
        cbo.Focus()
        Warten(Function() cbo.Focused)
        cbo.SelectedIndex = intIndex
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub PflanzeWaehlen_BotanischUndDeutschZeigenDieselbePflanze()
        Starten()
        With Hauptform
            ' deutsche und botanische Liste haben verschiedene Reihenfolgen
            PflanzeWaehlen(.cboPflanzennameDeutsch, 0)
            ' Selecting index 0 first makes the switch to 1 a real change, because setting
            ' SelectedIndex to its current value raises no SelectedIndexChanged.
            PflanzeWaehlen(.cboPflanzennameDeutsch, 1)
            Assert.Equal("Mangifera indica", .cboPflanzennameBotanisch.Text)
            Assert.Equal("Sumachgewächse (Anacardiaceae)", .rtfFamilie.Text)

            PflanzeWaehlen(.cboPflanzennameBotanisch, 1)
            Assert.Equal("Kakao", .cboPflanzennameDeutsch.Text)
            Assert.Equal("Malvengewächse (Malvaceae)", .rtfFamilie.Text)
        End With
    End Sub

    Private Sub Tippen(ByVal cbo As CboAuto, ByVal strTaste As String)
        ' wie die Tastatur: Liste im Fokus, Text markiert, KeyDown, KeyPress,
        ' dann ersetzt das Zeichen die Markierung
        cbo.Focus()
        Warten(Function() cbo.Focused)
        cbo.SelectAll()
        Dim Taste As New KeyPressEventArgs(CChar(strTaste))
        ' OnKeyDown and OnKeyPress are protected members of Control, so they are called through
        ' reflection. The key code comes from the upper-case letter: for example "m" gives
        ' Asc("M") = 77, which is Keys.M.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cbo, {New KeyEventArgs(Asc(UCase(strTaste)))})
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cbo, {Taste})
        ' The character is read from the event args after the handlers ran, so a handler that
        ' changes KeyChar changes what gets typed. SelectAll above makes it replace the whole
        ' text.
        cbo.SelectedText = Taste.KeyChar
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Tippen_ErgaenztNamenUndZeigtPflanze()
        Starten()
        With Hauptform
            Tippen(.cboPflanzennameDeutsch, "m")
            ' The single letter "m" is completed to the full German name, and the botanical name
            ' and the family follow it.
            Assert.Equal("Mango", .cboPflanzennameDeutsch.Text)
            Assert.Equal("Mangifera indica", .cboPflanzennameBotanisch.Text)
            Assert.Equal("Sumachgewächse (Anacardiaceae)", .rtfFamilie.Text)

            Tippen(.cboPflanzennameBotanisch, "t")
            Assert.Equal("Kakao", .cboPflanzennameDeutsch.Text)
            Assert.Equal("Malvengewächse (Malvaceae)", .rtfFamilie.Text)

            ' kein Name beginnt mit X: die Pflanze bleibt
            Tippen(.cboPflanzennameDeutsch, "x")
            Assert.Equal("Theobroma cacao", .cboPflanzennameBotanisch.Text)
            Assert.Equal("Malvengewächse (Malvaceae)", .rtfFamilie.Text)
        End With
    End Sub

    <Fact>
    Public Sub Texte_LandenInIhrenReitern()
        Starten()
        With Hauptform
            PflanzeWaehlen(.cboPflanzennameDeutsch, 0)
            Dim Felder As New Dictionary(Of String, RichTextBox) From {
                {"Familie", .rtfFamilie}, {"Verwandte", .rtfVerwandte}, {"Botanik", .rtfBotanik},
                {"Geschichte", .rtfGeschichte}, {"Herkunft", .rtfHerkunft}, {"Anbauländer", .rtfAnbauländer},
                {"Ökophysiologie", .rtfÖko}, {"Vermehrung", .rtbVermehrung}, {"Düngung", .rtbDüngung},
                {"Pflege", .rtbPflege}, {"Krankheiten", .rtfPflanzenschutz}, {"Ernte", .rtfErnte},
                {"Transport/Lagerung", .rtfLagerung}, {"Produkte", .rtfVerwendung}, {"Nutzwert", .rtfNutzwert},
                {"Inhaltsstoffe", .rtfInhaltsstoffe}, {"Wintergarten", .rtfWintergarten}, {"Literatur", .rtfLiteratur}}
            For Each Feld In Felder
                ' Column names are quoted with double quotes because names such as Anbauländer or
                ' Transport/Lagerung are not plain identifiers. Index 0 is Kakao, so every field
                ' must match Kakao's row.
                Assert.Equal(func_sql_one_res("Select """ & Feld.Key & """ From Pflanzen Where dName = 'Kakao'"), Feld.Value.Text)
            Next
        End With
    End Sub

    <Fact>
    Public Sub Galerie_ZeigtBilderNachSortierung()
        Starten()
        With Hauptform
            PflanzeWaehlen(.cboPflanzennameDeutsch, 0)
            Assert.True(.lblBotanikKeineBilder.Visible)
            Assert.Equal(0, .ubaBotanik.AnzahlBilder)

            PflanzeWaehlen(.cboPflanzennameDeutsch, 1)
            Assert.False(.lblBotanikKeineBilder.Visible)
            Assert.Equal(3, .ubaBotanik.AnzahlBilder)
            Assert.Equal(3, .ubaBotanik.picBilderLeiste.Controls.OfType(Of PictureBoxIndex).Count)
            Assert.Equal("Der Baum", .txtBildbeschreibungBotanik.Text)
            ' The test images differ in shape, 40x20 against 20x40, so the size shows which image
            ' is being displayed.
            Assert.Equal(New Size(40, 20), .pcbBotanik.Image.Size)

            ' Pfeile: nicht vor das erste und nicht hinter das letzte Bild
            Klicken(.ubaBotanik.picNaviZurueck)
            ' Numbering starts at 1. After this, two more Vor clicks from image 2 stop at 3.
            Assert.Equal(1, .ubaBotanik.AusgewaehltesBild)
            Klicken(.ubaBotanik.picNaviVor)
            Assert.Equal("Die Blüte", .txtBildbeschreibungBotanik.Text)
            Assert.Equal(New Size(20, 40), .pcbBotanik.Image.Size)
            Klicken(.ubaBotanik.picNaviVor)
            Klicken(.ubaBotanik.picNaviVor)
            Assert.Equal(3, .ubaBotanik.AusgewaehltesBild)
            Assert.Equal("Die Frucht", .txtBildbeschreibungBotanik.Text)

            Klicken(.ubaBotanik.picBilderLeiste.Controls.OfType(Of PictureBoxIndex).First(Function(p) p.Index = 1))
            Assert.Equal("Der Baum", .txtBildbeschreibungBotanik.Text)

            ' passt die Leiste ganz hinein, bleibt sie beim Blättern stehen
            .ubaBotanik.Width = 800
            Klicken(.ubaBotanik.picNaviVor)
            Assert.Equal(2, .ubaBotanik.AusgewaehltesBild)
            ' At width 800 all three thumbnails fit, so moving on to image 2 leaves the strip's
            ' Left at 0.
            Assert.Equal(0, .ubaBotanik.picBilderLeiste.Left)

            ' ohne Bildnummern liegt keine Rahmenlinie quer über dem Bild
            .ubaBotanik.BildNummerAn = False
            PflanzeWaehlen(.cboPflanzennameDeutsch, 0)
            PflanzeWaehlen(.cboPflanzennameDeutsch, 1)
            Dim Bild = .ubaBotanik.picBilderLeiste.Controls.OfType(Of PictureBoxIndex).Single(Function(p) p.Index = 1)
            ' A PictureBox 1 pixel high whose top lies inside the first thumbnail would be a frame
            ' line drawn across the image.
            Assert.DoesNotContain(.ubaBotanik.picBilderLeiste.Controls.OfType(Of PictureBox),
                                  Function(p) p.Height = 1 And p.Top > Bild.Top And p.Top < Bild.Bottom)
            .ubaBotanik.BildNummerAn = True
        End With
    End Sub

    <Fact>
    Public Sub BildGross_ZeigtBildMitUnterschriftUndSchliesst()
        Starten()
        With Hauptform
            PflanzeWaehlen(.cboPflanzennameDeutsch, 0)
            PflanzeWaehlen(.cboPflanzennameDeutsch, 1)
            ' Clicking the displayed image opens the large view for the current image, which is
            ' still the first one after the reload.
            Klicken(.pcbBotanik)
            Assert.True(.panBildGross.Visible)
            Assert.Equal("Der Baum", .lblBildGrossUnterschrift.Text)
            Assert.Equal(New Size(40, 20), .picBildGross.Image.Size)
            ' PerformClick raises the button's Click as a user click would, and that hides the
            ' panel again.
            .cmdBildGross.PerformClick()
            Assert.False(.panBildGross.Visible)
        End With
    End Sub

End Class
