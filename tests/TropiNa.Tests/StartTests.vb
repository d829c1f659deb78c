''' <summary>
''' Tests the state after startup, saving and restoring the main window's position in the registry,
''' and the menu reopening a form after it was closed. Every test relies on Starten running the
''' application once.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Start_ZeigtErstePflanzeImZentralfenster()
        Starten()
        Assert.True(Zentral.IsMdiContainer)
        Assert.Same(Zentral, Hauptform.MdiParent)
        ' Starten captured these values at startup, so selections made by other tests do not
        ' change them.
        Assert.Equal("Kakao", strStartPflanze)
        Assert.Equal("Malvengewächse (Malvaceae)", strStartFamilie)
    End Sub

    <Fact>
    Public Sub Fensterposition_BleibtNachRegSchreibenUndRegLesen()
        Starten()
        ' The window is made normal so the given bounds apply to it.
        Zentral.WindowState = FormWindowState.Normal
        Zentral.SetBounds(37, 41, 777, 555)
        RegSchreiben()
        ' Zeroing the fields makes RegLesen the only source of the values checked next.
        intHauptformLeft = 0 : intHauptformTop = 0 : intHauptformWidth = 0 : intHauptformHeight = 0
        RegLesen()
        Assert.Equal({37, 41, 777, 555}, {intHauptformLeft, intHauptformTop, intHauptformWidth, intHauptformHeight})
        Assert.Equal(FormWindowState.Normal, intHauptformStatus)
        ' ein gelöschter Wert gilt wieder als nicht gespeichert
        Registry_EintragLoeschen("CURRENT_USER", "VALLELIN\TropiNa\Position", "Left")
        RegLesen()
        Assert.Equal(0, intHauptformLeft)
    End Sub

    <Fact>
    Public Sub Menue_OeffnetGeschlosseneMaskeNeu()
        Starten()
        Zentral.LexikonToolStripMenuItem.PerformClick()
        Dim Alt As frmLexikon = Lexikon
        Alt.Close()
        Zentral.LexikonToolStripMenuItem.PerformClick()
        ' After Close, the menu must create a new form instance rather than show the old one.
        Assert.NotSame(Alt, Lexikon)
        Assert.True(Lexikon.Visible)
        Assert.Equal(3, Lexikon.libBegriffe.Items.Count)
    End Sub

End Class
