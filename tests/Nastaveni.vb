Public Class Nastaveni

    <Fact>
    Public Sub UlozeniSkryjeSloupecAZruseniNicNemeni()
        VProgramu(Sub()
                      Dim okno = Hlavni()
                      Dim nastaveni = Global.Evidence_tiketu.My.MyProject.Forms.FormNastaveni
                      PriZobrazeni(nastaveni, Sub()
                                                  nastaveni.CheckBoxTiket_Poznamka.Checked = False
                                                  nastaveni.TextBox_Popis.Text = "Jiný popis"
                                                  nastaveni.Button1.PerformClick()
                                              End Sub)
                      okno.ToolStrip_Nastaveni.PerformClick()
                      Assert.True(okno.DataGridViewTiket_Poznamka.Visible)
                      Assert.True(Global.Evidence_tiketu.My.MySettings.Default.Tiket_SloupecPoznamka)
                      Assert.Equal("Tiket č.", Global.Evidence_tiketu.My.MySettings.Default.NastaveniPopis)

                      nastaveni = Global.Evidence_tiketu.My.MyProject.Forms.FormNastaveni
                      PriZobrazeni(nastaveni, Sub()
                                                  nastaveni.CheckBoxTiket_Poznamka.Checked = False
                                                  nastaveni.Button_Ulozit.PerformClick()
                                              End Sub)
                      okno.ToolStrip_Nastaveni.PerformClick()
                      Assert.False(okno.DataGridViewTiket_Poznamka.Visible)
                      Assert.True(okno.DataGridViewTiket_Sberna.Visible)
                      Assert.False(Global.Evidence_tiketu.My.MySettings.Default.Tiket_SloupecPoznamka)
                  End Sub)
    End Sub
End Class
