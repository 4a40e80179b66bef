''' <summary>
''' The About box: shows Form1's AppTitle, AppVersion, AppCopyright and AppDescription.
''' </summary>
Public Class Startup1

    Private Sub Startup1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TitleLabel1.Text = Form1.AppTitle
        VersionLabel1.Text = Form1.AppVersion
        CopyrightLabel1.Text = Form1.AppCopyright
        DescriptionLabel1.Text = Form1.AppDescription
    End Sub

    Private Sub OKButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton1.Click
        Me.Close()
    End Sub

End Class
