' Looks up English words in the EnglishToUrdu table over the shared DataCon.Con connection and
' shows the results in two steps. Typing in the text box, or leaving it, runs RefreshList
' depending on the DataCon search-interval setting, and RefreshList fills the list with matching
' words. Selecting a list entry, including the automatic selection of the first one, queries every
' row for that exact word and writes them as an HTML page into the browser control. Both queries
' share the command and reader fields and replace them each time. Words pass through
' DataCon.EncryptString before they are matched against the stored column, and through
' DecryptString before they are displayed.
Imports System.Data
Imports System.Data.OleDb

Public Class frmE2U

    ''' <summary>
    ''' Each query builds a new command in Cm and overwrites the reader in Dr.
    ''' </summary>
    Dim Cm As New OleDbCommand
    Dim Dr As OleDbDataReader

    Dim MainDAdpt As OleDbDataAdapter
    Dim MainComBuild As OleDbCommandBuilder
    Dim MainDTable As New DataTable
    Dim MainRowPos As Integer = 0

    Private Sub frmE2U_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = frmMain.Icon
        ' The designed size becomes the minimum, so the form cannot shrink below its layout.
        Me.MinimumSize = Me.Size
        EnglishWord.Text = "find"
        EnglishWord.SelectionStart = 0
        EnglishWord.SelectionLength = EnglishWord.TextLength
        ' Setting Text already refreshes the list in "Immediate" mode, and this call covers "On
        ' Completion" mode, so results show on first open in either mode.
        EnglishWord_LostFocus(sender, e)
    End Sub
    Private Sub EnglishWord_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnglishWord.GotFocus
        Dim l As Windows.Forms.InputLanguage
        For Each l In Windows.Forms.InputLanguage.InstalledInputLanguages
            ' Picks the first installed layout whose culture name starts with "EN" in any case,
            ' such as "English (United States)". If none matches, the current layout is kept.
            If l.Culture.DisplayName.ToUpper.StartsWith("EN") Then
                Windows.Forms.InputLanguage.CurrentInputLanguage = l
                Exit For
            End If
        Next
    End Sub
    Private Sub EnglishWord_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EnglishWord.KeyDown
        ' Moving focus to the list raises LostFocus, which runs the search in "On Completion"
        ' mode.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            EnglishList.Focus()
        End If
    End Sub
    Private Sub EnglishWord_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnglishWord.LostFocus
        If DataCon.StpSearchInterval = "On Completion" Then
            RefreshList()
        End If
    End Sub
    Private Sub EnglishWord_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishWord.TextChanged
        If DataCon.StpSearchInterval = "Immediate" Then
            RefreshList()
        End If
    End Sub
    Private Sub RefreshList()
        Dim SqlStr As String
        Dim Str As String
        Dim PrevStr As String
        EnglishList.Sorted = DataCon.StpSortedResult
        Str = DataCon.EncryptString(EnglishWord.Text)
        ' An empty box clears the list and shows a prompt in the browser.
        If Str = "" Then
            EnglishList.Items.Clear()
            BrowserTab.DocumentText = "Please Write Any Word"
        End If
        If Not Str.Trim = "" Then
            Cm = New OleDbCommand
            Cm.Connection = DataCon.Con
            ' With 50 words and "Starting With", the text becomes SELECT DISTINCT top 50
            ' EnglishWord, id FROM EnglishToUrdu where EnglishWord Like ? order by id asc, and the
            ' parameter is Str & "%".
            SqlStr = "SELECT DISTINCT top " & DataCon.StpNoOfWords & " EnglishWord, id FROM EnglishToUrdu where EnglishWord Like "
            If DataCon.StpSearchMode = "Containing" Then
                SqlStr = SqlStr & "?"
                Cm.Parameters.AddWithValue("@EnglishWord", "%" & Str & "%")
            ElseIf DataCon.StpSearchMode = "Starting With" Then
                SqlStr = SqlStr & "?"
                Cm.Parameters.AddWithValue("@EnglishWord", Str & "%")
            ElseIf DataCon.StpSearchMode = "Ending With" Then
                SqlStr = SqlStr & "?"
                Cm.Parameters.AddWithValue("@EnglishWord", "%" & Str)
            End If
            SqlStr = SqlStr & " order by id asc"
            Cm.CommandText = SqlStr
            Dr = Cm.ExecuteReader()
            EnglishList.Items.Clear()
            If Not Dr.HasRows Then
                BrowserTab.DocumentText = "Found 0 Result"
            End If
            PrevStr = ""
            ' DISTINCT covers id as well, so one word can return several rows. Only consecutive
            ' repeats are dropped: rows cat/1, cat/2, dog/3 list cat and dog once each.
            Do While Dr.Read
                If Not Dr("EnglishWord") = PrevStr Then
                    EnglishList.Items.Add(DataCon.DecryptString(Dr("EnglishWord")))
                    PrevStr = Dr("EnglishWord")
                End If
            Loop
            Dr.Close()
            If Not EnglishList.Items.Count = 0 Then
                ' Selecting the first item raises SelectedIndexChanged, which renders its meaning.
                EnglishList.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub EnglishList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EnglishList.KeyDown
        ' Pressing Up on the first entry returns focus to the text box, the reverse of Down in
        ' EnglishWord_KeyDown.
        If EnglishList.SelectedIndex = 0 And e.KeyCode = Keys.Up Then
            EnglishWord.Focus()
        End If
    End Sub
    Private Sub EnglishList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnglishList.SelectedIndexChanged
        Dim Str As String
        Str = DataCon.EncryptString(EnglishList.Text)
        If Not Str.Trim = "" Then
            Cm = New OleDbCommand
            Cm.Connection = DataCon.Con
            Cm.CommandText = "SELECT * FROM EnglishToUrdu where EnglishWord = ?"
            Cm.Parameters.AddWithValue("@EnglishWord", Str)
            Dr = Cm.ExecuteReader()
            Str = "<html><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8"">" & "<body>"
            ' Each matching row gets its own table. The word and EnglishType sit side by side, and
            ' the Urdu meaning runs right-to-left below them across both columns, with fonts from
            ' DataCon settings.
            Do While Dr.Read
                Str = Str & "<table border=""1"" cellpadding=""5"" cellspacing=""0"" style=""border-collapse: collapse"" bordercolor=""#111111"" width=""100%"">"
                Str = Str & "<tr>"
                Str = Str & "<td width=""50%"" dir=""ltr""><p align=""center""><b><font face=""" & DataCon.StpEnglishFontName & """ style=""font-size: " & DataCon.StpEnglishFontSize & "pt"">" & DataCon.DecryptString(Dr("EnglishWord")) & "</font></b></td>"
                Str = Str & "<td width=""50%"" dir=""ltr""><p align=""center""><font face=""" & DataCon.StpEnglishFontName & """ style=""font-size: " & DataCon.StpEnglishFontSize & "pt"">" & Dr("EnglishType") & "</font></td>"
                Str = Str & "</tr>"
                Str = Str & "<tr>"
                Str = Str & "<td width=""100%"" colspan=""2'"" dir=""rtl""><p align=""center""><font face=""" & DataCon.StpUrduFontName & """ style=""font-size: " & DataCon.StpUrduFontSize & "pt"">" & DataCon.DecryptString(Dr("UrduMeaning")) & "</font></td>"
                Str = Str & "</tr>"
                Str = Str & "</table>"
                Str = Str & "<hr>"
            Loop
            Dr.Close()
            Str = Str & "</body></html>"
            ' DocumentText loads the page once the browser is ready, even before its first page.
            BrowserTab.DocumentText = Str
        End If
    End Sub

End Class
