Public Class FormFiltr

    Private Sub Button_Filtr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Filtr.Click
        ' The pattern goes to SQL LIKE as typed; FormHlavni reloads the tickets after the dialog.
        filtr.popis = TextBox_Popis.Text
        filtr.vyplnPopis()
        Me.Close()
    End Sub

    Private Sub Button_ZrusitFiltr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ZrusitFiltr.Click
        filtr.vymazDoPuvodnichHodnot()
        Me.Close()
    End Sub
End Class
