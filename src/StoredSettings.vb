''' <summary>
''' Holds the settings read from the XML file at Form1.settingsxml0: the stored window position
''' (WinLeft, WinTop) and the settings set001, set003, set005 and set011.
''' </summary>
Module StoredSettings

    Public WinLeft As String
    Public WinTop As String
    Public set001 As String
    Public set003 As String
    Public set005 As String
    Public set011 As String

    Public Sub ReadSettings()
        Dim XmlDoc As Xml.XmlDocument = New Xml.XmlDocument
        XmlDoc.Load(Form1.settingsxml0)
        WinLeft = XmlDoc.SelectSingleNode("Data/WinLeft").InnerText
        WinTop = XmlDoc.SelectSingleNode("Data/WinTop").InnerText
        set001 = XmlDoc.SelectSingleNode("Data/set001").InnerText
        set003 = XmlDoc.SelectSingleNode("Data/set003").InnerText
        set005 = XmlDoc.SelectSingleNode("Data/set005").InnerText
        set011 = XmlDoc.SelectSingleNode("Data/set011").InnerText
    End Sub

End Module
