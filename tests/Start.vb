''' <summary>
''' Each test gets a fresh database from VProgramu, fills it with tickets and bets through the table
''' adapters, opens the main window, and checks its grids, navigation counters and totals. The rows
''' are inserted before Hlavni, because the asserts expect the window to show them as soon as it
''' opens.
''' </summary>
Public Class Start

    <Fact>
    Public Sub HlavniOknoNacteTiketyZaznamyAPocty()
        VProgramu(Sub()
                      Dim tikety As New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter()
                      ' The fourth and fifth arguments are the stake and the profit that the
                      ' totals add up: stakes 100 and 100, profits 200 and -100.
                      tikety.Insert(Now.Date, "Tiket č. 1", 3.0, 100, 200, 200, True, False, Nothing, Nothing, Nothing, "AKO", False, "")
                      tikety.Insert(Now.Date, "Tiket č. 2", 2.0, 100, -100, 100, True, False, Nothing, Nothing, Nothing, "SOLO", False, "")
                      Dim zaznamy As New DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter()
                      ' The first argument is the ticket ID, so two bets go to ticket 1 and one
                      ' goes to ticket 2.
                      zaznamy.Insert(1, Now.Date, "A", "B", "", "1", 1.5, "", "", "", 1, True, False, "")
                      zaznamy.Insert(1, Now.Date, "C", "D", "", "2", 2.0, "", "", "", 1, True, False, "")
                      zaznamy.Insert(2, Now.Date, "E", "F", "", "1", 2.0, "", "", "", 1, False, True, "")

                      Dim okno = Hlavni()
                      ' The bet grid holds only the two bets of the current ticket, which is the
                      ' first, not all three bets.
                      Assert.Equal(2, okno.TabTiketDataGridView.Rows.Count)
                      Assert.Equal(2, okno.TabTiketZaznamDataGridView.Rows.Count)
                      Assert.Equal("1", okno.ToolStripTiket_AktualniTiket.Text)
                      Assert.Equal("z 2", okno.ToolStripTiket_SoucetTiketu.Text)
                      Assert.Equal("z 2", okno.ToolStripZaznam_SoucetZaznamu.Text)
                      Dim pocitadlo = okno.ToolStripZaznam_AktualniZaznam
                      Assert.Equal("1", pocitadlo.Text)
                      ' This is only a lower bound: the counter's box must be at least as wide as
                      ' its text measured in its own font.
                      Assert.InRange(pocitadlo.TextBox.Width, TextRenderer.MeasureText(pocitadlo.Text, pocitadlo.Font).Width, Integer.MaxValue)
                      ' The count covers all three bets, and the first two of them carry the flag
                      ' that a win sets.
                      Assert.Equal("2/3", okno.ToolStripStatus_PocetZaznamu.Text)
                      ' The profit sum is 200 + (-100) = 100, and the percentage below is 100 of
                      ' the 200 total stake, so 50%.
                      Assert.Equal(FormatNumber(100, 2), okno.ToolStripTiket_Soucet.Text)
                      Assert.Equal(FormatNumber(50, 2) & "%", okno.ToolStripSoucetVProcentech.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ProchazeniUkazujeZaznamyAktualnihoTiketu()
        VProgramu(Sub()
                      Dim tikety As New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter()
                      For i = 1 To 3
                          tikety.Insert(Now.Date, "Tiket č. " & i, 0, 100, 0, 0, False, False, Nothing, Nothing, Nothing, "AKO", False, "")
                      Next
                      Dim zaznamy As New DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter()
                      zaznamy.Insert(1, #3/1/2026#, "Sparta", "Slavia", "", "1", 1.85, "Fotbal", "Cesko", "1. liga", 7, True, False, "derby")
                      zaznamy.Insert(3, Now.Date, "C", "D", "", "2", 2.0, "", "", "", 1, False, False, "")
                      zaznamy.Insert(3, Now.Date, "E", "F", "", "X", 3.2, "Fotbal", "Anglie", "Premier League", 12, False, True, "")

                      Dim okno = Hlavni()
                      Dim den As String = Now.Date.ToString("d")
                      ' Only visible cells appear, with the date in the culture's short form and
                      ' the odds with two decimals; the ticket ID is not among them.
                      Assert.Equal({#3/1/2026#.ToString("d") & "|Sparta|Slavia|1|" & FormatNumber(1.85, 2) & "|Fotbal|Cesko|1. liga|7|True|False|derby"}, Bunky(okno.TabTiketZaznamDataGridView))
                      okno.ToolStripTiket_MoveLast.PerformClick()
                      Assert.Equal("3", okno.ToolStripTiket_AktualniTiket.Text)
                      ' Empty strings give empty cells, hence the run of bars.
                      Assert.Equal({den & "|C|D|2|" & FormatNumber(2, 2) & "||||1|False|False|", den & "|E|F|X|" & FormatNumber(3.2, 2) & "|Fotbal|Anglie|Premier League|12|False|True|"}, Bunky(okno.TabTiketZaznamDataGridView))
                      okno.ToolStripZaznam_MoveLast.PerformClick()
                      Assert.Equal("2", okno.ToolStripZaznam_AktualniZaznam.Text)
                      Assert.Equal("z 2", okno.ToolStripZaznam_SoucetZaznamu.Text)
                      okno.ToolStripTiket_MovePrevious.PerformClick()
                      Assert.Equal("2", okno.ToolStripTiket_AktualniTiket.Text)
                      ' Ticket 2 has no bets, so the counter reads "z 0" and the grid is empty.
                      Assert.Equal("z 0", okno.ToolStripZaznam_SoucetZaznamu.Text)
                      Assert.Empty(Bunky(okno.TabTiketZaznamDataGridView))
                      okno.ToolStripTiket_MoveFirst.PerformClick()
                      ' Going back to the first ticket brings its single bet back.
                      Assert.Equal("Sparta", Bunky(okno.TabTiketZaznamDataGridView)(0).Split("|"c)(1))
                  End Sub)
    End Sub

    <Fact>
    Public Sub ProcentaJsouZiskZVkladuAbezVkladuZJednicky()
        VProgramu(Sub()
                      Dim tikety As New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter()
                      tikety.Insert(Now.Date, "Tiket č. 1", 2.0, 400, 400, 400, True, False, Nothing, Nothing, Nothing, "AKO", False, "")
                      tikety.Insert(Now.Date, "Tiket č. 2", 2.0, 600, -250, 600, True, False, Nothing, Nothing, Nothing, "AKO", False, "")
                      ' Profits 400 - 250 = 150 over stakes 400 + 600 = 1000 give 15%.
                      Assert.Equal(FormatNumber(15, 2) & "%", Hlavni().ToolStripSoucetVProcentech.Text)
                  End Sub)
        ' A second VProgramu run starts again from an empty database.
        VProgramu(Sub()
                      Call New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter().Insert(Now.Date, "Tiket č. 1", 0, 0, 5, 0, True, False, Nothing, Nothing, Nothing, "AKO", False, "")
                      Dim okno = Hlavni()
                      Assert.Equal(FormatNumber(5, 2), okno.ToolStripTiket_Soucet.Text)
                      ' With a zero stake the profit 5 is divided by 1, giving 500%.
                      Assert.Equal(FormatNumber(500, 2) & "%", okno.ToolStripSoucetVProcentech.Text)
                  End Sub)
    End Sub
End Class
