''' <summary>
''' Fills the version dialog's labels from the application's title and version when it loads.
''' </summary>
Public Class frmVersion

    Private Sub frmVersion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = "バージョン " & My.Application.Info.Version.ToString()
    End Sub
End Class
