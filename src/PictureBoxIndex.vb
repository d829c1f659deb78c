''' <summary>
''' PictureBox that stores a settable integer Index, starting at 0; setting it changes nothing else.
''' </summary>
Public Class PictureBoxIndex
    Inherits System.Windows.Forms.PictureBox

    Private intIndex As Integer

    Public Property Index() As Integer

        Get
            Return intIndex
        End Get

        Set(ByVal Index As Integer)

            intIndex = Index

        End Set


    End Property

End Class
