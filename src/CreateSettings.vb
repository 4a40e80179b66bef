Partial Public Class Form1

    ''' <summary>
    ''' Points settingsxml0 at the settings file in the app folder and, only when that file is not
    ''' there yet, writes it with the default window place and settings. set001 "0" asks before
    ''' opening the Help web pages, set003 "0" stores no export folder, set005 "1" blocks a batch
    ''' whose keys are longer than the character pool, set011 "" is put before "#,##0" by xFormat.
    ''' </summary>
    Friend Sub CreateSettings()
        Dim AppFolderPath As String = System.IO.Path.GetFullPath( _
        System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) _
        & "\" & CompanyFolder _
        & "\" & AppFolder)
        settingsxml0 = System.IO.Path.Combine(AppFolderPath, "Settings.xml")

        If Not System.IO.File.Exists(settingsxml0) Then
            Dim XmlDoc As Xml.XmlDocument = New Xml.XmlDocument
            XmlDoc.LoadXml("<Data><WinLeft>360</WinLeft><WinTop>240</WinTop>" _
                & "<WinWidth>" & Me.Width & "</WinWidth><WinHeight>" & Me.Height & "</WinHeight>" _
                & "<set001>0</set001><set003>0</set003><set005>1</set005><set011 /></Data>")
            XmlDoc.Save(settingsxml0)
        End If
    End Sub

End Class
