''' <summary>
''' Loads display settings into the dialog's controls when it opens and writes them back when the
''' user saves. The description text is stored as a setting only. Each checkbox does two things: it
''' sets whether one ticket column is shown, and it immediately shows or hides that column on the
''' main form's grid. Closing without saving leaves the settings unchanged.
''' </summary>
Public Class FormNastaveni

    Private Sub FormNastaveni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each control is filled from its stored setting, so the dialog opens with the last saved
        ' choices.
        TextBox_Popis.Text = My.Settings.NastaveniPopis
        CheckBoxTiket_DO.Checked = My.Settings.Tiket_SloupecDO
        CheckBoxTiket_Serie.Checked = My.Settings.Tiket_SloupecSerie
        CheckBoxTiket_MP.Checked = My.Settings.Tiket_SloupecMP
        CheckBoxTiket_Sazkovka.Checked = My.Settings.Tiket_SloupecSazkovka
        CheckBoxTiket_Sberna.Checked = My.Settings.Tiket_SloupecSberna
        CheckBoxTiket_Typ.Checked = My.Settings.Tiket_SloupecTyp
        CheckBoxTiket_Poznamka.Checked = My.Settings.Tiket_SloupecPoznamka
    End Sub

    Private Sub Button_Ulozit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Ulozit.Click
        My.Settings.NastaveniPopis = TextBox_Popis.Text

        My.Settings.Tiket_SloupecDO = CheckBoxTiket_DO.Checked
        ' The setting is written first, then the matching column on FormHlavni's default instance
        ' is shown or hidden at once, so the grid changes without reopening the main form.
        FormHlavni.DataGridViewCheckBoxColumn1.Visible = CheckBoxTiket_DO.Checked

        My.Settings.Tiket_SloupecSerie = CheckBoxTiket_Serie.Checked
        FormHlavni.DataGridViewTextBoxColumn8.Visible = My.Settings.Tiket_SloupecSerie

        My.Settings.Tiket_SloupecMP = CheckBoxTiket_MP.Checked
        FormHlavni.DataGridViewCheckBoxColumn2.Visible = My.Settings.Tiket_SloupecMP

        My.Settings.Tiket_SloupecSazkovka = CheckBoxTiket_Sazkovka.Checked
        FormHlavni.DataGridViewTiket_Sazkovka.Visible = My.Settings.Tiket_SloupecSazkovka

        My.Settings.Tiket_SloupecSberna = CheckBoxTiket_Sberna.Checked
        FormHlavni.DataGridViewTiket_Sberna.Visible = My.Settings.Tiket_SloupecSberna

        My.Settings.Tiket_SloupecTyp = CheckBoxTiket_Typ.Checked
        FormHlavni.DataGridViewTiket_Typ.Visible = My.Settings.Tiket_SloupecTyp

        My.Settings.Tiket_SloupecPoznamka = CheckBoxTiket_Poznamka.Checked
        FormHlavni.DataGridViewTiket_Poznamka.Visible = My.Settings.Tiket_SloupecPoznamka

        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without writing anything back, so edits are discarded and the next Load rereads the
    ''' stored values.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
