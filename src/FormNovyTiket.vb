''' <summary>
''' Collects the details of a new ticket and stores it as a row through the main form's ticket table
''' adapter. On load, the form fills the lookup tables that back its combo boxes and prefills the
''' description from a saved setting. The OK button inserts the ticket from the current selections
''' and closes the form. The edit buttons open the series or betting-office editors modally, then
''' refill the matching lookup tables so the combo boxes show any changes made there.
''' </summary>
Public Class FormNovyTiket

    Private Sub FormNovyTiket_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NavazatNaRelaci(Me.TabSazkovaKancelartabSazkovaKancelarSbernaBindingSource, "tabSazkovaKancelartabSazkovaKancelarSberna")
        UkazovatAktualniRadek(Me.ComboBox_Serie, Me.ComboBox_SazkovaKancelar, Me.ComboBox_Sberna, Me.ComboBox_TypSazky)
        Me.TabSazkovaKancelarTableAdapter.FillSortaceDoNovyTiket(Me.DataSetEvidenceTiketu.tabSazkovaKancelar)
        Me.TabSazkovaKancelarSbernaTableAdapter.FillSortaceDoNovyTiket(Me.DataSetEvidenceTiketu.tabSazkovaKancelarSberna)
        Me.TabSerieTableAdapter.FillSortaceDoNovyTiket(Me.DataSetEvidenceTiketu.tabSerie)
        Me.TabTypSazkyTableAdapter.FillSortaceDoNovyTiket(Me.DataSetEvidenceTiketu.tabTypSazky)
        ' The description starts from the stored user setting, and the user can overwrite it
        ' before saving.
        TextBox_Popis.Text = My.Settings.NastaveniPopis
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The date is passed as today's date converted to text. The stake comes from the numeric
        ' box, and the four foreign keys come from the combo boxes' SelectedValue. The remaining
        ' numeric fields start at 0, and both flags start at False.
        FormHlavni.TabTiketTableAdapter.Insert(Now.Date.ToString, TextBox_Popis.Text, 0, NumericUpDown_Vklad.Value, 0, 0, False, CheckBox_MP.Checked, Me.ComboBox_Serie.SelectedValue, Me.ComboBox_SazkovaKancelar.SelectedValue, Me.ComboBox_Sberna.SelectedValue, Me.ComboBox_TypSazky.SelectedValue, False, TextBox_Poznámka.Text)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button3.Click
        FormEditSerie.ShowDialog()
        ' Refilling after the modal editor closes makes the series combo box reflect rows that
        ' were added or changed there.
        Me.TabSerieTableAdapter.FillSortaceDoNovyTiket(Me.DataSetEvidenceTiketu.tabSerie)
        ' Disposing the default instance means the next click builds a fresh editor form.
        FormEditSerie.Dispose()
    End Sub

    Private Sub Button_EditaceSazkovky_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EditaceSazkovky.Click
        FormEditaceSazkovky.ShowDialog()
        Me.TabSazkovaKancelarTableAdapter.FillSortaceDoNovyTiket(Me.DataSetEvidenceTiketu.tabSazkovaKancelar)
        Me.TabSazkovaKancelarSbernaTableAdapter.FillSortaceDoNovyTiket(Me.DataSetEvidenceTiketu.tabSazkovaKancelarSberna)
        FormEditaceSazkovky.Dispose()
    End Sub

    Private Sub Button_EditaceSberna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EditaceSberna.Click
        FormEditaceSazkovky.ShowDialog()
        ' Both the office table and its collection-point table are reloaded, because the
        ' collection-point list depends on the selected office.
        Me.TabSazkovaKancelarTableAdapter.FillSortaceDoNovyTiket(Me.DataSetEvidenceTiketu.tabSazkovaKancelar)
        Me.TabSazkovaKancelarSbernaTableAdapter.FillSortaceDoNovyTiket(Me.DataSetEvidenceTiketu.tabSazkovaKancelarSberna)
        FormEditaceSazkovky.Dispose()
    End Sub

End Class
