''' <summary>
''' Edits the tabTip table of DataSetEvidenceTiketu through TabTipBindingSource, which the grid and
''' toolstrip buttons share. On load the table adapter fills the table and the record counter is
''' shown. Every add, delete, move and grid click ends by refreshing the counter with
''' nacteniPoctuzaznamu. On closing, pending edits are validated and committed to the dataset, then
''' the adapter's Update is passed to Ulozeno.
''' </summary>
Public Class FormTip

    Private Sub FormTip_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Validate()                       'Pokud není ukončena editace
        Me.TabTipBindingSource.EndEdit()    'Potvrdí data v datasetu
        ' When Ulozeno returns False the handler returns without calling Close.
        If Not Ulozeno(e, Sub() Me.TabTipTableAdapter.Update(Me.DataSetEvidenceTiketu.tabTip)) Then Return 'Uloží data do Databáze
        Me.Close()
    End Sub
    Public Sub nacteniPoctuzaznamu()
        'Načte do toolstripu poctu záznamů a aktuální pozici v gridu
        Me.ToolStripZaznam_Aktualni.Text = TabTipBindingSource.Position + 1
        Me.ToolStripZaznam_Soucet.Text = "z " & TabTipBindingSource.Count()
    End Sub
    Private Sub FormTip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ZapisovatHned(Me)
        UpravitPocitadla(Me.ToolStripZaznam_Aktualni)
        Me.TabTipTableAdapter.Fill(Me.DataSetEvidenceTiketu.tabTip)
        ' Runs after Fill so the counter reflects the loaded rows.
        nacteniPoctuzaznamu()

    End Sub
    Private Sub ToolStripButton_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Delete.Click
        ' Guards RemoveAt, which would fail on the -1 position of an empty list.
        If TabTipBindingSource.Count > 0 Then
            TabTipBindingSource.RemoveAt(TabTipBindingSource.Position)
            nacteniPoctuzaznamu()
        End If
    End Sub

    Private Sub ToolStripButton_Novy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Novy.Click
        NovyRadek(TabTipBindingSource)
        nacteniPoctuzaznamu()
    End Sub

    Private Sub ToolStripZaznam_MoveFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_MoveFirst.Click
        TabTipBindingSource.MoveFirst()
        nacteniPoctuzaznamu()
    End Sub

    Private Sub ToolStripZaznam_MovePrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_MovePrevious.Click
        TabTipBindingSource.MovePrevious()
        nacteniPoctuzaznamu()
    End Sub

    Private Sub ToolStripZaznam_DalsiZaznam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_DalsiZaznam.Click
        TabTipBindingSource.MoveNext()
        nacteniPoctuzaznamu()
    End Sub

    Private Sub ToolStripZaznam_MoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripZaznam_MoveLast.Click
        TabTipBindingSource.MoveLast()
        nacteniPoctuzaznamu()
    End Sub
    Private Sub TabTipDataGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabTipDataGridView.Click
        ' A grid click can change the current row, so the counter is refreshed.
        nacteniPoctuzaznamu()

    End Sub
End Class
