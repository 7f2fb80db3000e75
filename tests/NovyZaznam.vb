''' <summary>
''' Drives the new record form and the editors it opens, for tips and for competitions with their
''' countries and leagues. It checks what the lists offer and what reaches the database. The helpers
''' chain the forms: VNovemZaznamu sets up an action for the record form and cancels it afterwards,
''' and VEditoruHry does the same for the competition editor opened from within that form. Each
''' helper then clicks the button that shows its form, so nested actions run in the order of
''' display. Seed data is stored with UlozitHry, parents first, and stored tickets are read back
''' with UlozenyTiket.
''' </summary>
Public Class NovyZaznam

    <Fact>
    Public Sub NoveZaznamyPrepocitajiTiket()
        VProgramu(Sub()
                      VlozitTiket()
                      Dim okno = Hlavni()
                      ' Two records, with odds 1.5 and 2, are added to the one ticket through the
                      ' form.
                      PridatZaznamy(okno, 1.5D, 2D)

                      Assert.Equal(2, okno.TabTiketZaznamBindingSource.Count)
                      ' The record navigator and the status bar both count the two records.
                      Assert.Equal("z 2", okno.ToolStripZaznam_SoucetZaznamu.Text)
                      Assert.Equal("1/2", okno.ToolStripStatus_PocetZaznamu.Text)
                      Dim tiket = okno.DataSetEvidenceTiketu.tabTiket(0)
                      ' The total odds of 3.0 are the product 1.5 × 2, not the sum 3.5; Dohráno
                      ' stays False after records are added.
                      Assert.Equal({3.0, 200.0, 0.0}, {tiket.Celkový_kurz, tiket.Možná_výhra, tiket.Zisk})
                      Assert.False(tiket.Dohráno)
                      ' The same values must be in the stored row, not only in the window's data
                      ' set.
                      Dim ulozeny = UlozenyTiket()
                      Assert.Equal({3.0, 200.0, 0.0}, {ulozeny.Celkový_kurz, ulozeny.Možná_výhra, ulozeny.Zisk})
                  End Sub)
    End Sub

    <Fact>
    Public Sub JednocifernyKoloSeUlozi()
        VProgramu(Sub()
                      VlozitTiket()
                      Dim okno = Hlavni()
                      Dim zaznam = Global.Evidence_tiketu.My.MyProject.Forms.FormNovyZaznam
                      PriZobrazeni(zaznam, Sub()
                                               ' As typed: the box's text changes, its value is read at OK.
                                               zaznam.NumericUpDown_Kolo.Text = "7"
                                               zaznam.Button1.PerformClick()
                                           End Sub)
                      okno.ToolStrip_NovyZaznam.PerformClick()
                      ' The stored Kolo is a Short, read back through GetSortaceDleIDTiketu(1).
                      Assert.Equal(7S, New DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter().GetSortaceDleIDTiketu(1)(0).Kolo)
                      ' Cell index 8, the ninth, shows the same 7 in the record grid.
                      Assert.Equal("7", Bunky(okno.TabTiketZaznamDataGridView)(0).Split("|"c)(8))
                  End Sub)
    End Sub

    <Fact>
    Public Sub SeznamySeOtevirajiNaRadcichKtereSeUlozi()
        VProgramu(Sub()
                      VlozitTiket()
                      Dim data As New DataSetEvidenceTiketu()
                      ' Two tips and one competition with two countries, each country holding one
                      ' league; all of them are shown.
                      data.tabTip.AddtabTipRow("1", True, "")
                      data.tabTip.AddtabTipRow("X", True, "")
                      Dim fotbal = data.tabHra.AddtabHraRow("Fotbal", True, "")
                      ' Countries are added with their competition row and leagues with their
                      ' country row, so the rows are linked before UlozitHry stores them.
                      data.tabHraStátLiga.AddtabHraStátLigaRow(data.tabHraStát.AddtabHraStátRow(fotbal, "Cesko", True, ""), "1. liga", True, "")
                      data.tabHraStátLiga.AddtabHraStátLigaRow(data.tabHraStát.AddtabHraStátRow(fotbal, "Anglie", True, ""), "Premier League", True, "")
                      Call New DataSetEvidenceTiketuTableAdapters.tabTipTableAdapter().Update(data.tabTip)
                      UlozitHry(data)
                      Dim okno = Hlavni()
                      Dim zaznam = Global.Evidence_tiketu.My.MyProject.Forms.FormNovyZaznam
                      Dim ukazane As String() = Nothing
                      PriZobrazeni(zaznam, Sub()
                                               ' What the four lists show when the form opens,
                                               ' before anything is picked.
                                               ukazane = {zaznam.ComboBox_Tip.Text, zaznam.ComboBox_Hra.Text, zaznam.ComboBox_Zeme.Text, zaznam.ComboBox_Liga.Text}
                                               ' Button1 accepts the form without any pick.
                                               zaznam.Button1.PerformClick()
                                           End Sub)
                      okno.ToolStrip_NovyZaznam.PerformClick()
                      ' Anglie opens although Cesko was added first, which matches the
                      ' alphabetical order of the countries; the league follows the opening
                      ' country.
                      Assert.Equal({"1", "Fotbal", "Anglie", "Premier League"}, ukazane)
                      Dim ulozeny = New DataSetEvidenceTiketuTableAdapters.tabTiketZaznamTableAdapter().GetSortaceDleIDTiketu(1)(0)
                      ' The stored record holds exactly the shown values, so the lists' opening
                      ' rows are what gets saved.
                      Assert.Equal(ukazane, {ulozeny.Tip, ulozeny.Hra, ulozeny.Země, ulozeny.Liga})
                  End Sub)
    End Sub

    <Fact>
    Public Sub SoutezeStatyALigyZEditoruSeNabizejiVNovemZaznamu()
        VProgramu(Sub()
                      VlozitTiket()
                      Dim okno = Hlavni()
                      Dim mrizky As New List(Of String)
                      Dim nabidka As New List(Of String)
                      VNovemZaznamu(okno, Sub(zaznam)
                                              VEditoruHry(zaznam, Sub(editor)
                                                                      ' Two competitions, each with countries A and B, and
                                                                      ' each country with leagues 1 and 2. Every Novy adds
                                                                      ' under the row currently selected at the level
                                                                      ' above, which is the last one added.
                                                                      For Each soutez In {"Fotbal", "Hokej"}
                                                                          editor.ToolStripSoutez_Novy.PerformClick()
                                                                          Vyplnit(editor.SoutěžTextBox, editor.CheckBox_Zobrazit, soutez)
                                                                          For Each stat In {" A", " B"}
                                                                              editor.ToolStripStat_Novy.PerformClick()
                                                                              Vyplnit(editor.TextBox2, editor.CheckBox1, soutez & stat)
                                                                              For Each liga In {"1", "2"}
                                                                                  editor.ToolStripLiga_Novy.PerformClick()
                                                                                  Vyplnit(editor.TextBox4, editor.CheckBox2, soutez & stat & liga)
                                                                              Next
                                                                          Next
                                                                      Next
                                                                      ' The grids are read now: the countries of Hokej and
                                                                      ' the leagues of Hokej B, the rows current after the
                                                                      ' loop.
                                                                      mrizky.AddRange(Bunky(editor.DataGridView1).Concat(Bunky(editor.DataGridView2)))
                                                                      ' A country deleted with its leagues, and another added after it.
                                                                      editor.ToolStripStat_Delete.PerformClick()
                                                                      editor.ToolStripStat_Novy.PerformClick()
                                                                      Vyplnit(editor.TextBox2, editor.CheckBox1, "Hokej C")
                                                                      editor.ToolStripLiga_Novy.PerformClick()
                                                                      ' Skrytá keeps its show flag off; the fill below
                                                                      ' shows it is still stored.
                                                                      editor.TextBox4.Text = "Skrytá"
                                                                  End Sub)
                                              ' For each competition, the country list opens on
                                              ' its first country and the league list on that
                                              ' country's leagues.
                                              For Each hra In {0, 1}
                                                  zaznam.ComboBox_Hra.SelectedIndex = hra
                                                  nabidka.AddRange({zaznam.ComboBox_Hra, zaznam.ComboBox_Zeme, zaznam.ComboBox_Liga}.Select(Function(seznam) String.Join(",", Texty(seznam))))
                                              Next
                                          End Sub)

                      Assert.Equal({"Hokej A|True", "Hokej B|True", "Hokej B1|True", "Hokej B2|True"}, mrizky)
                      ' Hokej offers A and C but not the deleted B, and the leagues of its first
                      ' country, A.
                      Assert.Equal({"Fotbal,Hokej", "Fotbal A,Fotbal B", "Fotbal A1,Fotbal A2", "Fotbal,Hokej", "Hokej A,Hokej C", "Hokej A1,Hokej A2"}, nabidka)
                      Dim data As New DataSetEvidenceTiketu()
                      ' The three levels are filled into one data set, so each league can reach
                      ' its country and competition through the relations.
                      Call New DataSetEvidenceTiketuTableAdapters.tabHraTableAdapter().Fill(data.tabHra)
                      Call New DataSetEvidenceTiketuTableAdapters.tabHraStátTableAdapter().Fill(data.tabHraStát)
                      Call New DataSetEvidenceTiketuTableAdapters.tabHraStátLigaTableAdapter().Fill(data.tabHraStátLiga)
                      ' The relations of the data set don't cascade: the deleted country's leagues stay, without it.
                      Assert.Equal({"Fotbal/Fotbal A/Fotbal A1", "Fotbal/Fotbal A/Fotbal A2", "Fotbal/Fotbal B/Fotbal B1", "Fotbal/Fotbal B/Fotbal B2", "Hokej/Hokej A/Hokej A1", "Hokej/Hokej A/Hokej A2", "Hokej B1", "Hokej B2", "Hokej/Hokej C/Skrytá"},
                                   data.tabHraStátLiga.Cast(Of DataSetEvidenceTiketu.tabHraStátLigaRow)().Select(Function(liga) If(liga.tabHraStátRow Is Nothing, "", liga.tabHraStátRow.tabHraRow.Soutěž & "/" & liga.tabHraStátRow.Stát & "/") & liga.Liga).ToArray())
                      ' Closing the new bet form with its cancel button adds no bet.
                      Assert.Equal("1/0", okno.ToolStripStatus_PocetZaznamu.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub SmazanaSoutezSeUlozi()
        VProgramu(Sub()
                      VlozitTiket()
                      Dim hry As New DataSetEvidenceTiketu.tabHraDataTable()
                      hry.AddtabHraRow("Fotbal", True, "")
                      hry.AddtabHraRow("Hokej", True, "")
                      Call New DataSetEvidenceTiketuTableAdapters.tabHraTableAdapter().Update(hry)
                      Dim okno = Hlavni()
                      Dim zbyva As New List(Of String)
                      VNovemZaznamu(okno, Sub(zaznam)
                                              ' The delete removes the current competition,
                                              ' Fotbal, leaving Hokej.
                                              VEditoruHry(zaznam, Sub(editor) editor.ToolStripSoutez_Delete.PerformClick())
                                              ' A second opening of the editor lists only Hokej,
                                              ' so the delete outlived the first close.
                                              VEditoruHry(zaznam, Sub(editor) zbyva.AddRange(editor.DataSetEvidenceTiketu.tabHra.Rows.Cast(Of DataRow).Select(Function(radek) CStr(radek("Soutěž")))))
                                          End Sub)

                      Assert.Equal({"Hokej"}, zbyva)
                  End Sub)
    End Sub

    <Fact>
    Public Sub PoSmazaniVsechSouteziNeukazujeEditorZadneStatyALigy()
        VProgramu(Sub()
                      VlozitTiket()
                      Dim data As New DataSetEvidenceTiketu()
                      For Each soutez In {"Fotbal", "Hokej"}
                          data.tabHraStátLiga.AddtabHraStátLigaRow(data.tabHraStát.AddtabHraStátRow(data.tabHra.AddtabHraRow(soutez, True, ""), soutez & " A", True, ""), soutez & " A1", True, "")
                      Next
                      UlozitHry(data)
                      Dim okno = Hlavni()
                      Dim mrizky As String() = Nothing
                      VNovemZaznamu(okno, Sub(zaznam) VEditoruHry(zaznam, Sub(editor)
                                                                              ' Each delete removes the current competition, so
                                                                              ' two of them remove both.
                                                                              editor.ToolStripSoutez_Delete.PerformClick()
                                                                              editor.ToolStripSoutez_Delete.PerformClick()
                                                                              ' Neither grid may keep showing the countries or
                                                                              ' leagues of a deleted competition.
                                                                              mrizky = Bunky(editor.DataGridView1).Concat(Bunky(editor.DataGridView2)).ToArray()
                                                                          End Sub))
                      ' Empty, not Nothing: the grids were read and held no rows.
                      Assert.Empty(mrizky)
                  End Sub)
    End Sub

    <Fact>
    Public Sub SoutezBezStatuNeukazujeStatAniLiguJine()
        VProgramu(Sub()
                      VlozitTiket()
                      Dim data As New DataSetEvidenceTiketu()
                      data.tabHraStátLiga.AddtabHraStátLigaRow(data.tabHraStát.AddtabHraStátRow(data.tabHra.AddtabHraRow("Fotbal", True, ""), "Cesko", True, ""), "1. liga", True, "")
                      ' Tenis has no country and no league.
                      data.tabHra.AddtabHraRow("Tenis", True, "")
                      UlozitHry(data)
                      Dim okno = Hlavni()
                      Dim pole As New List(Of String)
                      VNovemZaznamu(okno, Sub(zaznam) VEditoruHry(zaznam, Sub(editor)
                                                                              ' Row 1 is Tenis and row 0 is Fotbal; Tenis is
                                                                              ' visited first, moving away from the Fotbal row the
                                                                              ' editor opens on.
                                                                              For Each radek In {1, 0}
                                                                                  editor.TabHraDataGridView.CurrentCell = editor.TabHraDataGridView(1, radek)
                                                                                  ' One string per visit: the competition name, the
                                                                                  ' country box and its show flag, and the league box
                                                                                  ' and its show flag.
                                                                                  pole.Add(String.Join("|", editor.SoutěžTextBox.Text, editor.TextBox2.Text, editor.CheckBox1.Checked, editor.TextBox4.Text, editor.CheckBox2.Checked))
                                                                              Next
                                                                          End Sub))
                      ' Tenis shows empty boxes and unticked flags, not Fotbal's values; back on
                      ' Fotbal, its country and league return.
                      Assert.Equal({"Tenis||False||False", "Fotbal|Cesko|True|1. liga|True"}, pole)
                  End Sub)
    End Sub

    <Fact>
    Public Sub NovaSoutezNemaStatySmazane()
        VProgramu(Sub()
                      VlozitTiket()
                      Dim data As New DataSetEvidenceTiketu()
                      data.tabHra.AddtabHraRow("Fotbal", True, "")
                      data.tabHraStát.AddtabHraStátRow(data.tabHra.AddtabHraRow("Tenis", True, ""), "Rakousko", True, "")
                      UlozitHry(data)
                      Dim okno = Hlavni()
                      Dim staty As String() = Nothing
                      VNovemZaznamu(okno, Sub(zaznam)
                                              VEditoruHry(zaznam, Sub(editor)
                                                                      ' Selects row 1, Tenis, the competition that owns
                                                                      ' Rakousko, so the delete removes it.
                                                                      editor.TabHraDataGridView.CurrentCell = editor.TabHraDataGridView(1, 1)
                                                                      editor.ToolStripSoutez_Delete.PerformClick()
                                                                  End Sub)
                                              VEditoruHry(zaznam, Sub(editor)
                                                                      ' A new competition is added in a fresh opening of
                                                                      ' the editor.
                                                                      editor.ToolStripSoutez_Novy.PerformClick()
                                                                      Vyplnit(editor.SoutěžTextBox, editor.CheckBox_Zobrazit, "Golf")
                                                                      staty = Bunky(editor.DataGridView1)
                                                                  End Sub)
                                          End Sub)
                      ' Rakousko belonged to the deleted Tenis; the new Golf must show no country.
                      Assert.Empty(staty)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ZemeALigySeNabizejiJenKVybraneZobrazeneSoutezi()
        VProgramu(Sub()
                      VlozitTiket()
                      Dim data As New DataSetEvidenceTiketu()
                      Dim fotbal = data.tabHra.AddtabHraRow("Fotbal", True, "")
                      Dim hokej = data.tabHra.AddtabHraRow("Hokej", True, "")
                      ' The hidden competition is left out of the record form's list, hence two
                      ' items.
                      data.tabHra.AddtabHraRow("Skrytá", False, "")
                      data.tabHraStátLiga.AddtabHraStátLigaRow(data.tabHraStát.AddtabHraStátRow(fotbal, "Anglie", True, ""), "Premier League", True, "")
                      data.tabHraStátLiga.AddtabHraStátLigaRow(data.tabHraStát.AddtabHraStátRow(hokej, "Česko", True, ""), "Extraliga", True, "")
                      UlozitHry(data)

                      Dim okno = Hlavni()
                      Dim nabidka As New List(Of String)
                      VNovemZaznamu(okno, Sub(zaznam)
                                              ' On opening, Fotbal is the current competition, so
                                              ' its only country and league are shown.
                                              nabidka.Add(zaznam.ComboBox_Hra.Items.Count & ":" & zaznam.ComboBox_Zeme.Text & "/" & zaznam.ComboBox_Liga.Text)
                                              zaznam.ComboBox_Hra.SelectedIndex = 1
                                              ' After picking Hokej, only its one country is
                                              ' offered, with its league.
                                              nabidka.Add(zaznam.ComboBox_Hra.Text & ":" & zaznam.ComboBox_Zeme.Items.Count & ":" & zaznam.ComboBox_Zeme.Text & "/" & zaznam.ComboBox_Liga.Text)
                                          End Sub)

                      Assert.Equal({"2:Anglie/Premier League", "Hokej:1:Česko/Extraliga"}, nabidka)
                  End Sub)
    End Sub

    <Fact>
    Public Sub TipyZEditoruSeUlozyANabizejiVNovemZaznamu()
        VProgramu(Sub()
                      VlozitTiket()
                      Dim okno = Hlavni()
                      Dim stavy As New List(Of String)
                      Dim nabidka As String = Nothing
                      VNovemZaznamu(okno, Sub(zaznam)
                                              Dim editor = Global.Evidence_tiketu.My.MyProject.Forms.FormTip
                                              PriZobrazeni(editor, Sub()
                                                                       Try
                                                                           ' Each Novy adds a tip and moves to it, so after two
                                                                           ' tips the navigator reads 2 z 2.
                                                                           For Each tip In {"1", "2"}
                                                                               editor.ToolStripButton_Novy.PerformClick()
                                                                               Vyplnit(editor.TextBox_Tip, editor.CheckBox_Zobrazit, tip)
                                                                           Next
                                                                           stavy.Add(editor.ToolStripZaznam_Aktualni.Text & " " & editor.ToolStripZaznam_Soucet.Text)
                                                                           editor.ToolStripZaznam_MoveFirst.PerformClick()
                                                                           stavy.Add(editor.ToolStripZaznam_Aktualni.Text & " " & editor.ToolStripZaznam_Soucet.Text)
                                                                           ' Deleting tip 1 from the first position leaves 2 as
                                                                           ' the current and only tip.
                                                                           editor.ToolStripButton_Delete.PerformClick()
                                                                           stavy.Add(editor.ToolStripZaznam_Aktualni.Text & " " & editor.ToolStripZaznam_Soucet.Text)
                                                                       Finally
                                                                           editor.Close()
                                                                       End Try
                                                                   End Sub)
                                              ' Button_EditaceTip opens the tip editor set up
                                              ' above; afterwards the tip list offers only the
                                              ' remaining 2.
                                              zaznam.Button_EditaceTip.PerformClick()
                                              nabidka = String.Join(",", Texty(zaznam.ComboBox_Tip))
                                          End Sub)

                      Assert.Equal({"2 z 2", "1 z 2", "1 z 1"}, stavy)
                      Assert.Equal("2", nabidka)
                      Dim tipy As New DataSetEvidenceTiketu.tabTipDataTable()
                      Call New DataSetEvidenceTiketuTableAdapters.tabTipTableAdapter().Fill(tipy)
                      ' The deletion reached the database too: one tip, 2.
                      Assert.Equal(1, tipy.Count)
                      Assert.Equal("2", tipy(0).Tip)
                  End Sub)
    End Sub

    ''' <summary>Adds one bet per odds through the main window's button and the new bet form.</summary>
    Private Sub PridatZaznamy(ByVal okno As FormHlavni, ByVal ParamArray kurzy() As Decimal)
        ' The form is fetched from My.Forms on every pass, so each record is entered on the
        ' instance the next click shows.
        For Each kurz In kurzy
            Dim zaznam = Global.Evidence_tiketu.My.MyProject.Forms.FormNovyZaznam
            PriZobrazeni(zaznam, Sub()
                                     ' kurz is this pass's own loop variable, so the action sets
                                     ' the odds of this record.
                                     zaznam.NumericUpDown_Kurz.Value = kurz
                                     zaznam.Button1.PerformClick()
                                 End Sub)
            ' The click shows the form, the action fills it and accepts it with Button1, and one
            ' record is added.
            okno.ToolStrip_NovyZaznam.PerformClick()
        Next
    End Sub

    ''' <summary>Opens the new bet form from the main window, does the action in it and cancels it.</summary>
    Private Sub VNovemZaznamu(ByVal okno As FormHlavni, ByVal akce As Action(Of FormNovyZaznam))
        ' Fetched from My.Forms here, so the action is set up on the instance the click will show.
        Dim zaznam = Global.Evidence_tiketu.My.MyProject.Forms.FormNovyZaznam
        PriZobrazeni(zaznam, Sub()
                                 Try
                                     akce(zaznam)
                                 Finally
                                     ' Button2 in Finally ends the form even when the action
                                     ' throws, so the opening click below still returns.
                                     zaznam.Button2.PerformClick()
                                 End Try
                             End Sub)
        ' The click comes last: the action was set up first and runs while this click shows the
        ' form.
        okno.ToolStrip_NovyZaznam.PerformClick()
    End Sub

    ''' <summary>Opens the competition editor from the new bet form, does the action in it and closes it.</summary>
    Private Sub VEditoruHry(ByVal zaznam As FormNovyZaznam, ByVal akce As Action(Of FormEditaceHra))
        Dim editor = Global.Evidence_tiketu.My.MyProject.Forms.FormEditaceHra
        PriZobrazeni(editor, Sub()
                                 Try
                                     akce(editor)
                                 Finally
                                     ' Closing in Finally ends the editor even when the action
                                     ' throws, so Button_EditaceHra returns.
                                     editor.Close()
                                 End Try
                             End Sub)
        ' The record form must already be shown, so this helper is called from within a
        ' VNovemZaznamu action.
        zaznam.Button_EditaceHra.PerformClick()
    End Sub

    ''' <summary>Types a name into the editor's box of the current row and ticks its "show".</summary>
    Private Sub Vyplnit(ByVal nazev As TextBox, ByVal zobrazit As CheckBox, ByVal hodnota As String)
        nazev.Text = hodnota
        zobrazit.Checked = True
    End Sub

    ''' <summary>Saves the competitions, countries and leagues of the data set, parents first.</summary>
    Private Sub UlozitHry(ByVal data As DataSetEvidenceTiketu)
        ' Each level's rows point to rows of the level above, which this order stores first.
        Call New DataSetEvidenceTiketuTableAdapters.tabHraTableAdapter().Update(data.tabHra)
        Call New DataSetEvidenceTiketuTableAdapters.tabHraStátTableAdapter().Update(data.tabHraStát)
        Call New DataSetEvidenceTiketuTableAdapters.tabHraStátLigaTableAdapter().Update(data.tabHraStátLiga)
    End Sub

    Private Function UlozenyTiket() As DataSetEvidenceTiketu.tabTiketRow
        Dim tikety As New DataSetEvidenceTiketu.tabTiketDataTable()
        ' The pattern % matches every ticket, so the fill reads all of them; exactly one is
        ' expected, the test's own ticket.
        Call New DataSetEvidenceTiketuTableAdapters.tabTiketTableAdapter().Fill(tikety, "%")
        Assert.Equal(1, tikety.Count)
        Return tikety(0)
    End Function
End Class
