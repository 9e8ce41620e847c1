' Shows the file sbs.htm from DataCon.CurDirPath in the browser panel, with the main form's icon
' and minimum size.
Public Class MorePro
    Private Sub MorePro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon
        Me.MinimumSize = Me.Size
        Dim MainFile As String = "file:///" & DataCon.CurDirPath & "\sbs.htm"
        WebBrowser1.Navigate(MainFile)
    End Sub
End Class
