<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.endVal = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.startVal = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.teVal = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tiVal = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.upVal = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lowVal = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.searchButt = New System.Windows.Forms.Button()
        Me.nspVal = New System.Windows.Forms.NumericUpDown()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.pathDir = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.browseButt = New System.Windows.Forms.Button()
        Me.exitButt = New System.Windows.Forms.Button()
        Me.openCombosButt = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.endVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.startVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tiVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.upVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lowVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nspVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 30)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ouput set number:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.endVal)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.startVal)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.teVal)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.tiVal)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.upVal)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lowVal)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.searchButt)
        Me.GroupBox1.Controls.Add(Me.nspVal)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 70)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(310, 192)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parameters"
        '
        'endVal
        '
        Me.endVal.Location = New System.Drawing.Point(174, 148)
        Me.endVal.Margin = New System.Windows.Forms.Padding(2)
        Me.endVal.Name = "endVal"
        Me.endVal.Size = New System.Drawing.Size(58, 20)
        Me.endVal.TabIndex = 16
        Me.endVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(137, 150)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "End"
        '
        'startVal
        '
        Me.startVal.Location = New System.Drawing.Point(57, 148)
        Me.startVal.Margin = New System.Windows.Forms.Padding(2)
        Me.startVal.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.startVal.Name = "startVal"
        Me.startVal.Size = New System.Drawing.Size(58, 20)
        Me.startVal.TabIndex = 14
        Me.startVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.startVal.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 150)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Start"
        '
        'teVal
        '
        Me.teVal.DecimalPlaces = 2
        Me.teVal.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.teVal.Location = New System.Drawing.Point(174, 118)
        Me.teVal.Margin = New System.Windows.Forms.Padding(2)
        Me.teVal.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.teVal.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.teVal.Name = "teVal"
        Me.teVal.Size = New System.Drawing.Size(58, 20)
        Me.teVal.TabIndex = 12
        Me.teVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.teVal.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(137, 120)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Te:"
        '
        'tiVal
        '
        Me.tiVal.DecimalPlaces = 2
        Me.tiVal.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tiVal.Location = New System.Drawing.Point(57, 118)
        Me.tiVal.Margin = New System.Windows.Forms.Padding(2)
        Me.tiVal.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.tiVal.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.tiVal.Name = "tiVal"
        Me.tiVal.Size = New System.Drawing.Size(58, 20)
        Me.tiVal.TabIndex = 10
        Me.tiVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tiVal.Value = New Decimal(New Integer() {15, 0, 0, 131072})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 120)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Ti:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(188, 92)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(188, 63)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "%"
        '
        'upVal
        '
        Me.upVal.Location = New System.Drawing.Point(126, 90)
        Me.upVal.Margin = New System.Windows.Forms.Padding(2)
        Me.upVal.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.upVal.Name = "upVal"
        Me.upVal.Size = New System.Drawing.Size(58, 20)
        Me.upVal.TabIndex = 6
        Me.upVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.upVal.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 92)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Upper bound:"
        '
        'lowVal
        '
        Me.lowVal.Location = New System.Drawing.Point(126, 61)
        Me.lowVal.Margin = New System.Windows.Forms.Padding(2)
        Me.lowVal.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.lowVal.Name = "lowVal"
        Me.lowVal.Size = New System.Drawing.Size(58, 20)
        Me.lowVal.TabIndex = 4
        Me.lowVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lowVal.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 63)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Lower bound:"
        '
        'searchButt
        '
        Me.searchButt.Location = New System.Drawing.Point(250, 150)
        Me.searchButt.Margin = New System.Windows.Forms.Padding(2)
        Me.searchButt.Name = "searchButt"
        Me.searchButt.Size = New System.Drawing.Size(56, 38)
        Me.searchButt.TabIndex = 2
        Me.searchButt.Text = "Search"
        Me.searchButt.UseVisualStyleBackColor = True
        '
        'nspVal
        '
        Me.nspVal.Location = New System.Drawing.Point(126, 28)
        Me.nspVal.Margin = New System.Windows.Forms.Padding(2)
        Me.nspVal.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.nspVal.Name = "nspVal"
        Me.nspVal.Size = New System.Drawing.Size(58, 20)
        Me.nspVal.TabIndex = 1
        Me.nspVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nspVal.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'pathDir
        '
        Me.pathDir.Location = New System.Drawing.Point(23, 33)
        Me.pathDir.Margin = New System.Windows.Forms.Padding(2)
        Me.pathDir.Name = "pathDir"
        Me.pathDir.Size = New System.Drawing.Size(270, 20)
        Me.pathDir.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "REXEL path:"
        '
        'browseButt
        '
        Me.browseButt.Location = New System.Drawing.Point(297, 34)
        Me.browseButt.Margin = New System.Windows.Forms.Padding(2)
        Me.browseButt.Name = "browseButt"
        Me.browseButt.Size = New System.Drawing.Size(36, 19)
        Me.browseButt.TabIndex = 3
        Me.browseButt.Text = "..."
        Me.browseButt.UseVisualStyleBackColor = True
        '
        'exitButt
        '
        Me.exitButt.Location = New System.Drawing.Point(254, 266)
        Me.exitButt.Margin = New System.Windows.Forms.Padding(2)
        Me.exitButt.Name = "exitButt"
        Me.exitButt.Size = New System.Drawing.Size(75, 28)
        Me.exitButt.TabIndex = 17
        Me.exitButt.Text = "Exit"
        Me.exitButt.UseVisualStyleBackColor = True
        '
        'openCombosButt
        '
        Me.openCombosButt.Location = New System.Drawing.Point(23, 266)
        Me.openCombosButt.Margin = New System.Windows.Forms.Padding(2)
        Me.openCombosButt.Name = "openCombosButt"
        Me.openCombosButt.Size = New System.Drawing.Size(115, 28)
        Me.openCombosButt.TabIndex = 18
        Me.openCombosButt.Text = "Open found combos"
        Me.openCombosButt.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(351, 305)
        Me.Controls.Add(Me.openCombosButt)
        Me.Controls.Add(Me.exitButt)
        Me.Controls.Add(Me.browseButt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pathDir)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "REXELaid v1.0 - G. Nortania 2014"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.endVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.startVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tiVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.upVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lowVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nspVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents nspVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents searchButt As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents pathDir As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents browseButt As System.Windows.Forms.Button
    Friend WithEvents lowVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents upVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents startVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents teVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tiVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents endVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents exitButt As System.Windows.Forms.Button
    Friend WithEvents openCombosButt As System.Windows.Forms.Button

End Class
