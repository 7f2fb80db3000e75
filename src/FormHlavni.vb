''' <summary>
''' Main window for keeping a record of betting tickets (tabTiket) and their records
''' (tabTiketZaznam), loaded from the database into DataSetEvidenceTiketu and shown through two
''' BindingSources. Hidden labels and check boxes are bound to the current ticket and record. Code
''' writes computed values into them, then EndEdit and the table adapters' Update save the changes.
''' A result change takes a fixed order: save the record (zaznamUpdate), recompute the ticket from
''' its saved records (tiketvypocet, which ends in TiketUpdate), then refresh the position counters
''' and the status-strip totals. Navigation buttons, grid clicks and the dialogs for new tickets,
''' new records and the filter all end by refreshing those counters.
''' </summary>
Public Class FormHlavni
    'pomocné prvky, na které se přes binding namapují hodnoty tiketu a záznamu, z nich se pak tiket přepočítá
    Private _binCelkovyKurz As New Label
    Private _binZisk As New Label
    Private _binMoznaVyhra As New Label
    Private _binVklad As New Label
    ''' <summary>
    ''' Výhra and Prohra are bound to the current record, Dohráno to the current ticket, so setting
    ''' their Text changes those rows.
    ''' </summary>
    Private _binVyhra As New CheckBox 'check boxy obsahují hodnotu aktuální pozice
    Private _binProhra As New CheckBox
    Private _binDohrano As New CheckBox
    ''' <summary>
    ''' Public, and its Text is the current ticket's ID, which tiketvypocet uses to query that
    ''' ticket's records.
    ''' </summary>
    Public _binIDTiketu As New Label

    '********************** TOOL STRIP**************************

    '********************** TOOL STRIP TIKET POSUNY ************************************
    Private Sub ToolStripZaznam_MoveFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_MoveFirst.Click
        ' After every move the "n z m" counters are refreshed, because moving alone does not
        ' update the tool strip text.
        TabTiketZaznamBindingSource.MoveFirst()
        nacteniPoctuTiketu()
    End Sub

    Private Sub ToolStripZaznam_MovePrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_MovePrevious.Click
        TabTiketZaznamBindingSource.MovePrevious()
        nacteniPoctuTiketu()
    End Sub

    Private Sub ToolStripZaznam_DalsiZaznam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_DalsiZaznam.Click
        TabTiketZaznamBindingSource.MoveNext()
        nacteniPoctuTiketu()

    End Sub

    Private Sub ToolStripZaznam_MoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_MoveLast.Click
        TabTiketZaznamBindingSource.MoveLast()
        nacteniPoctuTiketu()

    End Sub

    Private Sub ToolStripTiket_MoveFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTiket_MoveFirst.Click
        TabTiketBindingSource.MoveFirst()
        nacteniPoctuTiketu()
    End Sub

    Private Sub ToolStripTiket_MovePrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTiket_MovePrevious.Click
        TabTiketBindingSource.MovePrevious()
        nacteniPoctuTiketu()
    End Sub

    Private Sub ToolStripTiket_MoveNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTiket_MoveNext.Click
        TabTiketBindingSource.MoveNext()
        nacteniPoctuTiketu()
    End Sub

    Private Sub ToolStripTiket_MoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTiket_MoveLast.Click
        TabTiketBindingSource.MoveLast()
        nacteniPoctuTiketu()
    End Sub
    '********************** TOOL STRIP TIKET POSUNY KONEC ************************************

    '********************** TOOL STRIP NOVY TIKET A NOVÝ ZÁZNAM A NASTAVENI *********************
    Private Sub ToolStrip_NovyTiket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_NovyTiket.Click, ContexMenuTiket_NovyTiket.Click
        ' Disposing after the modal dialog closes makes the next call work on a fresh default
        ' instance instead of one that still holds the old input.
        FormNovyTiket.ShowDialog() 'otevří prvně formularz k přidání tiketu
        FormNovyTiket.Dispose()
        ' The ticket table is reloaded from the database so the newly saved ticket appears, with
        ' the current filter still applied.
        nacteniTiketuSFiltrem() 'po přidání tiketu se data reloadnou v tabulce tiketu MS ACCESS
        TabTiketBindingSource.MoveLast() 'pohyb na poslední záznam/poslední tiket 
        nacteniPoctuTiketu() 'načtení počtu tiketů a záznamů
        nacteniPoctuTiketuAZaznamuDoStatusu()
    End Sub

    Private Sub ToolStrip_Nastaveni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_Nastaveni.Click
        FormNastaveni.ShowDialog()
        FormNastaveni.Dispose()
    End Sub

    Private Sub ToolStrip_NovyZaznam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_NovyZaznam.Click, ContexMenuZaznam_NovyZaznam.Click
        FormNovyZaznam.ShowDialog() 'otevře formulář k přidání záznamu
        FormNovyZaznam.Dispose()
        ' Only the record table is refilled here, since a new record changes that ticket's records
        ' and its computed totals but not the set of tickets.
        TabTiketZaznamTableAdapter.Fill(DataSetEvidenceTiketu.tabTiketZaznam)
        TabTiketZaznamBindingSource.MoveLast() 'pohyb na poslední záznam/poslední tiket 
        tiketvypocet()
        nacteniPoctuTiketu() 'načtení počtu tiketů a záznamů
        nacteniSouctu() 'načtení součtů
        nacteniPoctuTiketuAZaznamuDoStatusu()
    End Sub

    Private Sub ContexMenuZaznam_Vyhra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContexMenuZaznam_Vyhra.Click
        ' Marks the current record as won and not lost. The record is saved before tiketvypocet
        ' because tiketvypocet reads the records back from the database, not from the grid.
        _binVyhra.Text = True
        _binProhra.Text = False
        zaznamUpdate()
        tiketvypocet()
        nacteniPoctuTiketu()
        nacteniSouctu()
    End Sub
    Private Sub ContexMenuZaznam_Prohra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContexMenuZaznam_Prohra.Click
        _binVyhra.Text = False
        _binProhra.Text = True
        zaznamUpdate()
        tiketvypocet()
        nacteniPoctuTiketu()
        nacteniSouctu()
    End Sub
    Private Sub ContexMenuZaznam_ZatimSeHraje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContexMenuZaznam_ZatimSeHraje.Click
        ' Clears both flags on the record and Dohráno on the ticket; tiketvypocet then sets
        ' Dohráno and Zisk again from all of the ticket's records.
        _binVyhra.Text = False
        _binProhra.Text = False
        _binDohrano.Text = False
        zaznamUpdate()
        tiketvypocet()
        nacteniPoctuTiketu()
        nacteniSouctu()
    End Sub
    '********************** TOOL STRIP NOVY TIKET A NOVÝ ZÁZNAM A NASTAVENI KONEC *********************

    '****************************************NAČTENÍ TIKETU SE ZÁZNAMY*****************************
    Public Sub nacteniTiketuSFiltrem() 'načtení dat z MS ACCESS v tabulce tikety podle filtru
        ' filtr.popis is passed as the query parameter, so the ticket grid only ever holds the
        ' filtered tickets.
        TabTiketTableAdapter.Fill(DataSetEvidenceTiketu.tabTiket, filtr.popis) 'načte tikety podle filtru do tabulky tabTiket
    End Sub
    '****************************************NAČTENÍ TIKETU SE ZÁZNAMY KONEC***********************

    '***********************************START APLIKACE*********************************************
    Private Sub FormHlavni_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ad.PosledniSPusteniDnesniDatum()
    End Sub

    Private Sub FormHlavni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The relation name ties the record source to the ticket source, so the record grid
        ' follows the current ticket; this is set up before any table is filled.
        NavazatNaRelaci(TabTiketZaznamBindingSource, "tabTikettabTiketZaznam", TabTiketZaznamDataGridView)
        UpravitPocitadla(ToolStripTiket_AktualniTiket, ToolStripZaznam_AktualniZaznam)
        '----***KONTROLA AKTUALIZACE*****
        ad.VerzeJakaMaByt = "0.90"
        ad.SouborSVerzi = "C:\verzeEv.txt"
        ad.souborNaWWW = "http://www.tikety.example/verzeEv.txt"
        ad.zjistiAktualizaci()
        '----***KONECKONTROLY AKTUALIZACE*****
        ad.start()

        ' The filter is reset before the first fill, so each start shows tickets under the default
        ' filter values.
        filtr.vymazDoPuvodnichHodnot() 'nastavení filtru na původní hodnoty

        'NAČTENÍ DAT Z ACCESS A PŘIPOJENÍ SE K DB**********
        nacteniTiketuSFiltrem() 'načte tikety a záznamy
        ' Tickets are filled before records so each record row can find its parent ticket when
        ' loaded.
        TabTiketZaznamTableAdapter.Fill(DataSetEvidenceTiketu.tabTiketZaznam)
        nacteniPoctuTiketu() 'načte počty tiketů a celkový počet záznamu
        nacteniSouctu() ' načte vypočítané součty
        nacteniPoctuTiketuAZaznamuDoStatusu()

        'převzetí hodnot tiketu po namapoání na sql a následné vložení do vypočítání tiketu 
        Controls.Add(_binIDTiketu)
        ' Added to the form so they get its binding context and follow the same current rows as
        ' the grids; without a parent the bindings would not track the current row.
        Controls.Add(_binCelkovyKurz)
        Controls.Add(_binZisk)
        Controls.Add(_binMoznaVyhra)
        Controls.Add(_binVklad)
        Controls.Add(_binVyhra)
        Controls.Add(_binProhra)
        Controls.Add(_binDohrano)

        ' Bindings are created only after the fills, so they attach to loaded rows; the True
        ' argument turns on formatting for the number-to-text conversion.
        _binIDTiketu.DataBindings.Add(New Binding("Text", TabTiketBindingSource, "ID", True))
        _binCelkovyKurz.DataBindings.Add(New Binding("Text", TabTiketBindingSource, "Celkový kurz", True))
        _binZisk.DataBindings.Add(New Binding("Text", TabTiketBindingSource, "Zisk", True))
        _binMoznaVyhra.DataBindings.Add(New Binding("Text", TabTiketBindingSource, "Možná výhra", True))
        _binVklad.DataBindings.Add(New Binding("Text", TabTiketBindingSource, "Vklad", True))

        _binVyhra.DataBindings.Add(New Binding("Text", TabTiketZaznamBindingSource, "Výhra", True))
        _binProhra.DataBindings.Add(New Binding("Text", TabTiketZaznamBindingSource, "Prohra", True))
        _binDohrano.DataBindings.Add(New Binding("Text", TabTiketBindingSource, "Dohráno", True))
        ZapisovatHned(Me)

        'vypnutí podle nastavení
        DataGridViewCheckBoxColumn1.Visible = My.Settings.Tiket_SloupecDO
        DataGridViewTextBoxColumn8.Visible = My.Settings.Tiket_SloupecSerie
        DataGridViewCheckBoxColumn2.Visible = My.Settings.Tiket_SloupecMP
        DataGridViewTiket_Sazkovka.Visible = My.Settings.Tiket_SloupecSazkovka
        DataGridViewTiket_Sberna.Visible = My.Settings.Tiket_SloupecSberna
        DataGridViewTiket_Typ.Visible = My.Settings.Tiket_SloupecTyp
        DataGridViewTiket_Poznamka.Visible = My.Settings.Tiket_SloupecPoznamka

        ' The update prompt is shown only after the data and grids are ready, and the web page
        ' opens only if the user answers Yes.
        If ad.aktualizaceJe = True Then
            If MsgBox("Přejít na stránku www.tikety.example," & vbCrLf & "kde je k dispozici nová verze 0.90", MsgBoxStyle.YesNo, "Nová verze") = MsgBoxResult.Yes Then
                Aktualizace1.otevritStranku("http://tikety.example") 'pak se otevře web
            End If
        End If

    End Sub
    '***********************************START APLIKACE KONEC ****************************************

    '************************************POČTY TIKETU A ZÁZNAMU V SB **********************************
    Public Sub nacteniPoctuTiketuAZaznamuDoStatusu()
        ' Both counts come from scalar queries with no filter argument, so the "tickets/records"
        ' status text is independent of the grid's filter, unlike nacteniPoctuTiketu.
        Dim pocetTiketu As Integer = TabTiketTableAdapter.ScalarPocetTiketu
        Dim pocetZaznamu As Integer = TabTiketZaznamTableAdapter.ScalarPocetZaznamu
        ToolStripStatus_PocetZaznamu.Text = pocetTiketu & "/" & pocetZaznamu

    End Sub
    Public Sub nacteniPoctuTiketu() 'načtení do statusu celkový počet a aktuální počet tikets/record
        ' Position is zero-based, so 1 is added; with no rows Position is -1 and the counter shows
        ' 0.
        ToolStripTiket_AktualniTiket.Text = TabTiketBindingSource.Position + 1
        ToolStripTiket_SoucetTiketu.Text = "z " & TabTiketBindingSource.Count
        ToolStripZaznam_AktualniZaznam.Text = TabTiketZaznamBindingSource.Position + 1
        ToolStripZaznam_SoucetZaznamu.Text = "z " & TabTiketZaznamBindingSource.Count
    End Sub
    Public Sub nacteniSouctu()
        ' Zisk summed over the tickets by one scalar query; stake sums come only from tickets
        ' whose stake is not zero.
        Dim souctZiskTiketu As Double = TabTiketTableAdapter.ScalarSoucetZisk 'součet zisků všech tiketů
        Dim vkladTiketu As Double
        Try 'součet vkladů, pokud se nedá načíst, počítá se s 1
            vkladTiketu = TabTiketTableAdapter.ScalarSoucetVkladuKtereNejsouNula
        Catch ex As Exception
            ' If the stake sum can't be read, 1 is used, so the percentage below shows the profit
            ' relative to 1.
            vkladTiketu = 1
        End Try
        '***NAČTENÍ SOUČTU DO STATUSTRIP******
        ToolStripTiket_Soucet.Text = FormatNumber(souctZiskTiketu, 2)
        If souctZiskTiketu >= 0 Then
            ToolStripTiket_Soucet.BackColor = Color.PaleGreen
        Else
            ToolStripTiket_Soucet.BackColor = Color.Red
        End If
        ' Return on total stake, e.g. stakes 500 and profit 50 give (500 + 50) / 500 * 100 - 100 =
        ' 10 %; a loss of 100 gives -20 % and a red background.
        Dim souctTiketuVProcentech As Double = (vkladTiketu + souctZiskTiketu) / vkladTiketu * 100 - 100
        ToolStripSoucetVProcentech.Text = FormatNumber(souctTiketuVProcentech, 2) & "%"
        If souctTiketuVProcentech >= 0 Then
            ToolStripSoucetVProcentech.BackColor = Color.PaleGreen
        Else
            ToolStripSoucetVProcentech.BackColor = Color.Red
        End If

    End Sub
    '************************************POČTY TIKETU A ZÁZNAMU V SB KONEC *****************************
    '*********************************************VÝPOČET TIKETU ZÁZNAMU******************************
    Public Sub tiketvypocet()
        'vypočet celkového kurzu
        Dim vypocetCelkovyKurz As Double = 0
        ' The ticket's records are read from the database by the ID in _binIDTiketu, so unsaved
        ' edits in the record grid are not included.
        Dim tabulkaZaznamu As DataTable = TabTiketZaznamTableAdapter.GetSortaceDleIDTiketu(_binIDTiketu.Text)
        For Each radka As DataRow In tabulkaZaznamu.Rows
            ' Combined odds are the product of all record odds, e.g. 1.5 and 2.0 give 3.0; a
            ' running value of 0 means "nothing multiplied yet", and with no records it stays 0.
            If vypocetCelkovyKurz = 0 Then
                vypocetCelkovyKurz = radka.Item("Kurz")
            Else
                vypocetCelkovyKurz = vypocetCelkovyKurz * radka.Item("Kurz")
            End If
        Next

        _binCelkovyKurz.Text = vypocetCelkovyKurz
        ' Possible win is net of stake, e.g. odds 3.0 and stake 100 give (3.0 - 1) * 100 = 200;
        ' with no records this is -stake.
        _binMoznaVyhra.Text = (vypocetCelkovyKurz - 1) * _binVklad.Text

        ' Records are read in query order. A loss ends the scan with Zisk equal to minus the
        ' stake. A still-open record met before any loss ends it with Zisk 0 and not finished. If
        ' every record is won, Zisk becomes the possible win and the ticket is finished. With no
        ' records the loop never runs, so Zisk and Dohráno keep their bound values.
        For Each radka As DataRow In tabulkaZaznamu.Rows
            If radka.Item("Prohra") = False And radka.Item("Výhra") = False Then
                _binZisk.Text = "0"
                _binDohrano.Text = False
                Exit For
            End If
            If radka.Item("Prohra") = False Then
                _binZisk.Text = _binMoznaVyhra.Text
                _binDohrano.Text = True
            Else
                ' Stake minus twice the stake is the negative stake, e.g. 100 - 200 = -100.
                _binZisk.Text = _binVklad.Text - (2 * _binVklad.Text)
                _binDohrano.Text = True
                Exit For
            End If
        Next
        ' The values written to the hidden controls only reach the database once TiketUpdate
        ' commits and saves the ticket row.
        TiketUpdate()
    End Sub
    Public Sub TiketUpdate()
        ' EndEdit commits the pending edit of the current row into the DataTable; without it
        ' Update would not see the changed row.
        TabTiketBindingSource.EndEdit()
        TabTiketTableAdapter.Update(DataSetEvidenceTiketu.tabTiket)
    End Sub
    Public Sub zaznamUpdate()
        TabTiketZaznamBindingSource.EndEdit()
        TabTiketZaznamTableAdapter.Update(DataSetEvidenceTiketu.tabTiketZaznam)
    End Sub
    '***************************************VÝPOČET TIKETU ZÁZNAMU KONEC**************************************

    '*******************************ON CLICK DOTAZENÍ ČISLEM TIKETU*******************************
    Private Sub TabTiketDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabTiketDataGridView.Click
        ' Clicking a grid row changes Position without the navigation buttons, so the counters are
        ' refreshed here too.
        nacteniPoctuTiketu()
    End Sub
    Private Sub TabTiketZaznamDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabTiketZaznamDataGridView.Click
        nacteniPoctuTiketu()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click 'Filtr
        FormFiltr.ShowDialog()
        ' The filter dialog is not disposed, and the tickets are reloaded under whatever filter it
        ' left in filtr.
        nacteniTiketuSFiltrem()
    End Sub

    Private Sub ToolStrip_Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_Report.Click
        FormReport.ShowDialog()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click 'Konec
        Me.Close()
    End Sub

    Private Sub ToolStrip_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_About.Click
        FormSplashScreen.ShowDialog()
    End Sub
End Class
