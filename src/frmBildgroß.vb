''' <summary>
''' Declares a class with no members; it holds no code of its own.
''' </summary>
Public Class frmBildgroß

End Class
