' Fills the preference controls from the first Setup row when the form opens. The font buttons and
' the Defaults button refill the controls, and Save writes all eight values back to the row with
' id 1. Load and save share the form-level command and reader fields, and each handler builds a
' new command on the shared connection DataCon.Con. Saving is refused when VersInf is 1, and
' LoadSetup runs after a successful update.
Imports System.Data.OleDb
Public Class frmSetup

    ''' <summary>
    ''' Load and save both reuse these fields, and each handler replaces Cm with a new command
    ''' before using it.
    ''' </summary>
    Dim Cm As New OleDbCommand
    Dim Dr As OleDbDataReader

    Private Sub frmSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = frmMain.Icon
        Cm = New OleDbCommand
        Cm.Connection = DataCon.Con
        Cm.CommandText = "Select * From Setup"
        Dr = Cm.ExecuteReader
        ' Only the first row is read. With no rows, the controls keep their designer values, so
        ' NoOfWords stays at 5. A stored NoOfWords outside the control's range, whose minimum is
        ' 5, makes the assignment throw.
        If Dr.Read Then
            EnglishFontName.Text = Dr!EnglishFontName
            EnglishFontSize.Text = Dr!EnglishFontSize
            UrduFontName.Text = Dr!UrduFontName
            UrduFontSize.Text = Dr!UrduFontSize
            NoOfWords.Value = Dr!NoOfWords
            SortedResult.Checked = Dr!SortedResult
            ' Both combo boxes are drop-down lists, so assigning Text selects the item with the
            ' matching text.
            SearchMode.Text = Dr!SearchMode
            SearchInterval.Text = Dr!SearchInterval
        End If
        Dr.Close()
    End Sub

    Private Sub btnUrduFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUrduFont.Click
        ' Both font buttons share FontDialog1, which keeps the last chosen font between calls. A
        ' 14.25-point choice writes "14.25" into the size box.
        If FontDialog1.ShowDialog = vbOK Then
            UrduFontName.Text = FontDialog1.Font.Name
            UrduFontSize.Text = FontDialog1.Font.Size.ToString
        End If
    End Sub

    Private Sub btnEnglishFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnglishFont.Click
        If FontDialog1.ShowDialog = vbOK Then
            EnglishFontName.Text = FontDialog1.Font.Name
            EnglishFontSize.Text = FontDialog1.Font.Size.ToString
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If VersInf = 1 Then
            MsgBox("Feature Available in Registered Version")
            Exit Sub
        End If
        Cm = New OleDbCommand
        Cm.Connection = DataCon.Con
        ' OleDb binds the ? markers by position and ignores the parameter names, so the
        ' AddWithValue calls below must stay in this order. Font sizes are sent as text, exactly
        ' as typed.
        Cm.CommandText = "Update Setup Set UrduFontName=?,UrduFontSize=?,EnglishFontName=?,EnglishFontSize=?,NoOfWords=?,SortedResult=?,SearchMode=?,SearchInterval=? where id=1"
        Cm.Parameters.AddWithValue("@UrduFontName", UrduFontName.Text)
        Cm.Parameters.AddWithValue("@UrduFontSize", UrduFontSize.Text)
        Cm.Parameters.AddWithValue("@EnglishFontName", EnglishFontName.Text)
        Cm.Parameters.AddWithValue("@EnglishFontSize", EnglishFontSize.Text)
        Cm.Parameters.AddWithValue("@NoOfWords", NoOfWords.Value)
        Cm.Parameters.AddWithValue("@SortedResult", SortedResult.Checked)
        Cm.Parameters.AddWithValue("@SearchMode", SearchMode.Text)
        Cm.Parameters.AddWithValue("@SearchInterval", SearchInterval.Text)
        Try
            Cm.ExecuteNonQuery()
            LoadSetup()
            MsgBox("Saved Seccessful!")
        Catch ex As Exception
            MsgBox("Saving Failed... Due to duplicate record")
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDefault.Click
        EnglishFontName.Text = "Arial"
        ' The numbers become the strings "12" and "14". Nothing is stored until Save is clicked.
        EnglishFontSize.Text = 12
        UrduFontName.Text = "Nafees Web Naskh"
        UrduFontSize.Text = 14
        NoOfWords.Value = 5
        SortedResult.Checked = True
        SearchMode.Text = "Starting With"
        SearchInterval.Text = "On Completion"
    End Sub

    Private Sub UrduFontSize_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles UrduFontSize.Leave
        ' Text that is not numeric, such as "12a" or an empty box, is refused and focus returns
        ' to the box. The English size handler below works the same way.
        If Not IsNumeric(UrduFontSize.Text) Then
            MsgBox("Invalid Size")
            UrduFontSize.Focus()
        End If
    End Sub

    Private Sub EnglishFontSize_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnglishFontSize.Leave
        If Not IsNumeric(EnglishFontSize.Text) Then
            MsgBox("Invalid Size")
            EnglishFontSize.Focus()
        End If
    End Sub

End Class
