''' <summary>
''' A detail BindingSource of the designer has its master BindingSource as DataSource and their
''' relation as DataMember. Mono's BindingSource drops such a DataMember and follows no relation,
''' so this keeps the detail on the child rows of the master's current row, as .NET does; a row
''' added through the detail gets its parent's key.
''' </summary>
Module Relace
    Public Sub NavazatNaRelaci(ByVal detail As BindingSource, ByVal nazevRelace As String, Optional ByVal mrizka As DataGridView = Nothing)
        Dim master As BindingSource = detail.DataSource
        Dim relace As DataRelation = CType(master.List, DataView).Table.DataSet.Relations(nazevRelace)
        Dim obnovit As EventHandler = Sub(sender, e)
                                          ' A row added to the detail is kept before it shows other rows, and a
                                          ' row added to the master is kept so that its children get its key.
                                          detail.EndEdit()
                                          master.EndEdit()
                                          ' Mono's DataGridView keeps the old position for the new rows.
                                          detail.Position = 0
                                          ' Mono's BindingSource puts its own empty Filter on a list it is given,
                                          ' so the view has no rows by their state, not by a filter.
                                          If master.Count = 0 Then
                                              detail.DataSource = New DataView(relace.ChildTable, "", "", DataViewRowState.None)
                                          Else
                                              detail.DataSource = CType(master.Current, DataRowView).CreateChildView(relace)
                                          End If
                                      End Sub
        detail.DataMember = ""
        obnovit(master, EventArgs.Empty)
        ' Mono's DataGridView matches its columns to the properties of its list only when it is bound,
        ' and it was bound while the detail still showed the master's properties.
        If mrizka IsNot Nothing Then
            mrizka.DataSource = Nothing
            mrizka.DataSource = detail
        End If
        AddHandler master.CurrentChanged, obnovit
        ' Mono moves no position when the first row is added or the rows are loaded. A new list of
        ' the master is announced by its properties first, while its position is still the old one.
        AddHandler master.ListChanged, Sub(sender, e)
                                           If e.ListChangedType < ComponentModel.ListChangedType.ItemChanged Then obnovit(sender, e)
                                       End Sub
    End Sub

    ''' <summary>
    ''' Mono's CurrencyManager takes no value from the bound fields when an edit ends or the
    ''' position moves, as .NET's does, so the fields of the form write each change at once.
    ''' Mono's Binding leaves the last value in a field whose source has no rows; the field
    ''' shows nothing then, as on .NET.
    ''' </summary>
    Public Sub ZapisovatHned(ByVal prvek As Control)
        For Each vazba As Binding In prvek.DataBindings
            vazba.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            Dim zdroj As BindingSource = TryCast(vazba.DataSource, BindingSource)
            If zdroj IsNot Nothing Then AddHandler zdroj.ListChanged, Sub(sender, e) If zdroj.Count = 0 Then ComponentModel.TypeDescriptor.GetProperties(vazba.Control)(vazba.PropertyName).SetValue(vazba.Control, Nothing)
        Next
        For Each vnoreny As Control In prvek.Controls
            ZapisovatHned(vnoreny)
        Next
    End Sub

    ''' <summary>
    ''' Mono's ComboBox loses its selection whenever its list of two or more rows changes, so the
    ''' lists show the current row of their source again, as .NET's do.
    ''' </summary>
    Public Sub UkazovatAktualniRadek(ByVal ParamArray seznamy() As ComboBox)
        For Each seznam As ComboBox In seznamy
            Dim spravce As CurrencyManager = seznam.BindingContext(seznam.DataSource)
            AddHandler spravce.ItemChanged, Sub(sender, e) seznam.SelectedIndex = spravce.Position
        Next
    End Sub

    ''' <summary>
    ''' Adds a new row and makes it the current one, as .NET's AddNew does; Mono's AddNew leaves
    ''' the position where it was, so the bound fields would edit another row. The row goes into
    ''' its table at once: Mono reports no change of a row of a relation's view until then, so its
    ''' grid would not show what is typed. Mono announces the row again when it goes into the
    ''' table, so the grids of the source then read their rows anew.
    ''' </summary>
    Public Sub NovyRadek(ByVal zdroj As BindingSource)
        zdroj.Position = zdroj.IndexOf(zdroj.AddNew())
        zdroj.EndEdit()
        zdroj.ResetBindings(False)
    End Sub

    ''' <summary>
    ''' Mono's ToolStrip sizes a ToolStripTextBox and its box to the text it holds whenever it lays
    ''' them out, so a record counter that held no text then was 1 px wide. The designer's size, which
    ''' the item gives back once it no longer sizes itself, becomes the least size of the box.
    ''' Mono's finalizer of a ToolStripTextBox disposes its box too, which lays out the strip after
    ''' what that needs is gone; the exit leaves the counters to it, so they are not finalized.
    ''' </summary>
    Public Sub UpravitPocitadla(ByVal ParamArray pocitadla() As ToolStripTextBox)
        For Each pocitadlo As ToolStripTextBox In pocitadla
            pocitadlo.AutoSize = False
            pocitadlo.TextBox.MinimumSize = pocitadlo.Size
            GC.SuppressFinalize(pocitadlo)
        Next
    End Sub

    ''' <summary>
    ''' Saves an editor's rows as it closes. Where the database refuses a row, it says why and keeps
    ''' the editor open with its edits, so they can be corrected.
    ''' </summary>
    Public Function Ulozeno(ByVal zavreni As FormClosingEventArgs, ByVal ulozit As Action) As Boolean
        Try
            ulozit()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Chyba při ukládání")
            zavreni.Cancel = True
            Return False
        End Try
    End Function
End Module
