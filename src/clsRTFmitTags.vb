''' <summary>
''' Shows text written with simple inline tags (&lt;b&gt;, &lt;i&gt;, &lt;u&gt;, &lt;sub&gt;,
''' &lt;sup&gt;) as formatted rich text with the tags stripped out. Assigning TagText drives the
''' whole pass. Tag pairs are found in the tagged string and recorded per kind as clsMarkierung
''' ranges. The tags are then cut out while every recorded position is shifted, and the plain text
''' is shown and formatted through selections. The five array and count field pairs are the state
''' shared by these steps; each array is used in slots 1 to its count, and slot 0 is never read.
''' </summary>
Public Class clsRTFmitTags
    Inherits System.Windows.Forms.RichTextBox

    ''' <summary>
    ''' Each kind of tag has an array of ranges plus a count; ErkenneMarkierung resizes the array so
    ''' that its last index equals the count.
    ''' </summary>
    Private MarkierungenBold(0) As clsMarkierung
    Private intAnzahlMarkierungenBold As Integer = 0

    Private MarkierungenItalic(0) As clsMarkierung
    Private intAnzahlMarkierungenItalic As Integer = 0

    Private MarkierungenUnderline(0) As clsMarkierung
    Private intAnzahlMarkierungenUnderline As Integer = 0

    Private MarkierungenTiefgestellt(0) As clsMarkierung
    Private intAnzahlMarkierungenTiefgestellt As Integer = 0

    Private MarkierungenHochgestellt(0) As clsMarkierung
    Private intAnzahlMarkierungenHochgestellt As Integer = 0

    Private blnAutoSize As Boolean = False
    ''' <summary>
    ''' Applied to the whole control on each TagText assignment, so its name and size become the
    ''' base for every formatted range.
    ''' </summary>
    Private fonFontNormal As Drawing.Font = _
        New Drawing.Font("Arial", 10, Drawing.FontStyle.Regular)

    Private strTagText As String = ""
    Private strTextOhneTags As String = ""

    Public Sub New()
        MyBase.New()

        ' Slot 0 is a placeholder; ErkenneMarkierung redimensions all five arrays before any use,
        ' so these two objects are replaced on the first TagText assignment.
        MarkierungenBold(0) = New clsMarkierung
        MarkierungenItalic(0) = New clsMarkierung

    End Sub

    Public Property TagText() As String
        Get
            Return strTagText
        End Get
        Set(ByVal Wert As String)
            strTagText = Wert
            ' The font is set before formatting because MarkierungenAnwenden builds each range's
            ' font from Me.Font's name and size; a FontNormal change takes effect only here.
            Me.Font = fonFontNormal
            ClearMarkierungen()

            ZeigeFormatiertenText()
        End Set
    End Property

    Public Property FontNormal() As Drawing.Font
        Get
            Return fonFontNormal
        End Get
        Set(ByVal Wert As System.Drawing.Font)
            ' Only stored; nothing changes on screen until TagText is assigned again.
            fonFontNormal = Wert
        End Set
    End Property

    ''' <summary>
    ''' Overrides the base property but only keeps the flag in blnAutoSize, so the base control's
    ''' own setting is not changed; SizeRefresh and ZeigeFormatiertenText read the flag to choose
    ''' between fitting the height and showing scroll bars.
    ''' </summary>
    Overrides Property AutoSize() As Boolean
        Get
            Return blnAutoSize
        End Get
        Set(ByVal Wert As Boolean)
            blnAutoSize = Wert
        End Set
    End Property

    ''' <summary>
    ''' Gives the whole current text fonFontNormal, which replaces style and size, and leaves all of
    ''' it selected.
    ''' </summary>
    Public Sub ClearMarkierungen()
        Me.SelectionStart = 0
        Me.SelectionLength = Me.Text.Length
        Me.SelectionFont = fonFontNormal
    End Sub

    ''' <summary>
    ''' Repeats the sizing step of ZeigeFormatiertenText on demand, without reformatting the text.
    ''' </summary>
    Public Sub SizeRefresh()
        If blnAutoSize = True Then
            Me.ScrollBars = Windows.Forms.RichTextBoxScrollBars.None
            ' GetLineFromCharIndex on the last position gives the zero-based index of the last
            ' line, so adding 1 yields the line count; e.g. 3 lines at a Font.Height of 16 with a
            ' vertical margin of 6 give 3 * 16 + 6 = 54.
            Me.Height = (Me.GetLineFromCharIndex(Me.Text.Length) + 1) * Me.Font.Height _
                + Me.Margin.Vertical
        Else
            Me.ScrollBars = Windows.Forms.RichTextBoxScrollBars.Both
        End If
    End Sub

    ''' <summary>
    ''' Order matters: ranges must be found in the tagged string before tags are removed, and
    ''' formatting can only be applied after Me.Text holds the tag-free string, since setting Text
    ''' replaces the content the selections refer to.
    ''' </summary>
    Private Sub ZeigeFormatiertenText()
        ErkenneAlleMarkierungen()
        EntferneTags()
        Me.Text = strTextOhneTags
        MarkierungenAnwenden()
        If blnAutoSize = True Then
            Me.ScrollBars = Windows.Forms.RichTextBoxScrollBars.None
            Me.Height = (Me.GetLineFromCharIndex(Me.Text.Length) + 1) * Me.Font.Height _
                + Me.Margin.Vertical
        Else
            Me.ScrollBars = Windows.Forms.RichTextBoxScrollBars.Both
        End If
    End Sub

    Private Sub ErkenneAlleMarkierungen()
        ErkenneMarkierung(intAnzahlMarkierungenBold, MarkierungenBold, "<b>", "</b>")
        ErkenneMarkierung(intAnzahlMarkierungenItalic, MarkierungenItalic, "<i>", "</i>")
        ErkenneMarkierung(intAnzahlMarkierungenUnderline, MarkierungenUnderline, "<u>", "</u>")
        ErkenneMarkierung(intAnzahlMarkierungenTiefgestellt, MarkierungenTiefgestellt, "<sub>", "</sub>")
        ErkenneMarkierung(intAnzahlMarkierungenHochgestellt, MarkierungenHochgestellt, "<sup>", "</sup>")
    End Sub

    ''' <summary>
    ''' The arguments are ByRef because ReDim creates a new array, which must replace the field
    ''' passed in; the count is reset as well, so earlier results of this kind are dropped.
    ''' </summary>
    Private Sub ErkenneMarkierung(ByRef intAnzahlMarkierungen As Integer, _
        ByRef Markierung() As clsMarkierung, ByVal strStartTag As String, ByVal strStoptag As String)
        Dim intIndex As Integer = 0
        Dim intDifferenz As Integer = 0

        intAnzahlMarkierungen = 0
        ReDim Markierung(0)
        '
        ' Iterate through the text until there are no more tags.
        '
        Do While (strTagText.IndexOf(strStartTag, intIndex) > -1)
            ' Find the start tag
            intIndex = strTagText.IndexOf(strStartTag, intIndex)
            ' Find the stop tag. A start tag without one after it stays in the text.
            If strTagText.IndexOf(strStoptag, intIndex) = -1 Then Exit Do
            ' Inner text length: stop position minus start position minus the start tag. For
            ' "a<b>xy</b>" the start is 1 and the stop is 6, so 6 - 1 - 3 = 2.
            intDifferenz = (strTagText.IndexOf(strStoptag, intIndex) - intIndex) - strStartTag.Length

            intAnzahlMarkierungen += 1
            ReDim Preserve Markierung(intAnzahlMarkierungen)
            Markierung(intAnzahlMarkierungen) = New clsMarkierung
            ' Anfang is the position of the start tag in strTagText, not yet in the tag-free text.
            Markierung(intAnzahlMarkierungen).Anfang = intIndex
            Markierung(intAnzahlMarkierungen).LaengeStartTag = strStartTag.Length
            Markierung(intAnzahlMarkierungen).LaengeStopTag = strStoptag.Length
            ' Set last because its setter derives Ende as Anfang + LaengeStartTag + LaengeText; in
            ' the example Ende becomes 1 + 3 + 2 = 6, the position of the stop tag.
            Markierung(intAnzahlMarkierungen).LaengeText = intDifferenz

            ' Continue the search at the stop tag
            intIndex += intDifferenz + strStartTag.Length
        Loop

    End Sub

    ''' <summary>
    ''' All positions were taken from strTagText, so removal works on a copy of it, and each cut
    ''' shifts the recorded ranges of all five kinds to keep them valid in the shrinking string.
    ''' </summary>
    Private Sub EntferneTags()
        strTextOhneTags = strTagText

        EntferneEinzelMarkierung(intAnzahlMarkierungenBold, MarkierungenBold)
        EntferneEinzelMarkierung(intAnzahlMarkierungenItalic, MarkierungenItalic)
        EntferneEinzelMarkierung(intAnzahlMarkierungenUnderline, MarkierungenUnderline)
        EntferneEinzelMarkierung(intAnzahlMarkierungenTiefgestellt, MarkierungenTiefgestellt)
        EntferneEinzelMarkierung(intAnzahlMarkierungenHochgestellt, MarkierungenHochgestellt)

    End Sub

    ''' <summary>
    ''' Markierungen is passed ByVal, but an array is a reference, so changes to its elements reach
    ''' the fields.
    ''' </summary>
    Private Sub EntferneEinzelMarkierung(ByVal intAnzahlMarkierungen As Integer, _
        ByVal Markierungen() As clsMarkierung)
        Dim intIndex As Integer = 0
        Dim intLaenge As Integer = 0

        For intIndex = 1 To intAnzahlMarkierungen
            intLaenge = Markierungen(intIndex).LaengeStartTag
            strTextOhneTags = strTextOhneTags.Remove(Markierungen(intIndex).Anfang, intLaenge)
            ' Zeroing LaengeStartTag before the shift matters: when KorrigiereMarkierungen moves
            ' Ende, the Ende setter recomputes LaengeText as Ende - Anfang - LaengeStartTag. For
            ' "a<b>xy</b>", Ende moves from 6 to 3, giving 3 - 1 - 0 = 2; with the old tag length
            ' it would be -1.
            Markierungen(intIndex).LaengeStartTag = 0
            KorrigiereMarkierungen(Markierungen(intIndex).Anfang, intLaenge)
            intLaenge = Markierungen(intIndex).LaengeStopTag
            ' Ende has already been moved back by the start tag's length, so it points at the stop
            ' tag in the shortened text (3 in the example).
            strTextOhneTags = strTextOhneTags.Remove(Markierungen(intIndex).Ende, intLaenge)
            Markierungen(intIndex).LaengeStopTag = 0
            KorrigiereMarkierungen(Markierungen(intIndex).Ende, intLaenge)
        Next

    End Sub

    ''' <summary>
    ''' Shifts every recorded range of all five kinds that lies after a removed tag, so all
    ''' positions stay relative to strTextOhneTags.
    ''' </summary>
    Private Sub KorrigiereMarkierungen(ByVal intStelle As Integer, ByVal intLaengeTag As Integer)
        Dim intIndex As Integer = 0

        KorrigiereEinzelMarkierung(intStelle, intLaengeTag, _
            intAnzahlMarkierungenBold, MarkierungenBold)
        KorrigiereEinzelMarkierung(intStelle, intLaengeTag, _
            intAnzahlMarkierungenItalic, MarkierungenItalic)
        KorrigiereEinzelMarkierung(intStelle, intLaengeTag, _
            intAnzahlMarkierungenUnderline, MarkierungenUnderline)
        KorrigiereEinzelMarkierung(intStelle, intLaengeTag, _
            intAnzahlMarkierungenTiefgestellt, MarkierungenTiefgestellt)
        KorrigiereEinzelMarkierung(intStelle, intLaengeTag, _
            intAnzahlMarkierungenHochgestellt, MarkierungenHochgestellt)

    End Sub

    Private Sub KorrigiereEinzelMarkierung(ByVal intStelle As Integer, ByVal intLaengeTag As Integer, _
        ByVal intAnzahlMarkierungen As Integer, ByVal Markierungen() As clsMarkierung)
        Dim intIndex As Integer = 0

        For intIndex = 1 To intAnzahlMarkierungen
            ' Strict comparison: a range starting exactly at the removed spot keeps its Anfang, so
            ' the range whose own tag was just cut out stays in place. A range enclosing the
            ' removed tag keeps its Anfang while its Ende moves, so the Ende setter shrinks its
            ' LaengeText by the tag length.
            If Markierungen(intIndex).Anfang > intStelle Then
                Markierungen(intIndex).Anfang -= intLaengeTag
            End If
            ' Anfang is updated first so the Ende setter computes LaengeText from the new start;
            ' for a range wholly after the tag both move by the same amount and LaengeText is
            ' unchanged.
            If Markierungen(intIndex).Ende > intStelle Then
                Markierungen(intIndex).Ende -= intLaengeTag
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each pass ORs its style into the selection's current style, so overlapping ranges combine;
    ''' e.g. text inside both &lt;b&gt; and &lt;i&gt; ends up bold and italic. Name and size come
    ''' from Me.Font, not from the selection.
    ''' </summary>
    Private Sub MarkierungenAnwenden()
        Dim intIndex As Integer = 0
        Dim fonFont As Drawing.Font

        For intIndex = 1 To intAnzahlMarkierungenBold
            Me.SelectionStart = MarkierungenBold(intIndex).Anfang
            Me.SelectionLength = MarkierungenBold(intIndex).LaengeText
            fonFont = New Drawing.Font(Me.Font.Name, Me.Font.Size, _
                Me.SelectionFont.Style Or Drawing.FontStyle.Bold)
            Me.SelectionFont = fonFont
        Next
        For intIndex = 1 To intAnzahlMarkierungenItalic
            Me.SelectionStart = MarkierungenItalic(intIndex).Anfang
            Me.SelectionLength = MarkierungenItalic(intIndex).LaengeText
            fonFont = New Drawing.Font(Me.Font.Name, Me.Font.Size, _
                Me.SelectionFont.Style Or Drawing.FontStyle.Italic)
            Me.SelectionFont = fonFont
        Next
        For intIndex = 1 To intAnzahlMarkierungenUnderline
            Me.SelectionStart = MarkierungenUnderline(intIndex).Anfang
            Me.SelectionLength = MarkierungenUnderline(intIndex).LaengeText
            fonFont = New Drawing.Font(Me.Font.Name, Me.Font.Size, _
                Me.SelectionFont.Style Or Drawing.FontStyle.Underline)
            Me.SelectionFont = fonFont
        Next
        For intIndex = 1 To intAnzahlMarkierungenTiefgestellt
            Me.SelectionStart = MarkierungenTiefgestellt(intIndex).Anfang
            Me.SelectionLength = MarkierungenTiefgestellt(intIndex).LaengeText
            ' Lowers the range by 3 pixels and shrinks it by 3 points while keeping its style;
            ' superscript below raises by 7 instead.
            Me.SelectionCharOffset = -3
            fonFont = New Drawing.Font(Me.Font.Name, Me.Font.Size - 3, _
                Me.SelectionFont.Style)
            Me.SelectionFont = fonFont
        Next
        For intIndex = 1 To intAnzahlMarkierungenHochgestellt
            Me.SelectionStart = MarkierungenHochgestellt(intIndex).Anfang
            Me.SelectionLength = MarkierungenHochgestellt(intIndex).LaengeText
            Me.SelectionCharOffset = +7
            fonFont = New Drawing.Font(Me.Font.Name, Me.Font.Size - 3, _
                Me.SelectionFont.Style)
            Me.SelectionFont = fonFont
        Next

    End Sub

End Class

''' <summary>
''' One tagged range: Anfang is where it starts, Ende is where its stop tag starts, and LaengeText
''' is the length between them after the start tag. The Ende and LaengeText setters keep each other
''' consistent, but Anfang's setter updates neither, so after moving Anfang, Ende must be set again
''' to refresh LaengeText.
''' </summary>
Public Class clsMarkierung

    Private intAnfang As Integer
    Private intEnde As Integer
    Private intLaengeStartTag As Integer
    Private intLaengeStopTag As Integer
    Private intLaengeText As Integer

    Public Property Anfang() As Integer
        Get
            Return intAnfang
        End Get
        Set(ByVal intWert As Integer)
            intAnfang = intWert
        End Set
    End Property

    Public Property LaengeStartTag() As Integer
        Get
            Return intLaengeStartTag
        End Get
        Set(ByVal intWert As Integer)
            intLaengeStartTag = intWert
        End Set
    End Property

    Public Property LaengeStopTag() As Integer
        Get
            Return intLaengeStopTag
        End Get
        Set(ByVal intWert As Integer)
            intLaengeStopTag = intWert
        End Set
    End Property

    Public Property Ende() As Integer
        Get
            Return intEnde
        End Get
        Set(ByVal intWert As Integer)
            intEnde = intWert
            intLaengeText = intEnde - intAnfang - intLaengeStartTag
        End Set
    End Property

    Public Property LaengeText() As Integer
        Get
            Return intLaengeText
        End Get
        Set(ByVal intWert As Integer)
            intLaengeText = intWert
            intEnde = intAnfang + intLaengeStartTag + intLaengeText
        End Set
    End Property

End Class
