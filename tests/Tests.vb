' Drives the program's own forms as a user does, on a copy of the shipped data file put beside the
' program while the working directory is elsewhere, and prints one line per failure and
' "N passed, N failed".
Module Tests
    ''' <summary>
    ''' Running totals for the closing "N passed, N failed" line; Main turns a nonzero Failed into
    ''' exit code 1.
    ''' </summary>
    Dim Passed, Failed As Integer
    Dim Shown As New Collections.Generic.List(Of String)
    ''' <summary>
    ''' Ticks only while the message loop runs, through DoEvents or a modal dialog's own loop on
    ''' this thread. That is how a RegInf or message box that would block a test gets closed.
    ''' </summary>
    Dim WithEvents Closer As New Timer With {.Interval = 100}
    Dim F As Global.LanlaLin.My.MyProject.MyForms

    ' Closes RegInf and message boxes as a user would, noting what they said.
    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        ' A snapshot is taken because closing a form changes Application.OpenForms during the
        ' loop.
        For Each w As Form In Application.OpenForms.Cast(Of Form).ToList
            If TypeOf w Is RegInf Then
                Shown.Add("RegInf") : CType(w, RegInf).btnClose.PerformClick()
            ElseIf w.GetType.Name = "MessageBoxForm" Then
                ' Reads the text of the message box form from its non-public field, so checks can
                ' match on the exact wording, such as "Invalid Size".
                Shown.Add(w.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(w))
                w.Close()
            End If
        Next
    End Sub

    Sub Check(ByVal ok As Boolean, ByVal what As String)
        ' The Else branch holds both statements after the colon, so only a failure is printed.
        If ok Then Passed += 1 Else Failed += 1 : Console.WriteLine("FAIL: " & what)
    End Sub

    Sub Raise(ByVal c As Control, ByVal name As String)
        ' Calls a protected On* method such as OnLostFocus or OnLeave by reflection. This fires
        ' the control's handlers without moving real focus, and DoEvents then lets queued work and
        ' the Closer timer run.
        c.GetType.GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Function Items(ByVal l As ListBox) As String
        Return String.Join(",", l.Items.Cast(Of String))
    End Function

    ''' <summary>
    ''' A thrown exception counts as one failure and the remaining tests still run. Checks made
    ''' before the throw keep their counts.
    ''' </summary>
    Sub Run(ByVal name As String, ByVal t As Action)
        Try
            t()
        Catch ex As Exception
            Failed += 1 : Console.WriteLine("FAIL: " & name & ": " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' WinForms needs a single-threaded apartment.
    ''' </summary>
    <STAThread()> Sub Main()
        ' A fresh, empty directory, so the program cannot find its data through the working
        ' directory.
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "lanlalin-test-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(dir)
        For Each n In {"SQDIICT.sqadb", "sbs.htm"}
            ' The copies go to the program's own folder, not to dir, so the data path must be
            ' resolved from there.
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/bin/Debug/net48", n), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, n), True)
        Next
        IO.Directory.SetCurrentDirectory(dir)
        ' My.Forms default instances; reading one after its form is disposed yields a new form,
        ' which ExitTest and BadPathTest rely on.
        F = Global.LanlaLin.My.MyProject.Forms
        AddHandler Application.ThreadException, Sub(s, a) Check(False, "unhandled: " & a.Exception.ToString)
        Closer.Start()
        Run("start", AddressOf StartTest)
        Run("E2U", AddressOf E2UTest)
        Run("U2E", AddressOf U2ETest)
        Run("setup", AddressOf SetupTest)
        Run("more", AddressOf MoreTest)
        Run("about", AddressOf AboutTest)
        Run("encchk", AddressOf EncChkTest)
        Run("exit", AddressOf ExitTest)
        Run("bad data path", AddressOf BadPathTest)
        Console.WriteLine(Passed & " passed, " & Failed & " failed")
        ' Environment.Exit ends the process even with forms and the timer still alive.
        Environment.Exit(If(Failed = 0, 0, 1))
    End Sub

    Sub StartTest()
        F.frmMain.Show()
        Application.DoEvents()
        Check(Shown.Contains("RegInf"), "RegInf shown at start")
        ' Expects the stored defaults of 5 words and Starting With.
        Check(DataCon.StpNoOfWords = 5 And DataCon.StpSearchMode = "Starting With", "Setup row seeded and read")
        Check(F.frmE2U.MdiParent Is F.frmMain And F.frmE2U.Visible, "frmE2U opens as MDI child")
        Check(Items(F.frmE2U.EnglishList) = "find", "first lookup of 'find' lists it once")
        ' The connection's OpenReaders count returns to 0 only if every reader opened so far was
        ' closed.
        Check(DataCon.Con.OpenReaders = 0, "start and first lookup leave no reader open")
    End Sub

    Sub E2UTest()
        Dim E = F.frmE2U
        E.EnglishWord.Text = "cat" : Raise(E.EnglishWord, "OnLostFocus")
        Check(Items(E.EnglishList) = "cat,catch,cattle", "Starting With cat: " & Items(E.EnglishList))
        Check(E.BrowserTab.DocumentText.Contains("بلی"), "pane shows the meaning of cat")
        Check(DataCon.Con.OpenReaders = 0, "E2U search and selection close their readers")
        DataCon.StpSearchMode = "Ending With" : E.EnglishWord.Text = "at" : Raise(E.EnglishWord, "OnLostFocus")
        Check(Items(E.EnglishList) = "bat,cat", "Ending With at: " & Items(E.EnglishList))
        ' Lowering the word limit to 2 checks that the result list is cut to the first two
        ' matches.
        DataCon.StpSearchMode = "Containing" : DataCon.StpNoOfWords = 2 : E.EnglishWord.Text = "at" : Raise(E.EnglishWord, "OnLostFocus")
        Check(Items(E.EnglishList) = "cat,catch", "Containing at, top 2: " & Items(E.EnglishList))
        E.EnglishWord.Text = "" : Raise(E.EnglishWord, "OnLostFocus")
        Check(E.BrowserTab.DocumentText = "Please Write Any Word", "empty box prompt")
        E.EnglishWord.Text = "zzz" : Raise(E.EnglishWord, "OnLostFocus")
        Check(E.BrowserTab.DocumentText = "Found 0 Result", "no match message")
        ' Restores the defaults so later tests see the seeded setup values.
        DataCon.StpSearchMode = "Starting With" : DataCon.StpNoOfWords = 5
    End Sub

    Sub U2ETest()
        F.frmMain.btnU2E.PerformClick() : Application.DoEvents()
        Dim U = F.frmU2E
        U.UrduWord.Text = "بلی" : Raise(U.UrduWord, "OnLostFocus")
        Check(Items(U.UrduList) = "بلی", "one word with two rows listed once")
        Check(U.BrowserTab.DocumentText.Contains("cat") And U.BrowserTab.DocumentText.Contains("kitten"), "pane shows both meanings")
        Check(DataCon.Con.OpenReaders = 0, "U2E search and selection close their readers")
    End Sub

    Sub SetupTest()
        F.frmMain.btnPref.PerformClick() : Application.DoEvents()
        Dim S = F.frmSetup
        Check(S.NoOfWords.Value = 5 And S.SearchMode.Text = "Starting With" And S.SortedResult.Checked, "Preferences load the stored row")
        Check(DataCon.Con.OpenReaders = 0, "Preferences close their reader")
        ' Clearing Shown first means only messages raised by this Save are counted.
        S.NoOfWords.Value = 9 : Shown.Clear()
        S.btnSave.PerformClick() : Application.DoEvents()
        Check(Shown.Contains("Feature Available in Registered Version"), "Save refused while unregistered")
        ' Reloads from the stored row to prove the refused Save wrote nothing.
        DataCon.LoadSetup()
        Check(DataCon.StpNoOfWords = 5, "Setup row unchanged")
        S.UrduFontSize.Text = "12a" : Shown.Clear() : Raise(S.UrduFontSize, "OnLeave")
        Check(Shown.Contains("Invalid Size"), "non-numeric size refused")
        S.Close()
    End Sub

    Sub MoreTest()
        F.frmMain.btnMore.PerformClick() : Application.DoEvents()
        Check(F.MorePro.MdiParent Is F.frmMain And F.MorePro.WebBrowser1.Text.Contains("Nafees Web Naskh"), "More Products shows sbs.htm")
    End Sub

    Sub AboutTest()
        F.frmMain.btnAbout.PerformClick() : Application.DoEvents()
        Check(F.AboutUs.MdiParent Is F.frmMain And F.AboutUs.Visible, "About Us opens inside frmMain")
    End Sub

    Sub EncChkTest()
        Dim C = F.EncChk
        C.Show()
        ' One Latin and one Urdu word, so the round trip is tried on both scripts.
        For Each w In {"find", "کتاب"}
            C.NormalText.Text = w : Shown.Clear()
            C.Button1.PerformClick() : C.Button2.PerformClick() : C.Button3.PerformClick() : Application.DoEvents()
            Check(Shown.Contains("Verified"), "manual round trip of " & w)
        Next
        Shown.Clear()
        ' Each of the four bulk buttons must raise exactly one success message, hence the count of
        ' 4 below.
        For Each b In {C.Button11, C.Button9, C.Button10, C.Button8}
            b.PerformClick() : Application.DoEvents()
        Next
        Check(Shown.Count = 4 And Shown.All(Function(m) m = "Process Completed Successfully"), "bulk encrypt and verify: " & String.Join(" | ", Shown))
        C.Close()
    End Sub

    Sub ExitTest()
        Dim m = F.frmMain
        m.btnExit.PerformClick()
        ' Db is Nothing only after the connection's Close has run.
        Check(m.IsDisposed And DataCon.Con.Db Is Nothing, "Exit button disposes and closes the connection")
        m = F.frmMain
        m.Show() : Application.DoEvents()
        m.ExitToolStripMenuItem.PerformClick()
        Check(m.IsDisposed And DataCon.Con.Db Is Nothing, "Exit menu disposes and closes the connection")
    End Sub

    Sub BadPathTest()
        ' Points the data path at the empty working directory, where no copy of the data file was
        ' placed.
        DataCon.CurDirPath = IO.Directory.GetCurrentDirectory : Shown.Clear()
        Dim m = F.frmMain
        m.Show() : Application.DoEvents()
        ' The form is expected to report the problem and dispose itself during Show.
        Check(Shown.Contains("There is a Problem in Data Path.") And m.IsDisposed, "missing data file: message, then the window closes")
    End Sub
End Module
