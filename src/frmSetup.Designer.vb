<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnEnglishFont = New System.Windows.Forms.Button()
        Me.btnUrduFont = New System.Windows.Forms.Button()
        Me.EnglishFontSize = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EnglishFontName = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.UrduFontSize = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UrduFontName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NoOfWords = New System.Windows.Forms.NumericUpDown()
        Me.SortedResult = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SearchMode = New System.Windows.Forms.ComboBox()
        Me.btnDefault = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.SearchInterval = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NoOfWords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnEnglishFont)
        Me.GroupBox2.Controls.Add(Me.btnUrduFont)
        Me.GroupBox2.Controls.Add(Me.EnglishFontSize)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.EnglishFontName)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.UrduFontSize)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.UrduFontName)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(491, 85)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Font && Size"
        '
        'btnEnglishFont
        '
        Me.btnEnglishFont.Location = New System.Drawing.Point(298, 48)
        Me.btnEnglishFont.Name = "btnEnglishFont"
        Me.btnEnglishFont.Size = New System.Drawing.Size(24, 20)
        Me.btnEnglishFont.TabIndex = 6
        Me.btnEnglishFont.TabStop = False
        Me.btnEnglishFont.Text = "L"
        Me.btnEnglishFont.UseVisualStyleBackColor = True
        '
        'btnUrduFont
        '
        Me.btnUrduFont.Location = New System.Drawing.Point(298, 22)
        Me.btnUrduFont.Name = "btnUrduFont"
        Me.btnUrduFont.Size = New System.Drawing.Size(24, 20)
        Me.btnUrduFont.TabIndex = 3
        Me.btnUrduFont.TabStop = False
        Me.btnUrduFont.Text = "L"
        Me.btnUrduFont.UseVisualStyleBackColor = True
        '
        'EnglishFontSize
        '
        Me.EnglishFontSize.Location = New System.Drawing.Point(430, 48)
        Me.EnglishFontSize.Name = "EnglishFontSize"
        Me.EnglishFontSize.Size = New System.Drawing.Size(51, 20)
        Me.EnglishFontSize.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(332, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "English Font Size :"
        '
        'EnglishFontName
        '
        Me.EnglishFontName.Location = New System.Drawing.Point(113, 48)
        Me.EnglishFontName.Name = "EnglishFontName"
        Me.EnglishFontName.Size = New System.Drawing.Size(179, 20)
        Me.EnglishFontName.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "English Font Name :"
        '
        'UrduFontSize
        '
        Me.UrduFontSize.Location = New System.Drawing.Point(430, 22)
        Me.UrduFontSize.Name = "UrduFontSize"
        Me.UrduFontSize.Size = New System.Drawing.Size(51, 20)
        Me.UrduFontSize.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(343, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Urdu Font Size :"
        '
        'UrduFontName
        '
        Me.UrduFontName.Location = New System.Drawing.Point(113, 22)
        Me.UrduFontName.Name = "UrduFontName"
        Me.UrduFontName.Size = New System.Drawing.Size(179, 20)
        Me.UrduFontName.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Urdu Font Name :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "No. of Search Result Display in List ?"
        '
        'NoOfWords
        '
        Me.NoOfWords.Location = New System.Drawing.Point(200, 105)
        Me.NoOfWords.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NoOfWords.Name = "NoOfWords"
        Me.NoOfWords.Size = New System.Drawing.Size(60, 20)
        Me.NoOfWords.TabIndex = 1
        Me.NoOfWords.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'SortedResult
        '
        Me.SortedResult.AutoSize = True
        Me.SortedResult.Location = New System.Drawing.Point(266, 107)
        Me.SortedResult.Name = "SortedResult"
        Me.SortedResult.Size = New System.Drawing.Size(92, 17)
        Me.SortedResult.TabIndex = 2
        Me.SortedResult.Text = "Sort Results ?"
        Me.SortedResult.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Search Mode :"
        '
        'SearchMode
        '
        Me.SearchMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SearchMode.FormattingEnabled = True
        Me.SearchMode.Items.AddRange(New Object() {"Starting With", "Containing", "Ending With"})
        Me.SearchMode.Location = New System.Drawing.Point(95, 131)
        Me.SearchMode.Name = "SearchMode"
        Me.SearchMode.Size = New System.Drawing.Size(126, 21)
        Me.SearchMode.TabIndex = 3
        '
        'btnDefault
        '
        Me.btnDefault.Location = New System.Drawing.Point(118, 175)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(91, 23)
        Me.btnDefault.TabIndex = 6
        Me.btnDefault.Text = "&Defaults"
        Me.btnDefault.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDefault.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDefault.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(224, 175)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(91, 23)
        Me.btnExit.TabIndex = 7
        Me.btnExit.Text = "E&xit"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 175)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(91, 23)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "&Save"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'SearchInterval
        '
        Me.SearchInterval.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SearchInterval.FormattingEnabled = True
        Me.SearchInterval.Items.AddRange(New Object() {"Immediate", "On Completion"})
        Me.SearchInterval.Location = New System.Drawing.Point(355, 131)
        Me.SearchInterval.Name = "SearchInterval"
        Me.SearchInterval.Size = New System.Drawing.Size(145, 21)
        Me.SearchInterval.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(266, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Search Interval :"
        '
        'frmSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(509, 209)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SearchInterval)
        Me.Controls.Add(Me.btnDefault)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.SearchMode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SortedResult)
        Me.Controls.Add(Me.NoOfWords)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Preferences"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NoOfWords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnEnglishFont As System.Windows.Forms.Button
    Friend WithEvents btnUrduFont As System.Windows.Forms.Button
    Friend WithEvents EnglishFontSize As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EnglishFontName As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents UrduFontSize As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UrduFontName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NoOfWords As System.Windows.Forms.NumericUpDown
    Friend WithEvents SortedResult As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SearchMode As System.Windows.Forms.ComboBox
    Friend WithEvents btnDefault As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents SearchInterval As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
