''' <summary>
''' Tests three forms opened from the central window's menu, each test calling Starten first so the
''' application runs once for all tests. Each test drives its form through Info, Lexikon or
''' Weltkarte with PerformClick, Klicken and Warten. The map test tells which image is shown by
''' comparing its top-left pixel with a resource bitmap.
''' </summary>
Public Class MaskenTests

    <Fact>
    Public Sub Info_ZeigtVersionUndSchliesstBeimKlickAufsBild()
        Starten()
        Dim strVersion As String = Nothing
        Dim intOffen As Integer = 0
        ' Runs on idle while PerformClick has not returned. The first visible call reads the
        ' version and clicks the title picture. Any later visible call closes the form, so the
        ' test cannot hang, and intOffen staying 1 shows that the click alone closed it.
        Dim Pruefen As EventHandler =
            Sub(s, e)
                If Info Is Nothing OrElse Not Info.Visible Then Exit Sub
                intOffen += 1
                If intOffen = 1 Then
                    strVersion = Info.lblVersion.Text
                    Klicken(Info.picTitel)
                Else
                    Info.Close()
                End If
            End Sub
        AddHandler Application.Idle, Pruefen
        Zentral.InfoToolStripMenuItem.PerformClick()
        RemoveHandler Application.Idle, Pruefen

        Dim v As Version = GetType(frmInfo).Assembly.GetName().Version
        Assert.Equal("Version: " & v.Major & "." & v.Minor & "." & v.Build, strVersion)
        Assert.Equal(1, intOffen)
    End Sub

    <Fact>
    Public Sub Lexikon_ZeigtErklaerungUndQuellenangabe()
        Starten()
        Zentral.LexikonToolStripMenuItem.PerformClick()
        With Lexikon
            Assert.Equal({"Anthraknose", "Kauliflorie", "Steinfrucht"}, .libBegriffe.Items.Cast(Of Object).Select(Function(o) o.ToString()))
            .libBegriffe.Focus()
            Warten(Function() .libBegriffe.Focused)
            ' Index 2 is Steinfrucht, the third entry in the order checked above.
            .libBegriffe.SelectedIndex = 2
            Assert.Equal("Erklärung von Steinfrucht:", .lblErklaerung.Text)
            Assert.Equal("Frucht mit harter innerer Schale um den Samen.", .rtbLexikon.Text)

            .cmdQuelleAnzeigen.PerformClick()
            Assert.True(.panQuelle.Visible)
            Assert.NotEqual("", .txtQuelle.Text)
            .cmdQuelleSchliessen.PerformClick()
            Assert.False(.panQuelle.Visible)
        End With
    End Sub

    <Fact>
    Public Sub Weltkarte_ZeigtEuropaUndDenGeklicktenErdteil()
        Starten()
        Zentral.WeltkarteToolStripMenuItem.PerformClick()
        ' The large picture is filled only after the form appears, so the checks wait for it.
        Warten(Function() Weltkarte.pcbGroßeWelt.Image IsNot Nothing)
        Assert.NotNull(Weltkarte.pcbWelt.BackgroundImage)
        Assert.True(Weltkarte.pcbGroßeWelt.Visible)
        Assert.Equal(TropiNa.My.Resources.Europa.GetPixel(0, 0), Farbe(Weltkarte.pcbGroßeWelt))
        Klicken(Weltkarte.imgAfrika)
        Assert.Equal(TropiNa.My.Resources.Afrika.GetPixel(0, 0), Farbe(Weltkarte.pcbGroßeWelt))
    End Sub

End Class
