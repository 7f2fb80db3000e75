Public Class FormSplashScreen

    Private Sub FormSplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Title, version and copyright are the assembly's attributes, set in the project file.
        Label_Titul.Text = My.Application.Info.Title
        Label_Verze.Text = "Verze " & My.Application.Info.Version.ToString(2)
        Label_Copyright.Text = My.Application.Info.Copyright
    End Sub
End Class
