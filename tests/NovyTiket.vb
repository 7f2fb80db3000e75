Public Class NovyTiket

    <Fact>
    Public Sub NovyTiketSeUlozisVybranymiHodnotamiANactePoslednim()
        VProgramu(Sub()
                      Dim serie As New DataSetEvidenceTiketu.tabSerieDataTable()
                      serie.AddtabSerieRow("Skrytá", False, "")
                      serie.AddtabSerieRow("Série A", True, "")
                      Call New DataSetEvidenceTiketuTableAdapters.tabSerieTableAdapter().Update(serie)
                      Dim kancelare As New DataSetEvidenceTiketu()
                      Dim tipsport = kancelare.tabSazkovaKancelar.AddtabSazkovaKancelarRow("Kancelář 1", "", True, "")
                      kancelare.tabSazkovaKancelarSberna.AddtabSazkovaKancelarSbernaRow(tipsport, "Sběrna 1", True, "")
                      Call New DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarTableAdapter().Update(kancelare.tabSazkovaKancelar)
                      Call New DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarSbernaTableAdapter().Update(kancelare.tabSazkovaKancelarSberna)

                      Dim okno = Hlavni()
                      Dim dialog = Global.Evidence_tiketu.My.MyProject.Forms.FormNovyTiket
                      PriZobrazeni(dialog, Sub()
                                               Assert.Equal(1, dialog.ComboBox_Serie.Items.Count)
                                               dialog.NumericUpDown_Vklad.Value = 250
                                               dialog.CheckBox_MP.Checked = True
                                               dialog.ComboBox_TypSazky.SelectedIndex = 1
                                               dialog.TextBox_Poznámka.Text = "pozn"
                                               dialog.Button1.PerformClick()
                                           End Sub)
                      okno.ToolStrip_NovyTiket.PerformClick()

                      Dim tiket = okno.DataSetEvidenceTiketu.tabTiket(0)
                      Assert.Equal("Tiket č.", tiket.Popis)
                      Assert.Equal(250.0, tiket.Vklad)
                      Assert.True(tiket.MP)
                      Assert.Equal("Série A", tiket.Série)
                      Assert.Equal("Kancelář 1", tiket.Sázková_kancelář)
                      Assert.Equal("Sběrna 1", tiket.Sběrna)
                      Assert.Equal("SOLO", tiket.Typ_sázky)
                      Assert.Equal("pozn", tiket.Poznámka)
                      Assert.Equal(Now.Date, tiket.Datum)
                      Assert.Equal("1", okno.ToolStripTiket_AktualniTiket.Text)
                      Assert.Equal("1/0", okno.ToolStripStatus_PocetZaznamu.Text)
                  End Sub)
    End Sub
End Class
