Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UndoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Form4HBox1 = New System.Windows.Forms.TextBox()
        Me.Form4Box1 = New System.Windows.Forms.TextBox()
        Me.Form4WBox1 = New System.Windows.Forms.TextBox()
        Me.Form4TBox1 = New System.Windows.Forms.TextBox()
        Me.Form4LBox1 = New System.Windows.Forms.TextBox()
        Me.Form3HBox1 = New System.Windows.Forms.TextBox()
        Me.Form3Box1 = New System.Windows.Forms.TextBox()
        Me.Form3WBox1 = New System.Windows.Forms.TextBox()
        Me.Form3TBox1 = New System.Windows.Forms.TextBox()
        Me.Form3LBox1 = New System.Windows.Forms.TextBox()
        Me.Form2HBox1 = New System.Windows.Forms.TextBox()
        Me.Form2Box1 = New System.Windows.Forms.TextBox()
        Me.Form2WBox1 = New System.Windows.Forms.TextBox()
        Me.Form2TBox1 = New System.Windows.Forms.TextBox()
        Me.Form2LBox1 = New System.Windows.Forms.TextBox()
        Me.FormPHBox1 = New System.Windows.Forms.TextBox()
        Me.FormPLBox1 = New System.Windows.Forms.TextBox()
        Me.FormPBox1 = New System.Windows.Forms.TextBox()
        Me.FormPWBox1 = New System.Windows.Forms.TextBox()
        Me.FormPTBox1 = New System.Windows.Forms.TextBox()
        Me.HeightBox0 = New System.Windows.Forms.TextBox()
        Me.WidthBox0 = New System.Windows.Forms.TextBox()
        Me.HeightBox1 = New System.Windows.Forms.TextBox()
        Me.WidthBox1 = New System.Windows.Forms.TextBox()
        Me.TimerO = New System.Windows.Forms.Timer(Me.components)
        Me.MenuItems1 = New System.Windows.Forms.Timer(Me.components)
        Me.Form6HBox1 = New System.Windows.Forms.TextBox()
        Me.Form6Box1 = New System.Windows.Forms.TextBox()
        Me.Form6WBox1 = New System.Windows.Forms.TextBox()
        Me.Form6TBox1 = New System.Windows.Forms.TextBox()
        Me.Form6LBox1 = New System.Windows.Forms.TextBox()
        Me.Form5HBox1 = New System.Windows.Forms.TextBox()
        Me.Form5Box1 = New System.Windows.Forms.TextBox()
        Me.Form5WBox1 = New System.Windows.Forms.TextBox()
        Me.Form5TBox1 = New System.Windows.Forms.TextBox()
        Me.Form5LBox1 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ValidPBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.MaxBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.InputBox7 = New System.Windows.Forms.TextBox()
        Me.InputBox6 = New System.Windows.Forms.TextBox()
        Me.InputBox4 = New System.Windows.Forms.TextBox()
        Me.InputBox5 = New System.Windows.Forms.TextBox()
        Me.InputBox3 = New System.Windows.Forms.TextBox()
        Me.InputBox2 = New System.Windows.Forms.TextBox()
        Me.InputBox1 = New System.Windows.Forms.TextBox()
        Me.InputBox0 = New System.Windows.Forms.TextBox()
        Me.InputT1 = New System.Windows.Forms.Timer(Me.components)
        Me.OptionT1 = New System.Windows.Forms.Timer(Me.components)
        Me.GenButton1 = New System.Windows.Forms.Button()
        Me.PassBox1 = New System.Windows.Forms.TextBox()
        Me.TestT1 = New System.Windows.Forms.Timer(Me.components)
        Me.IntT1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CombineBox1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LenBox1 = New System.Windows.Forms.TextBox()
        Me.SeparateBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumBox1 = New System.Windows.Forms.TextBox()
        Me.NumBox2 = New System.Windows.Forms.TextBox()
        Me.SetsBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label0a = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GenT1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.CancelButton1 = New System.Windows.Forms.Button()
        Me.Label0b = New System.Windows.Forms.Label()
        Me.LabelT1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label0c = New System.Windows.Forms.Label()
        Me.ToolButton2 = New System.Windows.Forms.Button()
        Me.ToolButton1 = New System.Windows.Forms.Button()
        Me.PictureBoxT = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyAppsWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersGuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMyAppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ValidPBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBoxT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem1, Me.RedoToolStripMenuItem1, Me.ToolStripSeparator3, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.PasteToolStripMenuItem1, Me.ToolStripSeparator5, Me.SelectAllToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(125, 148)
        '
        'UndoToolStripMenuItem1
        '
        Me.UndoToolStripMenuItem1.Name = "UndoToolStripMenuItem1"
        Me.UndoToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.UndoToolStripMenuItem1.Text = "Undo"
        '
        'RedoToolStripMenuItem1
        '
        Me.RedoToolStripMenuItem1.Name = "RedoToolStripMenuItem1"
        Me.RedoToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.RedoToolStripMenuItem1.Text = "Redo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(121, 6)
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(121, 6)
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select All"
        '
        'Form4HBox1
        '
        Me.Form4HBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form4HBox1.Location = New System.Drawing.Point(106, 720)
        Me.Form4HBox1.Name = "Form4HBox1"
        Me.Form4HBox1.ReadOnly = True
        Me.Form4HBox1.ShortcutsEnabled = False
        Me.Form4HBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form4HBox1.TabIndex = 100
        Me.Form4HBox1.TabStop = False
        Me.Form4HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4HBox1.Visible = False
        '
        'Form4Box1
        '
        Me.Form4Box1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form4Box1.Location = New System.Drawing.Point(6, 720)
        Me.Form4Box1.Name = "Form4Box1"
        Me.Form4Box1.ReadOnly = True
        Me.Form4Box1.ShortcutsEnabled = False
        Me.Form4Box1.Size = New System.Drawing.Size(20, 20)
        Me.Form4Box1.TabIndex = 96
        Me.Form4Box1.TabStop = False
        Me.Form4Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4Box1.Visible = False
        '
        'Form4WBox1
        '
        Me.Form4WBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form4WBox1.Location = New System.Drawing.Point(81, 720)
        Me.Form4WBox1.Name = "Form4WBox1"
        Me.Form4WBox1.ReadOnly = True
        Me.Form4WBox1.ShortcutsEnabled = False
        Me.Form4WBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form4WBox1.TabIndex = 99
        Me.Form4WBox1.TabStop = False
        Me.Form4WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4WBox1.Visible = False
        '
        'Form4TBox1
        '
        Me.Form4TBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form4TBox1.Location = New System.Drawing.Point(56, 720)
        Me.Form4TBox1.Name = "Form4TBox1"
        Me.Form4TBox1.ReadOnly = True
        Me.Form4TBox1.ShortcutsEnabled = False
        Me.Form4TBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form4TBox1.TabIndex = 98
        Me.Form4TBox1.TabStop = False
        Me.Form4TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4TBox1.Visible = False
        '
        'Form4LBox1
        '
        Me.Form4LBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form4LBox1.Location = New System.Drawing.Point(31, 720)
        Me.Form4LBox1.Name = "Form4LBox1"
        Me.Form4LBox1.ReadOnly = True
        Me.Form4LBox1.ShortcutsEnabled = False
        Me.Form4LBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form4LBox1.TabIndex = 97
        Me.Form4LBox1.TabStop = False
        Me.Form4LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form4LBox1.Visible = False
        '
        'Form3HBox1
        '
        Me.Form3HBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form3HBox1.Location = New System.Drawing.Point(106, 695)
        Me.Form3HBox1.Name = "Form3HBox1"
        Me.Form3HBox1.ReadOnly = True
        Me.Form3HBox1.ShortcutsEnabled = False
        Me.Form3HBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form3HBox1.TabIndex = 95
        Me.Form3HBox1.TabStop = False
        Me.Form3HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3HBox1.Visible = False
        '
        'Form3Box1
        '
        Me.Form3Box1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form3Box1.Location = New System.Drawing.Point(6, 695)
        Me.Form3Box1.Name = "Form3Box1"
        Me.Form3Box1.ReadOnly = True
        Me.Form3Box1.ShortcutsEnabled = False
        Me.Form3Box1.Size = New System.Drawing.Size(20, 20)
        Me.Form3Box1.TabIndex = 91
        Me.Form3Box1.TabStop = False
        Me.Form3Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3Box1.Visible = False
        '
        'Form3WBox1
        '
        Me.Form3WBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form3WBox1.Location = New System.Drawing.Point(81, 695)
        Me.Form3WBox1.Name = "Form3WBox1"
        Me.Form3WBox1.ReadOnly = True
        Me.Form3WBox1.ShortcutsEnabled = False
        Me.Form3WBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form3WBox1.TabIndex = 94
        Me.Form3WBox1.TabStop = False
        Me.Form3WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3WBox1.Visible = False
        '
        'Form3TBox1
        '
        Me.Form3TBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form3TBox1.Location = New System.Drawing.Point(56, 695)
        Me.Form3TBox1.Name = "Form3TBox1"
        Me.Form3TBox1.ReadOnly = True
        Me.Form3TBox1.ShortcutsEnabled = False
        Me.Form3TBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form3TBox1.TabIndex = 93
        Me.Form3TBox1.TabStop = False
        Me.Form3TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3TBox1.Visible = False
        '
        'Form3LBox1
        '
        Me.Form3LBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form3LBox1.Location = New System.Drawing.Point(31, 695)
        Me.Form3LBox1.Name = "Form3LBox1"
        Me.Form3LBox1.ReadOnly = True
        Me.Form3LBox1.ShortcutsEnabled = False
        Me.Form3LBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form3LBox1.TabIndex = 92
        Me.Form3LBox1.TabStop = False
        Me.Form3LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form3LBox1.Visible = False
        '
        'Form2HBox1
        '
        Me.Form2HBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form2HBox1.Location = New System.Drawing.Point(106, 670)
        Me.Form2HBox1.Name = "Form2HBox1"
        Me.Form2HBox1.ReadOnly = True
        Me.Form2HBox1.ShortcutsEnabled = False
        Me.Form2HBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form2HBox1.TabIndex = 90
        Me.Form2HBox1.TabStop = False
        Me.Form2HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2HBox1.Visible = False
        '
        'Form2Box1
        '
        Me.Form2Box1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form2Box1.Location = New System.Drawing.Point(6, 670)
        Me.Form2Box1.Name = "Form2Box1"
        Me.Form2Box1.ReadOnly = True
        Me.Form2Box1.ShortcutsEnabled = False
        Me.Form2Box1.Size = New System.Drawing.Size(20, 20)
        Me.Form2Box1.TabIndex = 86
        Me.Form2Box1.TabStop = False
        Me.Form2Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2Box1.Visible = False
        '
        'Form2WBox1
        '
        Me.Form2WBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form2WBox1.Location = New System.Drawing.Point(81, 670)
        Me.Form2WBox1.Name = "Form2WBox1"
        Me.Form2WBox1.ReadOnly = True
        Me.Form2WBox1.ShortcutsEnabled = False
        Me.Form2WBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form2WBox1.TabIndex = 89
        Me.Form2WBox1.TabStop = False
        Me.Form2WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2WBox1.Visible = False
        '
        'Form2TBox1
        '
        Me.Form2TBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form2TBox1.Location = New System.Drawing.Point(56, 670)
        Me.Form2TBox1.Name = "Form2TBox1"
        Me.Form2TBox1.ReadOnly = True
        Me.Form2TBox1.ShortcutsEnabled = False
        Me.Form2TBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form2TBox1.TabIndex = 88
        Me.Form2TBox1.TabStop = False
        Me.Form2TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2TBox1.Visible = False
        '
        'Form2LBox1
        '
        Me.Form2LBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form2LBox1.Location = New System.Drawing.Point(31, 670)
        Me.Form2LBox1.Name = "Form2LBox1"
        Me.Form2LBox1.ReadOnly = True
        Me.Form2LBox1.ShortcutsEnabled = False
        Me.Form2LBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form2LBox1.TabIndex = 87
        Me.Form2LBox1.TabStop = False
        Me.Form2LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form2LBox1.Visible = False
        '
        'FormPHBox1
        '
        Me.FormPHBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FormPHBox1.Location = New System.Drawing.Point(106, 645)
        Me.FormPHBox1.Name = "FormPHBox1"
        Me.FormPHBox1.ReadOnly = True
        Me.FormPHBox1.ShortcutsEnabled = False
        Me.FormPHBox1.Size = New System.Drawing.Size(20, 20)
        Me.FormPHBox1.TabIndex = 105
        Me.FormPHBox1.TabStop = False
        Me.FormPHBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPHBox1.Visible = False
        '
        'FormPLBox1
        '
        Me.FormPLBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FormPLBox1.Location = New System.Drawing.Point(31, 645)
        Me.FormPLBox1.Name = "FormPLBox1"
        Me.FormPLBox1.ReadOnly = True
        Me.FormPLBox1.ShortcutsEnabled = False
        Me.FormPLBox1.Size = New System.Drawing.Size(20, 20)
        Me.FormPLBox1.TabIndex = 102
        Me.FormPLBox1.TabStop = False
        Me.FormPLBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPLBox1.Visible = False
        '
        'FormPBox1
        '
        Me.FormPBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FormPBox1.Location = New System.Drawing.Point(6, 645)
        Me.FormPBox1.Name = "FormPBox1"
        Me.FormPBox1.ReadOnly = True
        Me.FormPBox1.ShortcutsEnabled = False
        Me.FormPBox1.Size = New System.Drawing.Size(20, 20)
        Me.FormPBox1.TabIndex = 101
        Me.FormPBox1.TabStop = False
        Me.FormPBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPBox1.Visible = False
        '
        'FormPWBox1
        '
        Me.FormPWBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FormPWBox1.Location = New System.Drawing.Point(81, 645)
        Me.FormPWBox1.Name = "FormPWBox1"
        Me.FormPWBox1.ReadOnly = True
        Me.FormPWBox1.ShortcutsEnabled = False
        Me.FormPWBox1.Size = New System.Drawing.Size(20, 20)
        Me.FormPWBox1.TabIndex = 104
        Me.FormPWBox1.TabStop = False
        Me.FormPWBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPWBox1.Visible = False
        '
        'FormPTBox1
        '
        Me.FormPTBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FormPTBox1.Location = New System.Drawing.Point(56, 645)
        Me.FormPTBox1.Name = "FormPTBox1"
        Me.FormPTBox1.ReadOnly = True
        Me.FormPTBox1.ShortcutsEnabled = False
        Me.FormPTBox1.Size = New System.Drawing.Size(20, 20)
        Me.FormPTBox1.TabIndex = 103
        Me.FormPTBox1.TabStop = False
        Me.FormPTBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.FormPTBox1.Visible = False
        '
        'HeightBox0
        '
        Me.HeightBox0.Location = New System.Drawing.Point(156, 645)
        Me.HeightBox0.Name = "HeightBox0"
        Me.HeightBox0.ReadOnly = True
        Me.HeightBox0.Size = New System.Drawing.Size(20, 20)
        Me.HeightBox0.TabIndex = 140
        Me.HeightBox0.TabStop = False
        Me.HeightBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HeightBox0.Visible = False
        '
        'WidthBox0
        '
        Me.WidthBox0.Location = New System.Drawing.Point(131, 645)
        Me.WidthBox0.Name = "WidthBox0"
        Me.WidthBox0.ReadOnly = True
        Me.WidthBox0.Size = New System.Drawing.Size(20, 20)
        Me.WidthBox0.TabIndex = 139
        Me.WidthBox0.TabStop = False
        Me.WidthBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WidthBox0.Visible = False
        '
        'HeightBox1
        '
        Me.HeightBox1.Location = New System.Drawing.Point(156, 670)
        Me.HeightBox1.Name = "HeightBox1"
        Me.HeightBox1.ReadOnly = True
        Me.HeightBox1.Size = New System.Drawing.Size(20, 20)
        Me.HeightBox1.TabIndex = 138
        Me.HeightBox1.TabStop = False
        Me.HeightBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HeightBox1.Visible = False
        '
        'WidthBox1
        '
        Me.WidthBox1.Location = New System.Drawing.Point(131, 670)
        Me.WidthBox1.Name = "WidthBox1"
        Me.WidthBox1.ReadOnly = True
        Me.WidthBox1.Size = New System.Drawing.Size(20, 20)
        Me.WidthBox1.TabIndex = 137
        Me.WidthBox1.TabStop = False
        Me.WidthBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.WidthBox1.Visible = False
        '
        'TimerO
        '
        Me.TimerO.Enabled = True
        Me.TimerO.Interval = 50
        '
        'MenuItems1
        '
        Me.MenuItems1.Enabled = True
        '
        'Form6HBox1
        '
        Me.Form6HBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form6HBox1.Location = New System.Drawing.Point(106, 770)
        Me.Form6HBox1.Name = "Form6HBox1"
        Me.Form6HBox1.ReadOnly = True
        Me.Form6HBox1.ShortcutsEnabled = False
        Me.Form6HBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form6HBox1.TabIndex = 200
        Me.Form6HBox1.TabStop = False
        Me.Form6HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6HBox1.Visible = False
        '
        'Form6Box1
        '
        Me.Form6Box1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form6Box1.Location = New System.Drawing.Point(6, 770)
        Me.Form6Box1.Name = "Form6Box1"
        Me.Form6Box1.ReadOnly = True
        Me.Form6Box1.ShortcutsEnabled = False
        Me.Form6Box1.Size = New System.Drawing.Size(20, 20)
        Me.Form6Box1.TabIndex = 196
        Me.Form6Box1.TabStop = False
        Me.Form6Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6Box1.Visible = False
        '
        'Form6WBox1
        '
        Me.Form6WBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form6WBox1.Location = New System.Drawing.Point(81, 770)
        Me.Form6WBox1.Name = "Form6WBox1"
        Me.Form6WBox1.ReadOnly = True
        Me.Form6WBox1.ShortcutsEnabled = False
        Me.Form6WBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form6WBox1.TabIndex = 199
        Me.Form6WBox1.TabStop = False
        Me.Form6WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6WBox1.Visible = False
        '
        'Form6TBox1
        '
        Me.Form6TBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form6TBox1.Location = New System.Drawing.Point(56, 770)
        Me.Form6TBox1.Name = "Form6TBox1"
        Me.Form6TBox1.ReadOnly = True
        Me.Form6TBox1.ShortcutsEnabled = False
        Me.Form6TBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form6TBox1.TabIndex = 198
        Me.Form6TBox1.TabStop = False
        Me.Form6TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6TBox1.Visible = False
        '
        'Form6LBox1
        '
        Me.Form6LBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form6LBox1.Location = New System.Drawing.Point(31, 770)
        Me.Form6LBox1.Name = "Form6LBox1"
        Me.Form6LBox1.ReadOnly = True
        Me.Form6LBox1.ShortcutsEnabled = False
        Me.Form6LBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form6LBox1.TabIndex = 197
        Me.Form6LBox1.TabStop = False
        Me.Form6LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form6LBox1.Visible = False
        '
        'Form5HBox1
        '
        Me.Form5HBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form5HBox1.Location = New System.Drawing.Point(106, 745)
        Me.Form5HBox1.Name = "Form5HBox1"
        Me.Form5HBox1.ReadOnly = True
        Me.Form5HBox1.ShortcutsEnabled = False
        Me.Form5HBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form5HBox1.TabIndex = 210
        Me.Form5HBox1.TabStop = False
        Me.Form5HBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5HBox1.Visible = False
        '
        'Form5Box1
        '
        Me.Form5Box1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form5Box1.Location = New System.Drawing.Point(6, 745)
        Me.Form5Box1.Name = "Form5Box1"
        Me.Form5Box1.ReadOnly = True
        Me.Form5Box1.ShortcutsEnabled = False
        Me.Form5Box1.Size = New System.Drawing.Size(20, 20)
        Me.Form5Box1.TabIndex = 206
        Me.Form5Box1.TabStop = False
        Me.Form5Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5Box1.Visible = False
        '
        'Form5WBox1
        '
        Me.Form5WBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form5WBox1.Location = New System.Drawing.Point(81, 745)
        Me.Form5WBox1.Name = "Form5WBox1"
        Me.Form5WBox1.ReadOnly = True
        Me.Form5WBox1.ShortcutsEnabled = False
        Me.Form5WBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form5WBox1.TabIndex = 209
        Me.Form5WBox1.TabStop = False
        Me.Form5WBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5WBox1.Visible = False
        '
        'Form5TBox1
        '
        Me.Form5TBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form5TBox1.Location = New System.Drawing.Point(56, 745)
        Me.Form5TBox1.Name = "Form5TBox1"
        Me.Form5TBox1.ReadOnly = True
        Me.Form5TBox1.ShortcutsEnabled = False
        Me.Form5TBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form5TBox1.TabIndex = 208
        Me.Form5TBox1.TabStop = False
        Me.Form5TBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5TBox1.Visible = False
        '
        'Form5LBox1
        '
        Me.Form5LBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Form5LBox1.Location = New System.Drawing.Point(31, 745)
        Me.Form5LBox1.Name = "Form5LBox1"
        Me.Form5LBox1.ReadOnly = True
        Me.Form5LBox1.ShortcutsEnabled = False
        Me.Form5LBox1.Size = New System.Drawing.Size(20, 20)
        Me.Form5LBox1.TabIndex = 207
        Me.Form5LBox1.TabStop = False
        Me.Form5LBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Form5LBox1.Visible = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(0, 70)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(82, 13)
        Me.Label30.TabIndex = 213
        Me.Label30.Text = "Preferences"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label30, "Click to open Preferences")
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(100, 70)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(82, 13)
        Me.Label31.TabIndex = 215
        Me.Label31.Text = "Throw Dice"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        '
        'ValidPBox1
        '
        Me.ValidPBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ValidPBox1.Image = My.Resources.Resources.RedArrow1
        Me.ValidPBox1.Location = New System.Drawing.Point(165, 834)
        Me.ValidPBox1.Name = "ValidPBox1"
        Me.ValidPBox1.Size = New System.Drawing.Size(21, 15)
        Me.ValidPBox1.TabIndex = 247
        Me.ValidPBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ValidPBox1, "There is not a sufficient number of characters to make up keys")
        Me.ValidPBox1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ValidPBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.MaxBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 170)
        Me.GroupBox1.TabIndex = 216
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Main character options"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(160, 75)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox7.TabIndex = 6
        Me.CheckBox7.Text = "Japanese katakana"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(191, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 20)
        Me.Label3.TabIndex = 234
        Me.Label3.Text = "Max:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(160, 50)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox6.TabIndex = 5
        Me.CheckBox6.Text = "Japanese hiragana"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'MaxBox1
        '
        Me.MaxBox1.Location = New System.Drawing.Point(236, 130)
        Me.MaxBox1.Name = "MaxBox1"
        Me.MaxBox1.ReadOnly = True
        Me.MaxBox1.Size = New System.Drawing.Size(40, 20)
        Me.MaxBox1.TabIndex = 233
        Me.MaxBox1.Text = "0"
        Me.MaxBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(160, 25)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox5.TabIndex = 4
        Me.CheckBox5.Text = "Greek letters"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(25, 100)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox4.TabIndex = 3
        Me.CheckBox4.Text = "Special characters"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(25, 75)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Numbers"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(25, 50)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(122, 17)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Uppercase alphabet"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(25, 25)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(122, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Lowercase alphabet"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 300)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 85)
        Me.GroupBox2.TabIndex = 217
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Additional character options"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(25, 50)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(147, 17)
        Me.CheckBox10.TabIndex = 8
        Me.CheckBox10.Text = "Alphabet at the beginning"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(25, 25)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(162, 17)
        Me.CheckBox9.TabIndex = 7
        Me.CheckBox9.Text = "No numbers at the beginning"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'InputBox7
        '
        Me.InputBox7.Location = New System.Drawing.Point(-11, 257)
        Me.InputBox7.Name = "InputBox7"
        Me.InputBox7.ReadOnly = True
        Me.InputBox7.Size = New System.Drawing.Size(25, 20)
        Me.InputBox7.TabIndex = 222
        Me.InputBox7.TabStop = False
        Me.InputBox7.Visible = False
        '
        'InputBox6
        '
        Me.InputBox6.Location = New System.Drawing.Point(-11, 231)
        Me.InputBox6.Name = "InputBox6"
        Me.InputBox6.ReadOnly = True
        Me.InputBox6.Size = New System.Drawing.Size(25, 20)
        Me.InputBox6.TabIndex = 223
        Me.InputBox6.TabStop = False
        Me.InputBox6.Visible = False
        '
        'InputBox4
        '
        Me.InputBox4.Location = New System.Drawing.Point(-11, 182)
        Me.InputBox4.Name = "InputBox4"
        Me.InputBox4.ReadOnly = True
        Me.InputBox4.Size = New System.Drawing.Size(25, 20)
        Me.InputBox4.TabIndex = 224
        Me.InputBox4.TabStop = False
        Me.InputBox4.Visible = False
        '
        'InputBox5
        '
        Me.InputBox5.Location = New System.Drawing.Point(-11, 208)
        Me.InputBox5.Name = "InputBox5"
        Me.InputBox5.ReadOnly = True
        Me.InputBox5.Size = New System.Drawing.Size(25, 20)
        Me.InputBox5.TabIndex = 221
        Me.InputBox5.TabStop = False
        Me.InputBox5.Visible = False
        '
        'InputBox3
        '
        Me.InputBox3.Location = New System.Drawing.Point(-11, 159)
        Me.InputBox3.Name = "InputBox3"
        Me.InputBox3.ReadOnly = True
        Me.InputBox3.Size = New System.Drawing.Size(25, 20)
        Me.InputBox3.TabIndex = 218
        Me.InputBox3.TabStop = False
        Me.InputBox3.Visible = False
        '
        'InputBox2
        '
        Me.InputBox2.Location = New System.Drawing.Point(-11, 133)
        Me.InputBox2.Name = "InputBox2"
        Me.InputBox2.ReadOnly = True
        Me.InputBox2.Size = New System.Drawing.Size(25, 20)
        Me.InputBox2.TabIndex = 219
        Me.InputBox2.TabStop = False
        Me.InputBox2.Visible = False
        '
        'InputBox1
        '
        Me.InputBox1.Location = New System.Drawing.Point(-11, 110)
        Me.InputBox1.Name = "InputBox1"
        Me.InputBox1.ReadOnly = True
        Me.InputBox1.Size = New System.Drawing.Size(25, 20)
        Me.InputBox1.TabIndex = 220
        Me.InputBox1.TabStop = False
        Me.InputBox1.Visible = False
        '
        'InputBox0
        '
        Me.InputBox0.Location = New System.Drawing.Point(-11, 282)
        Me.InputBox0.Name = "InputBox0"
        Me.InputBox0.ReadOnly = True
        Me.InputBox0.Size = New System.Drawing.Size(25, 20)
        Me.InputBox0.TabIndex = 228
        Me.InputBox0.TabStop = False
        Me.InputBox0.Visible = False
        '
        'InputT1
        '
        Me.InputT1.Enabled = True
        Me.InputT1.Interval = 250
        '
        'OptionT1
        '
        Me.OptionT1.Enabled = True
        Me.OptionT1.Interval = 250
        '
        'GenButton1
        '
        Me.GenButton1.Enabled = False
        Me.GenButton1.Location = New System.Drawing.Point(216, 195)
        Me.GenButton1.Name = "GenButton1"
        Me.GenButton1.Size = New System.Drawing.Size(60, 23)
        Me.GenButton1.TabIndex = 231
        Me.GenButton1.Text = "Test"
        Me.GenButton1.UseVisualStyleBackColor = True
        '
        'PassBox1
        '
        Me.PassBox1.Location = New System.Drawing.Point(25, 170)
        Me.PassBox1.MaxLength = 200
        Me.PassBox1.Name = "PassBox1"
        Me.PassBox1.ReadOnly = True
        Me.PassBox1.Size = New System.Drawing.Size(250, 20)
        Me.PassBox1.TabIndex = 230
        '
        'TestT1
        '
        Me.TestT1.Enabled = True
        Me.TestT1.Interval = 250
        '
        'IntT1
        '
        Me.IntT1.Enabled = True
        Me.IntT1.Interval = 250
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CombineBox1)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.LenBox1)
        Me.GroupBox3.Controls.Add(Me.SeparateBox1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.GenButton1)
        Me.GroupBox3.Controls.Add(Me.PassBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(340, 110)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(300, 275)
        Me.GroupBox3.TabIndex = 233
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Format"
        '
        'CombineBox1
        '
        Me.CombineBox1.Location = New System.Drawing.Point(140, 225)
        Me.CombineBox1.MaxLength = 200
        Me.CombineBox1.Multiline = True
        Me.CombineBox1.Name = "CombineBox1"
        Me.CombineBox1.ReadOnly = True
        Me.CombineBox1.Size = New System.Drawing.Size(135, 40)
        Me.CombineBox1.TabIndex = 247
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(25, 225)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(115, 20)
        Me.Label8.TabIndex = 246
        Me.Label8.Text = "No. of combinations:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(25, 145)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.TabIndex = 240
        Me.Label1.Text = "Test"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"- Choose one -", "3", "4", "5", "6"})
        Me.ComboBox2.Location = New System.Drawing.Point(106, 86)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox2.TabIndex = 239
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(25, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 35)
        Me.Label5.TabIndex = 238
        Me.Label5.Text = "No. of chrs in each run:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"- Choose one -", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox1.Location = New System.Drawing.Point(105, 55)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(110, 21)
        Me.ComboBox1.TabIndex = 236
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(25, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 20)
        Me.Label4.TabIndex = 237
        Me.Label4.Text = "No. of runs:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LenBox1
        '
        Me.LenBox1.Location = New System.Drawing.Point(25, 195)
        Me.LenBox1.Name = "LenBox1"
        Me.LenBox1.ReadOnly = True
        Me.LenBox1.Size = New System.Drawing.Size(40, 20)
        Me.LenBox1.TabIndex = 232
        Me.LenBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SeparateBox1
        '
        Me.SeparateBox1.Location = New System.Drawing.Point(105, 25)
        Me.SeparateBox1.MaxLength = 1
        Me.SeparateBox1.Name = "SeparateBox1"
        Me.SeparateBox1.Size = New System.Drawing.Size(30, 20)
        Me.SeparateBox1.TabIndex = 236
        Me.SeparateBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(25, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Separator:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumBox1
        '
        Me.NumBox1.Location = New System.Drawing.Point(-5, 325)
        Me.NumBox1.Name = "NumBox1"
        Me.NumBox1.ReadOnly = True
        Me.NumBox1.Size = New System.Drawing.Size(20, 20)
        Me.NumBox1.TabIndex = 234
        Me.NumBox1.TabStop = False
        Me.NumBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumBox1.Visible = False
        '
        'NumBox2
        '
        Me.NumBox2.Location = New System.Drawing.Point(-5, 350)
        Me.NumBox2.Name = "NumBox2"
        Me.NumBox2.ReadOnly = True
        Me.NumBox2.Size = New System.Drawing.Size(20, 20)
        Me.NumBox2.TabIndex = 235
        Me.NumBox2.TabStop = False
        Me.NumBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumBox2.Visible = False
        '
        'SetsBox1
        '
        Me.SetsBox1.Location = New System.Drawing.Point(95, 25)
        Me.SetsBox1.MaxLength = 6
        Me.SetsBox1.Name = "SetsBox1"
        Me.SetsBox1.Size = New System.Drawing.Size(50, 20)
        Me.SetsBox1.TabIndex = 236
        Me.SetsBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.HScrollBar1)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.SetsBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(20, 405)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(620, 90)
        Me.GroupBox4.TabIndex = 238
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Batch setting"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1000
        Me.HScrollBar1.Location = New System.Drawing.Point(25, 50)
        Me.HScrollBar1.Maximum = 100999
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(570, 17)
        Me.HScrollBar1.TabIndex = 241
        Me.HScrollBar1.TabStop = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(160, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 20)
        Me.Label7.TabIndex = 240
        Me.Label7.Text = "(Max: 100,000)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 20)
        Me.Label6.TabIndex = 239
        Me.Label6.Text = "No. of keys:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label0a
        '
        Me.Label0a.ForeColor = System.Drawing.Color.LightBlue
        Me.Label0a.Location = New System.Drawing.Point(40, 530)
        Me.Label0a.Name = "Label0a"
        Me.Label0a.Size = New System.Drawing.Size(80, 20)
        Me.Label0a.TabIndex = 243
        Me.Label0a.Text = "Please hold."
        Me.Label0a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label0a.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(414, 645)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(226, 95)
        Me.ListBox1.TabIndex = 239
        Me.ListBox1.TabStop = False
        '
        'GenT1
        '
        Me.GenT1.Enabled = True
        Me.GenT1.Interval = 250
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar1.Location = New System.Drawing.Point(45, 510)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(570, 12)
        Me.ProgressBar1.TabIndex = 242
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'CancelButton1
        '
        Me.CancelButton1.Enabled = False
        Me.CancelButton1.Location = New System.Drawing.Point(556, 530)
        Me.CancelButton1.Name = "CancelButton1"
        Me.CancelButton1.Size = New System.Drawing.Size(60, 23)
        Me.CancelButton1.TabIndex = 245
        Me.CancelButton1.Text = "Cancel"
        Me.CancelButton1.UseVisualStyleBackColor = True
        '
        'Label0b
        '
        Me.Label0b.Location = New System.Drawing.Point(170, 555)
        Me.Label0b.Name = "Label0b"
        Me.Label0b.Size = New System.Drawing.Size(320, 20)
        Me.Label0b.TabIndex = 242
        Me.Label0b.Text = "Complete..."
        Me.Label0b.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label0b.Visible = False
        '
        'LabelT1
        '
        Me.LabelT1.Interval = 5000
        '
        'Label0c
        '
        Me.Label0c.ForeColor = System.Drawing.Color.LightBlue
        Me.Label0c.Location = New System.Drawing.Point(420, 530)
        Me.Label0c.Name = "Label0c"
        Me.Label0c.Size = New System.Drawing.Size(120, 20)
        Me.Label0c.TabIndex = 246
        Me.Label0c.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolButton2
        '
        Me.ToolButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolButton2.FlatAppearance.BorderSize = 0
        Me.ToolButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolButton2.Image = My.Resources.Resources.ToolThrow1
        Me.ToolButton2.Location = New System.Drawing.Point(120, 30)
        Me.ToolButton2.Name = "ToolButton2"
        Me.ToolButton2.Size = New System.Drawing.Size(38, 38)
        Me.ToolButton2.TabIndex = 214
        Me.ToolButton2.TabStop = False
        Me.ToolButton2.UseVisualStyleBackColor = True
        '
        'ToolButton1
        '
        Me.ToolButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ToolButton1.FlatAppearance.BorderSize = 0
        Me.ToolButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToolButton1.Image = My.Resources.Resources.ToolPrefs1
        Me.ToolButton1.Location = New System.Drawing.Point(20, 30)
        Me.ToolButton1.Name = "ToolButton1"
        Me.ToolButton1.Size = New System.Drawing.Size(38, 38)
        Me.ToolButton1.TabIndex = 212
        Me.ToolButton1.TabStop = False
        Me.ToolButton1.UseVisualStyleBackColor = True
        '
        'PictureBoxT
        '
        Me.PictureBoxT.BackgroundImage = My.Resources.Resources.BackgroundT
        Me.PictureBoxT.Location = New System.Drawing.Point(0, 24)
        Me.PictureBoxT.Name = "PictureBoxT"
        Me.PictureBoxT.Size = New System.Drawing.Size(2560, 64)
        Me.PictureBoxT.TabIndex = 211
        Me.PictureBoxT.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = My.Resources.Resources.BackgroundN
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(660, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(39, 20)
        Me.FileToolStripMenuItem1.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.toolStripSeparator10, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator11, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Size = New System.Drawing.Size(40, 20)
        Me.EditToolStripMenuItem1.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = My.Resources.Resources.Edit_UndoHS
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = My.Resources.Resources.Edit_RedoHS
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'toolStripSeparator10
        '
        Me.toolStripSeparator10.Name = "toolStripSeparator10"
        Me.toolStripSeparator10.Size = New System.Drawing.Size(171, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'toolStripSeparator11
        '
        Me.toolStripSeparator11.Name = "toolStripSeparator11"
        Me.toolStripSeparator11.Size = New System.Drawing.Size(171, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyAppsWebsiteToolStripMenuItem, Me.UsersGuideToolStripMenuItem, Me.VersionHistoryToolStripMenuItem, Me.SupportToolStripMenuItem, Me.ToolStripSeparator1, Me.PreferencesToolStripMenuItem, Me.AboutMyAppToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'MyAppsWebsiteToolStripMenuItem
        '
        Me.MyAppsWebsiteToolStripMenuItem.Image = My.Resources.Resources.Web
        Me.MyAppsWebsiteToolStripMenuItem.Name = "MyAppsWebsiteToolStripMenuItem"
        Me.MyAppsWebsiteToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.MyAppsWebsiteToolStripMenuItem.Text = "eDice DE's &Website"
        '
        'UsersGuideToolStripMenuItem
        '
        Me.UsersGuideToolStripMenuItem.Name = "UsersGuideToolStripMenuItem"
        Me.UsersGuideToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.UsersGuideToolStripMenuItem.Text = "&User's Guide"
        '
        'VersionHistoryToolStripMenuItem
        '
        Me.VersionHistoryToolStripMenuItem.Name = "VersionHistoryToolStripMenuItem"
        Me.VersionHistoryToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.VersionHistoryToolStripMenuItem.Text = "&Version History"
        '
        'SupportToolStripMenuItem
        '
        Me.SupportToolStripMenuItem.Image = My.Resources.Resources.Help
        Me.SupportToolStripMenuItem.Name = "SupportToolStripMenuItem"
        Me.SupportToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.SupportToolStripMenuItem.Text = "&Support"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(246, 6)
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.PreferencesToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.PreferencesToolStripMenuItem.Text = "&Preferences"
        '
        'AboutMyAppToolStripMenuItem
        '
        Me.AboutMyAppToolStripMenuItem.Name = "AboutMyAppToolStripMenuItem"
        Me.AboutMyAppToolStripMenuItem.Size = New System.Drawing.Size(249, 22)
        Me.AboutMyAppToolStripMenuItem.Text = "&About eDice Developer's Edition"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 590)
        Me.Controls.Add(Me.Label0c)
        Me.Controls.Add(Me.Label0b)
        Me.Controls.Add(Me.CancelButton1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.NumBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.NumBox1)
        Me.Controls.Add(Me.Label0a)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.InputBox0)
        Me.Controls.Add(Me.InputBox7)
        Me.Controls.Add(Me.InputBox6)
        Me.Controls.Add(Me.InputBox4)
        Me.Controls.Add(Me.InputBox5)
        Me.Controls.Add(Me.InputBox3)
        Me.Controls.Add(Me.InputBox2)
        Me.Controls.Add(Me.InputBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.ToolButton2)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.ToolButton1)
        Me.Controls.Add(Me.PictureBoxT)
        Me.Controls.Add(Me.FormPBox1)
        Me.Controls.Add(Me.Form5HBox1)
        Me.Controls.Add(Me.Form5Box1)
        Me.Controls.Add(Me.Form5WBox1)
        Me.Controls.Add(Me.Form5TBox1)
        Me.Controls.Add(Me.Form5LBox1)
        Me.Controls.Add(Me.Form6HBox1)
        Me.Controls.Add(Me.Form6Box1)
        Me.Controls.Add(Me.Form6WBox1)
        Me.Controls.Add(Me.Form6TBox1)
        Me.Controls.Add(Me.Form6LBox1)
        Me.Controls.Add(Me.HeightBox0)
        Me.Controls.Add(Me.WidthBox0)
        Me.Controls.Add(Me.HeightBox1)
        Me.Controls.Add(Me.WidthBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.FormPHBox1)
        Me.Controls.Add(Me.FormPLBox1)
        Me.Controls.Add(Me.Form2LBox1)
        Me.Controls.Add(Me.FormPWBox1)
        Me.Controls.Add(Me.FormPTBox1)
        Me.Controls.Add(Me.Form2Box1)
        Me.Controls.Add(Me.Form4HBox1)
        Me.Controls.Add(Me.Form4Box1)
        Me.Controls.Add(Me.Form4WBox1)
        Me.Controls.Add(Me.Form4TBox1)
        Me.Controls.Add(Me.Form4LBox1)
        Me.Controls.Add(Me.Form3HBox1)
        Me.Controls.Add(Me.Form3Box1)
        Me.Controls.Add(Me.Form3WBox1)
        Me.Controls.Add(Me.Form3TBox1)
        Me.Controls.Add(Me.Form3LBox1)
        Me.Controls.Add(Me.Form2HBox1)
        Me.Controls.Add(Me.Form2WBox1)
        Me.Controls.Add(Me.Form2TBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Opacity = 0R
        Me.Text = "Form1"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ValidPBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBoxT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
