' Runs DataCon's string encryption two ways: by hand through three text boxes, and in bulk over
' the EnglishToUrdu and UrduToEnglish tables. Button1, Button2 and Button3 chain through the
' boxes: NormalText is encrypted into EncText, EncText is decrypted into DecText, then DecText is
' compared with NormalText. Each bulk handler reads Max(ID) on the shared DataCon.Con to size
' ProgressBar1, then walks the table in ID order. It either writes encrypted copies of the
' Original columns into the word and meaning columns, or decrypts those columns and compares them
' with the Original columns. A verify pass therefore only matches after the encrypt pass for the
' same table has run.
Imports System.Data.OleDb
Public Class EncChk

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        EncText.Text = DataCon.EncryptString(NormalText.Text)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DecText.Text = DataCon.DecryptString(EncText.Text)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Both sides are trimmed, so a round trip that only gains or loses leading or trailing
        ' spaces still counts as verified.
        If (DecText.Text.Trim = NormalText.Text.Trim) Then
            MsgBox("Verified", MsgBoxStyle.Information)
        Else
            MsgBox("Difference Found", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Button4, Button5, Button6 and Button7 touch no data; each of them only shows this message.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MsgBox("This Processes has been excuted, now it will demage original text")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MsgBox("This Processes has been excuted, now it will demage original text")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MsgBox("This Processes has been excuted, now it will demage original text")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MsgBox("This Processes has been excuted, now it will demage original text")
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim Cmd As New OleDbCommand
        Dim Cm2 As OleDbCommand

        ' Value is reset before Maximum changes so it stays inside the bar's range while the new
        ' maximum is set.
        ProgressBar1.Value = 0

        ' ExecuteReader needs an already open connection; nothing in this form opens or closes
        ' DataCon.Con.
        Cmd.Connection = DataCon.Con
        Cmd.CommandText = "Select Max(ID) as MaxID From EnglishToUrdu"
        Dim Rd As OleDbDataReader = Cmd.ExecuteReader
        If (Rd.Read) AndAlso Not IsDBNull(Rd("MaxID")) Then
            ' Maximum is set to the largest ID so that ProgressBar1.Value = ID can track the walk;
            ' with IDs 1 to 400, row 200 fills half the bar.
            ProgressBar1.Maximum = Rd("MaxID")
        End If
        Rd.Close()

        Cmd = New OleDbCommand
        Cmd.Connection = DataCon.Con
        ' Ordering by ID keeps the progress bar moving forward only.
        Cmd.CommandText = "Select * From EnglishToUrdu order by ID"
        Rd = Cmd.ExecuteReader


        While Rd.Read
            Dim ID As Integer = Rd("ID")
            ProgressBar1.Value = ID
            ' Encrypting from the Original columns rather than the current ones means running this
            ' pass again re-encrypts plain text instead of encrypting ciphertext a second time.
            Dim EW As String = DataCon.EncryptString(Rd("OriginalEW"))
            Dim UM As String = DataCon.EncryptString(Rd("OriginalUM"))
            Cm2 = New OleDbCommand
            Cm2.Connection = DataCon.Con
            ' OLE DB binds "?" markers by position, so the parameters below must be added in the
            ' order EnglishWord, UrduMeaning, ID.
            Cm2.CommandText = "Update EnglishToUrdu Set EnglishWord=?, UrduMeaning=? where ID=?"
            Cm2.Parameters.AddWithValue("?", EW)
            Cm2.Parameters.AddWithValue("?", UM)
            Cm2.Parameters.AddWithValue("?", ID)
            ' A failed row is reported and the loop goes on to the next row; the closing message
            ' appears either way.
            Try
                Cm2.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Saving Failed... " & ex.ToString)
            End Try
        End While
        Rd.Close()
        MsgBox("Process Completed Successfully")
        ProgressBar1.Value = 0
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim Cmd As New OleDbCommand

        ProgressBar1.Value = 0

        Cmd.Connection = DataCon.Con
        Cmd.CommandText = "Select Max(ID) as MaxID From EnglishToUrdu"
        Dim Rd As OleDbDataReader = Cmd.ExecuteReader
        If (Rd.Read) AndAlso Not IsDBNull(Rd("MaxID")) Then
            ProgressBar1.Maximum = Rd("MaxID")
        End If
        Rd.Close()

        Cmd = New OleDbCommand
        Cmd.Connection = DataCon.Con
        Cmd.CommandText = "Select * From EnglishToUrdu order by ID"
        Rd = Cmd.ExecuteReader


        While Rd.Read
            Dim ID As Integer = Rd("ID")
            ProgressBar1.Value = ID
            ' The comparison is exact with no Trim, unlike Button3, so any space difference is
            ' reported as a difference.
            If Not (Rd("OriginalEW") = DataCon.DecryptString(Rd("EnglishWord"))) Then
                ' Only this word message shows both texts; the meaning message below shows only
                ' the ID.
                MsgBox("Difference found in EW at ID # " & ID.ToString & vbLf & vbLf & Rd("OriginalEW") & vbLf & vbLf & DataCon.DecryptString(Rd("EnglishWord")))
            End If
            If Not (Rd("OriginalUM") = DataCon.DecryptString(Rd("UrduMeaning"))) Then
                MsgBox("Difference found in UM at ID # " & ID.ToString)
            End If
        End While
        Rd.Close()
        MsgBox("Process Completed Successfully")
        ProgressBar1.Value = 0
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim Cmd As New OleDbCommand
        Dim Cm2 As OleDbCommand

        ProgressBar1.Value = 0

        Cmd.Connection = DataCon.Con
        Cmd.CommandText = "Select Max(ID) as MaxID From UrduToEnglish"
        Dim Rd As OleDbDataReader = Cmd.ExecuteReader
        If (Rd.Read) AndAlso Not IsDBNull(Rd("MaxID")) Then
            ProgressBar1.Maximum = Rd("MaxID")
        End If
        Rd.Close()

        Cmd = New OleDbCommand
        Cmd.Connection = DataCon.Con
        Cmd.CommandText = "Select * From UrduToEnglish order by ID"
        Rd = Cmd.ExecuteReader


        While Rd.Read
            Dim ID As Integer = Rd("ID")
            ProgressBar1.Value = ID
            Dim UW As String = DataCon.EncryptString(Rd("OriginalUW"))
            Dim EM As String = DataCon.EncryptString(Rd("OriginalEM"))
            Cm2 = New OleDbCommand
            Cm2.Connection = DataCon.Con
            Cm2.CommandText = "Update UrduToEnglish Set UrduWord=?, EnglishMeaning=? where ID=?"
            Cm2.Parameters.AddWithValue("?", UW)
            Cm2.Parameters.AddWithValue("?", EM)
            Cm2.Parameters.AddWithValue("?", ID)
            Try
                Cm2.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox("Saving Failed... " & ex.ToString)
            End Try
        End While
        Rd.Close()
        MsgBox("Process Completed Successfully")
        ProgressBar1.Value = 0
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Cmd As New OleDbCommand

        ProgressBar1.Value = 0

        Cmd.Connection = DataCon.Con
        Cmd.CommandText = "Select Max(ID) as MaxID From UrduToEnglish"
        Dim Rd As OleDbDataReader = Cmd.ExecuteReader
        If (Rd.Read) AndAlso Not IsDBNull(Rd("MaxID")) Then
            ProgressBar1.Maximum = Rd("MaxID")
        End If
        Rd.Close()

        Cmd = New OleDbCommand
        Cmd.Connection = DataCon.Con
        Cmd.CommandText = "Select * From UrduToEnglish order by ID"
        Rd = Cmd.ExecuteReader


        While Rd.Read
            Dim ID As Integer = Rd("ID")
            ProgressBar1.Value = ID
            If Not (Rd("OriginalUW") = DataCon.DecryptString(Rd("UrduWord"))) Then
                ' The "EW" and "UM" labels in these messages refer to UrduWord and EnglishMeaning
                ' of this table.
                MsgBox("Difference found in EW at ID # " & ID.ToString & vbLf & vbLf & Rd("OriginalUW") & vbLf & vbLf & DataCon.DecryptString(Rd("UrduWord")))
            End If
            If Not (Rd("OriginalEM") = DataCon.DecryptString(Rd("EnglishMeaning"))) Then
                MsgBox("Difference found in UM at ID # " & ID.ToString)
            End If
        End While
        Rd.Close()
        MsgBox("Process Completed Successfully")
        ProgressBar1.Value = 0
    End Sub

    Private Sub EncChk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
