''' <summary>
''' Opens the About dialog from the main window's toolbar and checks the program's title and version
''' as the dialog shows them.
''' </summary>
Public Class OProgramu

    <Fact>
    Public Sub OProgramuUkazeNazevAVerzi()
        VProgramu(Sub()
                      Dim okno = Hlavni()
                      Dim dialog = Global.Evidence_tiketu.My.MyProject.Forms.FormSplashScreen
                      Dim texty As String() = Nothing
                      ' Texty is read after the click returns, so this handler must run and press
                      ' OK during that click.
                      PriZobrazeni(dialog, Sub()
                                               texty = {dialog.Label_Titul.Text, dialog.Label_Verze.Text}
                                               dialog.Button_OK.PerformClick()
                                           End Sub)
                      okno.ToolStrip_About.PerformClick()

                      Assert.Equal({"Evidence tiketů", "Verze 0.90"}, texty)
                  End Sub)
    End Sub
End Class
