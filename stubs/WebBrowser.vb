' Stand-in for the HTML renderer behind WebBrowser, which Mono does not have here. It keeps the
' HTML it is given in DocumentText and shows it as plain text, tags dropped.
Namespace Global.System.Windows.Forms

    Public Class WebBrowser
        Inherits TextBox
        Public IsWebBrowserContextMenuEnabled As Boolean = True
        Private Html As String = ""

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = ScrollBars.Vertical
        End Sub

        Public Property DocumentText As String
            Get
                Return Html
            End Get
            Set(ByVal value As String)
                Html = value
                Dim t = Global.System.Text.RegularExpressions.Regex.Replace(value, "<(br|hr|/p|/tr|/h\d|/table)[^>]*>", vbCrLf, Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                t = Global.System.Text.RegularExpressions.Regex.Replace(t, "<(td|/td)[^>]*>", " ", Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                t = Global.System.Text.RegularExpressions.Regex.Replace(t, "<title>.*?</title>|<[^>]*>", "", Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                MyBase.Text = Net.WebUtility.HtmlDecode(t)
            End Set
        End Property

        ' Only file:/// pages are navigated to (MorePro); result pages are set through DocumentText.
        Public Sub Navigate(ByVal url As String)
            DocumentText = IO.File.ReadAllText(url.Substring(8).Replace("\"c, IO.Path.DirectorySeparatorChar))
        End Sub
    End Class

End Namespace
