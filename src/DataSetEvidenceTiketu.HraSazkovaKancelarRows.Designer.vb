Option Strict Off
Option Explicit On

Partial Public Class DataSetEvidenceTiketu
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tabNastaveniDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tabNastaveniRowDeletingEvent) Is Nothing) Then
                RaiseEvent tabNastaveniRowDeleting(Me, New tabNastaveniRowChangeEvent(CType(e.Row,tabNastaveniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetabNastaveniRow(ByVal row As tabNastaveniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSetEvidenceTiketu = New DataSetEvidenceTiketu()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tabNastaveniDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabHraRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabHra As tabHraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabHra = CType(Me.Table,tabHraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabHra.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabHra.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Soutěž() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabHra.SoutěžColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Soutěž' in table 'tabHra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHra.SoutěžColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zobrazit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletabHra.ZobrazitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zobrazit' in table 'tabHra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHra.ZobrazitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poznámka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabHra.PoznámkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznámka' in table 'tabHra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHra.PoznámkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoutěžNull() As Boolean
            Return Me.IsNull(Me.tabletabHra.SoutěžColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoutěžNull()
            Me(Me.tabletabHra.SoutěžColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZobrazitNull() As Boolean
            Return Me.IsNull(Me.tabletabHra.ZobrazitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZobrazitNull()
            Me(Me.tabletabHra.ZobrazitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoznámkaNull() As Boolean
            Return Me.IsNull(Me.tabletabHra.PoznámkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoznámkaNull()
            Me(Me.tabletabHra.PoznámkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettabHraStátRows() As tabHraStátRow()
            If (Me.Table.ChildRelations("tabHratabHraStát") Is Nothing) Then
                Return New tabHraStátRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tabHratabHraStát")),tabHraStátRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabHraStátRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabHraStát As tabHraStátDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabHraStát = CType(Me.Table,tabHraStátDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabHraStát.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabHraStát.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_hra() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabHraStát.ID_hraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID hra' in table 'tabHraStát' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHraStát.ID_hraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stát() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabHraStát.StátColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stát' in table 'tabHraStát' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHraStát.StátColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zobrazit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletabHraStát.ZobrazitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zobrazit' in table 'tabHraStát' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHraStát.ZobrazitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poznámka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabHraStát.PoznámkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznámka' in table 'tabHraStát' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHraStát.PoznámkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tabHraRow() As tabHraRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tabHratabHraStát")),tabHraRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tabHratabHraStát"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_hraNull() As Boolean
            Return Me.IsNull(Me.tabletabHraStát.ID_hraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_hraNull()
            Me(Me.tabletabHraStát.ID_hraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStátNull() As Boolean
            Return Me.IsNull(Me.tabletabHraStát.StátColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStátNull()
            Me(Me.tabletabHraStát.StátColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZobrazitNull() As Boolean
            Return Me.IsNull(Me.tabletabHraStát.ZobrazitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZobrazitNull()
            Me(Me.tabletabHraStát.ZobrazitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoznámkaNull() As Boolean
            Return Me.IsNull(Me.tabletabHraStát.PoznámkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoznámkaNull()
            Me(Me.tabletabHraStát.PoznámkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettabHraStátLigaRows() As tabHraStátLigaRow()
            If (Me.Table.ChildRelations("tabHraStáttabHraStátLiga") Is Nothing) Then
                Return New tabHraStátLigaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tabHraStáttabHraStátLiga")),tabHraStátLigaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabHraStátLigaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabHraStátLiga As tabHraStátLigaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabHraStátLiga = CType(Me.Table,tabHraStátLigaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabHraStátLiga.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabHraStátLiga.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_stát() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabHraStátLiga.ID_státColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID stát' in table 'tabHraStátLiga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHraStátLiga.ID_státColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Liga() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabHraStátLiga.LigaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Liga' in table 'tabHraStátLiga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHraStátLiga.LigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zobrazit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletabHraStátLiga.ZobrazitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zobrazit' in table 'tabHraStátLiga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHraStátLiga.ZobrazitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poznámka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabHraStátLiga.PoznámkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznámka' in table 'tabHraStátLiga' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabHraStátLiga.PoznámkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tabHraStátRow() As tabHraStátRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tabHraStáttabHraStátLiga")),tabHraStátRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tabHraStáttabHraStátLiga"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_státNull() As Boolean
            Return Me.IsNull(Me.tabletabHraStátLiga.ID_státColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_státNull()
            Me(Me.tabletabHraStátLiga.ID_státColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLigaNull() As Boolean
            Return Me.IsNull(Me.tabletabHraStátLiga.LigaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLigaNull()
            Me(Me.tabletabHraStátLiga.LigaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZobrazitNull() As Boolean
            Return Me.IsNull(Me.tabletabHraStátLiga.ZobrazitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZobrazitNull()
            Me(Me.tabletabHraStátLiga.ZobrazitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoznámkaNull() As Boolean
            Return Me.IsNull(Me.tabletabHraStátLiga.PoznámkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoznámkaNull()
            Me(Me.tabletabHraStátLiga.PoznámkaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabSazkovaKancelarRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabSazkovaKancelar As tabSazkovaKancelarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabSazkovaKancelar = CType(Me.Table,tabSazkovaKancelarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabSazkovaKancelar.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabSazkovaKancelar.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sázková_kancelář() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabSazkovaKancelar.Sázková_kancelářColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sázková kancelář' in table 'tabSazkovaKancelar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSazkovaKancelar.Sázková_kancelářColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property www() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabSazkovaKancelar.wwwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'www' in table 'tabSazkovaKancelar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSazkovaKancelar.wwwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zobrazit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletabSazkovaKancelar.ZobrazitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zobrazit' in table 'tabSazkovaKancelar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSazkovaKancelar.ZobrazitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poznámka() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabSazkovaKancelar.PoznámkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poznámka' in table 'tabSazkovaKancelar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSazkovaKancelar.PoznámkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSázková_kancelářNull() As Boolean
            Return Me.IsNull(Me.tabletabSazkovaKancelar.Sázková_kancelářColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSázková_kancelářNull()
            Me(Me.tabletabSazkovaKancelar.Sázková_kancelářColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IswwwNull() As Boolean
            Return Me.IsNull(Me.tabletabSazkovaKancelar.wwwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetwwwNull()
            Me(Me.tabletabSazkovaKancelar.wwwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZobrazitNull() As Boolean
            Return Me.IsNull(Me.tabletabSazkovaKancelar.ZobrazitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZobrazitNull()
            Me(Me.tabletabSazkovaKancelar.ZobrazitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoznámkaNull() As Boolean
            Return Me.IsNull(Me.tabletabSazkovaKancelar.PoznámkaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoznámkaNull()
            Me(Me.tabletabSazkovaKancelar.PoznámkaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettabSazkovaKancelarSbernaRows() As tabSazkovaKancelarSbernaRow()
            If (Me.Table.ChildRelations("tabSazkovaKancelartabSazkovaKancelarSberna") Is Nothing) Then
                Return New tabSazkovaKancelarSbernaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tabSazkovaKancelartabSazkovaKancelarSberna")),tabSazkovaKancelarSbernaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tabSazkovaKancelarSbernaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabSazkovaKancelarSberna As tabSazkovaKancelarSbernaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabSazkovaKancelarSberna = CType(Me.Table,tabSazkovaKancelarSbernaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletabSazkovaKancelarSberna.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletabSazkovaKancelarSberna.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_Sazkové_kanceláře() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabSazkovaKancelarSberna.ID_Sazkové_kancelářeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID Sazkové kanceláře' in table 'tabSazkovaKancelarSberna' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSazkovaKancelarSberna.ID_Sazkové_kancelářeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sběrna() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabSazkovaKancelarSberna.SběrnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sběrna' in table 'tabSazkovaKancelarSberna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSazkovaKancelarSberna.SběrnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zobrazit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletabSazkovaKancelarSberna.ZobrazitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zobrazit' in table 'tabSazkovaKancelarSberna' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabSazkovaKancelarSberna.ZobrazitColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
