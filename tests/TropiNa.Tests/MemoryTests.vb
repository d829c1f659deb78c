Public Class MemoryTests

    <Fact>
    Public Sub Memory_PaareFindenEndetMitSuper()
        Starten()
        Zentral.MemoryToolStripMenuItem.PerformClick()
        Dim Kacheln = Memory.panBilder.Controls.OfType(Of PictureBoxIndex).OrderBy(Function(p) p.Index).ToList()
        Dim Rueckseite As Color = CType(TropiNa.My.Resources.ResourceManager.GetObject("b0"), Bitmap).GetPixel(0, 0)

        ' vor dem Laden liegt unter keiner Kachel ein Bild: Klicks zählen nicht
        Kacheln.ForEach(AddressOf Klicken)
        Assert.Equal("", Memory.lblBemerkungEnde.Text)

        ' Bilder laden: 8 Paare auf 16 Kacheln
        Memory.cmdStart.PerformClick()
        Assert.Equal(16, Kacheln.Count)
        Dim Paare = Kacheln.GroupBy(Function(p) Farbe(p)).ToList()
        Assert.Equal(8, Paare.Count)
        Assert.All(Paare, Sub(g) Assert.Equal(2, g.Count))

        ' Bilder umdrehen: alle verdeckt; zwei verschiedene drehen sich zurück
        Memory.cmdStart.PerformClick()
        Assert.All(Kacheln, Sub(p) Assert.Equal(Rueckseite, Farbe(p)))
        Klicken(Paare(0)(0))
        Klicken(Paare(1)(0))
        Assert.Equal(Rueckseite, Farbe(Paare(0)(0)))
        Assert.Equal(Rueckseite, Farbe(Paare(1)(0)))

        ' neue Runde: jedes Paar beim ersten Versuch, 16 Klicks
        Memory.cmdStart.PerformClick()
        Paare = Kacheln.GroupBy(Function(p) Farbe(p)).ToList()
        Memory.cmdStart.PerformClick()
        For Each Paar In Paare
            Klicken(Paar(0))
            Klicken(Paar(1))
            Assert.Equal(Paar.Key, Farbe(Paar(0)))
        Next
        Assert.Equal("Anzahl Klicks:  16" & vbCr & "Super!!", Memory.lblBemerkungEnde.Text)
    End Sub

End Class
