<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preferences1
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
        Me.WebCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FolderBox1 = New System.Windows.Forms.TextBox()
        Me.BrowseButton1 = New System.Windows.Forms.Button()
        Me.BlockCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.SaveButton1 = New System.Windows.Forms.Button()
        Me.CancelButton1 = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'WebCheckBox1
        '
        Me.WebCheckBox1.Location = New System.Drawing.Point(20, 20)
        Me.WebCheckBox1.Name = "WebCheckBox1"
        Me.WebCheckBox1.Size = New System.Drawing.Size(400, 20)
        Me.WebCheckBox1.TabIndex = 0
        Me.WebCheckBox1.Text = "Open the Help web pages without asking"
        Me.WebCheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Save batch files in:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FolderBox1
        '
        Me.FolderBox1.Location = New System.Drawing.Point(20, 78)
        Me.FolderBox1.Name = "FolderBox1"
        Me.FolderBox1.Size = New System.Drawing.Size(315, 20)
        Me.FolderBox1.TabIndex = 2
        '
        'BrowseButton1
        '
        Me.BrowseButton1.Location = New System.Drawing.Point(345, 76)
        Me.BrowseButton1.Name = "BrowseButton1"
        Me.BrowseButton1.Size = New System.Drawing.Size(75, 23)
        Me.BrowseButton1.TabIndex = 3
        Me.BrowseButton1.Text = "Browse..."
        Me.BrowseButton1.UseVisualStyleBackColor = True
        '
        'BlockCheckBox1
        '
        Me.BlockCheckBox1.Location = New System.Drawing.Point(20, 115)
        Me.BlockCheckBox1.Name = "BlockCheckBox1"
        Me.BlockCheckBox1.Size = New System.Drawing.Size(400, 20)
        Me.BlockCheckBox1.TabIndex = 4
        Me.BlockCheckBox1.Text = "Block a batch whose keys are longer than the character pool"
        Me.BlockCheckBox1.UseVisualStyleBackColor = True
        '
        'SaveButton1
        '
        Me.SaveButton1.Location = New System.Drawing.Point(264, 155)
        Me.SaveButton1.Name = "SaveButton1"
        Me.SaveButton1.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton1.TabIndex = 5
        Me.SaveButton1.Text = "OK"
        Me.SaveButton1.UseVisualStyleBackColor = True
        '
        'CancelButton1
        '
        Me.CancelButton1.Location = New System.Drawing.Point(345, 155)
        Me.CancelButton1.Name = "CancelButton1"
        Me.CancelButton1.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton1.TabIndex = 6
        Me.CancelButton1.Text = "Cancel"
        Me.CancelButton1.UseVisualStyleBackColor = True
        '
        'Preferences1
        '
        Me.AcceptButton = Me.SaveButton1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelButton1
        Me.ClientSize = New System.Drawing.Size(440, 195)
        Me.Controls.Add(Me.CancelButton1)
        Me.Controls.Add(Me.SaveButton1)
        Me.Controls.Add(Me.BlockCheckBox1)
        Me.Controls.Add(Me.BrowseButton1)
        Me.Controls.Add(Me.FolderBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WebCheckBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Preferences1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Preferences"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FolderBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BrowseButton1 As System.Windows.Forms.Button
    Friend WithEvents BlockCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SaveButton1 As System.Windows.Forms.Button
    Friend WithEvents CancelButton1 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
