''' <summary>
''' Edits the rows of tabSazkovaKancelar and the related rows of tabSazkovaKancelarSberna in
''' DataSetEvidenceTiketu, each through its own BindingSource, toolbar buttons and table adapter.
''' Load links the Sberna source to the relation and then fills both tables. Closing commits pending
''' edits and hands the save of both tables to Ulozeno.
''' </summary>
Public Class FormEditaceSazkovky

    Private Sub FormEditaceSazkovky_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Validate and EndEdit push values still being edited in controls and binding sources into
        ' the rows, so the adapter updates below see them.
        Me.Validate()
        Me.TabSazkovaKancelarBindingSource.EndEdit()
        Me.TabSazkovaKancelarSbernaBindingSource.EndEdit()

        ' Ulozeno gets the closing arguments and a callback that updates tabSazkovaKancelar before
        ' tabSazkovaKancelarSberna. When it returns False, the handler stops here.
        If Not Ulozeno(e, Sub()
                              Me.TabSazkovaKancelarTableAdapter.Update(Me.DataSetEvidenceTiketu.tabSazkovaKancelar)
                              Me.TabSazkovaKancelarSbernaTableAdapter.Update(Me.DataSetEvidenceTiketu.tabSazkovaKancelarSberna)
                          End Sub) Then Return
        Me.Close()

    End Sub

    Private Sub FormEditaceSazkovky_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ZapisovatHned(Me)
        ' This runs before the fills and names the relation that links the Sberna source to the
        ' current tabSazkovaKancelar row.
        NavazatNaRelaci(Me.TabSazkovaKancelarSbernaBindingSource, "tabSazkovaKancelartabSazkovaKancelarSberna", Me.DataGridView1)
        ' The tabSazkovaKancelar table is filled before the related tabSazkovaKancelarSberna
        ' table.
        Me.TabSazkovaKancelarTableAdapter.Fill(Me.DataSetEvidenceTiketu.tabSazkovaKancelar)
        Me.TabSazkovaKancelarSbernaTableAdapter.Fill(Me.DataSetEvidenceTiketu.tabSazkovaKancelarSberna)

    End Sub

    Private Sub ToolStripButton_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Delete.Click
        ' The Count check skips removal on an empty list, where Position is -1 and RemoveAt would
        ' throw.
        If Me.TabSazkovaKancelarBindingSource.Count > 0 Then Me.TabSazkovaKancelarBindingSource.RemoveAt(Me.TabSazkovaKancelarBindingSource.Position)
    End Sub

    Private Sub ToolStripButton_Novy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_Novy.Click
        NovyRadek(Me.TabSazkovaKancelarBindingSource)
    End Sub

    Private Sub ToolStripSberna_Novy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSberna_Novy.Click
        NovyRadek(Me.TabSazkovaKancelarSbernaBindingSource)
    End Sub

    Private Sub ToolStripSberna_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSberna_Delete.Click
        ' This uses the same empty-list guard as the tabSazkovaKancelar delete button.
        If Me.TabSazkovaKancelarSbernaBindingSource.Count > 0 Then Me.TabSazkovaKancelarSbernaBindingSource.RemoveAt(Me.TabSazkovaKancelarSbernaBindingSource.Position)
    End Sub

End Class
