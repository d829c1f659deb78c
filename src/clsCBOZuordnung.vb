''' <summary>
''' Maps integer IDs to integer positions using two parallel arrays whose slot 0 stays unused, so
''' entries occupy indices 1 to the count. Add ignores an ID already present; otherwise both arrays
''' grow by one, and the pair goes at the index left in the finished loop's counter. StelleFromID
''' searches linearly and returns 0 for an unknown ID. Clear resets to the empty slot.
''' </summary>
Public Class clsCBOZuordnung

    Private intAnzahlEintraege As Integer
    Private ID() As Integer
    Private Stelle() As Integer

    Public Sub New()

        intAnzahlEintraege = 0

        ReDim ID(0)
        ReDim Stelle(0)

    End Sub

    Public Sub Add(ByVal intID As Integer, ByVal intStelle As Integer)

        Dim i As Integer = 0

        For i = 1 To intAnzahlEintraege
            If intID = ID(i) Then Exit Sub
        Next

        intAnzahlEintraege = intAnzahlEintraege + 1

        ReDim Preserve ID(intAnzahlEintraege)
        ReDim Preserve Stelle(intAnzahlEintraege)

        ID(i) = intID
        Stelle(i) = intStelle

    End Sub

    Public Function StelleFromID(ByVal intID As Integer) As Integer

        Dim i As Integer = 0
        Dim intResult As Integer = 0

        For i = 1 To intAnzahlEintraege
            If intID = ID(i) Then intResult = Stelle(i) : Exit For
        Next

        StelleFromID = intResult

    End Function

    Public Sub Clear()

        ReDim ID(0)
        ReDim Stelle(0)

        intAnzahlEintraege = 0

    End Sub

#Region "Properties"

    Public ReadOnly Property AnzahlEintraege() As Integer

        Get
            AnzahlEintraege = intAnzahlEintraege
        End Get

    End Property

#End Region

End Class
