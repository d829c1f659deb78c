' Builds the main form's extra controls at load time, opens the SQLite database once the form is
' shown, and keeps the layout in step with the window size. The Load handler creates two CboAuto
' boxes and a hidden panel holding an enlarged picture, a close button and a caption. The Shown
' handler needs the database open before LadePflanzen reads the Pflanzen table into a shared
' DataTable and PflanzenlistenFuellen(0) fills the lists. Resize routes to GroessenAenderung,
' which sizes the main table and, when the panel is visible, its children.
Imports System.Data.SQLite

Partial Public Class frmHauptform
    Inherits System.Windows.Forms.Form

    Public WithEvents cboPflanzennameDeutsch As CboAuto
    Public WithEvents cboPflanzennameBotanisch As CboAuto
    Public WithEvents panBildGross As System.Windows.Forms.Panel
    Public WithEvents picBildGross As System.Windows.Forms.PictureBox
    Public WithEvents cmdBildGross As System.Windows.Forms.Button
    Public WithEvents lblBildGrossUnterschrift As System.Windows.Forms.Label

    Private Sub frmHauptform_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' If the database cannot be opened, a message appears and no plant data is loaded, so the
        ' lists stay empty.
        If Not mdlDB_SQLite.sub_open_sqlitedb(strDBDatei) Then
            MsgBox("Keine Verbindung zur Datenbank: " & strDBDatei)
            Exit Sub
        End If
        ' LadePflanzen must run first because it fills dtaPflanzen and intAnzahlPflanzen, which
        ' the list filling reads.
        LadePflanzen()
        PflanzenlistenFuellen(0)
    End Sub

    Private Sub frmHauptform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ftSchriftÜberschrift As New Font("Arial", 12, FontStyle.Bold)
        Dim ftSchrift As New Font("Arial", 9, FontStyle.Regular)
        Dim ftSchreibKleinFlach As New Font("Arial", 8, FontStyle.Regular)

        'Combobox für die Pflanzenliste
        cboPflanzennameDeutsch = New CboAuto
        Me.Controls.Add(cboPflanzennameDeutsch)
        cboPflanzennameDeutsch.Font = ftSchriftÜberschrift
        ' Both name boxes sit on the same row at Top 42 and use the 12 pt bold heading font.
        cboPflanzennameDeutsch.Top = 42
        cboPflanzennameDeutsch.Left = 151
        cboPflanzennameDeutsch.Width = 250
        cboPflanzennameDeutsch.Height = 24
        cboPflanzennameDeutsch.Visible = True

        'Combobox für die Pflanzenliste
        cboPflanzennameBotanisch = New CboAuto
        Me.Controls.Add(cboPflanzennameBotanisch)
        cboPflanzennameBotanisch.Font = ftSchriftÜberschrift
        cboPflanzennameBotanisch.Top = 42
        cboPflanzennameBotanisch.Left = 610
        cboPflanzennameBotanisch.Width = 250
        cboPflanzennameBotanisch.Height = 24
        ' Only the botanical box sorts itself, so the German box shows entries in the order they
        ' are added.
        cboPflanzennameBotanisch.Sorted = True
        cboPflanzennameBotanisch.Visible = True

        'Panel für das vergrösserte Bild
        panBildGross = New Panel
        panBildGross.Visible = False
        Me.Controls.Add(panBildGross)
        ' The panel starts 2 pixels below the heading label and stays hidden; its size is only set
        ' in GroessenAenderung while it is visible.
        panBildGross.Top = lblUeberschrift.Top + lblUeberschrift.Height + 2
        panBildGross.Left = 0
        panBildGross.BringToFront()

        'PictureBox für das vergrösserte Bild
        picBildGross = New PictureBox
        panBildGross.Controls.Add(picBildGross)
        ' Zoom scales the image to fit the box while keeping its aspect ratio.
        picBildGross.SizeMode = PictureBoxSizeMode.Zoom
        picBildGross.Visible = True
        picBildGross.Top = 0
        picBildGross.Left = 0

        'Button zum schliessen des vergrösserten Bildes
        cmdBildGross = New Button
        cmdBildGross.Font = ftSchreibKleinFlach
        panBildGross.Controls.Add(cmdBildGross)
        cmdBildGross.Visible = True
        cmdBildGross.Top = 0
        cmdBildGross.Left = 0
        cmdBildGross.Width = 110
        cmdBildGross.Height = 25
        cmdBildGross.Text = "Bild schliessen"

        'Label für Titel des vergrösserten Bildes
        lblBildGrossUnterschrift = New Label
        lblBildGrossUnterschrift.Font = ftSchrift
        panBildGross.Controls.Add(lblBildGrossUnterschrift)
        lblBildGrossUnterschrift.Visible = True
        lblBildGrossUnterschrift.Left = 0
        lblBildGrossUnterschrift.TextAlign = ContentAlignment.MiddleCenter
        lblBildGrossUnterschrift.Text = ""

        ' All seven section picture boxes send their clicks to the same handler, BildVergroessern.
        AddHandler pcbBotanik.Click, AddressOf BildVergroessern
        AddHandler pcbGeschichte.Click, AddressOf BildVergroessern
        AddHandler pcbÖko.Click, AddressOf BildVergroessern
        AddHandler pcbAnbau.Click, AddressOf BildVergroessern
        AddHandler pcbPflanzenschutz.Click, AddressOf BildVergroessern
        AddHandler pcbErnte.Click, AddressOf BildVergroessern
        AddHandler pcbVerarbeitung.Click, AddressOf BildVergroessern

    End Sub

    Private Sub frmHauptform_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        GroessenAenderung()
    End Sub

    Public Sub GroessenAenderung()
        ' Example: with a form width of 1000 and a table Left of 10, the table gets a width of
        ' 970.
        Haupttabelle.Width = Me.Width - 3 * Haupttabelle.Left
        ' CInt rounds to even, so a Left of 5 gives 3.5 * 5 = 17.5, which becomes 18.
        Haupttabelle.Height = Me.Height - Haupttabelle.Top - CInt(3.5 * Haupttabelle.Left)
        'mittelgrosses Bild anpassen
        Try
            ' Example: a 984 x 600 panel gives a 570-high picture, a button at Top 570 and Left
            ' 869, and a caption 869 wide beside the button.
            If panBildGross.Visible Then
                panBildGross.Width = Me.Width - 16
                panBildGross.Height = Me.Height - panBildGross.Top - 38
                picBildGross.Width = panBildGross.Width
                picBildGross.Height = panBildGross.Height - cmdBildGross.Height - 5
                ' The button is inset 5 pixels from the bottom-right corner, and the caption
                ' shares its row, filling the width to its left.
                cmdBildGross.Top = panBildGross.Height - cmdBildGross.Height - 5
                cmdBildGross.Left = panBildGross.Width - cmdBildGross.Width - 5
                lblBildGrossUnterschrift.Top = cmdBildGross.Top
                lblBildGrossUnterschrift.Width = cmdBildGross.Left
            End If
        Catch ex As Exception

        End Try

        ' Any exception in the panel layout is ignored, so the tabs are still resized afterwards.
        ResizeReiter()

    End Sub

    Private Sub LadePflanzen()
        Dim i As Integer = 0

        Dim strSQL1 As String
        ' Rows come back ordered by the dName column, which sets the row order inside dtaPflanzen.
        strSQL1 = "Select * from Pflanzen Order By dName"
        Dim SQLcommand01 As SQLiteCommand
        SQLcommand01 = SQLconnect.CreateCommand()
        SQLcommand01.CommandText = strSQL1


        msdDA01 = New SQLiteDataAdapter(SQLcommand01)
        ' Each call replaces the adapter and table with new instances instead of adding to the
        ' earlier contents.
        dtaPflanzen = New DataTable("Pflanzen")
        msdDA01.Fill(dtaPflanzen)

        ' An empty Pflanzen table gives a count of 0.
        intAnzahlPflanzen = dtaPflanzen.Rows.Count

    End Sub

End Class
