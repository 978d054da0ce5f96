<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Extra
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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.opJava = New System.Windows.Forms.RadioButton
        Me.opTxt = New System.Windows.Forms.RadioButton
        Me.opAll = New System.Windows.Forms.RadioButton
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "What file extension?"
        '
        'opJava
        '
        Me.opJava.AutoSize = True
        Me.opJava.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.opJava.Location = New System.Drawing.Point(167, 7)
        Me.opJava.Name = "opJava"
        Me.opJava.Size = New System.Drawing.Size(59, 23)
        Me.opJava.TabIndex = 7
        Me.opJava.TabStop = True
        Me.opJava.Text = ".java"
        Me.opJava.UseVisualStyleBackColor = True
        '
        'opTxt
        '
        Me.opTxt.AutoSize = True
        Me.opTxt.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.opTxt.Location = New System.Drawing.Point(232, 7)
        Me.opTxt.Name = "opTxt"
        Me.opTxt.Size = New System.Drawing.Size(50, 23)
        Me.opTxt.TabIndex = 8
        Me.opTxt.TabStop = True
        Me.opTxt.Text = ".txt"
        Me.opTxt.UseVisualStyleBackColor = True
        '
        'opAll
        '
        Me.opAll.AutoSize = True
        Me.opAll.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.opAll.Location = New System.Drawing.Point(288, 7)
        Me.opAll.Name = "opAll"
        Me.opAll.Size = New System.Drawing.Size(43, 23)
        Me.opAll.TabIndex = 10
        Me.opAll.TabStop = True
        Me.opAll.Text = "all"
        Me.opAll.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Extra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(339, 35)
        Me.Controls.Add(Me.opAll)
        Me.Controls.Add(Me.opTxt)
        Me.Controls.Add(Me.opJava)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Extra"
        Me.Opacity = 0.9
        Me.ShowIcon = False
        Me.Text = "Extra"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents opJava As System.Windows.Forms.RadioButton
    Friend WithEvents opTxt As System.Windows.Forms.RadioButton
    Friend WithEvents opAll As System.Windows.Forms.RadioButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
