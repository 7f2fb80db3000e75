Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSetEvidenceTiketu"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSetEvidenceTiketu
    Inherits Global.System.Data.DataSet
    
    Private tabletabHra As tabHraDataTable
    
    Private tabletabHraStát As tabHraStátDataTable
    
    Private tabletabHraStátLiga As tabHraStátLigaDataTable
    
    Private tabletabSazkovaKancelar As tabSazkovaKancelarDataTable
    
    Private tabletabSazkovaKancelarSberna As tabSazkovaKancelarSbernaDataTable
    
    Private tabletabSerie As tabSerieDataTable
    
    Private tabletabTiket As tabTiketDataTable
    
    Private tabletabTiketZaznam As tabTiketZaznamDataTable
    
    Private tabletabTip As tabTipDataTable
    
    Private tabletabTypSazky As tabTypSazkyDataTable
    
    Private tabletabNastaveni As tabNastaveniDataTable
    
    Private relationtabHratabHraStát As Global.System.Data.DataRelation
    
    Private relationtabHraStáttabHraStátLiga As Global.System.Data.DataRelation
    
    Private relationtabSazkovaKancelartabSazkovaKancelarSberna As Global.System.Data.DataRelation
    
    Private relationtabTikettabTiketZaznam As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tabHra")) Is Nothing) Then
                MyBase.Tables.Add(New tabHraDataTable(ds.Tables("tabHra")))
            End If
            If (Not (ds.Tables("tabHraStát")) Is Nothing) Then
                MyBase.Tables.Add(New tabHraStátDataTable(ds.Tables("tabHraStát")))
            End If
            If (Not (ds.Tables("tabHraStátLiga")) Is Nothing) Then
                MyBase.Tables.Add(New tabHraStátLigaDataTable(ds.Tables("tabHraStátLiga")))
            End If
            If (Not (ds.Tables("tabSazkovaKancelar")) Is Nothing) Then
                MyBase.Tables.Add(New tabSazkovaKancelarDataTable(ds.Tables("tabSazkovaKancelar")))
            End If
            If (Not (ds.Tables("tabSazkovaKancelarSberna")) Is Nothing) Then
                MyBase.Tables.Add(New tabSazkovaKancelarSbernaDataTable(ds.Tables("tabSazkovaKancelarSberna")))
            End If
            If (Not (ds.Tables("tabSerie")) Is Nothing) Then
                MyBase.Tables.Add(New tabSerieDataTable(ds.Tables("tabSerie")))
            End If
            If (Not (ds.Tables("tabTiket")) Is Nothing) Then
                MyBase.Tables.Add(New tabTiketDataTable(ds.Tables("tabTiket")))
            End If
            If (Not (ds.Tables("tabTiketZaznam")) Is Nothing) Then
                MyBase.Tables.Add(New tabTiketZaznamDataTable(ds.Tables("tabTiketZaznam")))
            End If
            If (Not (ds.Tables("tabTip")) Is Nothing) Then
                MyBase.Tables.Add(New tabTipDataTable(ds.Tables("tabTip")))
            End If
            If (Not (ds.Tables("tabTypSazky")) Is Nothing) Then
                MyBase.Tables.Add(New tabTypSazkyDataTable(ds.Tables("tabTypSazky")))
            End If
            If (Not (ds.Tables("tabNastaveni")) Is Nothing) Then
                MyBase.Tables.Add(New tabNastaveniDataTable(ds.Tables("tabNastaveni")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabHra() As tabHraDataTable
        Get
            Return Me.tabletabHra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabHraStát() As tabHraStátDataTable
        Get
            Return Me.tabletabHraStát
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabHraStátLiga() As tabHraStátLigaDataTable
        Get
            Return Me.tabletabHraStátLiga
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabSazkovaKancelar() As tabSazkovaKancelarDataTable
        Get
            Return Me.tabletabSazkovaKancelar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabSazkovaKancelarSberna() As tabSazkovaKancelarSbernaDataTable
        Get
            Return Me.tabletabSazkovaKancelarSberna
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabSerie() As tabSerieDataTable
        Get
            Return Me.tabletabSerie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabTiket() As tabTiketDataTable
        Get
            Return Me.tabletabTiket
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabTiketZaznam() As tabTiketZaznamDataTable
        Get
            Return Me.tabletabTiketZaznam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabTip() As tabTipDataTable
        Get
            Return Me.tabletabTip
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabTypSazky() As tabTypSazkyDataTable
        Get
            Return Me.tabletabTypSazky
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tabNastaveni() As tabNastaveniDataTable
        Get
            Return Me.tabletabNastaveni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSetEvidenceTiketu = CType(MyBase.Clone,DataSetEvidenceTiketu)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tabHra")) Is Nothing) Then
                MyBase.Tables.Add(New tabHraDataTable(ds.Tables("tabHra")))
            End If
            If (Not (ds.Tables("tabHraStát")) Is Nothing) Then
                MyBase.Tables.Add(New tabHraStátDataTable(ds.Tables("tabHraStát")))
            End If
            If (Not (ds.Tables("tabHraStátLiga")) Is Nothing) Then
                MyBase.Tables.Add(New tabHraStátLigaDataTable(ds.Tables("tabHraStátLiga")))
            End If
            If (Not (ds.Tables("tabSazkovaKancelar")) Is Nothing) Then
                MyBase.Tables.Add(New tabSazkovaKancelarDataTable(ds.Tables("tabSazkovaKancelar")))
            End If
            If (Not (ds.Tables("tabSazkovaKancelarSberna")) Is Nothing) Then
                MyBase.Tables.Add(New tabSazkovaKancelarSbernaDataTable(ds.Tables("tabSazkovaKancelarSberna")))
            End If
            If (Not (ds.Tables("tabSerie")) Is Nothing) Then
                MyBase.Tables.Add(New tabSerieDataTable(ds.Tables("tabSerie")))
            End If
            If (Not (ds.Tables("tabTiket")) Is Nothing) Then
                MyBase.Tables.Add(New tabTiketDataTable(ds.Tables("tabTiket")))
            End If
            If (Not (ds.Tables("tabTiketZaznam")) Is Nothing) Then
                MyBase.Tables.Add(New tabTiketZaznamDataTable(ds.Tables("tabTiketZaznam")))
            End If
            If (Not (ds.Tables("tabTip")) Is Nothing) Then
                MyBase.Tables.Add(New tabTipDataTable(ds.Tables("tabTip")))
            End If
            If (Not (ds.Tables("tabTypSazky")) Is Nothing) Then
                MyBase.Tables.Add(New tabTypSazkyDataTable(ds.Tables("tabTypSazky")))
            End If
            If (Not (ds.Tables("tabNastaveni")) Is Nothing) Then
                MyBase.Tables.Add(New tabNastaveniDataTable(ds.Tables("tabNastaveni")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletabHra = CType(MyBase.Tables("tabHra"),tabHraDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabHra) Is Nothing) Then
                Me.tabletabHra.InitVars
            End If
        End If
        Me.tabletabHraStát = CType(MyBase.Tables("tabHraStát"),tabHraStátDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabHraStát) Is Nothing) Then
                Me.tabletabHraStát.InitVars
            End If
        End If
        Me.tabletabHraStátLiga = CType(MyBase.Tables("tabHraStátLiga"),tabHraStátLigaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabHraStátLiga) Is Nothing) Then
                Me.tabletabHraStátLiga.InitVars
            End If
        End If
        Me.tabletabSazkovaKancelar = CType(MyBase.Tables("tabSazkovaKancelar"),tabSazkovaKancelarDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabSazkovaKancelar) Is Nothing) Then
                Me.tabletabSazkovaKancelar.InitVars
            End If
        End If
        Me.tabletabSazkovaKancelarSberna = CType(MyBase.Tables("tabSazkovaKancelarSberna"),tabSazkovaKancelarSbernaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabSazkovaKancelarSberna) Is Nothing) Then
                Me.tabletabSazkovaKancelarSberna.InitVars
            End If
        End If
        Me.tabletabSerie = CType(MyBase.Tables("tabSerie"),tabSerieDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabSerie) Is Nothing) Then
                Me.tabletabSerie.InitVars
            End If
        End If
        Me.tabletabTiket = CType(MyBase.Tables("tabTiket"),tabTiketDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabTiket) Is Nothing) Then
                Me.tabletabTiket.InitVars
            End If
        End If
        Me.tabletabTiketZaznam = CType(MyBase.Tables("tabTiketZaznam"),tabTiketZaznamDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabTiketZaznam) Is Nothing) Then
                Me.tabletabTiketZaznam.InitVars
            End If
        End If
        Me.tabletabTip = CType(MyBase.Tables("tabTip"),tabTipDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabTip) Is Nothing) Then
                Me.tabletabTip.InitVars
            End If
        End If
        Me.tabletabTypSazky = CType(MyBase.Tables("tabTypSazky"),tabTypSazkyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabTypSazky) Is Nothing) Then
                Me.tabletabTypSazky.InitVars
            End If
        End If
        Me.tabletabNastaveni = CType(MyBase.Tables("tabNastaveni"),tabNastaveniDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletabNastaveni) Is Nothing) Then
                Me.tabletabNastaveni.InitVars
            End If
        End If
        Me.relationtabHratabHraStát = Me.Relations("tabHratabHraStát")
        Me.relationtabHraStáttabHraStátLiga = Me.Relations("tabHraStáttabHraStátLiga")
        Me.relationtabSazkovaKancelartabSazkovaKancelarSberna = Me.Relations("tabSazkovaKancelartabSazkovaKancelarSberna")
        Me.relationtabTikettabTiketZaznam = Me.Relations("tabTikettabTiketZaznam")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSetEvidenceTiketu"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSetEvidenceTiketu.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletabHra = New tabHraDataTable()
        MyBase.Tables.Add(Me.tabletabHra)
        Me.tabletabHraStát = New tabHraStátDataTable()
        MyBase.Tables.Add(Me.tabletabHraStát)
        Me.tabletabHraStátLiga = New tabHraStátLigaDataTable()
        MyBase.Tables.Add(Me.tabletabHraStátLiga)
        Me.tabletabSazkovaKancelar = New tabSazkovaKancelarDataTable()
        MyBase.Tables.Add(Me.tabletabSazkovaKancelar)
        Me.tabletabSazkovaKancelarSberna = New tabSazkovaKancelarSbernaDataTable()
        MyBase.Tables.Add(Me.tabletabSazkovaKancelarSberna)
        Me.tabletabSerie = New tabSerieDataTable()
        MyBase.Tables.Add(Me.tabletabSerie)
        Me.tabletabTiket = New tabTiketDataTable()
        MyBase.Tables.Add(Me.tabletabTiket)
        Me.tabletabTiketZaznam = New tabTiketZaznamDataTable()
        MyBase.Tables.Add(Me.tabletabTiketZaznam)
        Me.tabletabTip = New tabTipDataTable()
        MyBase.Tables.Add(Me.tabletabTip)
        Me.tabletabTypSazky = New tabTypSazkyDataTable()
        MyBase.Tables.Add(Me.tabletabTypSazky)
        Me.tabletabNastaveni = New tabNastaveniDataTable()
        MyBase.Tables.Add(Me.tabletabNastaveni)
        Me.relationtabHratabHraStát = New Global.System.Data.DataRelation("tabHratabHraStát", New Global.System.Data.DataColumn() {Me.tabletabHra.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletabHraStát.ID_hraColumn}, false)
        Me.Relations.Add(Me.relationtabHratabHraStát)
        Me.relationtabHraStáttabHraStátLiga = New Global.System.Data.DataRelation("tabHraStáttabHraStátLiga", New Global.System.Data.DataColumn() {Me.tabletabHraStát.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletabHraStátLiga.ID_státColumn}, false)
        Me.Relations.Add(Me.relationtabHraStáttabHraStátLiga)
        Me.relationtabSazkovaKancelartabSazkovaKancelarSberna = New Global.System.Data.DataRelation("tabSazkovaKancelartabSazkovaKancelarSberna", New Global.System.Data.DataColumn() {Me.tabletabSazkovaKancelar.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletabSazkovaKancelarSberna.ID_Sazkové_kancelářeColumn}, false)
        Me.Relations.Add(Me.relationtabSazkovaKancelartabSazkovaKancelarSberna)
        Me.relationtabTikettabTiketZaznam = New Global.System.Data.DataRelation("tabTikettabTiketZaznam", New Global.System.Data.DataColumn() {Me.tabletabTiket.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletabTiketZaznam.ID_tiketuColumn}, false)
        Me.Relations.Add(Me.relationtabTikettabTiketZaznam)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabHra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabHraStát() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabHraStátLiga() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabSazkovaKancelar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabSazkovaKancelarSberna() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabSerie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabTiket() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabTiketZaznam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabTip() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabTypSazky() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetabNastaveni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSetEvidenceTiketu = New DataSetEvidenceTiketu()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub tabHraRowChangeEventHandler(ByVal sender As Object, ByVal e As tabHraRowChangeEvent)
    
    Public Delegate Sub tabHraStátRowChangeEventHandler(ByVal sender As Object, ByVal e As tabHraStátRowChangeEvent)
    
    Public Delegate Sub tabHraStátLigaRowChangeEventHandler(ByVal sender As Object, ByVal e As tabHraStátLigaRowChangeEvent)
    
    Public Delegate Sub tabSazkovaKancelarRowChangeEventHandler(ByVal sender As Object, ByVal e As tabSazkovaKancelarRowChangeEvent)
    
    Public Delegate Sub tabSazkovaKancelarSbernaRowChangeEventHandler(ByVal sender As Object, ByVal e As tabSazkovaKancelarSbernaRowChangeEvent)
    
    Public Delegate Sub tabSerieRowChangeEventHandler(ByVal sender As Object, ByVal e As tabSerieRowChangeEvent)
    
    Public Delegate Sub tabTiketRowChangeEventHandler(ByVal sender As Object, ByVal e As tabTiketRowChangeEvent)
    
    Public Delegate Sub tabTiketZaznamRowChangeEventHandler(ByVal sender As Object, ByVal e As tabTiketZaznamRowChangeEvent)
    
    Public Delegate Sub tabTipRowChangeEventHandler(ByVal sender As Object, ByVal e As tabTipRowChangeEvent)
    
    Public Delegate Sub tabTypSazkyRowChangeEventHandler(ByVal sender As Object, ByVal e As tabTypSazkyRowChangeEvent)
    
    Public Delegate Sub tabNastaveniRowChangeEventHandler(ByVal sender As Object, ByVal e As tabNastaveniRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tabHraDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSoutěž As Global.System.Data.DataColumn
        
        Private columnZobrazit As Global.System.Data.DataColumn
        
        Private columnPoznámka As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tabHra"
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
        Public ReadOnly Property SoutěžColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoutěž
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tabHraRow
            Get
                Return CType(Me.Rows(index),tabHraRow)
            End Get
        End Property
        
        Public Event tabHraRowChanging As tabHraRowChangeEventHandler
        
    End Class
    
End Class
