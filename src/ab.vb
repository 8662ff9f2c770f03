Public Class ab

    Private Sub ab_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbltitle.Text = My.Application.Info.Title
        lblversion.Text = "Version " & My.Application.Info.Version.ToString
        lblcompany.Text = My.Application.Info.CompanyName
        lblcopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
