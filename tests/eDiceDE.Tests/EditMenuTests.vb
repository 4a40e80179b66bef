''' <summary>
''' One test: the Edit items are expected to be enabled only while a text box has focus, and Select
''' all, Copy and Paste act on whichever box is focused. Pump(400) lets the form's timers update the
''' items after each focus change.
''' </summary>
Public Class EditMenuTests

    <Fact>
    Public Sub EditItemsFollowTheFocusedTextBoxAndActOnIt()
        WithForm1(Sub(f, AppData)
            f.SeparateBox1.Text = "-"
            f.ActiveControl = f.SeparateBox1
            Pump(400)
            Assert.True(f.CopyToolStripMenuItem.Enabled)
            Assert.True(f.CutToolStripMenuItem.Enabled)
            Assert.True(f.PasteToolStripMenuItem.Enabled)
            Assert.True(f.SelectAllToolStripMenuItem.Enabled)

            f.SelectAllToolStripMenuItem.PerformClick()
            Assert.Equal(1, f.SeparateBox1.SelectionLength)
            f.CopyToolStripMenuItem.PerformClick()
            ' Copy took "-" from SeparateBox1, so Paste puts it into SetsBox1, the box now
            ' focused.
            f.ActiveControl = f.SetsBox1
            f.PasteToolStripMenuItem.PerformClick()
            Assert.Equal("-", f.SetsBox1.Text)

            f.ActiveControl = f.HScrollBar1
            Pump(400)
            Assert.False(f.CopyToolStripMenuItem.Enabled)
            Assert.False(f.PasteToolStripMenuItem.Enabled)
            Assert.False(f.SelectAllToolStripMenuItem.Enabled)
        End Sub)
    End Sub

End Class
