''' <summary>
''' Checks the settings dialog and the stored user settings. Only the save button changes the main
''' window's note column and the stored values. Closing the main window stores its state, so that
''' after a save and a reload the stored settings hold Normal, the default description and the shown
''' note column.
''' </summary>
Public Class Nastaveni

    <Fact>
    Public Sub UlozeniSkryjeSloupecAZruseniNicNemeni()
        VProgramu(Sub()
                      Dim okno = Hlavni()
                      Dim nastaveni = Global.Evidence_tiketu.My.MyProject.Forms.FormNastaveni
                      PriZobrazeni(nastaveni, Sub()
                                                  nastaveni.CheckBoxTiket_Poznamka.Checked = False
                                                  nastaveni.TextBox_Popis.Text = "Jiný popis"
                                                  ' Button1 leaves the dialog without saving, so
                                                  ' neither the unchecked note column nor the new
                                                  ' description reaches the settings.
                                                  nastaveni.Button1.PerformClick()
                                              End Sub)
                      okno.ToolStrip_Nastaveni.PerformClick()
                      Assert.True(okno.DataGridViewTiket_Poznamka.Visible)
                      Assert.True(Global.Evidence_tiketu.My.MySettings.Default.Tiket_SloupecPoznamka)
                      Assert.Equal("Tiket č.", Global.Evidence_tiketu.My.MySettings.Default.NastaveniPopis)

                      ' The form is fetched again from My.Forms, so the next showing is handled on
                      ' the instance the click will open.
                      nastaveni = Global.Evidence_tiketu.My.MyProject.Forms.FormNastaveni
                      PriZobrazeni(nastaveni, Sub()
                                                  nastaveni.CheckBoxTiket_Poznamka.Checked = False
                                                  nastaveni.Button_Ulozit.PerformClick()
                                              End Sub)
                      okno.ToolStrip_Nastaveni.PerformClick()
                      Assert.False(okno.DataGridViewTiket_Poznamka.Visible)
                      ' Only the note column follows the setting; the collection point column
                      ' stays visible.
                      Assert.True(okno.DataGridViewTiket_Sberna.Visible)
                      Assert.False(Global.Evidence_tiketu.My.MySettings.Default.Tiket_SloupecPoznamka)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ZavreniUloziStavOknaAVychoziPopisProDalsiStart()
        VProgramu(Sub()
                      ' The first start: no stored settings yet.
                      Dim nastaveni = Global.Evidence_tiketu.My.MySettings.Default
                      ' Only user.config files under a path containing Evidencetiketu.Tests are
                      ' deleted, so Reload falls back to the defaults as at a first start.
                      For Each soubor In Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", SearchOption.AllDirectories).Where(Function(cesta) cesta.Contains("Evidencetiketu.Tests"))
                          File.Delete(soubor)
                      Next
                      nastaveni.Reload()
                      Hlavni().Close()
                      ' Saved as at the program's exit, read as at its next start.
                      nastaveni.Save()
                      nastaveni.Reload()
                      Assert.Equal(FormWindowState.Normal, nastaveni.FormHlavniWindowsState)
                      ' The state is also checked as stored text, the enum member's name.
                      Assert.Equal("Normal", nastaveni.PropertyValues("FormHlavniWindowsState").SerializedValue)
                      Assert.Equal("Tiket č.", nastaveni.NastaveniPopis)
                      Assert.True(nastaveni.Tiket_SloupecPoznamka)
                  End Sub)
    End Sub
End Class
