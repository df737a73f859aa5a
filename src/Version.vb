''' <summary>
''' Shows the product name and a version number prefixed with a Korean label when the window loads,
''' and closes the window when its OK button is clicked.
''' </summary>
Public Class Version

    Private Sub Version_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        VerName.Text = My.Application.Info.ProductName
        VerNumber.Text = "버전 " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub VerOkay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerOkay.Click
        Me.Close()
    End Sub
End Class
