''' <summary>
''' Checks the main window's ticket filter. A description pattern with the % wildcard narrows the
''' bound tickets and appears in the status bar, and cancelling it brings every ticket back and
''' hides the label. A pattern left in the shared Deklarace.filtr before the window opens is reset
''' to % at start. Each test runs its steps inside VProgramu.
''' </summary>
Public Class Filtr

    <Fact>
    Public Sub FiltrPodlePopisuAJehoZruseni()
        VProgramu(Sub()
                      VlozitTikety("Tiket č. 1", "Jiný", "Tiket č. 2")
                      Dim okno = Hlavni()
                      Filtrovat(okno, "Tiket%")
                      ' Jiný lacks the Tiket prefix, so only the two numbered tickets match; they
                      ' come in the binding source's order.
                      Assert.Equal({"Tiket č. 1", "Tiket č. 2"}, Popisy(okno))
                      Assert.True(okno.ToolStripStatus_FiltrPopis.Visible)
                      Assert.Equal("Tiket%", okno.ToolStripStatus_FiltrPopis.Text)

                      ' The program keeps the closed dialog, so this is its second showing.
                      Filtrovat(okno, Nothing)
                      Assert.Equal({"Tiket č. 1", "Jiný", "Tiket č. 2"}, Popisy(okno))
                      Assert.False(okno.ToolStripStatus_FiltrPopis.Visible)
                  End Sub)
    End Sub

    <Fact>
    Public Sub FiltrBezTiketuNeukazujeZadneZaznamy()
        VProgramu(Sub()
                      VlozitTiket()
                      Call New DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter().Insert(1, Now.Date, "Sparta", "Slavia", "", "1", 1.5, "", "", "", 1, False, False, "")
                      Dim okno = Hlavni()
                      Filtrovat(okno, "xyz")
                      ' No ticket matches xyz, so the record grid under the current ticket is
                      ' empty too.
                      Assert.Empty(Bunky(okno.TabTiketZaznamDataGridView))

                      Filtrovat(okno, Nothing)
                      Assert.Equal({"Tiket č. 1"}, Popisy(okno))
                      ' With the filter gone, the ticket's record is shown again, its cells joined
                      ' by | with the date first.
                      Assert.StartsWith(Now.ToShortDateString() & "|Sparta|Slavia|", Bunky(okno.TabTiketZaznamDataGridView).Single())
                  End Sub)
    End Sub

    <Fact>
    Public Sub StartZrusiFiltrZanechanyVProgramu()
        VProgramu(Sub()
                      VlozitTikety("Tiket č. 1", "Jiný")
                      Global.Evidence_tiketu.Deklarace.filtr.popis = "Tiket%"

                      Dim okno = Hlavni()
                      Assert.Equal({"Tiket č. 1", "Jiný"}, Popisy(okno))
                      ' % alone matches every description, which is why all tickets are shown.
                      Assert.Equal("%", Global.Evidence_tiketu.Deklarace.filtr.popis)
                      Assert.False(okno.ToolStripStatus_FiltrPopis.Visible)
                  End Sub)
    End Sub

    Private Function Popisy(ByVal okno As FormHlavni) As String()
        Return okno.TabTiketBindingSource.Cast(Of DataRowView).Select(Function(radek) CStr(radek("Popis"))).ToArray()
    End Function
End Class
