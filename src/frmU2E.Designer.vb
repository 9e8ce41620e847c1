<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmU2E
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
        Me.UrduWord = New System.Windows.Forms.TextBox
        Me.UrduList = New System.Windows.Forms.ListBox
        Me.BrowserTab = New System.Windows.Forms.WebBrowser
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'UrduWord
        '
        Me.UrduWord.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UrduWord.Font = New System.Drawing.Font("Nafees Web Naskh", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UrduWord.Location = New System.Drawing.Point(400, 38)
        Me.UrduWord.Name = "UrduWord"
        Me.UrduWord.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.UrduWord.Size = New System.Drawing.Size(187, 33)
        Me.UrduWord.TabIndex = 0
        '
        'UrduList
        '
        Me.UrduList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UrduList.Font = New System.Drawing.Font("Nafees Web Naskh", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UrduList.FormattingEnabled = True
        Me.UrduList.ItemHeight = 25
        Me.UrduList.Location = New System.Drawing.Point(400, 77)
        Me.UrduList.Name = "UrduList"
        Me.UrduList.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.UrduList.Size = New System.Drawing.Size(187, 279)
        Me.UrduList.TabIndex = 1
        '
        'BrowserTab
        '
        Me.BrowserTab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrowserTab.IsWebBrowserContextMenuEnabled = False
        Me.BrowserTab.Location = New System.Drawing.Point(5, 38)
        Me.BrowserTab.MinimumSize = New System.Drawing.Size(20, 20)
        Me.BrowserTab.Name = "BrowserTab"
        Me.BrowserTab.Size = New System.Drawing.Size(390, 318)
        Me.BrowserTab.TabIndex = 2
        Me.BrowserTab.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Nafees Web Naskh", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(363, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(224, 25)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "اردو الفاظ لكھیں اور انٹر پریس کریں :"
        '
        'frmU2E
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BrowserTab)
        Me.Controls.Add(Me.UrduWord)
        Me.Controls.Add(Me.UrduList)
        Me.Name = "frmU2E"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Urdu To English Dictionary"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UrduWord As System.Windows.Forms.TextBox
    Friend WithEvents UrduList As System.Windows.Forms.ListBox
    Friend WithEvents BrowserTab As System.Windows.Forms.WebBrowser
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
