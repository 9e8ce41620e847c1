<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmE2U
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
        Me.EnglishWord = New System.Windows.Forms.TextBox
        Me.EnglishList = New System.Windows.Forms.ListBox
        Me.BrowserTab = New System.Windows.Forms.WebBrowser
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'EnglishWord
        '
        Me.EnglishWord.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnglishWord.Location = New System.Drawing.Point(6, 27)
        Me.EnglishWord.Name = "EnglishWord"
        Me.EnglishWord.Size = New System.Drawing.Size(167, 22)
        Me.EnglishWord.TabIndex = 0
        '
        'EnglishList
        '
        Me.EnglishList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EnglishList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnglishList.FormattingEnabled = True
        Me.EnglishList.ItemHeight = 16
        Me.EnglishList.Location = New System.Drawing.Point(6, 55)
        Me.EnglishList.Name = "EnglishList"
        Me.EnglishList.Size = New System.Drawing.Size(167, 292)
        Me.EnglishList.TabIndex = 1
        '
        'BrowserTab
        '
        Me.BrowserTab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrowserTab.IsWebBrowserContextMenuEnabled = False
        Me.BrowserTab.Location = New System.Drawing.Point(179, 27)
        Me.BrowserTab.MinimumSize = New System.Drawing.Size(20, 20)
        Me.BrowserTab.Name = "BrowserTab"
        Me.BrowserTab.Size = New System.Drawing.Size(408, 331)
        Me.BrowserTab.TabIndex = 2
        Me.BrowserTab.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Write English Word && Press Enter:"
        '
        'frmE2U
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BrowserTab)
        Me.Controls.Add(Me.EnglishWord)
        Me.Controls.Add(Me.EnglishList)
        Me.Name = "frmE2U"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "English To Urdu Dictionary"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EnglishWord As System.Windows.Forms.TextBox
    Friend WithEvents EnglishList As System.Windows.Forms.ListBox
    Friend WithEvents BrowserTab As System.Windows.Forms.WebBrowser
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
