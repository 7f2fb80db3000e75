''' <summary>
''' Fills the dataset's series table on load and writes committed ticket-table edits back through
''' the table adapter on save.
''' </summary>
Public Class Form2

    Private Sub TabTiketBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        ' Ending the edit first commits the current row, so Update sends its changes.
        Me.TabTiketBindingSource.EndEdit()
        Me.TabTiketTableAdapter.Update(Me.DataSetEvidenceTiketu.tabTiket)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TabSerieTableAdapter.Fill(Me.DataSetEvidenceTiketu.tabSerie)

    End Sub
End Class
