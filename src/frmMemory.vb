''' <summary>
''' Runs a pairs memory game on a 4x4 grid of picture boxes that the code creates itself. Load
''' builds and lays out the 16 tiles, and the resize handlers keep the panel and the grid fitted to
''' the form. The start button switches on ProgStand. From 0 it picks 8 of the 12 pictures, hides
''' each one in two random rooms and shows them all face up. From 1 it turns them face down and
''' resets the counters. Tile clicks then uncover rooms two at a time and keep matched pairs open,
''' and a win message rates the total number of clicks. Versteck, RzurWahl and the counters are the
''' state these handlers share.
''' </summary>
Public Class frmMemory
    ''' <summary>
    ''' Tiles are indexed from 1 to RZahl and element 0 stays empty, matching the Index each tile
    ''' carries.
    ''' </summary>
    Private pcbFruechte() As PictureBoxIndex
    ''' <summary>
    ''' Counts the tiles turned over in the current turn, from 0 to 2.
    ''' </summary>
    Dim AZahl As Integer '2 angeklickte
    Dim RZahl As Integer 'Raumzahl
    Dim BZahl As Integer 'Anzahl Bilder
    Dim GZahl As Integer 'erkannte und weggenommene Bilder
    Dim KZahl As Integer 'Anzahl Klicks
    Dim ProgStand As Integer
    '0 Begin, 1 laden, 2 mischen initialisiert, 3 angeklickt, 4 umgedreht, 5 Gewinn, 9 Abbruch
    Dim BWahl(12) As Integer 'Waehlt von Zahl=1 bis BZ ein Bild aus
    ''' <summary>
    ''' Holds 1 while a picture number is still free to be chosen in the current deal.
    ''' </summary>
    Dim BzurWahl(30) As Integer
    ''' <summary>
    ''' Holds the picture number hidden in each room, from index 1; 0 means nothing has been dealt
    ''' yet, and tile clicks are then ignored.
    ''' </summary>
    Dim Versteck(16) As Integer
    ''' <summary>
    ''' Per room: while dealing, 1 marks a room that is still free; during play, 0 is face down, 1
    ''' is turned over this turn and 2 belongs to a found pair.
    ''' </summary>
    Dim RzurWahl(16) As Short
    Dim RTxt, BTxt As String
    Dim BildDatei, Kommentar, Frucht() As String
    Dim Satz(30) As String
    Dim TextDatei As String
    ''' <summary>
    ''' Rjetzt is the room just clicked, and Rvorher is the first room of the current turn.
    ''' </summary>
    Dim Zufall, Rjetzt, Rvorher As Integer
    Const TextDateiName As String = "Memory.txt"
    Private Sub frmMemory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Zahl As Integer

        lblHinweise.Text = ""
        lblBemerkungEnde.Text = ""

        ' Both counts must be set before the tiles are built, because creation and layout size
        ' their arrays and loops by RZahl.
        BZahl = 12
        ReDim Frucht(BZahl)
        RZahl = 16

        BilderPlatzhalterErstellen()

        BilderPlatzhalterGroesseAendern()

        ' Clears the 8 picture slots that cmdStart_Click fills when it deals.
        For Zahl = 1 To RZahl / 2
            'Verteilt Bilder 1 bis BZ gleichmaessig per Array
            BWahl(Zahl) = 0
        Next

        BTxt = "  "
        RTxt = "  "
        ProgStand = 0
        lblHinweise.Text = "Drücke jetzt den Button 'Bilder laden'!"

    End Sub

    Private Sub BilderPlatzhalterErstellen()
        Dim Zahl As Integer


        ReDim pcbFruechte(RZahl)

        For Zahl = 1 To RZahl

            pcbFruechte(Zahl) = New PictureBoxIndex
            ' All tiles share one click handler, and the Index set below tells it which room was
            ' clicked.
            AddHandler pcbFruechte(Zahl).Click, AddressOf Me.pcbFruechte_Click
            Me.panBilder.Controls.Add(pcbFruechte(Zahl))

            pcbFruechte(Zahl).Index = Zahl
            pcbFruechte(Zahl).BorderStyle = BorderStyle.Fixed3D
            pcbFruechte(Zahl).SizeMode = PictureBoxSizeMode.Zoom
            pcbFruechte(Zahl).Visible = True


        Next Zahl

    End Sub

    Private Sub BilderPlatzhalterGroesseAendern()
        Dim BreiteUndHoehe, Zeile, Spalte As Integer
        Dim ZahlderBilderJeZeile, AbstandZwischenFruchtbildern As Integer

        AbstandZwischenFruchtbildern = 5

        BreiteUndHoehe = 0
        ' Assumes RZahl is a perfect square: 16 gives 4 tiles per row and 4 rows.
        ZahlderBilderJeZeile = CInt(Math.Sqrt(RZahl))
        ' Tiles are square and sized by the shorter panel side. A 400x300 panel gives 300/4 - 5 =
        ' 70 pixels per tile, with a tile placed every 75 pixels.
        If Me.panBilder.Height > Me.panBilder.Width Then 'Breite = Hoehe
            BreiteUndHoehe = CInt(Me.panBilder.Width / ZahlderBilderJeZeile) - AbstandZwischenFruchtbildern
        Else
            BreiteUndHoehe = CInt(Me.panBilder.Height / ZahlderBilderJeZeile) - AbstandZwischenFruchtbildern
        End If


        For Zeile = 0 To ZahlderBilderJeZeile - 1
            For Spalte = 0 To ZahlderBilderJeZeile - 1

                ' Tiles are numbered row by row from 1, so row 1, column 2 is tile 1*4+2+1 = 7.
                pcbFruechte(Zeile * ZahlderBilderJeZeile + Spalte + 1).Width = BreiteUndHoehe
                pcbFruechte(Zeile * ZahlderBilderJeZeile + Spalte + 1).Height = BreiteUndHoehe

                pcbFruechte(Zeile * ZahlderBilderJeZeile + Spalte + 1).Top = (BreiteUndHoehe + AbstandZwischenFruchtbildern) * Zeile
                pcbFruechte(Zeile * ZahlderBilderJeZeile + Spalte + 1).Left = (BreiteUndHoehe + AbstandZwischenFruchtbildern) * Spalte

            Next

        Next

    End Sub

    Private Sub Groessenaenderung()

        ' Keeps the button at the right edge, and the panel takes the width to its left.
        Me.cmdStart.Left = Me.Width - Me.cmdStart.Width - 2 * Me.panBilder.Left

        Me.lblBemerkungEnde.Left = Me.cmdStart.Left
        Me.lblHinweise.Left = Me.cmdStart.Left
        Me.panBilder.Width = Me.cmdStart.Left - 2 * Me.panBilder.Left
        Me.panBilder.Height = Me.Height - Me.panBilder.Top - Me.panBilder.Left - 32
        ' Resize can run before Load has created the tiles, while pcbFruechte is still Nothing.
        ' Any exception from the layout is swallowed, and Load lays the grid out again later.
        Try
            BilderPlatzhalterGroesseAendern()
        Catch ex As Exception
        End Try

    End Sub
    'Optionen werden aus Datei geladen
    Sub Text_Lesen()
        Dim Zahl As Integer
        Static Zeile As String

        ' Reads from a file next to the executable, taking two Input fields per entry: the first
        ' goes into Frucht and the second into Satz, both from index 1. BZahl then becomes the
        ' number of entries read.
        TextDatei = My.Application.Info.DirectoryPath & "\" & TextDateiName

        FileOpen(1, TextDatei, OpenMode.Input)    'Datei oeffnen
        Zahl = 1
        While EOF(1) = False
            Input(1, Zeile)
            Frucht(Zahl) = Zeile
            Input(1, Zeile)
            Satz(Zahl) = Zeile

            Zahl = Zahl + 1
        End While
        BZahl = Zahl - 1

        FileClose(1)

    End Sub

    Public Sub cmdStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStart.Click
        Dim ZahlZ, AZahlZ, ZahlB, ZahlR, ZahlRg As Integer
        'Verteilt Bilder 1 bis BZ gleichmaessig per Array
        Randomize()

        If ProgStand = 0 Then
            cmdStart.Text = "Bilder umdrehen"
            ProgStand = 1 'Mischen beginnen

            'liefert die unterschiedlichen Bilder B per Zufall
            For ZahlZ = 1 To BZahl
                BzurWahl(ZahlZ) = 1
            Next ZahlZ

            'verteilte Bilder laedt in Raeume    
            For ZahlZ = 1 To RZahl
                Versteck(ZahlZ) = 0
                RzurWahl(ZahlZ) = 1
            Next ZahlZ

            lblHinweise.Text = "Drücke jetzt den Button 'Bilder umdrehen' um das Spiel zu beginnen!"
            lblBemerkungEnde.Text = "  "

            BTxt = "Auswahl:          "
            For ZahlZ = 1 To CInt(RZahl / 2) 'Bilder aus
                ' Zufall lies between 1 and the number of pictures still free. The loop counts
                ' only free pictures until it reaches the Zufall-th one. For example, with
                ' pictures 2 and 5 taken, Zufall=3 stops at picture 4.
                Zufall = CInt(Int((BZahl - ZahlZ + 1) * Rnd() + 1))
                AZahlZ = 0
                ZahlB = 0
                Do
                    ZahlB = ZahlB + 1
                    AZahlZ = AZahlZ + BzurWahl(ZahlB)
                Loop Until AZahlZ = Zufall
                BWahl(ZahlZ) = ZahlB
                ' Marking the picture as taken keeps the 8 chosen pictures distinct.
                BzurWahl(ZahlB) = 0
                'zeigt aktuell aktuelle Bilder an
                BTxt = BTxt & "  Bild" & Str(ZahlB)

            Next ZahlZ

            For ZahlZ = 1 To RZahl 'Raeume auswaehlen und Bilder einsetzen
                ' Picks from the free rooms the same way, so each room is filled exactly once.
                Zufall = CInt(Int((RZahl - ZahlZ + 1) * Rnd() + 1))
                AZahlZ = 0
                ZahlR = 0
                Do
                    ZahlR = ZahlR + 1
                    AZahlZ = AZahlZ + RzurWahl(ZahlR)
                Loop Until AZahlZ = Zufall
                ' Maps the picks 1,2,3,4,... to picture slots 1,1,2,2,..., so each chosen picture
                ' lands in two rooms. For example, ZahlZ=3 gives Int(1.75+0.5) = 2.
                ZahlRg = CInt(Int((ZahlZ + 0.5) / 2 + 0.5))

                Versteck(ZahlR) = BWahl(ZahlRg)
                RzurWahl(ZahlR) = 0

            Next ZahlZ

            RTxt = "Verstecke:              "
            For ZahlZ = 1 To RZahl 'zeigt versteckte Bildnummer an
                RTxt = RTxt & "  " & Str(Versteck(ZahlZ))
            Next ZahlZ


            For ZahlZ = 1 To RZahl
                ' Shows every room face up, using the resource named "b" plus its picture number.
                pcbFruechte(ZahlZ).Image = My.Resources.ResourceManager.GetObject("b" & LTrim(Str(Versteck(ZahlZ))))
            Next
        Else
            ' The second press ends the preview and starts play.
            cmdStart.Text = "neue Bilder laden"
            lblHinweise.Text = "Du kannst das Memory jetzt lösen oder neue Bilder laden!"

            ' Back at 0, tile clicks are accepted, and the next press deals anew.
            ProgStand = 0 'Mischen beendet
            For ZahlZ = 1 To RZahl
                ' Clearing RzurWahl makes every room count as face down.
                RzurWahl(ZahlZ) = 0
                pcbFruechte(ZahlZ).Image = My.Resources.ResourceManager.GetObject("b0")
            Next
            lblBemerkungEnde.Text = "   "

            AZahl = 0
            GZahl = 0
            KZahl = 0
        End If

    End Sub
    Public Sub pcbFruechte_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Dim RNr As Integer
        Dim RaumKennz As PictureBoxIndex = CType(eventSender, PictureBoxIndex)
        RNr = RaumKennz.Index

        ' In state 1 the pictures are still showing face up, and before the first deal no tile
        ' holds a picture (Versteck 0), so clicks are ignored.
        If ProgStand = 1 Or Versteck(RNr) = 0 Then Exit Sub
        Rjetzt = RNr

        ' Every accepted click counts, including clicks on tiles that are already open, and the
        ' total feeds the final rating.
        KZahl = KZahl + 1
        If RzurWahl(Rjetzt) > 0 Then    'schon angeklickt oder aufgedeckt
            lblHinweise.Text = "Bild ist schon angeklickt oder aufgedeckt!!"
        Else
            RzurWahl(Rjetzt) = 1
            pcbFruechte(Rjetzt).Image = My.Resources.ResourceManager.GetObject("b" & LTrim(Str(Versteck(Rjetzt))))
            ' Refresh draws the picture now, because the Sleep below blocks the UI thread.
            Me.Refresh()
            AZahl = AZahl + 1

            Select Case AZahl
                Case 1
                    Rvorher = Rjetzt
                Case 2
                    ' If the two pictures match, both rooms become state 2 and stay open for the
                    ' rest of the game.
                    If Versteck(Rvorher) = Versteck(Rjetzt) Then
                        RzurWahl(Rvorher) = 2
                        RzurWahl(Rjetzt) = 2
                        pcbFruechte(Rvorher).Image = My.Resources.ResourceManager.GetObject("b" & LTrim(Str(Versteck(Rvorher))))
                        GZahl = GZahl + 2
                    Else
                        ' A wrong pair stays visible for 1.5 seconds. Then both tiles turn back
                        ' and return to state 0, so they can be chosen again.
                        System.Threading.Thread.Sleep(1500)
                        RzurWahl(Rjetzt) = 0
                        RzurWahl(Rvorher) = 0
                        BildDatei = My.Application.Info.DirectoryPath & "\Memory\b0.jpg"
                        pcbFruechte(Rvorher).Image = My.Resources.ResourceManager.GetObject("b0")
                        pcbFruechte(Rjetzt).Image = My.Resources.ResourceManager.GetObject("b0")

                    End If

                    ' Resetting the count starts a new turn after either outcome.
                    AZahl = 0
                Case Else
                    lblHinweise.Text = "Fehler AZahl > 2"
            End Select

            ' GZahl grows by 2 per pair, so reaching RZahl means every room is matched.
            If GZahl = RZahl Then

                lblHinweise.Text = "Glückwunsch:" & vbCr & "Jetzt kennst du dich aus!"
                ' 16 clicks is the minimum. For example, 30 clicks is over 24 but no more than 32,
                ' so it gets the third comment.
                Select Case KZahl
                    Case Is = RZahl
                        Kommentar = "Super!!"
                    Case Is <= RZahl * 1.5
                        Kommentar = "Übung macht den Meister"
                    Case Is <= RZahl * 2
                        Kommentar = "Darauf können wir aufbauen!"
                    Case Is <= RZahl * 3
                        Kommentar = "Du musst noch viel üben!"
                    Case Else
                        Kommentar = "Etwas mehr Konzentration bitte!"
                End Select

                lblBemerkungEnde.Text = "Anzahl Klicks: " & Str(KZahl) & vbCr & Kommentar
            End If

        End If

    End Sub
    Public Sub pcbProfs_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        Dim RNr As Integer
        Dim RaumKennz As PictureBoxIndex = CType(eventSender, PictureBoxIndex)
        RNr = RaumKennz.Index

        ' The room is the tile Index plus one. A matched room builds a path to a file named G plus
        ' its picture number; any other room shows its number in the hint label.
        Rjetzt = RNr + 1
        If RzurWahl(Rjetzt) = 2 Then
            BildDatei = My.Application.Info.DirectoryPath & "\G" & LTrim(Str(Versteck(Rjetzt))) & ".jpg"
        Else
            lblHinweise.Text = "Doppelklick auf Bild " & Str(Rjetzt)
        End If

    End Sub

    Private Sub frmMemory_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Groessenaenderung()
    End Sub

    Private Sub lblHinweise_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHinweise.SizeChanged
        ' Keeps the end label 10 pixels below the hint label as that label's size changes.
        Me.lblBemerkungEnde.Top = Me.lblHinweise.Top + Me.lblHinweise.Height + 10
    End Sub
End Class
