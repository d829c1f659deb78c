''' <summary>
''' Nur in mdlVariablen deklariert; noch öffnet und füllt sie nichts.
''' </summary>
Public Class frmWeltkartenspiel

End Class
