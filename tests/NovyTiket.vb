''' <summary>
''' Drives the new ticket dialog and the editors it opens, for series and for betting offices with
''' their collection points, by clicking as a user would. Each test seeds the database through the
''' typed table adapters and opens the main window. It sets up with PriZobrazeni what happens when a
''' form is shown, then clicks the button that shows it. An editor's action is set up before the
''' ticket dialog's, because the editor only appears from inside that dialog. Results are read back
''' from the main window's data set and from fresh adapter fills.
''' </summary>
Public Class NovyTiket

    <Fact>
    Public Sub NovyTiketSeUlozisVybranymiHodnotamiANactePoslednim()
        VProgramu(Sub()
                      Dim serie As New DataSetEvidenceTiketu.tabSerieDataTable()
                      ' Skrytá is stored with its show flag off, so the dialog's series list must
                      ' leave it out: two items, opening on Série A.
                      serie.AddtabSerieRow("Skrytá", False, "")
                      serie.AddtabSerieRow("Série A", True, "")
                      serie.AddtabSerieRow("Série B", True, "")
                      Call New DataSetEvidenceTiketuTableAdapters.tabSerieTableAdapter().Update(serie)
                      Dim kancelare As New DataSetEvidenceTiketu()
                      Dim tipsport = kancelare.tabSazkovaKancelar.AddtabSazkovaKancelarRow("Kancelář 1", "", True, "")
                      kancelare.tabSazkovaKancelarSberna.AddtabSazkovaKancelarSbernaRow(tipsport, "Sběrna 1", True, "")
                      kancelare.tabSazkovaKancelarSberna.AddtabSazkovaKancelarSbernaRow(tipsport, "Sběrna 2", True, "")
                      kancelare.tabSazkovaKancelar.AddtabSazkovaKancelarRow("Kancelář 2", "", True, "")
                      ' Offices are stored before their collection points, which refer to them.
                      Call New DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarTableAdapter().Update(kancelare.tabSazkovaKancelar)
                      Call New DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarSbernaTableAdapter().Update(kancelare.tabSazkovaKancelarSberna)

                      Dim okno = Hlavni()
                      Dim dialog = Global.Evidence_tiketu.My.MyProject.Forms.FormNovyTiket
                      PriZobrazeni(dialog, Sub()
                                               ' The lists open on their first shown rows, and those are saved.
                                               Assert.Equal({"Série A", "Kancelář 1", "Sběrna 1", "AKO"}, {dialog.ComboBox_Serie.Text, dialog.ComboBox_SazkovaKancelar.Text, dialog.ComboBox_Sberna.Text, dialog.ComboBox_TypSazky.Text})
                                               Assert.Equal(2, dialog.ComboBox_Serie.Items.Count)
                                               dialog.NumericUpDown_Vklad.Value = 250
                                               dialog.CheckBox_MP.Checked = True
                                               dialog.ComboBox_TypSazky.SelectedIndex = 1
                                               dialog.TextBox_Poznámka.Text = "pozn"
                                               ' Button1 accepts the dialog; the asserts below read
                                               ' what it stored.
                                               dialog.Button1.PerformClick()
                                           End Sub)
                      okno.ToolStrip_NovyTiket.PerformClick()

                      Dim tiket = okno.DataSetEvidenceTiketu.tabTiket(0)
                      ' No description was typed, so the ticket gets the default description Tiket
                      ' č. from the settings.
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
                      ' One ticket, still without records; the same label reads 1/2 once two
                      ' records are added to a ticket.
                      Assert.Equal("1/0", okno.ToolStripStatus_PocetZaznamu.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub EditorSeriiPridavaMazeProchaziAUkladaPriZavreni()
        VProgramu(Sub()
                      Dim okno = Hlavni()
                      Dim tiket = Global.Evidence_tiketu.My.MyProject.Forms.FormNovyTiket
                      Dim serie = Global.Evidence_tiketu.My.MyProject.Forms.FormEditSerie
                      PriZobrazeni(serie, Sub()
                                              For Each nazev In {"S1", "S2", "S3"}
                                                  serie.ToolStripButton_Novy.PerformClick()
                                                  serie.TextBox_Serie.Text = nazev
                                                  serie.CheckBox_Zobrazit.Checked = True
                                              Next
                                              ' Each Novy click adds a row and moves to it, so
                                              ' three names give three rows.
                                              Assert.Equal("z 3", serie.ToolStripZaznam_Soucet.Text)
                                              serie.ToolStripZaznam_MoveFirst.PerformClick()
                                              Assert.Equal("1", serie.ToolStripZaznam_Aktualni.Text)
                                              ' From S1, one step forward is S2, the row the
                                              ' delete removes, leaving S1 and S3.
                                              serie.ToolStripZaznam_DalsiZaznam.PerformClick()
                                              serie.ToolStripButton_Delete.PerformClick()
                                              Assert.Equal("z 2", serie.ToolStripZaznam_Soucet.Text)
                                              ' Closing the editor stores its rows; the later fill
                                              ' shows that S2 is gone from the database.
                                              serie.Close()
                                          End Sub)
                      PriZobrazeni(tiket, Sub()
                                              ' Button3 opens the series editor set up above; when
                                              ' it returns, the series list offers S1 and S3.
                                              tiket.Button3.PerformClick()
                                              Assert.Equal({"S1", "S3"}, Texty(tiket.ComboBox_Serie))
                                              ' Button5 leaves the ticket dialog without a new
                                              ' ticket, hence the count of 0 below.
                                              tiket.Button5.PerformClick()
                                          End Sub)
                      okno.ToolStrip_NovyTiket.PerformClick()
                      Dim ulozene As New DataSetEvidenceTiketu.tabSerieDataTable()
                      Call New DataSetEvidenceTiketuTableAdapters.tabSerieTableAdapter().Fill(ulozene)
                      Assert.Equal({"S1", "S3"}, ulozene.Cast(Of DataSetEvidenceTiketu.tabSerieRow)().Select(Function(r) r.Série).ToArray())
                      Assert.Equal(0, okno.TabTiketBindingSource.Count)
                  End Sub)
    End Sub

    <Fact>
    Public Sub EditorSeriiPriOdmitnutemUlozeniZustaneOtevrenySeZmenami()
        VProgramu(Sub()
                      Dim okno = Hlavni()
                      Dim tiket = Global.Evidence_tiketu.My.MyProject.Forms.FormNovyTiket
                      Dim serie = Global.Evidence_tiketu.My.MyProject.Forms.FormEditSerie
                      ' Titles of the message boxes closed by the Idle handler below.
                      Dim hlaseni As New List(Of String)
                      Dim poZavreni As String() = Nothing
                      PriZobrazeni(serie, Sub()
                                              serie.ToolStripButton_Novy.PerformClick()
                                              serie.TextBox_Serie.Text = "S1"
                                              ' A second running copy of the program stores its new series under the same ID first.
                                              Dim jina As New DataSetEvidenceTiketu.tabSerieDataTable()
                                              jina.AddtabSerieRow("Jiná", True, "")
                                              Call New DataSetEvidenceTiketuTableAdapters.tabSerieTableAdapter().Update(jina)
                                              ' The handler closes every form other than the three
                                              ' the test owns and records each title. The list is
                                              ' copied first, because closing a form changes
                                              ' Application.OpenForms while it is being
                                              ' enumerated.
                                              Dim zpravy As EventHandler = Sub(s, e)
                                                                               For Each zprava In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot serie AndAlso f IsNot tiket AndAlso f IsNot okno).ToList()
                                                                                   hlaseni.Add(zprava.Text)
                                                                                   zprava.Close()
                                                                               Next
                                                                           End Sub
                                              ' The handler is attached only around this Close
                                              ' call, so later dialogs in the test are left open
                                              ' for their own actions.
                                              AddHandler Application.Idle, zpravy
                                              ' Storing S1 now fails against the row the other
                                              ' copy stored, so this Close shows an error box and
                                              ' the editor stays open.
                                              serie.Close()
                                              RemoveHandler Application.Idle, zpravy
                                              ' Recorded: the grid still holds S1 with show
                                              ' unchecked, and the editor is still visible.
                                              poZavreni = Bunky(serie.TabSerieDataGridView).Concat({serie.Visible.ToString()}).ToArray()
                                              ' Deleting the unsaved S1 leaves nothing to store,
                                              ' so the second Close goes through.
                                              serie.ToolStripButton_Delete.PerformClick()
                                              serie.Close()
                                          End Sub)
                      PriZobrazeni(tiket, Sub()
                                              tiket.Button3.PerformClick()
                                              tiket.Button5.PerformClick()
                                          End Sub)
                      okno.ToolStrip_NovyTiket.PerformClick()
                      ' Only one box appeared, from the first Close; the second Close showed none.
                      Assert.Equal({"Chyba při ukládání"}, hlaseni)
                      Assert.Equal({"S1|False", "True"}, poZavreni)
                      Dim ulozene As New DataSetEvidenceTiketu.tabSerieDataTable()
                      Call New DataSetEvidenceTiketuTableAdapters.tabSerieTableAdapter().Fill(ulozene)
                      ' Only the other copy's series is stored; S1 never reached the database.
                      Assert.Equal({"Jiná"}, ulozene.Cast(Of DataSetEvidenceTiketu.tabSerieRow)().Select(Function(r) r.Série).ToArray())
                  End Sub)
    End Sub

    <Fact>
    Public Sub SbernaZustavaPodSvouKancelari()
        VProgramu(Sub()
                      Dim okno = Hlavni()
                      Dim tiket = Global.Evidence_tiketu.My.MyProject.Forms.FormNovyTiket
                      Dim sazkovky = Global.Evidence_tiketu.My.MyProject.Forms.FormEditaceSazkovky
                      PriZobrazeni(sazkovky, Sub()
                                                 For Each nazev In {"K1", "K2"}
                                                     sazkovky.ToolStripButton_Novy.PerformClick()
                                                     sazkovky.Sázková_kancelářTextBox.Text = nazev
                                                     sazkovky.CheckBox_Zobrazit.Checked = True
                                                     ' Each office gets one collection point, added while
                                                     ' that office is current.
                                                     sazkovky.ToolStripSberna_Novy.PerformClick()
                                                     sazkovky.TextBox2.Text = "Sběrna " & nazev
                                                     sazkovky.CheckBox1.Checked = True
                                                 Next
                                                 ' The collection point grid follows the current
                                                 ' office: after the loop that is K2, and moving to
                                                 ' position 0 switches it to K1's.
                                                 Assert.Equal({"Sběrna K2|True"}, Bunky(sazkovky.DataGridView1))
                                                 sazkovky.TabSazkovaKancelarBindingSource.Position = 0
                                                 Assert.Equal({"Sběrna K1|True"}, Bunky(sazkovky.DataGridView1))
                                                 sazkovky.Close()
                                             End Sub)
                      PriZobrazeni(tiket, Sub()
                                              ' Button_EditaceSazkovky opens the office editor set
                                              ' up above, and the dialog then offers its offices.
                                              tiket.Button_EditaceSazkovky.PerformClick()
                                              Assert.Equal({"K1", "K2"}, Texty(tiket.ComboBox_SazkovaKancelar))
                                              tiket.ComboBox_SazkovaKancelar.SelectedIndex = 1
                                              ' Picking K2 limits the collection point list to
                                              ' K2's own.
                                              Assert.Equal({"Sběrna K2"}, Texty(tiket.ComboBox_Sberna))
                                              tiket.Button5.PerformClick()
                                          End Sub)
                      okno.ToolStrip_NovyTiket.PerformClick()
                      Dim ulozene As New DataSetEvidenceTiketu()
                      Call New DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarTableAdapter().Fill(ulozene.tabSazkovaKancelar)
                      Call New DataSetEvidenceTiketuTableAdapters.tabSazkovaKancelarSbernaTableAdapter().Fill(ulozene.tabSazkovaKancelarSberna)
                      For Each kancelar As DataSetEvidenceTiketu.tabSazkovaKancelarRow In ulozene.tabSazkovaKancelar
                          ' In the stored data each office owns exactly the collection point added
                          ' under it, and none of the other office's.
                          Assert.Equal({"Sběrna " & kancelar.Sázková_kancelář}, kancelar.GettabSazkovaKancelarSbernaRows().Select(Function(r) r.Sběrna).ToArray())
                      Next
                  End Sub)
    End Sub
End Class
