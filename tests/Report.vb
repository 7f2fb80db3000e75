''' <summary>
''' Inserts three tickets, filters the main window by the pattern "Tiket%", then opens the report
''' form as its toolbar handler would and reads the grid inside ReportViewer1 once it is shown. The
''' headers must be the report's six columns, and the rows must be only the two tickets matching the
''' pattern, so "Jiný" is left out.
''' </summary>
Public Class Report

    <Fact>
    Public Sub ReportUkazeTiketyPodleFiltruSeSloupciReportu()
        VProgramu(Sub()
                      VlozitTikety("Tiket č. 1", "Jiný", "Tiket č. 2")
                      Dim okno = Hlavni()
                      Filtrovat(okno, "Tiket%")

                      ' The report's toolbar button is disabled, so the report is opened as its handler does.
                      Assert.False(okno.ToolStrip_Report.Enabled)
                      Dim report = Global.Evidence_tiketu.My.MyProject.Forms.FormReport
                      Dim sloupce As String() = Nothing
                      Dim popisy As String() = Nothing
                      PriZobrazeni(report, Sub()
                                               Try
                                                   ' Single fails unless ReportViewer1 holds exactly
                                                   ' one DataGridView among its direct child controls.
                                                   Dim mrizka = report.ReportViewer1.Controls.OfType(Of DataGridView)().Single()
                                                   sloupce = mrizka.Columns.Cast(Of DataGridViewColumn).Select(Function(sloupec) sloupec.HeaderText).ToArray()
                                                   popisy = mrizka.Rows.Cast(Of DataGridViewRow).Select(Function(radek) CStr(radek.Cells("Popis").Value)).ToArray()
                                               Finally
                                                   ' Closing in Finally lets ShowDialog return even
                                                   ' when reading the grid throws.
                                                   report.Close()
                                               End Try
                                           End Sub)
                      report.ShowDialog()

                      Assert.Equal({"Datum", "Popis", "Celkový kurz", "Vklad", "Zisk", "Dohráno"}, sloupce)
                      Assert.Equal({"Tiket č. 1", "Tiket č. 2"}, popisy)
                  End Sub)
    End Sub
End Class
