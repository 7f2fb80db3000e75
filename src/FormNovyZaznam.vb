Public Class FormNovyZaznam

    Private Sub FormNovyZaznam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The country list is bound through the game relation and the league list through the
        ' country relation, so each shows only the rows of the item selected above it.
        NavazatNaRelaci(Me.TabHratabHraStátBindingSource, "tabHratabHraStát")
        NavazatNaRelaci(Me.TabHraStáttabHraStátLigaBindingSource, "tabHraStáttabHraStátLiga")
        UkazovatAktualniRadek(Me.ComboBox_Tip, Me.ComboBox_Hra, Me.ComboBox_Zeme, Me.ComboBox_Liga)
        ' Mono's NumericUpDown takes the first key typed into the round's box, still showing the
        ' text it started with, for a change of its own, and keeps 0; setting its value away and
        ' back ends that.
        Me.NumericUpDown_Kolo.Value = 1
        Me.NumericUpDown_Kolo.Value = 0
        Me.TabTipTableAdapter.FillSortaceDoNovyZaznam(Me.DataSetEvidenceTiketu.tabTip)
        Me.TabHraTableAdapter.FillSortaceDoNovyZaznam(Me.DataSetEvidenceTiketu.tabHra)
        Me.TabHraStátTableAdapter.FillSortaceDoNovyZaznam(Me.DataSetEvidenceTiketu.tabHraStát)
        Me.TabHraStátLigaTableAdapter.FillSortaceDoNovyZaznam(Me.DataSetEvidenceTiketu.tabHraStátLiga)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The value members equal the display members, so the shown texts are stored. The odds are
        ' converted from Decimal to Double and lie between 1 and 1000.
        FormHlavni.TabTiketZaznamTableAdapter.Insert(FormHlavni._binIDTiketu.Text, DateTimePicker_Datum.Value.Date, TextBox_Domaci.Text, TextBox_Hoste.Text, TextBox_Skore.Text, Me.ComboBox_Tip.SelectedValue, NumericUpDown_Kurz.Value, Me.ComboBox_Hra.SelectedValue, Me.ComboBox_Zeme.SelectedValue, Me.ComboBox_Liga.SelectedValue, CShort(NumericUpDown_Kolo.Value), False, False, TextBox_Poznámka.Text)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Countries and leagues are edited in the same editor as games, so all three lists reload.
    ''' </summary>
    Private Sub Button_EditaceHra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EditaceHra.Click
        FormEditaceHra.ShowDialog()
        Me.TabHraTableAdapter.FillSortaceDoNovyZaznam(Me.DataSetEvidenceTiketu.tabHra)
        Me.TabHraStátTableAdapter.FillSortaceDoNovyZaznam(Me.DataSetEvidenceTiketu.tabHraStát)
        Me.TabHraStátLigaTableAdapter.FillSortaceDoNovyZaznam(Me.DataSetEvidenceTiketu.tabHraStátLiga)
        FormEditaceHra.Dispose()
    End Sub

    Private Sub Button_EditaceTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EditaceTip.Click
        FormTip.ShowDialog()
        Me.TabTipTableAdapter.FillSortaceDoNovyZaznam(Me.DataSetEvidenceTiketu.tabTip)
        FormTip.Dispose()
    End Sub

End Class
