''' <summary>
''' Shows two names, which the caller must set in its public fields before the form loads.
''' </summary>
Public Class frmAbout
    Public strCompanyName As String
    Public strSoftwareName As String

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblSoftwareName.Text = strSoftwareName
        lblCompanyName.Text = strCompanyName
    End Sub

End Class
