Friend Class frmStart

    Private Sub frmStart_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim strMeldung As String
        Dim strIcon As String = ""
        strMeldung = ""
        Dim strTitel As String = ""
        '
        ' Bildschirmauflösung prüfen
        '
        Dim lngBildschirmbreite As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
        Dim lngBildschirmhoehe As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
        ' The limits sit just under 800x600, so screens a few pixels short still pass. The timer
        ' is stopped first, so only the message shows; End then quits the program.
        If lngBildschirmbreite < 790 Or lngBildschirmhoehe < 590 Then
            timStart.Enabled = False
            strMeldung = "Für dieses Programm ist leider eine Auflösung von" & vbCr & _
                         "mindestens 800x600 Pixel notwendig!"
            strIcon = vbInformation
            strTitel = "EuphorbiaCD"
            MsgBox(strMeldung, CType(strIcon, MsgBoxStyle), strTitel)
            End
        End If
        ' The window takes the picture's size, 558x408, not the designer's 612x462 client size.
        Me.Width = picStart.Width
        Me.Height = picStart.Height
        '
        ' Load werden noch nicht alle Variablen und Ressourcen benötigt
        '
        ' --> Programm-Registry einlesen
        RegLesen()
        ' --> Globale Variablen initialisieren
        strProgrammVersion = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build
        strProgrammPfad = My.Application.Info.DirectoryPath
        ' Needs strProgrammPfad, so it must follow the line above.
        strDBDatei = strProgrammPfad & "\tropina.sqlite"
    End Sub

    Private Sub timStart_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles timStart.Tick
        ' Stop the timer first so the two-second tick fires only once.
        timStart.Enabled = False
        'Startfenster anzeigen
        If Not Visible Then Exit Sub
        '
        ' --> Startfenster/Zentralfenster anzeigen
        ZentralfensterStarten()
    End Sub

    Private Sub picStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picStart.Click
        ' A click before the tick must also stop the timer, or the tick would try to start the
        ' central window again.
        timStart.Enabled = False
        ' --> Startfenster/Zentralfenster anzeigen
        ZentralfensterStarten()
    End Sub

    Private Sub HauptfensterStarten()
        '--> Hauptformular anzeigen
        If Not IsNothing(Hauptform) Then Exit Sub
        Hauptform = New frmHauptform
        '
        Hauptform.Visible = True
        '
        ' Fenster schließen
        Me.Close()
    End Sub

    ''' <summary>
    ''' If Zentral already exists, the splash is not closed here.
    ''' </summary>
    Private Sub ZentralfensterStarten()
        'Zentralfenster anzeigen
        If Not IsNothing(Zentral) Then Exit Sub
        Zentral = New frmZentral
        '
        Zentral.Visible = True
        '
        ' Fenster schließen
        Me.Close()
    End Sub

    Private Sub frmStart_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The wait cursor stays set after the splash closes.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
    End Sub

End Class
