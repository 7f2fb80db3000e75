Option Strict Off
Option Explicit On

Partial Public Class DataSetEvidenceTiketu
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tabSazkovaKancelarSbernaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poznámka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabSazkovaKancelarSberna.PoznámkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznámka' in table 'tabSazkovaKancelarSberna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSazkovaKancelarSberna.PoznámkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tabSazkovaKancelarRow() As tabSazkovaKancelarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tabSazkovaKancelartabSazkovaKancelarSberna")),tabSazkovaKancelarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tabSazkovaKancelartabSazkovaKancelarSberna"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_Sazkové_kancelářeNull() As Boolean
            Return Me.IsNull(Me.tabletabSazkovaKancelarSberna.ID_Sazkové_kancelářeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_Sazkové_kancelářeNull()
            Me(Me.tabletabSazkovaKancelarSberna.ID_Sazkové_kancelářeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSběrnaNull() As Boolean
            Return Me.IsNull(Me.tabletabSazkovaKancelarSberna.SběrnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSběrnaNull()
            Me(Me.tabletabSazkovaKancelarSberna.SběrnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZobrazitNull() As Boolean
            Return Me.IsNull(Me.tabletabSazkovaKancelarSberna.ZobrazitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZobrazitNull()
            Me(Me.tabletabSazkovaKancelarSberna.ZobrazitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoznámkaNull() As Boolean
            Return Me.IsNull(Me.tabletabSazkovaKancelarSberna.PoznámkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoznámkaNull()
            Me(Me.tabletabSazkovaKancelarSberna.PoznámkaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabSerieRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabSerie As tabSerieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabSerie = CType(Me.Table,tabSerieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabSerie.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabSerie.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Série() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabSerie.SérieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Série' in table 'tabSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSerie.SérieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zobrazit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletabSerie.ZobrazitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zobrazit' in table 'tabSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSerie.ZobrazitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poznámka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabSerie.PoznámkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznámka' in table 'tabSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSerie.PoznámkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSérieNull() As Boolean
            Return Me.IsNull(Me.tabletabSerie.SérieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSérieNull()
            Me(Me.tabletabSerie.SérieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZobrazitNull() As Boolean
            Return Me.IsNull(Me.tabletabSerie.ZobrazitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZobrazitNull()
            Me(Me.tabletabSerie.ZobrazitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoznámkaNull() As Boolean
            Return Me.IsNull(Me.tabletabSerie.PoznámkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoznámkaNull()
            Me(Me.tabletabSerie.PoznámkaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabTiketRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabTiket As tabTiketDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabTiket = CType(Me.Table,tabTiketDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabTiket.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabTiket.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Popis() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.PopisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Popis' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.PopisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Celkový_kurz() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.Celkový_kurzColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Celkový kurz' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.Celkový_kurzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vklad() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.VkladColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vklad' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.VkladColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zisk() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.ZiskColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zisk' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.ZiskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Možná_výhra() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.Možná_výhraColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Možná výhra' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.Možná_výhraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dohráno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.DohránoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dohráno' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.DohránoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.MPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MP' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.MPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Série() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.SérieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Série' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.SérieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sázková_kancelář() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.Sázková_kancelářColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sázková kancelář' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.Sázková_kancelářColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sběrna() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.SběrnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sběrna' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.SběrnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Typ_sázky() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.Typ_sázkyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Typ sázky' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.Typ_sázkyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sortace() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.SortaceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sortace' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.SortaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poznámka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiket.PoznámkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznámka' in table 'tabTiket' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiket.PoznámkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatumNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatumNull()
            Me(Me.tabletabTiket.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPopisNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.PopisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPopisNull()
            Me(Me.tabletabTiket.PopisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCelkový_kurzNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.Celkový_kurzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCelkový_kurzNull()
            Me(Me.tabletabTiket.Celkový_kurzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVkladNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.VkladColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVkladNull()
            Me(Me.tabletabTiket.VkladColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZiskNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.ZiskColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZiskNull()
            Me(Me.tabletabTiket.ZiskColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMožná_výhraNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.Možná_výhraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMožná_výhraNull()
            Me(Me.tabletabTiket.Možná_výhraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDohránoNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.DohránoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDohránoNull()
            Me(Me.tabletabTiket.DohránoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMPNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.MPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMPNull()
            Me(Me.tabletabTiket.MPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSérieNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.SérieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSérieNull()
            Me(Me.tabletabTiket.SérieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSázková_kancelářNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.Sázková_kancelářColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSázková_kancelářNull()
            Me(Me.tabletabTiket.Sázková_kancelářColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSběrnaNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.SběrnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSběrnaNull()
            Me(Me.tabletabTiket.SběrnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTyp_sázkyNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.Typ_sázkyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTyp_sázkyNull()
            Me(Me.tabletabTiket.Typ_sázkyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortaceNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.SortaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortaceNull()
            Me(Me.tabletabTiket.SortaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoznámkaNull() As Boolean
            Return Me.IsNull(Me.tabletabTiket.PoznámkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoznámkaNull()
            Me(Me.tabletabTiket.PoznámkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettabTiketZaznamRows() As tabTiketZaznamRow()
            If (Me.Table.ChildRelations("tabTikettabTiketZaznam") Is Nothing) Then
                Return New tabTiketZaznamRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tabTikettabTiketZaznam")),tabTiketZaznamRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tabTiketZaznamRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabTiketZaznam As tabTiketZaznamDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabTiketZaznam = CType(Me.Table,tabTiketZaznamDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabTiketZaznam.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabTiketZaznam.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_tiketu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabTiketZaznam.ID_tiketuColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID tiketu' in table 'tabTiketZaznam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiketZaznam.ID_tiketuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletabTiketZaznam.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum' in table 'tabTiketZaznam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiketZaznam.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Domácí() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiketZaznam.DomácíColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Domácí' in table 'tabTiketZaznam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiketZaznam.DomácíColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hosté() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiketZaznam.HostéColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hosté' in table 'tabTiketZaznam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiketZaznam.HostéColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Skóre() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiketZaznam.SkóreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Skóre' in table 'tabTiketZaznam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiketZaznam.SkóreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tip() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiketZaznam.TipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tip' in table 'tabTiketZaznam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiketZaznam.TipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kurz() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletabTiketZaznam.KurzColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kurz' in table 'tabTiketZaznam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiketZaznam.KurzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hra() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiketZaznam.HraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hra' in table 'tabTiketZaznam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiketZaznam.HraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Země() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabTiketZaznam.ZeměColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Země' in table 'tabTiketZaznam' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabTiketZaznam.ZeměColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
