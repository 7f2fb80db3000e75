Option Strict Off
Option Explicit On

Partial Public Class DataSetEvidenceTiketu
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tabSazkovaKancelarSbernaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each field caches its DataColumn so the typed properties need no name lookup. InitClass
        ''' or InitVars must set the fields before use.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnID_Sazkové_kanceláře As Global.System.Data.DataColumn
        
        Private columnSběrna As Global.System.Data.DataColumn
        
        Private columnZobrazit As Global.System.Data.DataColumn
        
        Private columnPoznámka As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' BeginInit and EndInit bracket the column and constraint setup in InitClass.
            MyBase.New
            Me.TableName = "tabSazkovaKancelarSberna"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns from serialized data without running InitClass, so
            ' InitVars must rebind the typed fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID_Sazkové_kancelářeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Sazkové_kanceláře
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SběrnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSběrna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZobrazitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZobrazit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PoznámkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznámka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Hidden from the designer property grid. Counts every row in the collection.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tabSazkovaKancelarSbernaRow
            Get
                ' Throws for an index outside 0 to Count - 1.
                Return CType(Me.Rows(index),tabSazkovaKancelarSbernaRow)
            End Get
        End Property
        
        Public Event tabSazkovaKancelarSbernaRowChanging As tabSazkovaKancelarSbernaRowChangeEventHandler
        
        Public Event tabSazkovaKancelarSbernaRowChanged As tabSazkovaKancelarSbernaRowChangeEventHandler
        
        Public Event tabSazkovaKancelarSbernaRowDeleting As tabSazkovaKancelarSbernaRowChangeEventHandler
        
        Public Event tabSazkovaKancelarSbernaRowDeleted As tabSazkovaKancelarSbernaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtabSazkovaKancelarSbernaRow(ByVal row As tabSazkovaKancelarSbernaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtabSazkovaKancelarSbernaRow(ByVal parenttabSazkovaKancelarRowBytabSazkovaKancelartabSazkovaKancelarSberna As tabSazkovaKancelarRow, ByVal Sběrna As String, ByVal Zobrazit As Boolean, ByVal Poznámka As String) As tabSazkovaKancelarSbernaRow
            Dim rowtabSazkovaKancelarSbernaRow As tabSazkovaKancelarSbernaRow = CType(Me.NewRow,tabSazkovaKancelarSbernaRow)
            ' The Nothing entries leave the values from NewRow in place. ID keeps its
            ' auto-assigned number, and the bookmaker key stays null unless a parent row is given.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Sběrna, Zobrazit, Poznámka}
            If (Not (parenttabSazkovaKancelarRowBytabSazkovaKancelartabSazkovaKancelarSberna) Is Nothing) Then
                ' The key is taken from the first column of the parent row.
                columnValuesArray(1) = parenttabSazkovaKancelarRowBytabSazkovaKancelartabSazkovaKancelarSberna(0)
            End If
            rowtabSazkovaKancelarSbernaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtabSazkovaKancelarSbernaRow)
            Return rowtabSazkovaKancelarSbernaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tabSazkovaKancelarSbernaRow
            ' Relies on the primary key set in InitClass. Returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {ID}),tabSazkovaKancelarSbernaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields rows as DataRow objects, so callers cast them to the typed row.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base clone creates its instance through CreateInstance, so it is already typed.
            ' InitVars then points the fields at the clone's own columns.
            Dim cln As tabSazkovaKancelarSbernaDataTable = CType(MyBase.Clone,tabSazkovaKancelarSbernaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base-class clones produce this typed table rather than a plain DataTable.
            Return New tabSazkovaKancelarSbernaDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' The names must match those in InitClass exactly, including spaces and diacritics. A
            ' mismatch leaves the field Nothing.
            Me.columnID = MyBase.Columns("ID")
            Me.columnID_Sazkové_kanceláře = MyBase.Columns("ID Sazkové kanceláře")
            Me.columnSběrna = MyBase.Columns("Sběrna")
            Me.columnZobrazit = MyBase.Columns("Zobrazit")
            Me.columnPoznámka = MyBase.Columns("Poznámka")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnID_Sazkové_kanceláře = New Global.System.Data.DataColumn("ID Sazkové kanceláře", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Sazkové_kanceláře)
            Me.columnSběrna = New Global.System.Data.DataColumn("Sběrna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSběrna)
            Me.columnZobrazit = New Global.System.Data.DataColumn("Zobrazit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZobrazit)
            Me.columnPoznámka = New Global.System.Data.DataColumn("Poznámka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznámka)
            ' The final True makes ID the primary key, which Rows.Find in FindByID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' With the default seed 0 and step 1, the first added row gets ID 0, the next 1, and
            ' so on.
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnZobrazit.DefaultValue = CType(false,Boolean)
            ' A longer value is rejected with an exception.
            Me.columnSběrna.MaxLength = 20
            Me.columnPoznámka.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtabSazkovaKancelarSbernaRow() As tabSazkovaKancelarSbernaRow
            Return CType(Me.NewRow,tabSazkovaKancelarSbernaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow and loading create typed rows, which the CType casts in this class
            ' depend on.
            Return New tabSazkovaKancelarSbernaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tabSazkovaKancelarSbernaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first. The typed event is raised only when a handler is attached,
            ' with e.Row cast to the typed row.
            MyBase.OnRowChanged(e)
            If (Not (Me.tabSazkovaKancelarSbernaRowChangedEvent) Is Nothing) Then
                RaiseEvent tabSazkovaKancelarSbernaRowChanged(Me, New tabSazkovaKancelarSbernaRowChangeEvent(CType(e.Row,tabSazkovaKancelarSbernaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tabSazkovaKancelarSbernaRowChangingEvent) Is Nothing) Then
                RaiseEvent tabSazkovaKancelarSbernaRowChanging(Me, New tabSazkovaKancelarSbernaRowChangeEvent(CType(e.Row,tabSazkovaKancelarSbernaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tabSazkovaKancelarSbernaRowDeletedEvent) Is Nothing) Then
                RaiseEvent tabSazkovaKancelarSbernaRowDeleted(Me, New tabSazkovaKancelarSbernaRowChangeEvent(CType(e.Row,tabSazkovaKancelarSbernaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tabSazkovaKancelarSbernaRowDeletingEvent) Is Nothing) Then
                RaiseEvent tabSazkovaKancelarSbernaRowDeleting(Me, New tabSazkovaKancelarSbernaRowChangeEvent(CType(e.Row,tabSazkovaKancelarSbernaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetabSazkovaKancelarSbernaRow(ByVal row As tabSazkovaKancelarSbernaRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so no pending
            ' delete is left for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type that XmlSerializer uses for this table: any content from
            ' the XML Schema namespace, zero or more times, for the inline schema, then exactly
            ' one diffgram element. Both are processed laxly.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSetEvidenceTiketu = New DataSetEvidenceTiketu
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes let a reader match the XML to this
            ' dataset's namespace and to this typed table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tabSazkovaKancelarSbernaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate is possible only when the set already holds schemas for this target
            ' namespace. Otherwise the dataset schema is added straight away.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Both schemas are serialized to memory so they can be compared as bytes. s1
                    ' is written once, and s2 is rewritten for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 first keeps bytes from a longer earlier candidate out of
                        ' the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be equal, so the byte walk runs only
                        ' on equal-length candidates.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An equal schema is already registered, so the type is returned
                            ' without adding a second copy to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit, including the early return from inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No equal schema was found, so the dataset schema joins the set for the returned type
            ' to refer to.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tabSerieDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSérie As Global.System.Data.DataColumn
        
        Private columnZobrazit As Global.System.Data.DataColumn
        
        Private columnPoznámka As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tabSerie"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores the columns without InitClass, so InitVars rebinds the typed
            ' fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SérieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSérie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZobrazitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZobrazit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PoznámkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoznámka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tabSerieRow
            Get
                Return CType(Me.Rows(index),tabSerieRow)
            End Get
        End Property
        
        Public Event tabSerieRowChanging As tabSerieRowChangeEventHandler
        
        Public Event tabSerieRowChanged As tabSerieRowChangeEventHandler
        
        Public Event tabSerieRowDeleting As tabSerieRowChangeEventHandler
        
        Public Event tabSerieRowDeleted As tabSerieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtabSerieRow(ByVal row As tabSerieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtabSerieRow(ByVal Série As String, ByVal Zobrazit As Boolean, ByVal Poznámka As String) As tabSerieRow
            Dim rowtabSerieRow As tabSerieRow = CType(Me.NewRow,tabSerieRow)
            ' The Nothing in the ID slot keeps the auto-assigned number. Unlike the
            ' collection-point table, this table has no parent key column.
            Dim columnValuesArray() As Object = New Object() {Nothing, Série, Zobrazit, Poznámka}
            rowtabSerieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtabSerieRow)
            Return rowtabSerieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tabSerieRow
            ' Relies on the primary key from InitClass. Returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {ID}),tabSerieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tabSerieDataTable = CType(MyBase.Clone,tabSerieDataTable)
            ' Points the fields at the clone's own columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tabSerieDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' The names must match those in InitClass exactly. A mismatch leaves the field
            ' Nothing.
            Me.columnID = MyBase.Columns("ID")
            Me.columnSérie = MyBase.Columns("Série")
            Me.columnZobrazit = MyBase.Columns("Zobrazit")
            Me.columnPoznámka = MyBase.Columns("Poznámka")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSérie = New Global.System.Data.DataColumn("Série", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSérie)
            Me.columnZobrazit = New Global.System.Data.DataColumn("Zobrazit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZobrazit)
            Me.columnPoznámka = New Global.System.Data.DataColumn("Poznámka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoznámka)
            ' The final True makes ID the primary key used by FindByID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' The first added row gets ID 0, the next 1, as with the default seed and step.
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnZobrazit.DefaultValue = CType(false,Boolean)
            ' A Série longer than 20 characters is rejected with an exception.
            Me.columnSérie.MaxLength = 20
            Me.columnPoznámka.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtabSerieRow() As tabSerieRow
            Return CType(Me.NewRow,tabSerieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' NewRow and loading return typed rows, which the casts in this class rely on.
            Return New tabSerieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tabSerieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run before the typed event, which is raised only when a handler is
            ' attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.tabSerieRowChangedEvent) Is Nothing) Then
                RaiseEvent tabSerieRowChanged(Me, New tabSerieRowChangeEvent(CType(e.Row,tabSerieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tabSerieRowChangingEvent) Is Nothing) Then
                RaiseEvent tabSerieRowChanging(Me, New tabSerieRowChangeEvent(CType(e.Row,tabSerieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tabSerieRowDeletedEvent) Is Nothing) Then
                RaiseEvent tabSerieRowDeleted(Me, New tabSerieRowChangeEvent(CType(e.Row,tabSerieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tabSerieRowDeletingEvent) Is Nothing) Then
                RaiseEvent tabSerieRowDeleting(Me, New tabSerieRowChangeEvent(CType(e.Row,tabSerieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetabSerieRow(ByVal row As tabSerieRow)
            ' The row is removed outright rather than marked Deleted, so no pending delete is
            ' kept.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
