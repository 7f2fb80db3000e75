''' <summary>
''' Marking the selected bet won, lost or still playing from the bet context menu of the main
''' window, and the ticket and totals that follow it.
''' </summary>
Public Class Vysledky

    ''' <summary>
    ''' Ticket 1 has stake 100 and two open bets with odds 1.5 and 2.0; the window opens on the
    ''' first bet.
    ''' </summary>
    Private Shared Function OknoSTiketemADvemaZaznamy() As FormHlavni
        VlozitTiket()
        Dim zaznamy As New DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter()
        zaznamy.Insert(1, Now.Date, "A", "B", "", "1", 1.5, "", "", "", 1, False, False, "")
        zaznamy.Insert(1, Now.Date, "C", "D", "", "2", 2.0, "", "", "", 1, False, False, "")
        Return Hlavni()
    End Function

    <Fact>
    Public Sub VyhraVsechZaznamuDaZiskMoznouVyhru()
        VProgramu(Sub()
                      Dim okno = OknoSTiketemADvemaZaznamy()
                      ' Winning the first bet sets the total odds to 1.5 × 2.0 = 3.0 and the
                      ' possible win to 100 × 3 − 100 = 200, but the profit stays 0 while the
                      ' second bet is still open.
                      okno.ContexMenuZaznam_Vyhra.PerformClick()
                      Dim tiket = okno.DataSetEvidenceTiketu.tabTiket(0)
                      ' One bet is still open: no profit yet, not finished.
                      Assert.Equal(3.0, tiket.Celkový_kurz, 6)
                      Assert.Equal(200.0, tiket.Možná_výhra, 6)
                      Assert.Equal(0.0, tiket.Zisk)
                      Assert.False(tiket.Dohráno)
                      Assert.EndsWith("|True|False|", Bunky(okno.TabTiketZaznamDataGridView)(0))

                      ' Winning the last bet finishes the ticket with profit 200, which is 200% of
                      ' the stake of 100.
                      okno.ToolStripZaznam_MoveLast.PerformClick()
                      okno.ContexMenuZaznam_Vyhra.PerformClick()
                      Assert.Equal(200.0, tiket.Zisk, 6)
                      Assert.True(tiket.Dohráno)
                      Assert.Equal(FormatNumber(200, 2), okno.ToolStripTiket_Soucet.Text)
                      Assert.Equal(FormatNumber(200, 2) & "%", okno.ToolStripSoucetVProcentech.Text)
                      ' Saved, as the next start reads it.
                      Dim ulozene As New DataSetEvidenceTiketu.tabTiketDataTable()
                      ' New adapters read the database itself, so the win must have been saved
                      ' there, not only set in the window's dataset.
                      Call New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter().Fill(ulozene, "%")
                      Assert.Equal(200.0, ulozene(0).Zisk, 6)
                      Assert.Equal(2, New DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter().GetSortaceDleIDTiketu(1).Cast(Of DataSetEvidenceTiketu.tabTiketZaznamRow)().Count(Function(z) z.Výhra))
                  End Sub)
    End Sub

    <Fact>
    Public Sub ProhraDaMinusVkladAZatimSeHrajeVraciNulu()
        VProgramu(Sub()
                      Dim okno = OknoSTiketemADvemaZaznamy()
                      ' One lost bet ends the ticket at once with a profit of minus the stake,
                      ' even though the other bet is still open.
                      okno.ContexMenuZaznam_Prohra.PerformClick()
                      Dim tiket = okno.DataSetEvidenceTiketu.tabTiket(0)
                      Assert.Equal(-100.0, tiket.Zisk, 6)
                      Assert.True(tiket.Dohráno)
                      Assert.Equal(FormatNumber(-100, 2), okno.ToolStripTiket_Soucet.Text)
                      ' A negative total is shown on a red background.
                      Assert.Equal(Color.Red, okno.ToolStripTiket_Soucet.BackColor)
                      Assert.EndsWith("|False|True|", Bunky(okno.TabTiketZaznamDataGridView)(0))

                      ' Marking the bet as still playing clears both of its flags and takes the
                      ' ticket back to profit 0, unfinished.
                      okno.ContexMenuZaznam_ZatimSeHraje.PerformClick()
                      Assert.Equal(0.0, tiket.Zisk)
                      Assert.False(tiket.Dohráno)
                      Assert.EndsWith("|False|False|", Bunky(okno.TabTiketZaznamDataGridView)(0))
                  End Sub)
    End Sub
End Class
