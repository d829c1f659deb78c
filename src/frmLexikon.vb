' Shows a glossary window backed by SQLite. On load it opens the database, reads every Lexikon row
' sorted by word into dtaLexikon, fills the list with one item per row and shows the explanation
' of the current entry. intEintragStelle is the 1-based row position shared by the list and the
' explanation box, and a list click sets it. Groessenaenderung lays out the controls after filling
' and on every resize.
Imports System.Data.SQLite

Public Class frmLexikon

    Private msdDA01 As SQLiteDataAdapter
    Private dtaLexikon As DataTable
    Private intAnzahlEintraege As Integer = 0
    Private intEintragNummer As Integer = 0
    ''' <summary>
    ''' 1-based position of the shown entry, kept at list index + 1 so it addresses the same row in
    ''' dtaLexikon.
    ''' </summary>
    Private intEintragStelle As Integer = 0

    Private Sub frmLexikon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If the database cannot be opened, nothing is loaded and the list stays empty.
        If sub_open_sqlitedb(strDBDatei) = False Then
            MsgBox("Keine Verbindung zur Datenbank: " & strDBDatei)
            Exit Sub
        End If

        ' LadeLexikon must run first because LexikonFuellen reads dtaLexikon and
        ' intAnzahlEintraege, which it sets.
        LadeLexikon()
        LexikonFuellen()

    End Sub
    Private Sub LadeLexikon()
        Dim SQLcmd01 As SQLiteCommand
        Dim SQL01 As String = ""

        Dim intAnzahlZeilen As Integer = 0

        'Daten aus SQLLite laden
        SQL01 = "Select * from Lexikon Order By Wort"

        SQLcmd01 = SQLconnect.CreateCommand
        SQLcmd01.CommandText = SQL01
        msdDA01 = New SQLite.SQLiteDataAdapter(SQLcmd01)

        ' A new table on each call replaces earlier rows instead of appending to them.
        dtaLexikon = New DataTable("Lexikon")
        msdDA01.Fill(dtaLexikon)

        intAnzahlEintraege = dtaLexikon.Rows.Count

    End Sub
    Public Sub LexikonFuellen()

        Dim i As Integer = 0

        Dim intLexikonID As Integer = 0

        libBegriffe.Items.Clear()

        ' With no rows the loop is skipped, but the explanation and layout still run with
        ' intEintragStelle unchanged.
        If intAnzahlEintraege = 0 Then
            GoTo Erklaerung
        End If

        ' Items follow the query's word order, so position k lands at list index k-1; the third
        ' word sits at index 2.
        For i = 1 To intAnzahlEintraege
            intLexikonID = EinzelAnzeige(i, "ID", dtaLexikon)
            libBegriffe.Items.Add(New MyCboItem(EinzelAnzeige(i, "Wort", dtaLexikon), intLexikonID, ""))
        Next

        intEintragStelle = 1

Erklaerung:

        ErklärungAnzeigen()

        Groessenaenderung()

    End Sub
    Private Sub ErklärungAnzeigen()

        lblErklaerung.Text = "Erklärung von " & Me.libBegriffe.Text & ":"
        rtbLexikon.Text = EinzelAnzeige(intEintragStelle, "Erklärung", dtaLexikon)

    End Sub

    Private Sub libBegriffe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles libBegriffe.SelectedIndexChanged

        'Wenn eine Auswahl in der Liste angeklickt wurde: Eintrag zum Thema anzeigen:

        Dim MeinCboItem As MyCboItem = libBegriffe.SelectedItem

        ' Selection changes made while the list lacks focus are ignored.
        If libBegriffe.Focused = True Then
            intEintragStelle = libBegriffe.SelectedIndex + 1
            ErklärungAnzeigen()
        End If

    End Sub

    Private Sub frmLexikon_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        'Größenänderung und relative Position der Objekte alle Objekte:
        Groessenaenderung()

    End Sub

    Private Sub Groessenaenderung()

        'Größenänderung und relative Position der Objekte alle Objekte:

        libBegriffe.Height = Me.Height - libBegriffe.Top - 3 * libBegriffe.Left
        ' libBegriffe.Left serves as the margin: form width 800, text left 300 and margin 10 give
        ' a width of 480.
        rtbLexikon.Width = Me.Width - rtbLexikon.Left - 2 * libBegriffe.Left

        rtbLexikon.Height = libBegriffe.Height
        picTrenner.Height = libBegriffe.Height

        cmdQuelleAnzeigen.Left = Me.Width - cmdQuelleAnzeigen.Width - libBegriffe.Left - 10
        cmdQuelleAnzeigen.Top = Me.Size.Height - cmdQuelleAnzeigen.Height - libBegriffe.Left - 30

        ' The panel is only resized while visible, and cmdQuelleAnzeigen_Click sizes it again when
        ' it is shown.
        If panQuelle.Visible = True Then
            panQuelle.Width = Me.Width
            panQuelle.Height = Me.Height - panQuelle.Top

            ' Subtracting the panel offset converts the show button's form position into panel
            ' coordinates, so the close button appears in the same place.
            cmdQuelleSchliessen.Top = cmdQuelleAnzeigen.Top - panQuelle.Top
            cmdQuelleSchliessen.Left = cmdQuelleAnzeigen.Left - panQuelle.Left
        End If

    End Sub

    Private Sub cmdQuelleAnzeigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuelleAnzeigen.Click

        panQuelle.Left = 0
        panQuelle.Top = 42
        panQuelle.Width = Me.Width
        panQuelle.Height = Me.Height - panQuelle.Top

        cmdQuelleSchliessen.Top = cmdQuelleAnzeigen.Top - panQuelle.Top
        cmdQuelleSchliessen.Left = cmdQuelleAnzeigen.Left - panQuelle.Left

        panQuelle.Visible = True

    End Sub

    Private Sub cmdQuelleSchliessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuelleSchliessen.Click

        panQuelle.Visible = False

    End Sub

End Class
