Public Class FormEditSerie

    Private Sub FormEditSerie_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Commits any edit still pending in the focused control, so a value the user typed but
        ' never left is saved.
        Me.Validate()                   'Vyrazí uživatele z textového poe
        ' Must follow Validate and come before Update. It commits the current row, including one
        ' made by AddNew, into the DataTable.
        Me.TabSerieBindingSource.EndEdit()
        ' This sends added, changed and deleted rows to the database in one call.
        If Not Ulozeno(e, Sub() Me.TabSerieTableAdapter.Update(Me.DataSetEvidenceTiketu.tabSerie)) Then Return
        Me.Close()
    End Sub

    Private Sub FormEditSerie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ZapisovatHned(Me)
        UpravitPocitadla(Me.ToolStripZaznam_Aktualni)
        Me.TabSerieTableAdapter.Fill(Me.DataSetEvidenceTiketu.tabSerie)
        '############################################# Naplnění TOOLSTRIP
        Me.nacteniPoctuzaznamu()
    End Sub

    Sub nacteniPoctuzaznamu()
        '############################################# Naplnění TOOLSTRIP
        Me.ToolStripZaznam_Aktualni.Text = TabSerieBindingSource.Position + 1         'Proměnná určuje aktuální pozici na záznamu 
        Me.ToolStripZaznam_Soucet.Text = "z " & TabSerieBindingSource.Count()     'Proměnná určuje počet celkové počet záznamů 
    End Sub

    Private Sub ToolStripButton_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Delete.Click
        'Smazání aktuálního záznamu v BindingSource
        If TabSerieBindingSource.Count > 0 Then
            ' The deletion reaches the database only when the form closes. The Count check avoids
            ' removing at position -1.
            TabSerieBindingSource.RemoveAt(Me.TabSerieBindingSource.Position)
            '############################################# Naplnění TOOLSTRIP
            Me.nacteniPoctuzaznamu()
        End If
    End Sub

    Private Sub ToolStripButton_Novy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Novy.Click
        'Přidá do tabSerie prázdné pole
        NovyRadek(TabSerieBindingSource)
        '############################################# Naplnění TOOLSTRIP
        Me.nacteniPoctuzaznamu()
    End Sub

    Private Sub ToolStripZaznam_MoveFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_MoveFirst.Click
        TabSerieBindingSource.MoveFirst()         'Přesun na 1. záznam v tabSerie
        '############################################# Naplnění TOOLSTRIP
        Me.nacteniPoctuzaznamu()
    End Sub

    Private Sub ToolStripZaznam_MovePrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_MovePrevious.Click
        TabSerieBindingSource.MovePrevious()       'Přesun na předchozí záznam v tabSerie
        '############################################# Naplnění TOOLSTRIP
        Me.nacteniPoctuzaznamu()
    End Sub

    Private Sub ToolStripZaznam_DalsiZaznam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_DalsiZaznam.Click
        TabSerieBindingSource.MoveNext()           'Přesun na následující záznam v tabSerie
        '############################################# Naplnění TOOLSTRIP
        Me.nacteniPoctuzaznamu()
    End Sub

    Private Sub ToolStripZaznam_MoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_MoveLast.Click
        TabSerieBindingSource.MoveLast()          'Přesun na poslední záznam v tabSerie
        '############################################# Naplnění TOOLSTRIP
        Me.nacteniPoctuzaznamu()
    End Sub

    ''' <summary>
    ''' Clicking a row moves Position without using the toolbar, so the counter is refreshed here
    ''' too.
    ''' </summary>
    Private Sub TabSerieDataGridView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabSerieDataGridView.Click
        Me.nacteniPoctuzaznamu()
    End Sub
End Class
