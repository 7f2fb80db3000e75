Public Class Start

    <Fact>
    Public Sub HlavniOknoNacteTiketyZaznamyAPocty()
        VProgramu(Sub()
                      Dim tikety As New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter()
                      tikety.Insert(Now.Date, "Tiket č. 1", 3.0, 100, 200, 200, True, False, Nothing, Nothing, Nothing, "AKO", False, "")
                      tikety.Insert(Now.Date, "Tiket č. 2", 2.0, 100, -100, 100, True, False, Nothing, Nothing, Nothing, "SOLO", False, "")
                      Dim zaznamy As New DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter()
                      zaznamy.Insert(1, Now.Date, "A", "B", "", "1", 1.5, "", "", "", 1, True, False, "")
                      zaznamy.Insert(1, Now.Date, "C", "D", "", "2", 2.0, "", "", "", 1, True, False, "")
                      zaznamy.Insert(2, Now.Date, "E", "F", "", "1", 2.0, "", "", "", 1, False, True, "")

                      Dim okno = Hlavni()
                      Assert.Equal(2, okno.DataSetEvidenceTiketu.tabTiket.Count)
                      Assert.Equal(2, okno.TabTiketBindingSource.Count)
                      Assert.Equal(2, okno.TabTiketDataGridView.Rows.Count)
                      Assert.Equal("1", okno.ToolStripTiket_AktualniTiket.Text)
                      Assert.Equal("z 2", okno.ToolStripTiket_SoucetTiketu.Text)
                      Assert.Equal("z 2", okno.ToolStripZaznam_SoucetZaznamu.Text)
                      Assert.Equal("2/3", okno.ToolStripStatus_PocetZaznamu.Text)
                      Assert.Equal(FormatNumber(100, 2), okno.ToolStripTiket_Soucet.Text)
                      Assert.Equal(FormatNumber(50, 2) & "%", okno.ToolStripSoucetVProcentech.Text)
                  End Sub)
    End Sub
End Class
