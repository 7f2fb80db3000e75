''' <summary>
''' A detail BindingSource of the designer has its master BindingSource as DataSource and their
''' relation as DataMember. Mono's BindingSource drops such a DataMember and follows no relation,
''' so this keeps the detail on the child rows of the master's current row, as .NET does; a row
''' added through the detail gets its parent's key.
''' </summary>
Module Relace
    Public Sub NavazatNaRelaci(ByVal detail As BindingSource, ByVal nazevRelace As String)
        Dim master As BindingSource = detail.DataSource
        Dim relace As DataRelation = CType(master.List, DataView).Table.DataSet.Relations(nazevRelace)
        Dim obnovit As EventHandler = Sub(sender, e)
                                          If master.Count = 0 Then
                                              detail.DataSource = New DataView(relace.ChildTable, "1 = 0", "", DataViewRowState.CurrentRows)
                                          Else
                                              detail.DataSource = CType(master.Current, DataRowView).CreateChildView(relace)
                                          End If
                                      End Sub
        detail.DataMember = ""
        obnovit(master, EventArgs.Empty)
        AddHandler master.CurrentChanged, obnovit
    End Sub
End Module
