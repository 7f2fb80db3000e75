''' <summary>
''' Edits three linked tables of DataSetEvidenceTiketu (tabHra, tabHraStát, tabHraStátLiga), each
''' shown through its own BindingSource and TableAdapter. On load, the two child sources are tied to
''' the named relations and their grids, then all three tables are filled. Toolstrip buttons add or
''' delete a row at each level. Nothing is written to the database until ulozit runs, and closing
''' the form hands ulozit to Ulozeno.
''' </summary>
Public Class FormEditaceHra

    Private Sub FormEditaceHra_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Validate pushes the focused control's pending value into its binding, so that value is
        ' included in any save.
        Me.Validate()
        If Not Ulozeno(e, AddressOf ulozit) Then Return
        Me.Close()
    End Sub
    Public Sub ulozit()

        ' EndEdit commits the row still being edited into its DataTable; otherwise Update below
        ' would not see that edit.
        Me.TabHraBindingSource.EndEdit()
        Me.TabHraStátBindingSource.EndEdit()
        Me.TabHraStátLigaBindingSource.EndEdit()

        ' Tables are written parent first, so new parent rows exist before the child rows that
        ' refer to them are inserted.
        Me.TabHraTableAdapter.Update(Me.DataSetEvidenceTiketu.tabHra)
        Me.TabHraStátTableAdapter.Update(Me.DataSetEvidenceTiketu.tabHraStát)
        Me.TabHraStátLigaTableAdapter.Update(Me.DataSetEvidenceTiketu.tabHraStátLiga)
    End Sub
    Private Sub FormEditaceHra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ZapisovatHned(Me)
        ' The relation links are set up before the Fill calls, and tabHra is filled before its
        ' child tables.
        NavazatNaRelaci(Me.TabHraStátBindingSource, "tabHratabHraStát", Me.DataGridView1)
        NavazatNaRelaci(Me.TabHraStátLigaBindingSource, "tabHraStáttabHraStátLiga", Me.DataGridView2)
        Me.TabHraTableAdapter.Fill(Me.DataSetEvidenceTiketu.tabHra)
        Me.TabHraStátTableAdapter.Fill(Me.DataSetEvidenceTiketu.tabHraStát)
        Me.TabHraStátLigaTableAdapter.Fill(Me.DataSetEvidenceTiketu.tabHraStátLiga)

    End Sub
    Private Sub ToolStripSoutez_Novy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSoutez_Novy.Click
        NovyRadek(Me.TabHraBindingSource)
    End Sub

    Private Sub ToolStripStat_Novy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStat_Novy.Click
        NovyRadek(Me.TabHraStátBindingSource)

    End Sub

    Private Sub ToolStripLiga_Novy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLiga_Novy.Click
        NovyRadek(Me.TabHraStátLigaBindingSource)

    End Sub

    Private Sub ToolStripSoutez_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSoutez_Delete.Click
        ' With an empty source Position is -1, and RemoveAt(-1) would throw, so deletion needs at
        ' least one row.
        If Me.TabHraBindingSource.Count > 0 Then
            ' The removal stays in the DataSet only until ulozit calls Update.
            Me.TabHraBindingSource.RemoveAt(Me.TabHraBindingSource.Position)
        End If
    End Sub

    Private Sub ToolStripStat_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStat_Delete.Click
        If Me.TabHraStátBindingSource.Count > 0 Then
            Me.TabHraStátBindingSource.RemoveAt(Me.TabHraStátBindingSource.Position)
        End If

    End Sub

    Private Sub ToolStripLiga_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLiga_Delete.Click
        If Me.TabHraStátLigaBindingSource.Count > 0 Then
            Me.TabHraStátLigaBindingSource.RemoveAt(Me.TabHraStátLigaBindingSource.Position)
        End If

    End Sub
End Class
