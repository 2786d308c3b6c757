''' <summary>
''' Copies the two names, which Form1 must set before showing the form, into its title and labels.
''' </summary>
Public Class frmAbout

    ' Set by Form1 before ShowDialog.
    Public strCompanyName As String
    Public strSoftwareName As String

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Text = "About " & strSoftwareName
        lblSoftwareName.Text = strSoftwareName
        lblCompanyName.Text = strCompanyName
    End Sub

End Class
