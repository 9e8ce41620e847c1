' Holds the program's shared database connection and display settings, and turns text to and from
' a substituted form. Make_Con only sets the connection string, so Con must be opened before
' CheckSetupTable or LoadSetup, both of which run a query on it. CheckSetupTable adds a default
' Setup row when the table is empty, so that LoadSetup, called after it, finds a row and copies
' its columns into the Stp fields, replacing their initial values. EncryptString and DecryptString
' are mirror tables of single-character replacements done with String.Replace.
Imports System.Data.OleDb
Module DataCon
    ''' <summary>
    ''' One connection shared by every command in this module; because module fields are shared, the
    ''' rest of the program sees the same object and its open or closed state.
    ''' </summary>
    Public Con As New OleDbConnection
    ''' <summary>
    ''' Read once, when the module is first used; it is the folder holding the executable, whatever
    ''' the process working directory.
    ''' </summary>
    Public CurDirPath As String = My.Application.Info.DirectoryPath
    Public VersInf As Integer = 1
    'Setup Tabel Data
    Public StpEnglishFontName As String = "Arial"
    ''' <summary>
    ''' These values stay in effect only until LoadSetup reads a Setup row; after that, each one
    ''' holds the stored column value.
    ''' </summary>
    Public StpEnglishFontSize As Integer = 12
    Public StpUrduFontName As String = "Nafees Web Naskh"
    Public StpUrduFontSize As Integer = 14
    ''' <summary>
    ''' The first-run row written by CheckSetupTable stores 5 here and 'Starting With' for the
    ''' search mode, so after CheckSetupTable and then LoadSetup this field becomes 5 rather than
    ''' 50.
    ''' </summary>
    Public StpNoOfWords As Integer = 50
    Public StpSortedResult As Boolean = True
    Public StpSearchMode As String = "Containing"
    Public StpSearchInterval As String = "On Completion"
    Public Sub Make_Con()
        ' Only builds the string and does not open the connection. The path is plain
        ' concatenation: with CurDirPath "C:\Apps\Dict", Data Source becomes
        ' "C:\Apps\Dict\SQDIICT.sqadb". Persist Security Info=True keeps the password readable in
        ' ConnectionString after the connection opens.
        Con.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + CurDirPath + "\SQDIICT.sqadb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD"
    End Sub
    ''' <summary>
    ''' Seeds the Setup table with one default row when it has none, so later reads of the settings
    ''' always find something.
    ''' </summary>
    Public Sub CheckSetupTable()
        Dim SetCheck As New OleDbCommand
        SetCheck.Connection = Con
        SetCheck.CommandText = "SELECT * FROM Setup"
        ' Needs Con to be open already; an exception here is not caught, because the Try below
        ' guards only the insert.
        Dim SetCheckRead As OleDbDataReader = SetCheck.ExecuteReader
        If SetCheckRead.HasRows = False Then
            ' The reader must be closed before the insert runs on the same connection, since an
            ' OLE DB connection cannot execute a second command while a reader is open on it.
            SetCheckRead.Close()
            ' ID is fixed at 1, and True is a Jet SQL boolean literal; the values are literals,
            ' not the Stp fields, so they do not follow any change to the field initializers.
            Dim SQLComm As New OleDbCommand
            SQLComm.Connection = Con
            SQLComm.CommandText = "Insert Into Setup(EnglishFontName,EnglishFontSize,UrduFontName,UrduFontSize,NoOfWords,SortedResult,SearchMode,ID,SearchInterval) Values('Arial',12,'Nafees Web Naskh',14,5,True,'Starting With',1,'On Completion')"
            ' If the insert fails, the user sees a message and the table stays empty, so
            ' LoadSetup finds no row and the field defaults remain in use.
            Try
                SQLComm.ExecuteNonQuery()
            Catch e As Exception
                MsgBox("Problem in Setup File")
            End Try
        End If
        SetCheckRead.Close()
    End Sub
    ''' <summary>
    ''' Swaps each listed letter for its own symbol, one String.Replace per letter over the whole
    ''' string. None of the symbols is also a search letter, so a later Replace never rewrites an
    ''' earlier result and the order of the calls does not change the output. Example: "Cat" becomes
    ''' "ô♂♠" (a to ♂, t to ♠, C to ô). An empty string comes back empty; Nothing throws at the
    ''' first Replace.
    ''' </summary>
    Public Function EncryptString(ByVal TextForEnc As String) As String
        Dim TextAfterEnc As String
        TextAfterEnc = TextForEnc
        'Replacing English and Urdu Alphabets
        TextAfterEnc = TextAfterEnc.Replace("a", "♂")
        TextAfterEnc = TextAfterEnc.Replace("b", "◄")
        TextAfterEnc = TextAfterEnc.Replace("c", "↑")
        TextAfterEnc = TextAfterEnc.Replace("d", "♦")
        TextAfterEnc = TextAfterEnc.Replace("e", "◘")
        TextAfterEnc = TextAfterEnc.Replace("f", "►")
        TextAfterEnc = TextAfterEnc.Replace("g", "↨")
        TextAfterEnc = TextAfterEnc.Replace("h", "∟")
        TextAfterEnc = TextAfterEnc.Replace("i", "◙")
        TextAfterEnc = TextAfterEnc.Replace("j", "←")
        TextAfterEnc = TextAfterEnc.Replace("k", "○")
        TextAfterEnc = TextAfterEnc.Replace("l", "☻")
        TextAfterEnc = TextAfterEnc.Replace("m", "→")
        TextAfterEnc = TextAfterEnc.Replace("n", "↓")
        TextAfterEnc = TextAfterEnc.Replace("o", "•")
        TextAfterEnc = TextAfterEnc.Replace("p", "♣")
        TextAfterEnc = TextAfterEnc.Replace("q", "♪")
        TextAfterEnc = TextAfterEnc.Replace("r", "§")
        TextAfterEnc = TextAfterEnc.Replace("s", "▼")
        TextAfterEnc = TextAfterEnc.Replace("t", "♠")
        TextAfterEnc = TextAfterEnc.Replace("u", "↔")
        TextAfterEnc = TextAfterEnc.Replace("v", "‼")
        TextAfterEnc = TextAfterEnc.Replace("w", "♫")
        TextAfterEnc = TextAfterEnc.Replace("x", "♥")
        TextAfterEnc = TextAfterEnc.Replace("y", "¶")
        TextAfterEnc = TextAfterEnc.Replace("z", "♀")
        TextAfterEnc = TextAfterEnc.Replace("A", "ÿ")
        TextAfterEnc = TextAfterEnc.Replace("B", "á")
        TextAfterEnc = TextAfterEnc.Replace("C", "ô")
        TextAfterEnc = TextAfterEnc.Replace("D", "ú")
        TextAfterEnc = TextAfterEnc.Replace("E", "¬")
        TextAfterEnc = TextAfterEnc.Replace("F", "ù")
        TextAfterEnc = TextAfterEnc.Replace("G", "É")
        TextAfterEnc = TextAfterEnc.Replace("H", "Ü")
        TextAfterEnc = TextAfterEnc.Replace("I", "ñ")
        TextAfterEnc = TextAfterEnc.Replace("J", "ö")
        TextAfterEnc = TextAfterEnc.Replace("K", "Ñ")
        TextAfterEnc = TextAfterEnc.Replace("L", "¢")
        TextAfterEnc = TextAfterEnc.Replace("M", "Æ")
        TextAfterEnc = TextAfterEnc.Replace("N", "Ä")
        TextAfterEnc = TextAfterEnc.Replace("O", "ó")
        TextAfterEnc = TextAfterEnc.Replace("P", "ì")
        TextAfterEnc = TextAfterEnc.Replace("Q", "Ö")
        TextAfterEnc = TextAfterEnc.Replace("R", "û")
        TextAfterEnc = TextAfterEnc.Replace("S", "º")
        TextAfterEnc = TextAfterEnc.Replace("T", "«")
        TextAfterEnc = TextAfterEnc.Replace("U", "ò")
        TextAfterEnc = TextAfterEnc.Replace("V", "»")
        TextAfterEnc = TextAfterEnc.Replace("W", "æ")
        TextAfterEnc = TextAfterEnc.Replace("X", "⌐")
        TextAfterEnc = TextAfterEnc.Replace("Y", "Å")
        TextAfterEnc = TextAfterEnc.Replace("Z", "í")

        ' Urdu letters get their own symbols. Any character in neither table, such as digits,
        ' spaces, punctuation or diacritics, passes through unchanged.
        TextAfterEnc = TextAfterEnc.Replace("ا", "╜")
        TextAfterEnc = TextAfterEnc.Replace("ب", "╠")
        TextAfterEnc = TextAfterEnc.Replace("چ", "▌")
        TextAfterEnc = TextAfterEnc.Replace("ث", "╞")
        TextAfterEnc = TextAfterEnc.Replace("د", "ß")
        TextAfterEnc = TextAfterEnc.Replace("ڈ", "δ")
        TextAfterEnc = TextAfterEnc.Replace("ع", "∩")
        TextAfterEnc = TextAfterEnc.Replace("ف", "░")
        TextAfterEnc = TextAfterEnc.Replace("ڡ", "╛")
        TextAfterEnc = TextAfterEnc.Replace("گ", "╧")
        TextAfterEnc = TextAfterEnc.Replace("غ", "▀")
        TextAfterEnc = TextAfterEnc.Replace("ھ", "σ")
        TextAfterEnc = TextAfterEnc.Replace("ح", "φ")
        TextAfterEnc = TextAfterEnc.Replace("ی", "▐")
        TextAfterEnc = TextAfterEnc.Replace("ج", "═")
        TextAfterEnc = TextAfterEnc.Replace("ض", "┐")
        TextAfterEnc = TextAfterEnc.Replace("ک", "╘")
        TextAfterEnc = TextAfterEnc.Replace("خ", "Σ")
        TextAfterEnc = TextAfterEnc.Replace("ل", "┬")
        TextAfterEnc = TextAfterEnc.Replace("م", "╢")
        TextAfterEnc = TextAfterEnc.Replace("ن", "╩")
        TextAfterEnc = TextAfterEnc.Replace("ں", "╪")
        TextAfterEnc = TextAfterEnc.Replace("ہ", "π")
        TextAfterEnc = TextAfterEnc.Replace("پ", "∞")
        TextAfterEnc = TextAfterEnc.Replace("ق", "≡")
        TextAfterEnc = TextAfterEnc.Replace("ر", "╙")
        TextAfterEnc = TextAfterEnc.Replace("ڑ", "╗")
        TextAfterEnc = TextAfterEnc.Replace("س", "│")
        TextAfterEnc = TextAfterEnc.Replace("ص", "┼")
        TextAfterEnc = TextAfterEnc.Replace("ت", "╒")
        TextAfterEnc = TextAfterEnc.Replace("ٹ", "µ")
        TextAfterEnc = TextAfterEnc.Replace("ء", "Θ")
        TextAfterEnc = TextAfterEnc.Replace("ط", "ε")
        TextAfterEnc = TextAfterEnc.Replace("ظ", "╦")
        TextAfterEnc = TextAfterEnc.Replace("و", "╣")
        TextAfterEnc = TextAfterEnc.Replace("ش", "╬")
        TextAfterEnc = TextAfterEnc.Replace("ژ", "╡")
        TextAfterEnc = TextAfterEnc.Replace("ے", "▓")
        TextAfterEnc = TextAfterEnc.Replace("ذ", "┴")
        TextAfterEnc = TextAfterEnc.Replace("ز", "▄")
        Return TextAfterEnc
    End Function
    ''' <summary>
    ''' Reverses EncryptString with the same pairs swapped, so "ô♂♠" gives back "Cat". The round
    ''' trip restores the input only when the original text contained none of the substitute
    ''' symbols, because any such symbol already present is also turned into a letter here.
    ''' </summary>
    Public Function DecryptString(ByVal TextForDec As String) As String
        Dim TextAfterDec As String
        TextAfterDec = TextForDec
        'Replacing English and Urdu Alphabets
        TextAfterDec = TextAfterDec.Replace("♂", "a")
        TextAfterDec = TextAfterDec.Replace("◄", "b")
        TextAfterDec = TextAfterDec.Replace("↑", "c")
        TextAfterDec = TextAfterDec.Replace("♦", "d")
        TextAfterDec = TextAfterDec.Replace("◘", "e")
        TextAfterDec = TextAfterDec.Replace("►", "f")
        TextAfterDec = TextAfterDec.Replace("↨", "g")
        TextAfterDec = TextAfterDec.Replace("∟", "h")
        TextAfterDec = TextAfterDec.Replace("◙", "i")
        TextAfterDec = TextAfterDec.Replace("←", "j")
        TextAfterDec = TextAfterDec.Replace("○", "k")
        TextAfterDec = TextAfterDec.Replace("☻", "l")
        TextAfterDec = TextAfterDec.Replace("→", "m")
        TextAfterDec = TextAfterDec.Replace("↓", "n")
        TextAfterDec = TextAfterDec.Replace("•", "o")
        TextAfterDec = TextAfterDec.Replace("♣", "p")
        TextAfterDec = TextAfterDec.Replace("♪", "q")
        TextAfterDec = TextAfterDec.Replace("§", "r")
        TextAfterDec = TextAfterDec.Replace("▼", "s")
        TextAfterDec = TextAfterDec.Replace("♠", "t")
        TextAfterDec = TextAfterDec.Replace("↔", "u")
        TextAfterDec = TextAfterDec.Replace("‼", "v")
        TextAfterDec = TextAfterDec.Replace("♫", "w")
        TextAfterDec = TextAfterDec.Replace("♥", "x")
        TextAfterDec = TextAfterDec.Replace("¶", "y")
        TextAfterDec = TextAfterDec.Replace("♀", "z")
        TextAfterDec = TextAfterDec.Replace("ÿ", "A")
        TextAfterDec = TextAfterDec.Replace("á", "B")
        TextAfterDec = TextAfterDec.Replace("ô", "C")
        TextAfterDec = TextAfterDec.Replace("ú", "D")
        TextAfterDec = TextAfterDec.Replace("¬", "E")
        TextAfterDec = TextAfterDec.Replace("ù", "F")
        TextAfterDec = TextAfterDec.Replace("É", "G")
        TextAfterDec = TextAfterDec.Replace("Ü", "H")
        TextAfterDec = TextAfterDec.Replace("ñ", "I")
        TextAfterDec = TextAfterDec.Replace("ö", "J")
        TextAfterDec = TextAfterDec.Replace("Ñ", "K")
        TextAfterDec = TextAfterDec.Replace("¢", "L")
        TextAfterDec = TextAfterDec.Replace("Æ", "M")
        TextAfterDec = TextAfterDec.Replace("Ä", "N")
        TextAfterDec = TextAfterDec.Replace("ó", "O")
        TextAfterDec = TextAfterDec.Replace("ì", "P")
        TextAfterDec = TextAfterDec.Replace("Ö", "Q")
        TextAfterDec = TextAfterDec.Replace("û", "R")
        TextAfterDec = TextAfterDec.Replace("º", "S")
        TextAfterDec = TextAfterDec.Replace("«", "T")
        TextAfterDec = TextAfterDec.Replace("ò", "U")
        TextAfterDec = TextAfterDec.Replace("»", "V")
        TextAfterDec = TextAfterDec.Replace("æ", "W")
        TextAfterDec = TextAfterDec.Replace("⌐", "X")
        TextAfterDec = TextAfterDec.Replace("Å", "Y")
        TextAfterDec = TextAfterDec.Replace("í", "Z")

        ' The Urdu block runs after the Latin one; since no output letter is also a search symbol,
        ' the order of the calls does not change the result.
        TextAfterDec = TextAfterDec.Replace("╜", "ا")
        TextAfterDec = TextAfterDec.Replace("╠", "ب")
        TextAfterDec = TextAfterDec.Replace("▌", "چ")
        TextAfterDec = TextAfterDec.Replace("╞", "ث")
        TextAfterDec = TextAfterDec.Replace("ß", "د")
        TextAfterDec = TextAfterDec.Replace("δ", "ڈ")
        TextAfterDec = TextAfterDec.Replace("∩", "ع")
        TextAfterDec = TextAfterDec.Replace("░", "ف")
        TextAfterDec = TextAfterDec.Replace("╛", "ڡ")
        TextAfterDec = TextAfterDec.Replace("╧", "گ")
        TextAfterDec = TextAfterDec.Replace("▀", "غ")
        TextAfterDec = TextAfterDec.Replace("σ", "ھ")
        TextAfterDec = TextAfterDec.Replace("φ", "ح")
        TextAfterDec = TextAfterDec.Replace("▐", "ی")
        TextAfterDec = TextAfterDec.Replace("═", "ج")
        TextAfterDec = TextAfterDec.Replace("┐", "ض")
        TextAfterDec = TextAfterDec.Replace("╘", "ک")
        TextAfterDec = TextAfterDec.Replace("Σ", "خ")
        TextAfterDec = TextAfterDec.Replace("┬", "ل")
        TextAfterDec = TextAfterDec.Replace("╢", "م")
        TextAfterDec = TextAfterDec.Replace("╩", "ن")
        TextAfterDec = TextAfterDec.Replace("╪", "ں")
        TextAfterDec = TextAfterDec.Replace("π", "ہ")
        TextAfterDec = TextAfterDec.Replace("∞", "پ")
        TextAfterDec = TextAfterDec.Replace("≡", "ق")
        TextAfterDec = TextAfterDec.Replace("╙", "ر")
        TextAfterDec = TextAfterDec.Replace("╗", "ڑ")
        TextAfterDec = TextAfterDec.Replace("│", "س")
        TextAfterDec = TextAfterDec.Replace("┼", "ص")
        TextAfterDec = TextAfterDec.Replace("╒", "ت")
        TextAfterDec = TextAfterDec.Replace("µ", "ٹ")
        TextAfterDec = TextAfterDec.Replace("Θ", "ء")
        TextAfterDec = TextAfterDec.Replace("ε", "ط")
        TextAfterDec = TextAfterDec.Replace("╦", "ظ")
        TextAfterDec = TextAfterDec.Replace("╣", "و")
        TextAfterDec = TextAfterDec.Replace("╬", "ش")
        TextAfterDec = TextAfterDec.Replace("╡", "ژ")
        TextAfterDec = TextAfterDec.Replace("▓", "ے")
        TextAfterDec = TextAfterDec.Replace("┴", "ذ")
        TextAfterDec = TextAfterDec.Replace("▄", "ز")
        Return TextAfterDec
    End Function
    ''' <summary>
    ''' Loads the stored settings into the Stp fields; it is meant to run after CheckSetupTable so
    ''' that a row exists. It needs Con to be open.
    ''' </summary>
    Public Sub LoadSetup()
        Dim SetCheck As New OleDbCommand
        SetCheck.Connection = Con
        SetCheck.CommandText = "SELECT * FROM Setup"
        Dim SetCheckRead As OleDbDataReader = SetCheck.ExecuteReader
        ' Only the first row is used, and any further rows are ignored. With no row at all, every
        ' Stp field keeps whatever value it held before the call.
        If SetCheckRead.Read Then
            ' Each assignment converts the column's object value to the field's type; a column
            ' holding DBNull fails that conversion and stops the load partway, leaving earlier
            ' fields updated and later ones unchanged.
            StpEnglishFontName = SetCheckRead("EnglishFontName")
            StpEnglishFontSize = SetCheckRead("EnglishFontSize")
            StpUrduFontName = SetCheckRead("UrduFontName")
            StpUrduFontSize = SetCheckRead("UrduFontSize")
            StpNoOfWords = SetCheckRead("NoOfWords")
            ' The Jet yes/no column converts directly to Boolean; NoOfWords and the font sizes go
            ' through the same implicit conversion to Integer.
            StpSortedResult = SetCheckRead("SortedResult")
            StpSearchMode = SetCheckRead("SearchMode")
            StpSearchInterval = SetCheckRead("SearchInterval")
        End If
        SetCheckRead.Close()
    End Sub
End Module
