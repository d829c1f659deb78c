''' <summary>
''' Startet TropiNa für alle Tests einmal wie ein Benutzer: Datenbank aus tropina.sql und Bilder im
''' Ordner gpics neben TropiNa.exe, dann frmStart.
''' </summary>
Module Programm
    Public ReadOnly strPfad As String = IO.Path.GetDirectoryName(GetType(frmStart).Assembly.Location)
    Public strStartPflanze, strStartFamilie As String

    Public Sub Starten()
        If Hauptform IsNot Nothing Then Exit Sub
        IO.File.Delete(strPfad & "/tropina.sqlite")
        sub_open_sqlitedb(strPfad & "\tropina.sqlite")
        func_sqlite_run_cmd(IO.File.ReadAllText(strPfad & "/tropina.sql") &
            "INSERT INTO Bilder VALUES (1, 0, 2, 'Blüte.jpg', 'Die Blüte');" &
            "INSERT INTO Bilder VALUES (1, 0, 1, 'Baum.jpg', 'Der Baum');" &
            "INSERT INTO Bilder VALUES (1, 0, 3, '3 Frucht.jpg', 'Die Frucht');")
        sub_close_sqlitedb()
        IO.Directory.CreateDirectory(strPfad & "/gpics")
        For Each Bild In {("Blüte.jpg", 20, 40), ("Baum.jpg", 40, 20), ("3 Frucht.jpg", 30, 30)}
            Using bmp As New Bitmap(Bild.Item2, Bild.Item3)
                bmp.Save(strPfad & "/gpics/" & Bild.Item1)
            End Using
        Next

        Dim Start As New frmStart
        Start.Show()
        Warten(Function() Hauptform IsNot Nothing AndAlso Hauptform.cboPflanzennameDeutsch IsNot Nothing AndAlso Hauptform.cboPflanzennameDeutsch.Text <> "")
        strStartPflanze = Hauptform.cboPflanzennameDeutsch.Text
        strStartFamilie = Hauptform.rtfFamilie.Text
    End Sub

    ''' <summary>
    ''' Verarbeitet Nachrichten, bis die Bedingung gilt (höchstens 20 Sekunden).
    ''' </summary>
    Public Sub Warten(ByVal Bedingung As Func(Of Boolean))
        Dim datEnde As Date = Now.AddSeconds(20)
        Do Until Bedingung() Or Now > datEnde
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Ein Mausklick auf ein Steuerelement, wie ihn Windows Forms meldet.
    ''' </summary>
    Public Sub Klicken(ByVal ctl As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    Public Function Farbe(ByVal pcb As PictureBox) As Color
        Return CType(pcb.Image, Bitmap).GetPixel(0, 0)
    End Function
End Module
