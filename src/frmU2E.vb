' Looks up typed Urdu words in a local table and shows the chosen entry as an HTML page in the
' embedded browser. RefreshList runs on every text change or only when the box loses focus,
' depending on DataCon.StpSearchInterval. It encodes the text with DataCon.EncryptString, runs a
' LIKE query and fills the list with decoded words. Selecting an item re-encodes it and renders
' every row with that word. The Cm and Dr fields are reused by both queries, and Enter, Down and
' Up move focus between the box and the list.
Imports System.Data.OleDb
Public Class frmU2E
    Dim Cm As New OleDbCommand
    Dim Dr As OleDbDataReader
    Dim MainDAdpt As OleDbDataAdapter
    Dim MainComBuild As OleDbCommandBuilder
    Dim MainDTable As New DataTable
    Dim MainRowPos As Integer = 0

    Private Sub frmU2E_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = frmMain.Icon
        ' The window cannot be shrunk below its designer size.
        Me.MinimumSize = Me.Size

        UrduWord.Text = "تلاش"
        UrduWord.SelectionStart = 0
        ' The placeholder is fully selected so that the first keystroke replaces it.
        UrduWord.SelectionLength = UrduWord.TextLength

        ' Starts a first search in "On Completion" mode. In "Immediate" mode, setting Text above
        ' has already fired TextChanged.
        UrduWord_LostFocus(sender, e)
    End Sub

    Private Sub UrduWord_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UrduWord.GotFocus
        'Make Urdu Keyboard Working
        For Each itm As System.Windows.Forms.InputLanguage In System.Windows.Forms.InputLanguage.InstalledInputLanguages
            ' Picks the first installed input language whose culture name starts with "UR" in any
            ' case. If none matches, the current language stays.
            If (itm.Culture.DisplayName.ToUpper().StartsWith("UR")) Then
                System.Windows.Forms.InputLanguage.CurrentInputLanguage = itm
                Exit For
            End If
        Next
    End Sub

    Private Sub UrduWord_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UrduWord.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            UrduList.Focus()
        End If
    End Sub

    Private Sub UrduWord_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UrduWord.LostFocus
        ' Exact string match: a setting other than the two interval strings never refreshes the
        ' list.
        If DataCon.StpSearchInterval = "On Completion" Then
            RefreshList()
        End If
    End Sub

    Private Sub UrduWord_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UrduWord.TextChanged
        If DataCon.StpSearchInterval = "Immediate" Then
            RefreshList()
        End If
    End Sub

    Private Sub RefreshList()
        ' Set before filling so the items follow the current sort setting.
        UrduList.Sorted = DataCon.StpSortedResult
        Dim MainWord As String = DataCon.EncryptString(UrduWord.Text)
        If MainWord = "" Then
            UrduList.Items.Clear()
            'Web Page Start
            BrowserTab.DocumentText = "Please Write Any Word"
            'Web Page End
        End If
        ' If the encoded text is blank but not empty, neither branch runs and the list keeps its
        ' old items.
        If MainWord.Trim <> "" Then
            Cm = New OleDbCommand()
            Cm.Connection = DataCon.Con
            Dim CmString As String
            ' The row limit is concatenated into the SQL, and only the pattern is a parameter.
            ' OleDb binds "?" by position, so the "@UrduWord" name does not matter.
            CmString = "SELECT DISTINCT top " & DataCon.StpNoOfWords & " UrduWord, id FROM UrduToEnglish where UrduWord Like "
            ' For example, the encoded text "abc" becomes "%abc%", "abc%" or "%abc". StpSearchMode
            ' must be one of these three strings, or LIKE gets no operand.
            If DataCon.StpSearchMode = "Containing" Then
                CmString = CmString & "?"
                Cm.Parameters.AddWithValue("@UrduWord", "%" & MainWord & "%")
            ElseIf DataCon.StpSearchMode = "Starting With" Then
                CmString = CmString & "?"
                Cm.Parameters.AddWithValue("@UrduWord", MainWord & "%")
            ElseIf DataCon.StpSearchMode = "Ending With" Then
                CmString = CmString & "?"
                Cm.Parameters.AddWithValue("@UrduWord", "%" & MainWord)
            End If
            CmString = CmString & " order by id asc"
            Cm.CommandText = CmString
            Dr = Cm.ExecuteReader()
            UrduList.Items.Clear()
            If Not Dr.HasRows Then
                'Web Page Start
                BrowserTab.DocumentText = "Found 0 Result"
                'Web Page End
            End If
            ' DISTINCT still returns one word once per id, so adjacent repeats are skipped. For
            ' example, rows (w1,1),(w1,2),(w2,3) list only w1 and w2.
            Dim PrevStr As String = ""
            While Dr.Read()
                If Not Dr.Item("UrduWord") = PrevStr Then
                    UrduList.Items.Add(DataCon.DecryptString(Dr.Item("UrduWord")))
                    PrevStr = Dr.Item("UrduWord")
                End If
            End While
            Dr.Close()
            If UrduList.Items.Count <> 0 Then
                ' Selecting the first item fires SelectedIndexChanged, which renders its entry at
                ' once.
                UrduList.SelectedIndex = 0
            End If
        End If

    End Sub

    Private Sub UrduList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UrduList.KeyDown
        ' Up on the top item returns focus to the text box.
        If UrduList.SelectedIndex = 0 And (e.KeyCode = Keys.Up) Then
            UrduWord.Focus()
        End If
    End Sub

    Private Sub UrduList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UrduList.SelectedIndexChanged
        ' The list holds decoded text, so it is encoded again to match the stored value with "=".
        Dim MainWord As String = DataCon.EncryptString(UrduList.Text)
        If MainWord.Trim <> "" Then
            Cm = New OleDbCommand()
            Cm.Connection = DataCon.Con
            Cm.CommandText = "SELECT * FROM UrduToEnglish where UrduWord = ?"
            Cm.Parameters.AddWithValue("@UrduWord", MainWord)
            Dr = Cm.ExecuteReader()

            'Web Page Start
            Dim MainString As String = "<html><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8""><body>"
            ' Each matching row gets its own table with the type and word above the decoded
            ' meaning, separated by a rule. If there are no rows, the page has an empty body.
            While Dr.Read()
                MainString = MainString & "<table border=""1"" cellpadding=""5"" cellspacing=""0"" style=""border-collapse: collapse"" bordercolor=""#111111"" width=""100%"">"
                MainString = MainString & "<tr>"
                MainString = MainString & "<td width=""50%"" dir=""ltr""><p align=""center""><font face=""" & DataCon.StpEnglishFontName & """ style=""font-size: " & DataCon.StpEnglishFontSize & "pt"">" & Dr("UrduType") & "</font></td>"
                MainString = MainString & "<td width=""50%"" dir=""rtl""><p align=""center""><font face=""" & DataCon.StpUrduFontName & """ style=""font-size: " & DataCon.StpUrduFontSize & "pt"">" & DataCon.DecryptString(Dr("UrduWord")) & "</font></b></td>"
                MainString = MainString & "</tr>"
                MainString = MainString & "<tr>"
                MainString = MainString & "<td width=""100%"" colspan=""2'"" dir=""ltr""><p align=""center""><b><font face=""" & DataCon.StpEnglishFontName & """ style=""font-size: " & DataCon.StpEnglishFontSize & "pt"">" & DataCon.DecryptString(Dr("EnglishMeaning")) & "</font></td>"
                MainString = MainString & "</tr>"
                MainString = MainString & "</table>"
                MainString = MainString & "<hr>"
            End While
            Dr.Close()
            MainString = MainString & "</body></html>"
            BrowserTab.DocumentText = MainString
            'Web Page End
        End If
    End Sub
End Class
