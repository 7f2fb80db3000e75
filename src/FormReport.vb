''' <summary>
''' On load, fills tabTiket using the shared filtr.popis, then refreshes the viewer so the report
''' shows that data.
''' </summary>
Public Class FormReport

    Private Sub FormReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tabTiketTableAdapter.Fill(Me.DataSetEvidenceTiketu.tabTiket, filtr.popis)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
