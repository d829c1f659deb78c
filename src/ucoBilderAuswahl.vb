' Shows a horizontally scrolling strip of thumbnail pictures with optional "Bild n" captions, lets
' the user pick one, and reports the pick through BildClick. Callers register resource names with
' Add, after Clear for a new set, and then call ShowImages, which builds one picture and one
' caption control per entry inside picBilderLeiste. picBilderLeiste sits in picHintergrund and is
' shifted left as the scrollbar moves. The per-picture arrays are 1-based and sized by
' intAnzahlBilder, which the layout, navigation and unloading code all read. The selection is
' drawn as four one-pixel lines around the chosen picture and is redrawn after every change of
' intAusgewaehltesBild.
Imports System.Windows.Forms.PictureBox
Imports System.Windows.Forms.Label

Public Class ucoBilderAuswahl
    ''' <summary>
    ''' Number of entries registered through Add. It sizes the per-picture arrays and bounds all
    ''' loops, so it must only be reset after the controls are unloaded.
    ''' </summary>
    Private intAnzahlBilder As Integer = 0
    ''' <summary>
    ''' The arrays are 1-based: slot 0 holds nothing, so entry n lives at index n.
    ''' </summary>
    Private strBildDatei(0) As String
    Private strBildDateiVorschau(0) As String
    Private sngBildVerhaeltnis(0) As Single
    Private picPflanzenbild(0) As PictureBoxIndex
    Private lblBildUnterschrift(0) As LabelIndex
    Private blnBildNummerAn As Boolean = True
    Private blnRahmenAn As Boolean = True
    ''' <summary>
    ''' 1-based index of the highlighted picture. It starts at 1 even with no pictures, and a value
    ''' of 0 hides the selection frame.
    ''' </summary>
    Private intAusgewaehltesBild As Integer = 1
    ''' <summary>
    ''' Gap in pixels between a picture and its selection frame, also used as the left margin of the
    ''' first picture.
    ''' </summary>
    Private intBilderRahmenAbstand As Integer = 2
    ''' <summary>
    ''' Four one-pixel lines forming the selection frame. They are children of picBilderLeiste (see
    ''' Load), so they scroll with the pictures.
    ''' </summary>
    Private picBilderRahmenLinks As New PictureBox
    Private picBilderRahmenRechts As New PictureBox
    Private picBilderRahmenOben As New PictureBox
    Private picBilderRahmenUnten As New PictureBox

    ''' <summary>
    ''' Raised with the 1-based index when a picture or caption is clicked or a navigation button
    ''' moves the selection.
    ''' </summary>
    Public Event BildClick(ByVal intNummer As Integer)

    ''' <summary>
    ''' Setting this only reruns the height layout. Captions are added or left out only when
    ''' ShowImages rebuilds the strip.
    ''' </summary>
    Property BildNummerAn() As Boolean
        Get
            Return blnBildNummerAn
        End Get
        Set(ByVal value As Boolean)
            blnBildNummerAn = value
            Me.HoeheAnpassung()
        End Set
    End Property
    ReadOnly Property AusgewaehltesBild() As Integer
        Get
            Return intAusgewaehltesBild
        End Get
    End Property
    ReadOnly Property AnzahlBilder() As Integer
        Get
            Return intAnzahlBilder
        End Get
    End Property
    Property RahmenAn() As Boolean
        Get
            Return blnRahmenAn
        End Get
        Set(ByVal value As Boolean)
            blnRahmenAn = value
            Me.RahmenAnpassung()
        End Set
    End Property

    ''' <summary>
    ''' Order matters: PlatzhalterEntladen loops up to intAnzahlBilder, so resetting the count first
    ''' would leave the old controls in place. The selection goes back to the first picture.
    ''' </summary>
    Public Sub Clear()
        ' Map_Platzhalter entladen
        PlatzhalterEntladen()
        ' Startbedingung setzen
        intAnzahlBilder = 0
        intAusgewaehltesBild = 1
        ReDim strBildDatei(0)
    End Sub
    ''' <summary>
    ''' The count goes up first, then both name arrays grow to that index, so the first Add fills
    ''' slot 1. Nothing is displayed until ShowImages.
    ''' </summary>
    Public Sub Add(ByVal strBild As String, ByVal strBildVorschau As String)
        intAnzahlBilder = intAnzahlBilder + 1
        ReDim Preserve strBildDatei(intAnzahlBilder)
        strBildDatei(intAnzahlBilder) = strBild
        ReDim Preserve strBildDateiVorschau(intAnzahlBilder)
        strBildDateiVorschau(intAnzahlBilder) = strBildVorschau
    End Sub
    Public Sub ShowImages()
        Me.AnzeigenBilder()
    End Sub
    Private Sub ucoBilderAuswahl_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Adding the frame lines to the strip rather than to the control makes them move with it
        ' when vscBilder_ValueChanged shifts picBilderLeiste.
        picBilderLeiste.Controls.Add(Me.picBilderRahmenLinks)
        picBilderLeiste.Controls.Add(Me.picBilderRahmenRechts)
        picBilderLeiste.Controls.Add(Me.picBilderRahmenOben)
        picBilderLeiste.Controls.Add(Me.picBilderRahmenUnten)

        ' diese Eigenschaften müssen erst hier festgelegt werden, da sie
        ' sonst im Eigenschaftsfenster zu sehen sind und geändert werden könnten
        picBilderRahmenLinks.Width = 1
        picBilderRahmenRechts.Width = 1
        picBilderRahmenOben.Height = 1
        picBilderRahmenUnten.Height = 1
        picBilderRahmenLinks.BackColor = Color.LightGray
        picBilderRahmenRechts.BackColor = Color.LightGray
        picBilderRahmenOben.BackColor = Color.LightGray
        picBilderRahmenUnten.BackColor = Color.LightGray

        ' Hidden until AktuellesBildKennzeichnen places them around a picture.
        picBilderRahmenLinks.Visible = False
        picBilderRahmenRechts.Visible = False
        picBilderRahmenOben.Visible = False
        picBilderRahmenUnten.Visible = False
    End Sub
    Private Sub ucoBilderAuswahl_Resize(sender As Object, e As System.EventArgs) Handles MyBase.Resize
        ' die BilderLeiste etwas schmäler machen
        picHintergrund.Width = Me.Width - (2 * (picNaviZurueck.Width + 2)) - 9
        vscBilder.Width = picHintergrund.Width
        picNaviVor.Left = picHintergrund.Left + picHintergrund.Width + 2

        ' The height is fixed. If it differs, this assignment raises Resize again, and the nested
        ' pass finds the height already at 154.
        Me.Height = 154
        ' The navigation buttons keep the same margin above and below.
        picNaviZurueck.Height = Me.Height - (2 * picNaviZurueck.Top)
        picNaviVor.Height = picNaviZurueck.Height

        ' den Rand neu zuweisen, sonst steht der unverändert da
        Me.RahmenAnpassung()

        ' Scrollbar bei Bedarf anzeigen
        Me.KontrolleScrollbar()
        ' KontrolleScrollbar must run first, because HoeheAnpassung places picHintergrund
        ' according to whether the scrollbar is visible.
        Me.HoeheAnpassung()
    End Sub
    Private Sub ucoBilderAuswahl_VisibleChanged(sender As Object, e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            ' Scrollbar bei Bedarf anzeigen
            Me.KontrolleScrollbar()
            Me.HoeheAnpassung()
        End If
    End Sub

    Private Sub vscBilder_ValueChanged(sender As Object, e As System.EventArgs) Handles vscBilder.ValueChanged
        ' Overflow width: how far the strip extends past the visible background.
        Dim intBildBreite As Integer = picBilderLeiste.Width - picHintergrund.Width
        ' Divides by the highest value the scrollbar reaches through user interaction (Maximum -
        ' LargeChange + 1), so the factor runs from 0 to 1. For example, overflow 700 with value
        ' 91 and a reachable maximum of 91 gives factor 1 and Left -700, aligning the strip's
        ' right end with the background's. Value 0 gives Left 0.
        Dim sngFaktor As Single = vscBilder.Value / ((vscBilder.Maximum - vscBilder.LargeChange) + 1)
        picBilderLeiste.Left = (-1 * CInt(intBildBreite * sngFaktor))
    End Sub
    Private Sub picPflanzenbild_Click(sender As Object, e As EventArgs)
        ' Bild geklickt
        Dim pic As PictureBoxIndex = sender
        intAusgewaehltesBild = pic.Index
        Me.AktuellesBildKennzeichnen()
        RaiseEvent BildClick(pic.Index)
    End Sub
    Private Sub lblBildUnterschrift_Click(sender As Object, e As EventArgs)
        ' Label geklickt
        Dim lbl As LabelIndex = sender
        intAusgewaehltesBild = lbl.Index
        Me.AktuellesBildKennzeichnen()
        RaiseEvent BildClick(lbl.Index)
    End Sub
    Private Sub picNaviVor_Click(sender As System.Object, e As System.EventArgs) Handles picNaviVor.Click
        ' ein Bild vor (nach rechts scrollen) und dieses als angeklickt anzeigen
        Dim intScbVom As Integer = 0
        Dim intSchrittDiff As Integer = 0
        ' No wrap-around: at the last picture, or with no pictures, nothing happens.
        If intAusgewaehltesBild < intAnzahlBilder Then
            intAusgewaehltesBild = intAusgewaehltesBild + 1
            ' Horizontal centre of the chosen picture within the strip. The Double result is
            ' rounded into the Integer.
            intScbVom = picPflanzenbild(intAusgewaehltesBild).Left + (picPflanzenbild(intAusgewaehltesBild).Width / 2)
            ' Maps the centre of the chosen picture to a scroll value so the picture lands
            ' mid-view. The 91 matches the reachable maximum used in vscBilder_ValueChanged.
            ' Example: centre 900, background 700, strip 1400 gives 91 * 550 / 700 = 71.5, stored
            ' as 72. Pictures near either end give values outside 0 to 91, hence the clamp.
            ' A strip that fits into the background is not scrolled, so the value stays 0.
            If picBilderLeiste.Width > picHintergrund.Width Then intSchrittDiff = 91 * (((intScbVom) - (picHintergrund.Width / 2)) / (picBilderLeiste.Width - picHintergrund.Width))
            Select Case intSchrittDiff
                Case Is < 0
                    intSchrittDiff = 0
                Case Is > 91
                    intSchrittDiff = 91
                    'bleibt ansonsten so
            End Select
            ' Setting Value runs vscBilder_ValueChanged, which moves the strip. An unchanged value
            ' raises no event, so the strip stays put.
            vscBilder.Value = intSchrittDiff
            Me.AktuellesBildKennzeichnen()
            RaiseEvent BildClick(intAusgewaehltesBild)
        End If
    End Sub
    Private Sub picNaviZurueck_Click(sender As System.Object, e As System.EventArgs) Handles picNaviZurueck.Click
        ' ein Bild zurück (nach links scrollen) und dieses als angeklickt anzeigen
        Dim intScbVom As Integer = 0
        Dim intSchrittDiff As Integer = 0
        ' Stops at the first picture; otherwise the steps match picNaviVor_Click.
        If intAusgewaehltesBild > 1 Then
            intAusgewaehltesBild = intAusgewaehltesBild - 1
            intScbVom = picPflanzenbild(intAusgewaehltesBild).Left + (picPflanzenbild(intAusgewaehltesBild).Width / 2)
            ' Same mapping from picture centre to scroll value as in picNaviVor_Click.
            If picBilderLeiste.Width > picHintergrund.Width Then intSchrittDiff = 91 * (((intScbVom) - (picHintergrund.Width / 2)) / (picBilderLeiste.Width - picHintergrund.Width))
            Select Case intSchrittDiff
                Case Is < 0
                    intSchrittDiff = 0
                Case Is > 91
                    intSchrittDiff = 91
                    'bleibt ansonsten so
            End Select
            vscBilder.Value = intSchrittDiff
            Me.AktuellesBildKennzeichnen()
            RaiseEvent BildClick(intAusgewaehltesBild)
        End If
    End Sub

    ''' <summary>
    ''' Removes and disposes each picture and caption, then shrinks both arrays back to slot 0. An
    ''' exception in the loop skips the rest, including the ReDims, and is swallowed.
    ''' </summary>
    Private Sub PlatzhalterEntladen()
        Dim i As Integer = 0
        Try
            'Entladen
            For i = 1 To intAnzahlBilder
                picBilderLeiste.Controls.Remove(picPflanzenbild(i))
                picBilderLeiste.Controls.Remove(lblBildUnterschrift(i))
                picPflanzenbild(i).Dispose()
                lblBildUnterschrift(i).Dispose()
            Next i
            ReDim picPflanzenbild(0)
            ReDim lblBildUnterschrift(0)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows the scrollbar only when the strip is wider than the background. Position and value are
    ''' reset to the left only when visibility flips, so a visible scrollbar keeps its position
    ''' across calls.
    ''' </summary>
    Private Sub KontrolleScrollbar()
        If intAnzahlBilder > 0 Then
            If picBilderLeiste.Width > picHintergrund.Width Then
                If Not vscBilder.Visible Then
                    picBilderLeiste.Left = 0
                    vscBilder.Value = 0
                    vscBilder.Visible = True
                    ' Lets pending window messages, such as the repaint for the visibility change,
                    ' run before the caller continues. This may also run other queued event
                    ' handlers.
                    Application.DoEvents()
                End If
            Else
                If vscBilder.Visible Then
                    picBilderLeiste.Left = 0
                    vscBilder.Visible = False
                    Application.DoEvents()
                End If
            End If
        Else
            If vscBilder.Visible Then
                vscBilder.Visible = False
                Application.DoEvents()
            End If
        End If
    End Sub
    ''' <summary>
    ''' With no pictures, the layout is left unchanged.
    ''' </summary>
    Private Sub HoeheAnpassung()
        If intAnzahlBilder > 0 Then
            If blnRahmenAn Then
                ' The scrollbar sits at the bottom, above the outer frame and a 2 px gap when the
                ' frame is shown.
                vscBilder.Top = Me.Height - vscBilder.Height - picRahmenUnten.Height - 2
            Else
                vscBilder.Top = Me.Height - vscBilder.Height
            End If

            If blnBildNummerAn Then
                ' When the scrollbar is hidden, the strip moves down by half the freed space. For
                ' example, with the frame off and a 17 px scrollbar, vscBilder.Top is 137, the
                ' height is 135, and the top is 10.5, rounded to 10.
                picHintergrund.Height = vscBilder.Top - 2
                If vscBilder.Visible Then
                    picHintergrund.Top = 0
                Else
                    picHintergrund.Top = ((vscBilder.Height + 4) / 2)
                End If
            Else
                ' Without captions, the background is 21 px shorter and starts 11 px lower. In the
                ' same example, a height of 114 still fits a picture at top 8 with height 105
                ' (bottom 113), but not a caption at 115.
                picHintergrund.Height = vscBilder.Top - 23
                If vscBilder.Visible Then
                    picHintergrund.Top = 11
                Else
                    picHintergrund.Top = 11 + CInt((vscBilder.Height + 4) / 2)
                End If
            End If
            ' Strip and background share a height, so only horizontal movement is scrolled.
            picBilderLeiste.Height = picHintergrund.Height
        End If
    End Sub
    ''' <summary>
    ''' Builds the controls for all registered entries, lays them out left to right, sizes the
    ''' strip, then redoes the scrollbar, the height and the selection. Clear should precede a new
    ''' set, since PlatzhalterEntladen is the only code that removes these controls.
    ''' </summary>
    Private Sub AnzeigenBilder()
        Dim font1 As New Font("Arial", 8, FontStyle.Regular)
        Dim intIndex As Integer = 0
        Dim imgBild As Image
        Dim imgBildVorschau As Image
        Dim intBildBreite As Integer = 0
        Dim intBildHoehe As Integer = 0
        Dim sngVerhaeltnis As Single = 0
        Dim intScbBreite As Integer = 0
        Dim intScbHoehe As Integer = 0

        ' Empty list: hide the scrollbar and add nothing.
        If intAnzahlBilder = 0 Then
            'Bitte keine weiteren Bilder anzeigen
            vscBilder.Visible = False
            Exit Sub
        End If

        ' Array klassenweit (für FuB) neu zuweisen
        ReDim picPflanzenbild(intAnzahlBilder)
        ReDim lblBildUnterschrift(intAnzahlBilder)
        ReDim sngBildVerhaeltnis(intAnzahlBilder)

        'Die Bildvorgabewerte mit Platzhaltern belegen
        For intIndex = 1 To intAnzahlBilder
            picPflanzenbild(intIndex) = New PictureBoxIndex
            picBilderLeiste.Controls.Add(picPflanzenbild(intIndex))
            picPflanzenbild(intIndex).Name = "picPflanzenbild" & CStr(intIndex)
            picPflanzenbild(intIndex).Index = intIndex
            picPflanzenbild(intIndex).SizeMode = PictureBoxSizeMode.StretchImage
            picPflanzenbild(intIndex).BackColor = Color.Beige
            Try
                ' GetObject returns Nothing for an unknown name, so the .Width access throws and
                ' the Catch falls back to resource "b0".
                imgBildVorschau = My.Resources.ResourceManager.GetObject(strBildDateiVorschau(intIndex))
                intBildBreite = imgBildVorschau.Width
                intBildHoehe = imgBildVorschau.Height
                sngBildVerhaeltnis(intIndex) = intBildBreite / intBildHoehe
                sngVerhaeltnis = intBildHoehe / intBildBreite
                ' Fixed height of 105; the width keeps the aspect ratio as 105 / (h/w). For
                ' example, a 400 x 300 preview gives ratio 0.75 and width 140.
                intScbHoehe = 105
                intScbBreite = CInt(intScbHoehe / sngVerhaeltnis)
                picPflanzenbild(intIndex).Height = intScbHoehe
                picPflanzenbild(intIndex).Width = intScbBreite
                picPflanzenbild(intIndex).Cursor = Cursors.Hand
                picPflanzenbild(intIndex).Image = My.Resources.ResourceManager.GetObject(strBildDateiVorschau(intIndex))
            Catch ex As Exception
                imgBild = My.Resources.ResourceManager.GetObject("b0")
                intBildBreite = imgBild.Width
                intBildHoehe = imgBild.Height
                sngBildVerhaeltnis(intIndex) = intBildBreite / intBildHoehe
                sngVerhaeltnis = intBildHoehe / intBildBreite
                intScbHoehe = 105
                intScbBreite = CInt(intScbHoehe / sngVerhaeltnis)
                picPflanzenbild(intIndex).Height = intScbHoehe
                picPflanzenbild(intIndex).Width = intScbBreite
                picPflanzenbild(intIndex).Cursor = Cursors.Hand
                picPflanzenbild(intIndex).Image = My.Resources.ResourceManager.GetObject("b0")
            End Try
            ' Captions read "Bild n" and start 10 px below the picture (105 + 10 = 115).
            lblBildUnterschrift(intIndex) = New LabelIndex
            lblBildUnterschrift(intIndex).Index = intIndex
            lblBildUnterschrift(intIndex).BackColor = Color.White
            lblBildUnterschrift(intIndex).Font = font1
            lblBildUnterschrift(intIndex).Text = "Bild " & CStr(intIndex)
            lblBildUnterschrift(intIndex).AutoSize = False
            lblBildUnterschrift(intIndex).TextAlign = ContentAlignment.TopCenter
            ' Placed even without numbering, because the selection frame reaches down to it.
            lblBildUnterschrift(intIndex).Top = intScbHoehe + 10
        Next intIndex
        'die Bilder anordnen
        picPflanzenbild(1).Left = intBilderRahmenAbstand
        picPflanzenbild(1).Top = 8
        picPflanzenbild(1).Parent = picBilderLeiste
        ' Each control is new, so each gets exactly one Click handler.
        AddHandler picPflanzenbild(1).Click, AddressOf picPflanzenbild_Click 'eigenDelegate
        picPflanzenbild(1).Show()
        For intIndex = 2 To intAnzahlBilder
            picPflanzenbild(intIndex).Left = picPflanzenbild(intIndex - 1).Left + picPflanzenbild(intIndex - 1).Width + 8
            picPflanzenbild(intIndex).Top = 8
            picPflanzenbild(intIndex).Parent = picBilderLeiste
            AddHandler picPflanzenbild(intIndex).Click, AddressOf picPflanzenbild_Click 'eigenDelegate
            picPflanzenbild(intIndex).Show()
        Next intIndex
        ' Bildnummerierung anzeigen
        If blnBildNummerAn Then
            ' Captions join the strip only when numbering is on. Otherwise they exist only as
            ' positions for the selection frame.
            For intIndex = 1 To intAnzahlBilder
                lblBildUnterschrift(intIndex).Left = picPflanzenbild(intIndex).Left
                lblBildUnterschrift(intIndex).Width = picPflanzenbild(intIndex).Width
                lblBildUnterschrift(intIndex).Top = intScbHoehe + 10
                lblBildUnterschrift(intIndex).Parent = picBilderLeiste
                picBilderLeiste.Controls.Add(lblBildUnterschrift(intIndex))
                AddHandler lblBildUnterschrift(intIndex).Click, AddressOf lblBildUnterschrift_Click  'eigenDelegate
                lblBildUnterschrift(intIndex).Show()
            Next intIndex
        End If
        ' zuletzt noch die Länge der Bilderleiste festlegen
        picBilderLeiste.Width = picPflanzenbild(intAnzahlBilder).Left + picPflanzenbild(intAnzahlBilder).Width + 8

        ' Scrollbar bei Bedarf anzeigen
        Call Me.KontrolleScrollbar()
        Call Me.HoeheAnpassung()

        ' Markierung der gelöschten Linie, wegen ev. neugeladenen Bildern
        Me.AktuellesBildKennzeichnen()
    End Sub
    ''' <summary>
    ''' Stretches the four outer frame lines along the control's edges and brings them in front of
    ''' the other controls, or hides them.
    ''' </summary>
    Private Sub RahmenAnpassung()
        If blnRahmenAn Then
            ' Rand wieder anzeigen
            picRahmenLinks.Visible = True
            picRahmenRechts.Visible = True
            picRahmenOben.Visible = True
            picRahmenUnten.Visible = True
            ' Rand neu zurechtbiegen
            picRahmenLinks.Top = 0
            picRahmenLinks.Left = 0
            picRahmenLinks.Height = Me.Height
            picRahmenRechts.Top = 0
            picRahmenRechts.Left = Me.Width - picRahmenRechts.Width
            picRahmenRechts.Height = Me.Height
            picRahmenOben.Top = 0
            picRahmenOben.Left = 0
            picRahmenOben.Width = Me.Width
            picRahmenUnten.Top = Me.Height - picRahmenUnten.Height
            picRahmenUnten.Left = 0
            picRahmenUnten.Width = Me.Width
            ' Rand in Fläche verschieben
            picRahmenLinks.BringToFront()
            picRahmenRechts.BringToFront()
            picRahmenOben.BringToFront()
            picRahmenUnten.BringToFront()
        Else
            picRahmenLinks.Visible = False
            picRahmenRechts.Visible = False
            picRahmenOben.Visible = False
            picRahmenUnten.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Draws the selection frame from the chosen picture and its caption, using the arrays built by
    ''' AnzeigenBilder.
    ''' </summary>
    Private Sub AktuellesBildKennzeichnen()
        If intAusgewaehltesBild = 0 Then
            picBilderRahmenLinks.Visible = False
            picBilderRahmenRechts.Visible = False
            picBilderRahmenOben.Visible = False
            picBilderRahmenUnten.Visible = False
        Else
            ' Vertical lines run from 2 px above the picture to 2 px below the caption. For
            ' example, picture top 8 and a 23 px caption at 115 give top 6 and height 115 + 23 - 8
            ' + 4 = 134.
            picBilderRahmenLinks.Top = picPflanzenbild(intAusgewaehltesBild).Top - intBilderRahmenAbstand
            picBilderRahmenLinks.Left = picPflanzenbild(intAusgewaehltesBild).Left - intBilderRahmenAbstand
            picBilderRahmenLinks.Height = (lblBildUnterschrift(intAusgewaehltesBild).Top + lblBildUnterschrift(intAusgewaehltesBild).Height) - picPflanzenbild(intAusgewaehltesBild).Top + (2 * intBilderRahmenAbstand)

            picBilderRahmenRechts.Top = picPflanzenbild(intAusgewaehltesBild).Top - intBilderRahmenAbstand
            picBilderRahmenRechts.Left = picPflanzenbild(intAusgewaehltesBild).Left + picPflanzenbild(intAusgewaehltesBild).Width + intBilderRahmenAbstand
            picBilderRahmenRechts.Height = (lblBildUnterschrift(intAusgewaehltesBild).Top + lblBildUnterschrift(intAusgewaehltesBild).Height) - picPflanzenbild(intAusgewaehltesBild).Top + (2 * intBilderRahmenAbstand)

            picBilderRahmenOben.Top = picPflanzenbild(intAusgewaehltesBild).Top - intBilderRahmenAbstand
            picBilderRahmenOben.Left = picPflanzenbild(intAusgewaehltesBild).Left - intBilderRahmenAbstand
            picBilderRahmenOben.Width = picPflanzenbild(intAusgewaehltesBild).Width + (2 * intBilderRahmenAbstand)

            ' The bottom line is 7 px above the caption's lower edge, so it crosses the caption
            ' area; in the example above it sits at 131.
            picBilderRahmenUnten.Top = lblBildUnterschrift(intAusgewaehltesBild).Top + lblBildUnterschrift(intAusgewaehltesBild).Height - 7
            picBilderRahmenUnten.Left = picPflanzenbild(intAusgewaehltesBild).Left - intBilderRahmenAbstand
            picBilderRahmenUnten.Width = picPflanzenbild(intAusgewaehltesBild).Width + (2 * intBilderRahmenAbstand)

            picBilderRahmenLinks.Visible = True
            picBilderRahmenRechts.Visible = True
            picBilderRahmenOben.Visible = True
            picBilderRahmenUnten.Visible = True
            ' Brought to front so the lines draw over the pictures and captions in the strip.
            picBilderRahmenLinks.BringToFront()
            picBilderRahmenRechts.BringToFront()
            picBilderRahmenOben.BringToFront()
            picBilderRahmenUnten.BringToFront()
        End If
    End Sub
End Class
