' Opens the preferences and about windows, runs edit commands on whichever text box has focus, and
' lays toolbar controls over a picture box. There are two sets of edit menu items. The unsuffixed
' set acts on both TextBox and RichTextBox, and the set ending in 1 acts only on RichTextBox.
' Timer1 polls ActiveControl and enables or disables both sets to match. The preferences menu item
' and ToolButton1/Label30 share one sequence: load settingsxml0, show Preferences1, position it
' from FormPLBox1/FormPTBox1 or centre it, and disable this form.
Imports System.IO
Imports System.Xml
Imports System.Media


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub PreferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferencesToolStripMenuItem.Click
        Try
            ' The loaded document is not read afterwards. If Load throws, control jumps to a
            ' Catch, so Preferences1 is never shown and this form stays enabled.
            Dim XmlDoc As Xml.XmlDocument = New Xml.XmlDocument
            XmlDoc.Load(settingsxml0)

            Preferences1.Show()
            ' Or evaluates both sides, and either box being empty selects the centred position.
            ' Saved coordinates are used only when both boxes hold text.
            If FormPLBox1.Text = "" Or FormPTBox1.Text = "" Then
                Preferences1.Top = Me.Top
                ' Both branches compute the same value, Me.Left + (Me.Width - Preferences1.Width)
                ' / 2. With Left 100, width 800 and dialog width 400, the result is 300. With
                ' dialog width 1000, it is 0.
                If Me.Width >= Preferences1.Width Then
                    ' / yields a Double, which is converted implicitly to the Integer property
                    ' with banker's rounding. For example, 200.5 becomes 200.
                    Preferences1.Left = Me.Left + (Me.Width - Preferences1.Width) / 2
                Else
                    Preferences1.Left = Me.Left - (Preferences1.Width - Me.Width) / 2
                End If
            Else
                ' Non-numeric text makes CType throw, and the general Catch handles it. By then
                ' Preferences1 is already visible, but the line that disables this form has not
                ' run.
                Preferences1.Left = CType(FormPLBox1.Text, Integer)
                Preferences1.Top = CType(FormPTBox1.Text, Integer)
            End If
            ' Preferences1 is shown modelessly, so disabling this form is what blocks input to it.
            ' Nothing in this file enables it again.
            Me.Enabled = False
        Catch ex As IO.FileNotFoundException
            MsgBox("An error has occurred reading application's file")
        Catch ex As Exception
            MsgBox("An error has occurred reading application's file")
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Places the about window 100 pixels below this form's top, centred horizontally, and shows it
    ''' modally.
    ''' </summary>
    Private Sub AboutMyAppToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMyAppToolStripMenuItem.Click
        Startup1.Top = Me.Top + 100
        Startup1.Left = Me.Left + (Me.Width - Startup1.Width) / 2
        Startup1.ShowDialog()
    End Sub
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        ' RichTextBox and TextBox are separate types, so at most one of the two checks matches.
        ' Focus on any other control makes the command do nothing.
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).Cut()
        End If
        If TypeOf ActiveControl Is System.Windows.Forms.TextBox Then
            CType(ActiveControl, System.Windows.Forms.TextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).Copy()
        End If
        If TypeOf ActiveControl Is System.Windows.Forms.TextBox Then
            CType(ActiveControl, System.Windows.Forms.TextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).Paste()
        End If
        If TypeOf ActiveControl Is System.Windows.Forms.TextBox Then
            CType(ActiveControl, System.Windows.Forms.TextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).SelectAll()
        End If
        If TypeOf ActiveControl Is System.Windows.Forms.TextBox Then
            CType(ActiveControl, System.Windows.Forms.TextBox).SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).Undo()
        End If
        If TypeOf ActiveControl Is System.Windows.Forms.TextBox Then
            CType(ActiveControl, System.Windows.Forms.TextBox).Undo()
        End If
    End Sub

    ''' <summary>
    ''' Only RichTextBox is handled, because TextBox has no Redo method.
    ''' </summary>
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).Redo()
        End If
    End Sub

    ''' <summary>
    ''' The menu items suffixed 1 ignore plain TextBox controls entirely.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).Undo()
        End If
    End Sub

    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        If TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then
            CType(ActiveControl, System.Windows.Forms.RichTextBox).Redo()
        End If
    End Sub

    ''' <summary>
    ''' The TextBox branch never sets the Redo items or any item suffixed 1, so they keep whatever
    ''' state the last RichTextBox or other-control tick gave them. An enabled Redo then has no
    ''' effect, because its handler requires a RichTextBox.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If TypeOf ActiveControl Is System.Windows.Forms.TextBox Then

            If CType(ActiveControl, System.Windows.Forms.TextBox).CanUndo = True Then
                UndoToolStripMenuItem.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
            End If

            ' CanSelect reports whether the control itself can receive focus, not whether it
            ' contains text to select.
            If CType(ActiveControl, System.Windows.Forms.TextBox).CanSelect = True Then
                SelectAllToolStripMenuItem.Enabled = True
            Else
                SelectAllToolStripMenuItem.Enabled = False
            End If

            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            ' Cut, copy and paste are enabled without checking for a selection or clipboard
            ' content.
            PasteToolStripMenuItem.Enabled = True
            '############## RichTextBox

        ElseIf TypeOf ActiveControl Is System.Windows.Forms.RichTextBox Then

            If CType(ActiveControl, System.Windows.Forms.RichTextBox).CanUndo = True Then
                UndoToolStripMenuItem.Enabled = True
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
                UndoToolStripMenuItem1.Enabled = False
            End If

            If CType(ActiveControl, System.Windows.Forms.RichTextBox).CanRedo = True Then
                RedoToolStripMenuItem.Enabled = True
            Else
                RedoToolStripMenuItem.Enabled = False
            End If

            ' This repeats the CanRedo test for the second Redo item, so both Redo items always
            ' end the tick in the same state.
            If CType(ActiveControl, System.Windows.Forms.RichTextBox).CanRedo = True Then
                RedoToolStripMenuItem1.Enabled = True
            Else
                RedoToolStripMenuItem1.Enabled = False
            End If

            ' The unsuffixed Select All follows CanSelect in the TextBox branch, but further down
            ' it is enabled unconditionally in this branch.
            If CType(ActiveControl, System.Windows.Forms.RichTextBox).CanSelect = True Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If

            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
            SelectAllToolStripMenuItem.Enabled = True
            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True
        Else
            UndoToolStripMenuItem.Enabled = False
            RedoToolStripMenuItem.Enabled = False
            CopyToolStripMenuItem.Enabled = False
            CutToolStripMenuItem.Enabled = False
            PasteToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False

            UndoToolStripMenuItem1.Enabled = False
            RedoToolStripMenuItem1.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            SelectAllToolStripMenuItem1.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Windows Forms draws a transparent background from the parent control. Re-parenting onto
    ''' PictureBoxT lets its image show behind these controls. The locations that follow are
    ''' relative to PictureBoxT, not the form.
    ''' </summary>
    Public Sub ControlsOver()
        ToolButton1.Parent = PictureBoxT
        ToolButton1.BackColor = Color.Transparent
        ' The buttons sit 100 pixels apart at y 6. The labels below them at y 45 start at x 0 and
        ' 100.
        ToolButton1.Location = New Point(20, 6)

        ToolButton2.Parent = PictureBoxT
        ToolButton2.BackColor = Color.Transparent
        ToolButton2.Location = New Point(120, 6)

        Label30.Parent = PictureBoxT
        Label30.BackColor = Color.Transparent
        Label30.Location = New Point(0, 45)

        Label31.Parent = PictureBoxT
        Label31.BackColor = Color.Transparent
        Label31.Location = New Point(100, 45)

    End Sub

    Private Sub MenuItems1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItems1.Tick

    End Sub

    Private Sub ToolButton1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolButton1.MouseDown

    End Sub


    Private Sub ToolButton1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolButton1.MouseUp

    End Sub

    Private Sub ToolButton2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolButton2.MouseDown

    End Sub

    Private Sub ToolButton2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolButton2.MouseUp

    End Sub

    ''' <summary>
    ''' Clicks on both ToolButton1 and Label30 run this, with the same steps as the Preferences menu
    ''' item. The difference is that this form is disabled before Preferences1 is shown. If
    ''' positioning throws, this form therefore stays disabled while Preferences1 is visible.
    ''' </summary>
    Private Sub ToolButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolButton1.Click, Label30.Click
        Try
            Dim XmlDoc As Xml.XmlDocument = New Xml.XmlDocument
            XmlDoc.Load(settingsxml0)

            Me.Enabled = False
            Preferences1.Show()

            ' As in the menu handler, both boxes must hold text before saved coordinates are used.
            ' Otherwise the dialog is aligned to this form's top and centred.
            If FormPLBox1.Text = "" Or FormPTBox1.Text = "" Then
                Preferences1.Top = Me.Top
                If Me.Width >= Preferences1.Width Then
                    Preferences1.Left = Me.Left + (Me.Width - Preferences1.Width) / 2
                Else
                    Preferences1.Left = Me.Left - (Preferences1.Width - Me.Width) / 2
                End If
            Else
                Preferences1.Left = CType(FormPLBox1.Text, Integer)
                Preferences1.Top = CType(FormPTBox1.Text, Integer)
            End If
        Catch ex As IO.FileNotFoundException
            MsgBox("An error has occurred reading application's file")
        Catch ex As Exception
            MsgBox("An error has occurred reading application's file")
        Finally
        End Try
    End Sub

End Class
