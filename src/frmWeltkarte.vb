' Shows an enlarged continent map when one of the small region images is clicked, keeps the large
' picture box and the source note fitted to the window, and opens links clicked in the note. Every
' region click handler makes the large picture box visible and swaps in the matching image from
' the project resources. Load and Resize both call one layout routine.
Option Strict Off
Option Explicit On
Public Class frmWeltkarte
	Inherits System.Windows.Forms.Form
	
	Dim BildDatei As Object
	
	''' <summary>
	''' Each region handler replaces whatever image was shown before, so only one enlarged map is
	''' visible at a time.
	''' </summary>
	Private Sub imgAfrika_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgAfrika.Click
		
		
		pcbGroßeWelt.Visible = True
		pcbGroßeWelt.Image = My.Resources.Resources.Afrika
		
	End Sub
	
	Private Sub imgAmerika_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgAmerika.Click
		
		pcbGroßeWelt.Visible = True
		pcbGroßeWelt.Image = My.Resources.Resources.Nordamerika
	End Sub
	
	Private Sub imgAsien_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgAsien.Click
		
		pcbGroßeWelt.Visible = True
		pcbGroßeWelt.Image = My.Resources.Resources.Asien
	End Sub
	
	Private Sub imgAustralien_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgAustralien.Click
		
		
		pcbGroßeWelt.Visible = True
		pcbGroßeWelt.Image = My.Resources.Resources.Australien
		
	End Sub
	
	Private Sub imgEuropa_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgEuropa.Click
		
		pcbGroßeWelt.Visible = True
		pcbGroßeWelt.Image = My.Resources.Resources.Europa
	End Sub
	
	Private Sub imgGrönland_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgGrönland.Click
		
		pcbGroßeWelt.Visible = True
		pcbGroßeWelt.Image = My.Resources.Resources.Grönland
	End Sub
	
	
	
	Private Sub imgSüdamerika_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgSüdamerika.Click
		
		pcbGroßeWelt.Visible = True
		pcbGroßeWelt.Image = My.Resources.Resources.Südamerika
	End Sub
	
	
	Private Sub cmbzurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Me.Close()
	End Sub

	Private Sub frmWeltkarte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		' Lays out the controls for the starting size; Resize handles every later size change.
		GroessenAenderung()

	End Sub

	Private Sub frmWeltkarte_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize

		GroessenAenderung()

	End Sub

	''' <summary>
	''' Uses pcbWelt.Left as the margin throughout. Example: Width 817 and Height 638 give 800 and
	''' 600; with a margin of 10 and a note 200 wide and 50 high, the note goes to Left 590 and Top
	''' 540.
	''' </summary>
	Private Sub GroessenAenderung()

		Dim FormBreite As Integer = (Me.Width - 17)
		Dim FormHöhe As Integer = Me.Height - 38

		rtbQuellenangabe.Top = FormHöhe - rtbQuellenangabe.Height - pcbWelt.Left
		rtbQuellenangabe.Left = FormBreite - rtbQuellenangabe.Width - pcbWelt.Left

		pcbGroßeWelt.Width = FormBreite - pcbGroßeWelt.Left - pcbWelt.Left
		' The margin is subtracted twice, once at the bottom edge and once as the gap above the
		' note. With Top 100, the height is 600 - 100 - 50 - 20 = 430.
		pcbGroßeWelt.Height = FormHöhe - pcbGroßeWelt.Top - rtbQuellenangabe.Height - pcbWelt.Left * 2

	End Sub

	Private Sub rtbQuellenangabe_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles rtbQuellenangabe.LinkClicked
		' Hands the clicked link text to the operating system, which opens it with the default
		' handler.
		Process.Start(e.LinkText)
	End Sub

	Private Sub frmWeltkarte_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
		' Europe is already showing when the form first appears, before any region has been
		' clicked.
		pcbGroßeWelt.Visible = True
		pcbGroßeWelt.Image = My.Resources.Resources.Europa
	End Sub

End Class
