<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.btnSearch = New System.Windows.Forms.Button
        Me.txtJavaFiles = New System.Windows.Forms.TextBox
        Me.txtFound = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(12, 12)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(379, 20)
        Me.txtSearch.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(397, 10)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtJavaFiles
        '
        Me.txtJavaFiles.Location = New System.Drawing.Point(12, 38)
        Me.txtJavaFiles.Name = "txtJavaFiles"
        Me.txtJavaFiles.ReadOnly = True
        Me.txtJavaFiles.Size = New System.Drawing.Size(460, 20)
        Me.txtJavaFiles.TabIndex = 2
        '
        'txtFound
        '
        Me.txtFound.Location = New System.Drawing.Point(12, 64)
        Me.txtFound.Multiline = True
        Me.txtFound.Name = "txtFound"
        Me.txtFound.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtFound.Size = New System.Drawing.Size(460, 286)
        Me.txtFound.TabIndex = 3
        Me.txtFound.WordWrap = False
        '
        'Main
        '
        Me.AcceptButton = Me.btnSearch
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 362)
        Me.Controls.Add(Me.txtFound)
        Me.Controls.Add(Me.txtJavaFiles)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtSearch)
        Me.Name = "Main"
        Me.Text = "TextSearcher"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtJavaFiles As System.Windows.Forms.TextBox
    Friend WithEvents txtFound As System.Windows.Forms.TextBox
End Class
