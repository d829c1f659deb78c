''' <summary>
''' Module members exist once per program, so all screens share these form references and settings.
''' Each form variable is Nothing until assigned.
''' </summary>
Module mdlVariablen
    Public Zentral As frmZentral                'Formvariablen
    Public HG As frmHG
    Public Hauptform As frmHauptform
    Public Lexikon As frmLexikon
    Public Weltkarte As frmWeltkarte
    Public Memory As frmMemory
    Public Info As frmInfo
    Public Weltkartenspiel As frmWeltkartenspiel
    Public strProgrammVersion As String         'Programmversion
    Public strProgrammPfad As String            'Pfad zum Ordner, von dem aus !TropiNa aufgerufen wurde
    Public strDBDatei As String                 'Dateiname der Datenbank
    Public intHauptformLeft As Integer          'Linke Seite des Hauptforms
    Public intHauptformTop As Integer           'Obere Seite des Hauptforms
    Public intHauptformHeight As Integer        'Hoehe des Hauptforms
    Public intHauptformWidth As Integer         'Breite des Hauptforms
    Public intHauptformStatus As FormWindowState 'Fensterstatus des Hauptforms

    ''' <summary>
    ''' Variablentyp zum Laden der Weltkartenbilder ind enen Arraylistcontrol.
    ''' </summary>
    Public Structure BilderTyp
        Public DateiName As String              'Dateiname des Bildes
        Public DateiVorschauName As String      'Dateiname der Vorschau
        Public Beschreibung As String           'Beschreibung fuer Tooltip
    End Structure
End Module
