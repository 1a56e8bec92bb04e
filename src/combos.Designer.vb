<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class combos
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.extractButt = New System.Windows.Forms.Button()
        Me.clist = New System.Windows.Forms.ListBox()
        Me.exitButt = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Select the combination to extract"
        '
        'extractButt
        '
        Me.extractButt.Location = New System.Drawing.Point(16, 129)
        Me.extractButt.Name = "extractButt"
        Me.extractButt.Size = New System.Drawing.Size(75, 23)
        Me.extractButt.TabIndex = 1
        Me.extractButt.Text = "OK"
        Me.extractButt.UseVisualStyleBackColor = True
        '
        'clist
        '
        Me.clist.FormattingEnabled = True
        Me.clist.Location = New System.Drawing.Point(16, 25)
        Me.clist.Name = "clist"
        Me.clist.Size = New System.Drawing.Size(159, 95)
        Me.clist.TabIndex = 2
        '
        'exitButt
        '
        Me.exitButt.Location = New System.Drawing.Point(100, 129)
        Me.exitButt.Name = "exitButt"
        Me.exitButt.Size = New System.Drawing.Size(75, 23)
        Me.exitButt.TabIndex = 3
        Me.exitButt.Text = "Exit"
        Me.exitButt.UseVisualStyleBackColor = True
        '
        'combos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(191, 164)
        Me.Controls.Add(Me.exitButt)
        Me.Controls.Add(Me.clist)
        Me.Controls.Add(Me.extractButt)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "combos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Found combinations"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents extractButt As System.Windows.Forms.Button
    Friend WithEvents clist As System.Windows.Forms.ListBox
    Friend WithEvents exitButt As System.Windows.Forms.Button
End Class
