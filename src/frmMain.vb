' Runs the main MDI window. At load it opens the shared DataCon connection, seeds and loads the
' settings, shows RegInf modally when DataCon.VersInf is 1, then opens frmE2U as a child.
' Each button and its matching menu item give the same default form instance this window as
' MdiParent and show it, so both routes reach one child window. The Disposed handler closes the
' connection, and both exit routes reach it by calling Dispose.
Public Class frmMain

    Private Sub frmMain_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Try
            ' Any error is swallowed, so a failed close, such as when load never opened the
            ' connection, does not stop disposal.
            DataCon.Con.Close()
        Catch any As Exception

        End Try
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            DataCon.Make_Con()
            DataCon.Con.Open()
        Catch A As Exception
            MsgBox("There is a Problem in Data Path.")
            ' Nothing can be looked up without the data, so the window closes after the message.
            Me.Close()
            Exit Sub
        End Try
        DataCon.CheckSetupTable()
        DataCon.LoadSetup()
        If My.Application.CommandLineArgs.Contains("/EncChk") Then
            EncChk.MdiParent = Me
            EncChk.Show()
        End If

        ' ShowDialog blocks until the registration form closes, so the dictionary view opens only
        ' afterwards.
        If DataCon.VersInf = 1 Then
            RegInf.ShowDialog()
        End If

        ' The size at load becomes the minimum, so the window cannot be shrunk below its designed
        ' layout.
        Me.MinimumSize = Me.Size
        ' Setting MdiParent before Show opens the view inside this window instead of as a separate
        ' top-level form.
        frmE2U.MdiParent = Me
        frmE2U.Show()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Disposing raises Disposed, which closes the database connection.
        Me.Dispose()
    End Sub

    Private Sub btnE2U_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE2U.Click
        frmE2U.MdiParent = Me
        frmE2U.Show()
    End Sub

    Private Sub btnU2E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnU2E.Click
        frmU2E.MdiParent = Me
        frmU2E.Show()
    End Sub

    Private Sub DictionariesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DictionariesToolStripMenuItem.Click

    End Sub

    Private Sub PrefrencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrefrencesToolStripMenuItem.Click
        frmSetup.MdiParent = Me
        frmSetup.Show()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Dispose()
    End Sub

    Private Sub EnglishToUrduDictionaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToUrduDictionaryToolStripMenuItem.Click
        frmE2U.MdiParent = Me
        frmE2U.Show()
    End Sub

    Private Sub UrduToEnglishDictionaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UrduToEnglishDictionaryToolStripMenuItem.Click
        frmU2E.MdiParent = Me
        frmU2E.Show()
    End Sub

    Private Sub btnMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMore.Click
        MorePro.MdiParent = Me
        MorePro.Show()
    End Sub

    Private Sub UrduInstallationWritingHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UrduInstallationWritingHelpToolStripMenuItem.Click
        MorePro.MdiParent = Me
        MorePro.Show()
    End Sub

    Private Sub btnPref_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPref.Click
        frmSetup.MdiParent = Me
        frmSetup.Show()
    End Sub

    Private Sub AboutUsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutUsToolStripMenuItem.Click
        AboutUs.MdiParent = Me
        AboutUs.Show()
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        AboutUs.MdiParent = Me
        AboutUs.Show()
    End Sub
End Class
