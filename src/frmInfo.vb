''' <summary>
''' Shows a version line built from mdlVariablen.strProgrammVersion when it loads, and closes itself
''' when the form, picTitel, picVALLELIN or lblVersion is clicked, so any of these dismisses it.
''' </summary>
Public Class frmInfo

    Private Sub frmInfo_Click(sender As Object, e As EventArgs) Handles Me.Click

        Me.Close()

    End Sub

    Private Sub frmInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblVersion.Text = "Version: " & mdlVariablen.strProgrammVersion

    End Sub

    Private Sub picTitel_Click(sender As Object, e As EventArgs) Handles picTitel.Click

        Me.Close()

    End Sub

    Private Sub picVALLELIN_Click(sender As Object, e As EventArgs) Handles picVALLELIN.Click

        Me.Close()

    End Sub

    Private Sub lblVersion_Click(sender As Object, e As EventArgs) Handles lblVersion.Click

        Me.Close()

    End Sub

End Class
