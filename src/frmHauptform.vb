' Holds the state and designer-declared controls of the main form, which is a partial form class.
' The state is a SQLite data adapter, tables for plant and picture records, counters for the
' record being shown, and one picture array and one PictureBox array per topic section. The
' controls are grouped by topic: an outer panel named with Fest, a vertical scroll bar, and an
' inner panel named with Texte that holds labels and tagged rich-text controls. The constructor
' builds these controls, and Dispose releases the designer's component container before the base
' form cleans up.
#Region "Imports"
Imports System.Data.SQLite 'für Zugriff auf die Datenbank
Imports System.IO 'für Dateizugriff
#End Region


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHauptform
    Inherits System.Windows.Forms.Form


#Region "Variablen"
    Private msdDA01 As SQLiteDataAdapter 'Für die Suche in der Datenbank
    Private dtaPflanzen As DataTable 'Tabelle, die die Datensätze der Pflanzentabelle aufnehmen soll
    ''' <summary>
    ''' Stays 0 until the plant records have been counted, so code reading it before loading sees no
    ''' records.
    ''' </summary>
    Private intAnzahlPflanzen As Integer = 0 'Enthält die Anzahl der Datensätze der Tabelle Pflanzen
    Private dtaBilder As DataTable
    Private intIDPflanze As Integer = 0 'Enthält die ID-Spalte des Datensatzes der gerade angezeigt wird
    Private intDBStellePflanze As Integer = 0 'Enthält die Posisiton des Datensatzes in der FOR-Schleife diie die Daten aus Pflanzen in dtaPflanzen einliest)

    'Variablen für Updates werden hier definiert, damit sie im Bild öffnen und Bild speichern bekannt sind
    Private BilderBotanik(0) As BilderTyp
    Private BilderGeschichte(0) As BilderTyp
    Private BilderÖkophysiologie(0) As BilderTyp
    Private BilderAnbau(0) As BilderTyp
    Private BilderPflanzenschutz(0) As BilderTyp
    Private BilderErnte(0) As BilderTyp
    Private BilderVerarbeitung(0) As BilderTyp
    Private BilderZubereitung(0) As BilderTyp
    Private BilderWintergarten(0) As BilderTyp
    Private BilderLiteratur(0) As BilderTyp

    ''' <summary>
    ''' Each array has upper bound 0, so it starts with exactly one element, which is Nothing until
    ''' assigned. Holding more pictures needs ReDim Preserve or a new array.
    ''' </summary>
    Private picBilderBotanik(0) As PictureBox
    Private picBilderGeschichte(0) As PictureBox
    Private picBilderÖkophysiologie(0) As PictureBox
    Private picBilderAnbau(0) As PictureBox
    Private picBilderPflanzenschutz(0) As PictureBox
    Private picBilderErnte(0) As PictureBox
    Private picBilderVerarbeitung(0) As PictureBox
    Private picBilderZubereitung(0) As PictureBox
    Private picBilderWintergarten(0) As PictureBox
    Private picBilderLiteratur(0) As PictureBox

    ''' <summary>
    ''' A Visual Basic Collection, whose items are indexed from 1, not 0.
    ''' </summary>
    Private colBeschreibung As New Collection


    ''' <summary>
    ''' These are two separate instances created with the form, so the state kept for the German
    ''' combo box never mixes with that of the botanical one.
    ''' </summary>
    Private ZuordnungCBODeutsch As New clsCBOZuordnung
    Private ZuordnungCBOBotanisch As New clsCBOZuordnung

#End Region

    ''' <summary>
    ''' InitializeComponent must run first. Until it runs, every WithEvents control field below is
    ''' Nothing, and any access would throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base Dispose even if releasing the components throws.
        Try
            ' Components are released only on an explicit Dispose, not from the finalizer. The
            ' field stays Nothing when the designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses. Each section's
    ''' scroll bar sits beside its outer and inner panels, named by the same topic.
    ''' </summary>
    Friend WithEvents vsbGeschichte As System.Windows.Forms.VScrollBar
    Friend WithEvents panGeschichteTexte As System.Windows.Forms.Panel
    Friend WithEvents panÖkoFest As System.Windows.Forms.Panel
    Friend WithEvents vsbÖko As System.Windows.Forms.VScrollBar
    Friend WithEvents panÖkoTexte As System.Windows.Forms.Panel
    Friend WithEvents panAnbauFest As System.Windows.Forms.Panel
    Friend WithEvents vsbAnbau As System.Windows.Forms.VScrollBar
    Friend WithEvents panAnbauTexte As System.Windows.Forms.Panel
    Friend WithEvents panPSFest As System.Windows.Forms.Panel
    Friend WithEvents vsbPS As System.Windows.Forms.VScrollBar
    Friend WithEvents panPSTexte As System.Windows.Forms.Panel
    Friend WithEvents panErnteFest As System.Windows.Forms.Panel
    Friend WithEvents vsbErnte As System.Windows.Forms.VScrollBar
    Friend WithEvents panErnteTexte As System.Windows.Forms.Panel
    Friend WithEvents lblGeschichte As System.Windows.Forms.Label
    ''' <summary>
    ''' Text sections use the project's clsRTFmitTags type in place of a plain RichTextBox, and each
    ''' has a label nearby with a matching name.
    ''' </summary>
    Friend WithEvents rtfGeschichte As TropiNa.clsRTFmitTags
    Friend WithEvents rtfAnbauländer As TropiNa.clsRTFmitTags
    Friend WithEvents rtfHerkunft As TropiNa.clsRTFmitTags
    Friend WithEvents rtfÖko As TropiNa.clsRTFmitTags
    Friend WithEvents lblHerkunft As System.Windows.Forms.Label
    Friend WithEvents lblAnbauländer As System.Windows.Forms.Label
    Friend WithEvents lblÖko As System.Windows.Forms.Label
    Friend WithEvents rtbVermehrung As TropiNa.clsRTFmitTags
    Friend WithEvents rtbDüngung As TropiNa.clsRTFmitTags
    Friend WithEvents rtbPflege As TropiNa.clsRTFmitTags
    Friend WithEvents lblPflege As System.Windows.Forms.Label
    Friend WithEvents lblDüngung As System.Windows.Forms.Label
    Friend WithEvents lblVermehrung As System.Windows.Forms.Label
    Friend WithEvents lblPflanzenschutz As System.Windows.Forms.Label
    Friend WithEvents rtfPflanzenschutz As TropiNa.clsRTFmitTags
    Friend WithEvents rtfErnte As TropiNa.clsRTFmitTags
    Friend WithEvents lblLagerungTransport As System.Windows.Forms.Label
    Friend WithEvents lblErnte As System.Windows.Forms.Label
    Friend WithEvents rtfLagerung As TropiNa.clsRTFmitTags
    ''' <summary>
    ''' The Zubereitung section repeats the outer panel, scroll bar and inner panel pattern of the
    ''' sections above.
    ''' </summary>
    Friend WithEvents panZubereitungFest As System.Windows.Forms.Panel
    Friend WithEvents vsbZubereitung As System.Windows.Forms.VScrollBar
    Friend WithEvents panZubereitungTexte As System.Windows.Forms.Panel
    Friend WithEvents rtfInhaltsstoffe As TropiNa.clsRTFmitTags
    Friend WithEvents rtfRezepte As TropiNa.clsRTFmitTags
    Friend WithEvents lblInhaltsstoffe As System.Windows.Forms.Label
    Friend WithEvents lblRezepte As System.Windows.Forms.Label
    ''' <summary>
    ''' The Literatur section follows the same three-part layout and ends with a single label and
    ''' one tagged text control.
    ''' </summary>
    Friend WithEvents panLiteraturFest As System.Windows.Forms.Panel
    Friend WithEvents vsbLiteratur As System.Windows.Forms.VScrollBar
    Friend WithEvents panLiteraturTexte As System.Windows.Forms.Panel
    Friend WithEvents lblLiteratur As System.Windows.Forms.Label
    Friend WithEvents rtfLiteratur As TropiNa.clsRTFmitTags

End Class
