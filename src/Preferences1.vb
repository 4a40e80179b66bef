''' <summary>
''' Edits set001, set003 and set005. Form1 opens it through its default instance and disables
''' itself while it is open.
''' </summary>
Public Class Preferences1

    Private Sub Preferences1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebCheckBox1.Checked = (StoredSettings.set001 = "1")
        FolderBox1.Text = StoredSettings.set003
        BlockCheckBox1.Checked = (StoredSettings.set005 = "1")
    End Sub

    Private Sub BrowseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton1.Click
        FolderBrowserDialog1.SelectedPath = FolderBox1.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            FolderBox1.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Writes the settings into the file and into StoredSettings, so they take effect at once.
    ''' </summary>
    Private Sub SaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton1.Click
        If WebCheckBox1.Checked = True Then
            StoredSettings.set001 = "1"
        Else
            StoredSettings.set001 = "0"
        End If
        StoredSettings.set003 = FolderBox1.Text
        If BlockCheckBox1.Checked = True Then
            StoredSettings.set005 = "1"
        Else
            StoredSettings.set005 = "0"
        End If

        Dim XmlDoc As Xml.XmlDocument = New Xml.XmlDocument
        XmlDoc.Load(Form1.settingsxml0)
        XmlDoc.SelectSingleNode("Data/set001").InnerText = StoredSettings.set001
        XmlDoc.SelectSingleNode("Data/set003").InnerText = StoredSettings.set003
        XmlDoc.SelectSingleNode("Data/set005").InnerText = StoredSettings.set005
        XmlDoc.Save(Form1.settingsxml0)
        Me.Close()
    End Sub

    Private Sub CancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enables Form1 again and records where the window was left, which Form1's openers use the
    ''' next time. It is recorded here, not on each Move: Mono raises Move while Show and the
    ''' openers place the window, which would record those places instead.
    ''' </summary>
    Private Sub Preferences1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Form1.FormPLBox1.Text = Me.Left
        Form1.FormPTBox1.Text = Me.Top
        Form1.Enabled = True
    End Sub

End Class
