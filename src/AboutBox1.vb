Public Class AboutBox1

    '\---AboutBox1 Loaded: shows the product name and version
    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = "About " & My.Application.Info.ProductName
        Label1.Text = My.Application.Info.ProductName & String.Format(" v{0}", My.Application.Info.Version.ToString())
    End Sub

    '\Closes the About box when OK is clicked
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
