' Shows the program's name and version as the assembly gives them.
Public Class AboutUs
    Private Sub AboutUs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon
        Label1.Text = My.Application.Info.ProductName & vbCrLf & "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
