Option Strict Off
Option Explicit On

Namespace DataSetEvidenceTiketuTableAdapters

    '''<summary>
    '''What every table adapter shares: the connection made from the setting, Fill and Update of
    '''one table and the helpers of the named queries. The insert, update and delete commands of
    '''Update come from a command builder; values always go in as parameters.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class TableAdapterZaklad
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Name of the database table that every statement of this adapter reads or writes. Each
        ''' subclass sets it once through the constructor; the name is placed inside brackets in the
        ''' SQL text, so names with spaces or accents work.
        ''' </summary>
        Private ReadOnly m_tabulka As String
        ''' <summary>
        ''' When True, Naplnit empties the DataTable before loading. When False, the query's rows
        ''' are added to those already loaded, and Fill merges rows that share a primary key.
        ''' </summary>
        Private m_clearBeforeFill As Boolean = True

        Protected Sub New(ByVal tabulka As String)
            m_tabulka = tabulka
        End Sub

        Public Property ClearBeforeFill() As Boolean
            Get
                Return m_clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                m_clearBeforeFill = value
            End Set
        End Property

        '''<summary>
        '''Opens the database named by the setting evidenceTiketuConnectionString. A new, empty
        '''database file first gets the schema evidenceTiketu.sql.
        '''</summary>
        Friend Shared Function Spojeni() As Global.Mono.Data.Sqlite.SqliteConnection
            ' Each call opens its own connection, and the caller disposes it. Naplnit, Ulozit,
            ' Vlozit and Skalar each take a fresh one, so no connection stays open between calls.
            Dim pripojeni As New Global.Mono.Data.Sqlite.SqliteConnection(My.Settings.evidenceTiketuConnectionString)
            pripojeni.Open()
            ' sqlite_master lists every table, index, view and trigger. A count of 0 means the
            ' file has no schema yet, which is the case for a new or empty database.
            Using dotaz As New Global.Mono.Data.Sqlite.SqliteCommand("SELECT count(*) FROM sqlite_master", pripojeni)
                If CLng(dotaz.ExecuteScalar()) = 0 Then
                    ' The whole schema script becomes the text of the same command that made the
                    ' count, so it runs on this connection before the connection is returned.
                    Using schema As New Global.System.IO.StreamReader(GetType(TableAdapterZaklad).Assembly.GetManifestResourceStream("Evidence_tiketu.evidenceTiketu.sql"))
                        dotaz.CommandText = schema.ReadToEnd()
                    End Using
                    dotaz.ExecuteNonQuery()
                End If
            End Using
            ' The connection is returned open, and any new schema is already in place.
            Return pripojeni
        End Function

        '''<summary>
        '''A command whose parameters @p0, @p1, ... take the values in their order.
        '''</summary>
        Private Shared Function Prikaz(ByVal pripojeni As Global.Mono.Data.Sqlite.SqliteConnection, ByVal sql As String, ByVal hodnoty() As Object) As Global.Mono.Data.Sqlite.SqliteCommand
            ' The SQL must name its placeholders @p0, @p1 and so on, in the same order as the
            ' values. For example, the values {"x%", 5} bind @p0 = "x%" and @p1 = 5.
            Dim dotaz As New Global.Mono.Data.Sqlite.SqliteCommand(sql, pripojeni)
            For i As Integer = 0 To hodnoty.Length - 1
                ' A value of Nothing is sent as DBNull.Value, so it is stored and compared as SQL
                ' NULL.
                dotaz.Parameters.AddWithValue("@p" & i, If(hodnoty(i), Global.System.DBNull.Value))
            Next
            Return dotaz
        End Function

        '''<summary>
        '''Fills the table with the rows of this adapter's table that the condition (WHERE and
        '''ORDER BY) selects. A new row then gets an ID above every ID that the rows under this
        '''table point to, so it never takes over the rows left under a deleted row, as none
        '''does with Jet's AutoNumber.
        '''</summary>
        Protected Function Naplnit(ByVal dataTable As Global.System.Data.DataTable, ByVal podminka As String, ByVal ParamArray hodnoty() As Object) As Integer
            ' Runs before the ID seeds are set, so clearing the table cannot undo them.
            If m_clearBeforeFill Then dataTable.Clear()
            ' Each relation in which this table is the parent, for example tickets over their
            ' records.
            For Each relace As Global.System.Data.DataRelation In dataTable.ChildRelations
                ' Reads the highest parent key stored in the child table in the database, not only
                ' among the loaded rows. For example, if the records point to tickets 3, 7 and 12,
                ' the result is 12.
                Dim nejvyssi As Object = Skalar("SELECT MAX([" & relace.ChildColumns(0).ColumnName & "]) FROM [" & relace.ChildTable.TableName & "]")
                ' MAX over an empty child table gives DBNull, and then the seed stays as it was.
                ' Otherwise the seed is set one above the result: 12 gives 13, so the next new
                ' parent row cannot take ID 12 while records still point to it. With several
                ' relations, each writes the seed in turn.
                If nejvyssi IsNot Global.System.DBNull.Value Then relace.ParentColumns(0).AutoIncrementSeed = nejvyssi + 1
            Next
            ' The condition follows SELECT * directly, so it must start with WHERE or ORDER BY, or
            ' be empty. Its @p placeholders are bound by Prikaz from the values.
            Using pripojeni = Spojeni(), adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(Prikaz(pripojeni, "SELECT * FROM [" & m_tabulka & "] " & podminka, hodnoty))
                ' Returns the number of rows that Fill added or refreshed.
                Return adapter.Fill(dataTable)
            End Using
        End Function

        '''<summary>
        '''The rows shown in the lists of the new ticket and new bet forms, ordered by their name.
        '''</summary>
        Protected Function NaplnitZobrazene(ByVal dataTable As Global.System.Data.DataTable, ByVal sloupecNazvu As String) As Integer
            ' Only rows whose Zobrazit column holds 1 are loaded. The sort column is put in
            ' brackets because some names contain spaces, such as "Sázková kancelář".
            Return Naplnit(dataTable, "WHERE [Zobrazit] = 1 ORDER BY [" & sloupecNazvu & "]")
        End Function

        ''' <summary>
        ''' The command builder derives INSERT, UPDATE and DELETE from this full SELECT, so the
        ''' table needs a primary key for its updates and deletes.
        ''' </summary>
        Protected Function Ulozit(ByVal dataTable As Global.System.Data.DataTable) As Integer
            ' The ID of a new row goes into the database too, so the rows under it keep their parent.
            Using pripojeni = Spojeni(), adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT * FROM [" & m_tabulka & "]", pripojeni), builder As New Global.Mono.Data.Sqlite.SqliteCommandBuilder(adapter)
                ' With OverwriteChanges, the UPDATE and DELETE statements match rows by key alone
                ' and not by their original values. A row that was changed in the database since
                ' it was loaded is then overwritten, and no concurrency error is raised.
                builder.ConflictOption = Global.System.Data.ConflictOption.OverwriteChanges
                ' Writes the Added, Modified and Deleted rows and accepts their changes. The
                ' result is the number of rows written.
                Return adapter.Update(dataTable)
            End Using
        End Function

        '''<summary>
        '''Inserts one row; the values follow the table's columns after ID.
        '''</summary>
        Protected Function Vlozit(ByVal sloupce As Global.System.Data.DataColumnCollection, ByVal ParamArray hodnoty() As Object) As Integer
            Dim nazvy As New List(Of String)
            Dim parametry As New List(Of String)
            For i As Integer = 0 To hodnoty.Length - 1
                ' Skips column 0 (ID): value i goes to column i + 1. For tabTiket, Datum goes into
                ' column 1 as @p0 and Poznámka into column 14 as @p13. The values must follow the
                ' DataTable's column order.
                nazvy.Add("[" & sloupce(i + 1).ColumnName & "]")
                parametry.Add("@p" & i)
            Next
            ' ID is left out of the column list, so the database assigns it. The result is the
            ' number of inserted rows, which is 1.
            Using pripojeni = Spojeni(), dotaz = Prikaz(pripojeni, "INSERT INTO [" & m_tabulka & "] (" & String.Join(", ", nazvy) & ") VALUES (" & String.Join(", ", parametry) & ")", hodnoty)
                Return dotaz.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>
        ''' Runs SQL without parameters on its own connection. Aggregates over no rows, such as MAX
        ''' or SUM, come back as DBNull.Value.
        ''' </summary>
        Protected Function Skalar(ByVal sql As String) As Object
            Using pripojeni = Spojeni(), dotaz = Prikaz(pripojeni, sql, New Object() {})
                Return dotaz.ExecuteScalar()
            End Using
        End Function
    End Class

    Public Class tabTiketTableAdapter
        Inherits TableAdapterZaklad

        Public Sub New()
            MyBase.New("tabTiket")
        End Sub

        Public Function Fill(ByVal dataTable As DataSetEvidenceTiketu.tabTiketDataTable, ByVal Popis As String) As Integer
            ' The caller supplies the LIKE pattern, with its own % or _ wildcards. Other SQL
            ' cannot get in through Popis, because it is bound as @p0.
            Return Naplnit(dataTable, "WHERE [Popis] LIKE @p0 ORDER BY [ID]", Popis)
        End Function

        Public Function Update(ByVal dataTable As DataSetEvidenceTiketu.tabTiketDataTable) As Integer
            Return Ulozit(dataTable)
        End Function

        Public Function Insert(ByVal Datum As Date, ByVal Popis As String, ByVal Celkový_kurz As Double, ByVal Vklad As Double, ByVal Zisk As Double, ByVal Možná_výhra As Double, ByVal Dohráno As Boolean, ByVal MP As Boolean, ByVal Série As String, ByVal Sázková_kancelář As String, ByVal Sběrna As String, ByVal Typ_sázky As String, ByVal Sortace As Boolean, ByVal Poznámka As String) As Integer
            ' A new DataTable is created only for its column order. The fourteen values fill
            ' columns 1 to 14.
            Return Vlozit(New DataSetEvidenceTiketu.tabTiketDataTable().Columns, Datum, Popis, Celkový_kurz, Vklad, Zisk, Možná_výhra, Dohráno, MP, Série, Sázková_kancelář, Sběrna, Typ_sázky, Sortace, Poznámka)
        End Function

        Public Function ScalarPocetTiketu() As Integer
            ' The Object from Skalar is converted to Integer implicitly, which Option Strict Off
            ' allows.
            Return Skalar("SELECT count(*) FROM [tabTiket]")
        End Function

        Public Function ScalarSoucetZisk() As Double
            ' COALESCE turns the NULL that SUM gives with no tickets into 0, so the conversion to
            ' Double always has a number.
            Return Skalar("SELECT COALESCE(SUM([Zisk]), 0) FROM [tabTiket]")
        End Function

        '''<summary>
        '''Has no value when no ticket has a stake.
        '''</summary>
        Public Function ScalarSoucetVkladuKtereNejsouNula() As Global.System.Nullable(Of Double)
            ' Stakes of 0 are left out. When every stake is 0, or there are no tickets, SUM gives
            ' NULL.
            Dim soucet As Object = Skalar("SELECT SUM([Vklad]) FROM [tabTiket] WHERE [Vklad] <> 0")
            ' Returning Nothing from a Nullable(Of Double) function gives a value without
            ' HasValue.
            If soucet Is Global.System.DBNull.Value Then Return Nothing
            Return CDbl(soucet)
        End Function
    End Class

    Public Class tabTiketZaznamTableAdapter
        Inherits TableAdapterZaklad

        Public Sub New()
            MyBase.New("tabTiketZaznam")
        End Sub

        Public Function Fill(ByVal dataTable As DataSetEvidenceTiketu.tabTiketZaznamDataTable) As Integer
            ' Loads every record, ordered by ID.
            Return Naplnit(dataTable, "ORDER BY [ID]")
        End Function

        Public Function Update(ByVal dataTable As DataSetEvidenceTiketu.tabTiketZaznamDataTable) As Integer
            Return Ulozit(dataTable)
        End Function

        Public Function GetSortaceDleIDTiketu(ByVal ID_tiketu As Integer) As DataSetEvidenceTiketu.tabTiketZaznamDataTable
            Dim dataTable As New DataSetEvidenceTiketu.tabTiketZaznamDataTable()
            ' A new, empty DataTable is filled, so ClearBeforeFill has no effect here. Only the
            ' records of that one ticket are loaded.
            Naplnit(dataTable, "WHERE [ID tiketu] = @p0 ORDER BY [ID]", ID_tiketu)
            Return dataTable
        End Function

        Public Function Insert(ByVal ID_tiketu As Integer, ByVal Datum As Date, ByVal Domácí As String, ByVal Hosté As String, ByVal Skóre As String, ByVal Tip As String, ByVal Kurz As Double, ByVal Hra As String, ByVal Země As String, ByVal Liga As String, ByVal Kolo As Short, ByVal Výhra As Boolean, ByVal Prohra As Boolean, ByVal Poznámka As String) As Integer
            ' ID_tiketu goes into column 1, right after ID, and that ties the record to its
            ' ticket.
            Return Vlozit(New DataSetEvidenceTiketu.tabTiketZaznamDataTable().Columns, ID_tiketu, Datum, Domácí, Hosté, Skóre, Tip, Kurz, Hra, Země, Liga, Kolo, Výhra, Prohra, Poznámka)
        End Function

        Public Function ScalarPocetZaznamu() As Integer
            Return Skalar("SELECT count(*) FROM [tabTiketZaznam]")
        End Function
    End Class

    Public Class tabSerieTableAdapter
        Inherits TableAdapterZaklad

        Public Sub New()
            MyBase.New("tabSerie")
        End Sub

        Public Function Fill(ByVal dataTable As DataSetEvidenceTiketu.tabSerieDataTable) As Integer
            Return Naplnit(dataTable, "ORDER BY [ID]")
        End Function

        Public Function Update(ByVal dataTable As DataSetEvidenceTiketu.tabSerieDataTable) As Integer
            Return Ulozit(dataTable)
        End Function

        Public Function FillSortaceDoNovyTiket(ByVal dataTable As DataSetEvidenceTiketu.tabSerieDataTable) As Integer
            Return NaplnitZobrazene(dataTable, "Série")
        End Function
    End Class

    Public Class tabSazkovaKancelarTableAdapter
        Inherits TableAdapterZaklad

        Public Sub New()
            MyBase.New("tabSazkovaKancelar")
        End Sub

        Public Function Fill(ByVal dataTable As DataSetEvidenceTiketu.tabSazkovaKancelarDataTable) As Integer
            Return Naplnit(dataTable, "ORDER BY [ID]")
        End Function

        Public Function Update(ByVal dataTable As DataSetEvidenceTiketu.tabSazkovaKancelarDataTable) As Integer
            Return Ulozit(dataTable)
        End Function

        Public Function FillSortaceDoNovyTiket(ByVal dataTable As DataSetEvidenceTiketu.tabSazkovaKancelarDataTable) As Integer
            Return NaplnitZobrazene(dataTable, "Sázková kancelář")
        End Function
    End Class

    Public Class tabSazkovaKancelarSbernaTableAdapter
        Inherits TableAdapterZaklad

        Public Sub New()
            MyBase.New("tabSazkovaKancelarSberna")
        End Sub

        Public Function Fill(ByVal dataTable As DataSetEvidenceTiketu.tabSazkovaKancelarSbernaDataTable) As Integer
            Return Naplnit(dataTable, "ORDER BY [ID]")
        End Function

        Public Function Update(ByVal dataTable As DataSetEvidenceTiketu.tabSazkovaKancelarSbernaDataTable) As Integer
            Return Ulozit(dataTable)
        End Function

        Public Function FillSortaceDoNovyTiket(ByVal dataTable As DataSetEvidenceTiketu.tabSazkovaKancelarSbernaDataTable) As Integer
            Return NaplnitZobrazene(dataTable, "Sběrna")
        End Function
    End Class

    Public Class tabTypSazkyTableAdapter
        Inherits TableAdapterZaklad

        Public Sub New()
            MyBase.New("tabTypSazky")
        End Sub

        ''' <summary>
        ''' This adapter has no Fill or Update. It only loads the visible bet types, ordered by
        ''' their name.
        ''' </summary>
        Public Function FillSortaceDoNovyTiket(ByVal dataTable As DataSetEvidenceTiketu.tabTypSazkyDataTable) As Integer
            Return NaplnitZobrazene(dataTable, "Typ sázky")
        End Function
    End Class

    Public Class tabHraTableAdapter
        Inherits TableAdapterZaklad

        Public Sub New()
            MyBase.New("tabHra")
        End Sub

        Public Function Fill(ByVal dataTable As DataSetEvidenceTiketu.tabHraDataTable) As Integer
            Return Naplnit(dataTable, "ORDER BY [ID]")
        End Function

        Public Function Update(ByVal dataTable As DataSetEvidenceTiketu.tabHraDataTable) As Integer
            Return Ulozit(dataTable)
        End Function

        Public Function FillSortaceDoNovyZaznam(ByVal dataTable As DataSetEvidenceTiketu.tabHraDataTable) As Integer
            ' The list of games is ordered by the column Soutěž.
            Return NaplnitZobrazene(dataTable, "Soutěž")
        End Function
    End Class

    Public Class tabHraStátTableAdapter
        Inherits TableAdapterZaklad

        Public Sub New()
            MyBase.New("tabHraStát")
        End Sub

        Public Function Fill(ByVal dataTable As DataSetEvidenceTiketu.tabHraStátDataTable) As Integer
            Return Naplnit(dataTable, "ORDER BY [ID]")
        End Function

        Public Function Update(ByVal dataTable As DataSetEvidenceTiketu.tabHraStátDataTable) As Integer
            Return Ulozit(dataTable)
        End Function

        Public Function FillSortaceDoNovyZaznam(ByVal dataTable As DataSetEvidenceTiketu.tabHraStátDataTable) As Integer
            Return NaplnitZobrazene(dataTable, "Stát")
        End Function
    End Class

    Public Class tabHraStátLigaTableAdapter
        Inherits TableAdapterZaklad

        Public Sub New()
            MyBase.New("tabHraStátLiga")
        End Sub

        Public Function Fill(ByVal dataTable As DataSetEvidenceTiketu.tabHraStátLigaDataTable) As Integer
            Return Naplnit(dataTable, "ORDER BY [ID]")
        End Function

        Public Function Update(ByVal dataTable As DataSetEvidenceTiketu.tabHraStátLigaDataTable) As Integer
            Return Ulozit(dataTable)
        End Function

        Public Function FillSortaceDoNovyZaznam(ByVal dataTable As DataSetEvidenceTiketu.tabHraStátLigaDataTable) As Integer
            Return NaplnitZobrazene(dataTable, "Liga")
        End Function
    End Class

    Public Class tabTipTableAdapter
        Inherits TableAdapterZaklad

        Public Sub New()
            MyBase.New("tabTip")
        End Sub

        Public Function Fill(ByVal dataTable As DataSetEvidenceTiketu.tabTipDataTable) As Integer
            Return Naplnit(dataTable, "ORDER BY [ID]")
        End Function

        Public Function Update(ByVal dataTable As DataSetEvidenceTiketu.tabTipDataTable) As Integer
            Return Ulozit(dataTable)
        End Function

        Public Function FillSortaceDoNovyZaznam(ByVal dataTable As DataSetEvidenceTiketu.tabTipDataTable) As Integer
            Return NaplnitZobrazene(dataTable, "Tip")
        End Function
    End Class
End Namespace
