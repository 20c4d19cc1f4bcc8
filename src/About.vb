Public Class About
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Name, version and maker come from the assembly's own attributes.
        Label1.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString()
        Label2.Text = My.Application.Info.CompanyName
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub
End Class
