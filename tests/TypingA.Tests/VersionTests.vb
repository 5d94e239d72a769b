''' <summary>
''' Checks that the version dialog shows the application title and a version containing 1.0.0.
''' </summary>
Public Class VersionTests
    <Fact>
    Public Sub VersionDialogShowsTheNameAndVersion()
        Using f As New frmVersion()
            f.Show()
            Assert.Equal("きーをおぼえよう", f.lblTitle.Text)
            Assert.Contains("1.0.0", f.lblVersion.Text)
        End Using
    End Sub
End Class
