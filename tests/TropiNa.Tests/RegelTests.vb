''' <summary>
''' Unit tests for helper routines: tag markup turned into RTF formatting, the combo box ID map, the
''' DataTable cell lookup, the SQLite query helpers, image scaling, repeated replacement and the
''' file check. Only the SQL test calls Starten, since it needs the application's database. The
''' others build their input locally.
''' </summary>
Public Class RegelTests

    <Fact>
    Public Sub RTFmitTags_EntferntTagsUndFormatiertGenauDenTextDazwischen()
        Dim rtf As New clsRTFmitTags
        rtf.TagText = "<b>fett <i>beides</i></b> normal <u>unter</u> H<sub>123</sub>O x<sup>456</sup> Ende"
        Assert.Equal("fett beides normal unter H123O x456 Ende", rtf.Text)
        ' jeweils ein Zeichen mitten in einem Abschnitt
        Dim Schrift = Function(intStelle As Integer) As Font
                          rtf.Select(intStelle, 1)
                          Return rtf.SelectionFont
                      End Function
        Assert.Equal(FontStyle.Bold, Schrift(2).Style)
        Assert.Equal(FontStyle.Bold Or FontStyle.Italic, Schrift(7).Style)
        Assert.Equal(FontStyle.Regular, Schrift(14).Style)
        Assert.Equal(FontStyle.Underline, Schrift(21).Style)
        ' Subscript and superscript both drop to 7 points, while the text around them keeps 10.
        Assert.Equal({7.0F, 10.0F, 7.0F, 10.0F}, {Schrift(27).Size, Schrift(30).Size, Schrift(33).Size, Schrift(37).Size})
        Assert.Equal(FontStyle.Regular, Schrift(37).Style)
        ' ein Tag ohne Ende bleibt Text
        rtf.TagText = "fett <b>ohne Ende"
        Assert.Equal("fett <b>ohne Ende", rtf.Text)
    End Sub

    <Fact>
    Public Sub CBOZuordnung_ErsteStelleBleibtUnbekannteIDGibtNull()
        Dim Zuordnung As New clsCBOZuordnung
        Zuordnung.Add(7, 3)
        Zuordnung.Add(9, 1)
        ' ID 7 is added twice. The second Add is ignored, so 7 keeps position 3, the count stays 2
        ' and the unknown ID 8 gives 0.
        Zuordnung.Add(7, 5)
        Assert.Equal(2, Zuordnung.AnzahlEintraege)
        Assert.Equal(3, Zuordnung.StelleFromID(7))
        Assert.Equal(1, Zuordnung.StelleFromID(9))
        Assert.Equal(0, Zuordnung.StelleFromID(8))
    End Sub

    <Fact>
    Public Sub EinzelAnzeige_ZaehltZeilenAbEinsUndGibtSonstLeer()
        Dim dta As New DataTable
        dta.Columns.Add("Wort")
        dta.Rows.Add("Kakao")
        dta.Rows.Add("NULL")
        ' Rows count from 1. The stored text NULL, rows 0 and 3, and a missing column all give an
        ' empty string.
        Assert.Equal("Kakao", EinzelAnzeige(1, "Wort", dta))
        Assert.Equal("", EinzelAnzeige(2, "Wort", dta))
        Assert.Equal("", EinzelAnzeige(0, "Wort", dta))
        Assert.Equal("", EinzelAnzeige(3, "Wort", dta))
        Assert.Equal("", EinzelAnzeige(1, "Fehlt", dta))
    End Sub

    <Fact>
    Public Sub SqlAbfragen_LesenUndGebenDieTabelleFrei()
        Starten()
        ' The table is created in the database that Starten set up.
        func_sqlite_run_cmd("CREATE TABLE Probe (Wort TEXT); INSERT INTO Probe VALUES ('Kakao'); INSERT INTO Probe VALUES ('Mango');")
        Assert.Equal("Kakao", func_sql_one_res("SELECT Wort FROM Probe ORDER BY Wort"))
        Assert.Equal({"Kakao", "Mango"}, func_sql_1d_ary("SELECT Wort FROM Probe ORDER BY Wort"))
        ' eine offen gebliebene Abfrage sperrt die Tabelle
        func_sqlite_run_cmd("DROP TABLE Probe")
    End Sub

    <Fact>
    Public Sub AutoSizeImage_HaeltSeitenverhaeltnis()
        Dim bmpGross As New Bitmap(1600, 1200)
        ' Scaling uses the smaller ratio. 1600x1200 into 400x400 gives 0.25, so 400x300; 100x400
        ' into 400x200 gives 0.5, so 50x200.
        Assert.Equal(New Size(400, 300), AutoSizeImage(bmpGross, 400, 400).Size)
        Dim bmpHoch As New Bitmap(100, 400)
        Assert.Equal(New Size(50, 200), AutoSizeImage(bmpHoch, 400, 200).Size)
        Dim bmpKlein As New Bitmap(100, 50)
        ' An image that already fits is returned as the same object. The True argument enlarges it
        ' instead, by min(4, 8) = 4 to 400x200.
        Assert.Same(bmpKlein, AutoSizeImage(bmpKlein, 400, 400))
        Assert.Equal(New Size(400, 200), AutoSizeImage(bmpKlein, 400, 400, True).Size)
    End Sub

    <Fact>
    Public Sub Ersetze_ErsetztBisNichtsMehrVorkommt()
        Assert.Equal("_3_Blüte_rot", Ersetze("_3 Blüte rot", " ", "_"))
        ' Replacing repeats until no match is left: four spaces become two, then one. A single
        ' pass would leave "a  b".
        Assert.Equal("a b", Ersetze("a    b", "  ", " "))
    End Sub

    <Fact>
    Public Sub FileExists_NurFuerDateien()
        Dim strDatei As String = IO.Path.GetTempFileName()
        Assert.True(FileExists(strDatei))
        ' A folder path is not a file, so the check gives False.
        Assert.False(FileExists(IO.Path.GetTempPath()))
        IO.File.Delete(strDatei)
        Assert.False(FileExists(strDatei))
    End Sub

End Class
