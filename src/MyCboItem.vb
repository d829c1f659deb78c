''' <summary>
''' Holds a display text plus an integer value and a string value for one list entry. When the two
''' values are omitted, they default to 0 and the empty string. ToString returns only the text, so a
''' list control that shows items through ToString displays it while the other values stay hidden.
''' </summary>
Public Class MyCboItem
    Private m_Text As String : Private m_ItemIntData As Integer : Private m_ItemStrData As String

    Public Sub New(Text As String, Optional ItemIntData As Integer = 0, Optional ItemStrData As String = "")
        m_Text = Text
        m_ItemIntData = ItemIntData
        m_ItemStrData = ItemStrData
    End Sub

    Public Property Text As String
        Get
            Return m_Text
        End Get
        Set(value As String)
            m_Text = value
        End Set
    End Property

    Public Property ItemIntData As Integer
        Get
            Return m_ItemIntData
        End Get
        Set(value As Integer)
            m_ItemIntData = value
        End Set
    End Property

    Public Property ItemStrData As String
        Get
            Return m_ItemStrData
        End Get
        Set(value As String)
            m_ItemStrData = value
        End Set
    End Property

    Public Overrides Function ToString() As String
        Return m_Text
    End Function
End Class
