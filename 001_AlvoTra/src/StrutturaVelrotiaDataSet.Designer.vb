Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("StrutturaVelrotiaDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class StrutturaVelrotiaDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAmbiti As AmbitiDataTable
    
    Private tableCriteri As CriteriDataTable
    
    Private tableStrumenti As StrumentiDataTable
    
    Private tableElencoCompletoItem As ElencoCompletoItemDataTable
    
    Private tableFattoriQualita As FattoriQualitaDataTable
    
    Private tableIndicatoriQualita As IndicatoriQualitaDataTable
    
    Private tableIndicatoriQualitaPerElencoCompleto As IndicatoriQualitaPerElencoCompletoDataTable
    
    Private tableElencoCompletoItemPerAmbiti As ElencoCompletoItemPerAmbitiDataTable
    
    Private tableElencoCompletoItemPerCriteri As ElencoCompletoItemPerCriteriDataTable
    
    Private tableElencoCompletoItemPerFattoriQualita As ElencoCompletoItemPerFattoriQualitaDataTable
    
    Private relationElencoCompletoItem_IndicatoriQualitaPerElencoCompleto As Global.System.Data.DataRelation
    
    Private relationAmbiti_ElencoCompletoItemPerAmbiti As Global.System.Data.DataRelation
    
    Private relationCriteri_ElencoCompletoItemPerCriteri As Global.System.Data.DataRelation
    
    Private relationFattoriQualita_IndicatoriQualita As Global.System.Data.DataRelation
    
    Private relationIndicatoriQualita_ElencoCompletoItemPerFattoriQualita As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Ambiti")) Is Nothing) Then
                MyBase.Tables.Add(New AmbitiDataTable(ds.Tables("Ambiti")))
            End If
            If (Not (ds.Tables("Criteri")) Is Nothing) Then
                MyBase.Tables.Add(New CriteriDataTable(ds.Tables("Criteri")))
            End If
            If (Not (ds.Tables("Strumenti")) Is Nothing) Then
                MyBase.Tables.Add(New StrumentiDataTable(ds.Tables("Strumenti")))
            End If
            If (Not (ds.Tables("ElencoCompletoItem")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemDataTable(ds.Tables("ElencoCompletoItem")))
            End If
            If (Not (ds.Tables("FattoriQualita")) Is Nothing) Then
                MyBase.Tables.Add(New FattoriQualitaDataTable(ds.Tables("FattoriQualita")))
            End If
            If (Not (ds.Tables("IndicatoriQualita")) Is Nothing) Then
                MyBase.Tables.Add(New IndicatoriQualitaDataTable(ds.Tables("IndicatoriQualita")))
            End If
            If (Not (ds.Tables("IndicatoriQualitaPerElencoCompleto")) Is Nothing) Then
                MyBase.Tables.Add(New IndicatoriQualitaPerElencoCompletoDataTable(ds.Tables("IndicatoriQualitaPerElencoCompleto")))
            End If
            If (Not (ds.Tables("ElencoCompletoItemPerAmbiti")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemPerAmbitiDataTable(ds.Tables("ElencoCompletoItemPerAmbiti")))
            End If
            If (Not (ds.Tables("ElencoCompletoItemPerCriteri")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemPerCriteriDataTable(ds.Tables("ElencoCompletoItemPerCriteri")))
            End If
            If (Not (ds.Tables("ElencoCompletoItemPerFattoriQualita")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemPerFattoriQualitaDataTable(ds.Tables("ElencoCompletoItemPerFattoriQualita")))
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
    Public ReadOnly Property Ambiti() As AmbitiDataTable
        Get
            Return Me.tableAmbiti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Criteri() As CriteriDataTable
        Get
            Return Me.tableCriteri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Strumenti() As StrumentiDataTable
        Get
            Return Me.tableStrumenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ElencoCompletoItem() As ElencoCompletoItemDataTable
        Get
            Return Me.tableElencoCompletoItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FattoriQualita() As FattoriQualitaDataTable
        Get
            Return Me.tableFattoriQualita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IndicatoriQualita() As IndicatoriQualitaDataTable
        Get
            Return Me.tableIndicatoriQualita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IndicatoriQualitaPerElencoCompleto() As IndicatoriQualitaPerElencoCompletoDataTable
        Get
            Return Me.tableIndicatoriQualitaPerElencoCompleto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ElencoCompletoItemPerAmbiti() As ElencoCompletoItemPerAmbitiDataTable
        Get
            Return Me.tableElencoCompletoItemPerAmbiti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ElencoCompletoItemPerCriteri() As ElencoCompletoItemPerCriteriDataTable
        Get
            Return Me.tableElencoCompletoItemPerCriteri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ElencoCompletoItemPerFattoriQualita() As ElencoCompletoItemPerFattoriQualitaDataTable
        Get
            Return Me.tableElencoCompletoItemPerFattoriQualita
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
        Dim cln As StrutturaVelrotiaDataSet = CType(MyBase.Clone,StrutturaVelrotiaDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Ambiti")) Is Nothing) Then
                MyBase.Tables.Add(New AmbitiDataTable(ds.Tables("Ambiti")))
            End If
            If (Not (ds.Tables("Criteri")) Is Nothing) Then
                MyBase.Tables.Add(New CriteriDataTable(ds.Tables("Criteri")))
            End If
            If (Not (ds.Tables("Strumenti")) Is Nothing) Then
                MyBase.Tables.Add(New StrumentiDataTable(ds.Tables("Strumenti")))
            End If
            If (Not (ds.Tables("ElencoCompletoItem")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemDataTable(ds.Tables("ElencoCompletoItem")))
            End If
            If (Not (ds.Tables("FattoriQualita")) Is Nothing) Then
                MyBase.Tables.Add(New FattoriQualitaDataTable(ds.Tables("FattoriQualita")))
            End If
            If (Not (ds.Tables("IndicatoriQualita")) Is Nothing) Then
                MyBase.Tables.Add(New IndicatoriQualitaDataTable(ds.Tables("IndicatoriQualita")))
            End If
            If (Not (ds.Tables("IndicatoriQualitaPerElencoCompleto")) Is Nothing) Then
                MyBase.Tables.Add(New IndicatoriQualitaPerElencoCompletoDataTable(ds.Tables("IndicatoriQualitaPerElencoCompleto")))
            End If
            If (Not (ds.Tables("ElencoCompletoItemPerAmbiti")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemPerAmbitiDataTable(ds.Tables("ElencoCompletoItemPerAmbiti")))
            End If
            If (Not (ds.Tables("ElencoCompletoItemPerCriteri")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemPerCriteriDataTable(ds.Tables("ElencoCompletoItemPerCriteri")))
            End If
            If (Not (ds.Tables("ElencoCompletoItemPerFattoriQualita")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemPerFattoriQualitaDataTable(ds.Tables("ElencoCompletoItemPerFattoriQualita")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableAmbiti = CType(MyBase.Tables("Ambiti"),AmbitiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAmbiti) Is Nothing) Then
                Me.tableAmbiti.InitVars
            End If
        End If
        Me.tableCriteri = CType(MyBase.Tables("Criteri"),CriteriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCriteri) Is Nothing) Then
                Me.tableCriteri.InitVars
            End If
        End If
        Me.tableStrumenti = CType(MyBase.Tables("Strumenti"),StrumentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStrumenti) Is Nothing) Then
                Me.tableStrumenti.InitVars
            End If
        End If
        Me.tableElencoCompletoItem = CType(MyBase.Tables("ElencoCompletoItem"),ElencoCompletoItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElencoCompletoItem) Is Nothing) Then
                Me.tableElencoCompletoItem.InitVars
            End If
        End If
        Me.tableFattoriQualita = CType(MyBase.Tables("FattoriQualita"),FattoriQualitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFattoriQualita) Is Nothing) Then
                Me.tableFattoriQualita.InitVars
            End If
        End If
        Me.tableIndicatoriQualita = CType(MyBase.Tables("IndicatoriQualita"),IndicatoriQualitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIndicatoriQualita) Is Nothing) Then
                Me.tableIndicatoriQualita.InitVars
            End If
        End If
        Me.tableIndicatoriQualitaPerElencoCompleto = CType(MyBase.Tables("IndicatoriQualitaPerElencoCompleto"),IndicatoriQualitaPerElencoCompletoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIndicatoriQualitaPerElencoCompleto) Is Nothing) Then
                Me.tableIndicatoriQualitaPerElencoCompleto.InitVars
            End If
        End If
        Me.tableElencoCompletoItemPerAmbiti = CType(MyBase.Tables("ElencoCompletoItemPerAmbiti"),ElencoCompletoItemPerAmbitiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElencoCompletoItemPerAmbiti) Is Nothing) Then
                Me.tableElencoCompletoItemPerAmbiti.InitVars
            End If
        End If
        Me.tableElencoCompletoItemPerCriteri = CType(MyBase.Tables("ElencoCompletoItemPerCriteri"),ElencoCompletoItemPerCriteriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElencoCompletoItemPerCriteri) Is Nothing) Then
                Me.tableElencoCompletoItemPerCriteri.InitVars
            End If
        End If
        Me.tableElencoCompletoItemPerFattoriQualita = CType(MyBase.Tables("ElencoCompletoItemPerFattoriQualita"),ElencoCompletoItemPerFattoriQualitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElencoCompletoItemPerFattoriQualita) Is Nothing) Then
                Me.tableElencoCompletoItemPerFattoriQualita.InitVars
            End If
        End If
        Me.relationElencoCompletoItem_IndicatoriQualitaPerElencoCompleto = Me.Relations("ElencoCompletoItem_IndicatoriQualitaPerElencoCompleto")
        Me.relationAmbiti_ElencoCompletoItemPerAmbiti = Me.Relations("Ambiti_ElencoCompletoItemPerAmbiti")
        Me.relationCriteri_ElencoCompletoItemPerCriteri = Me.Relations("Criteri_ElencoCompletoItemPerCriteri")
        Me.relationFattoriQualita_IndicatoriQualita = Me.Relations("FattoriQualita_IndicatoriQualita")
        Me.relationIndicatoriQualita_ElencoCompletoItemPerFattoriQualita = Me.Relations("IndicatoriQualita_ElencoCompletoItemPerFattoriQualita")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "StrutturaVelrotiaDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/StrutturaVelrotiaDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAmbiti = New AmbitiDataTable
        MyBase.Tables.Add(Me.tableAmbiti)
        Me.tableCriteri = New CriteriDataTable
        MyBase.Tables.Add(Me.tableCriteri)
        Me.tableStrumenti = New StrumentiDataTable
        MyBase.Tables.Add(Me.tableStrumenti)
        Me.tableElencoCompletoItem = New ElencoCompletoItemDataTable
        MyBase.Tables.Add(Me.tableElencoCompletoItem)
        Me.tableFattoriQualita = New FattoriQualitaDataTable
        MyBase.Tables.Add(Me.tableFattoriQualita)
        Me.tableIndicatoriQualita = New IndicatoriQualitaDataTable
        MyBase.Tables.Add(Me.tableIndicatoriQualita)
        Me.tableIndicatoriQualitaPerElencoCompleto = New IndicatoriQualitaPerElencoCompletoDataTable
        MyBase.Tables.Add(Me.tableIndicatoriQualitaPerElencoCompleto)
        Me.tableElencoCompletoItemPerAmbiti = New ElencoCompletoItemPerAmbitiDataTable
        MyBase.Tables.Add(Me.tableElencoCompletoItemPerAmbiti)
        Me.tableElencoCompletoItemPerCriteri = New ElencoCompletoItemPerCriteriDataTable
        MyBase.Tables.Add(Me.tableElencoCompletoItemPerCriteri)
        Me.tableElencoCompletoItemPerFattoriQualita = New ElencoCompletoItemPerFattoriQualitaDataTable
        MyBase.Tables.Add(Me.tableElencoCompletoItemPerFattoriQualita)
        Me.relationElencoCompletoItem_IndicatoriQualitaPerElencoCompleto = New Global.System.Data.DataRelation("ElencoCompletoItem_IndicatoriQualitaPerElencoCompleto", New Global.System.Data.DataColumn() {Me.tableElencoCompletoItem.IndicatoreQualitaIDColumn}, New Global.System.Data.DataColumn() {Me.tableIndicatoriQualitaPerElencoCompleto.IDColumn}, false)
        Me.Relations.Add(Me.relationElencoCompletoItem_IndicatoriQualitaPerElencoCompleto)
        Me.relationAmbiti_ElencoCompletoItemPerAmbiti = New Global.System.Data.DataRelation("Ambiti_ElencoCompletoItemPerAmbiti", New Global.System.Data.DataColumn() {Me.tableAmbiti.SiglaColumn}, New Global.System.Data.DataColumn() {Me.tableElencoCompletoItemPerAmbiti.AmbitoColumn}, false)
        Me.Relations.Add(Me.relationAmbiti_ElencoCompletoItemPerAmbiti)
        Me.relationCriteri_ElencoCompletoItemPerCriteri = New Global.System.Data.DataRelation("Criteri_ElencoCompletoItemPerCriteri", New Global.System.Data.DataColumn() {Me.tableCriteri.SiglaColumn}, New Global.System.Data.DataColumn() {Me.tableElencoCompletoItemPerCriteri.CriterioColumn}, false)
        Me.Relations.Add(Me.relationCriteri_ElencoCompletoItemPerCriteri)
        Me.relationFattoriQualita_IndicatoriQualita = New Global.System.Data.DataRelation("FattoriQualita_IndicatoriQualita", New Global.System.Data.DataColumn() {Me.tableFattoriQualita.IDColumn}, New Global.System.Data.DataColumn() {Me.tableIndicatoriQualita.NumFattoreQualitaColumn}, false)
        Me.Relations.Add(Me.relationFattoriQualita_IndicatoriQualita)
        Me.relationIndicatoriQualita_ElencoCompletoItemPerFattoriQualita = New Global.System.Data.DataRelation("IndicatoriQualita_ElencoCompletoItemPerFattoriQualita", New Global.System.Data.DataColumn() {Me.tableIndicatoriQualita.IDColumn}, New Global.System.Data.DataColumn() {Me.tableElencoCompletoItemPerFattoriQualita.IndicatoreQualitaIDColumn}, false)
        Me.Relations.Add(Me.relationIndicatoriQualita_ElencoCompletoItemPerFattoriQualita)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAmbiti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCriteri() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStrumenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeElencoCompletoItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFattoriQualita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIndicatoriQualita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIndicatoriQualitaPerElencoCompleto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeElencoCompletoItemPerAmbiti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeElencoCompletoItemPerCriteri() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeElencoCompletoItemPerFattoriQualita() As Boolean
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
        Dim ds As StrutturaVelrotiaDataSet = New StrutturaVelrotiaDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AmbitiDataTable
        Inherits Global.System.Data.TypedTableBase(Of AmbitiRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnSigla As Global.System.Data.DataColumn
        
        Private columnAmbito As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Ambiti"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AmbitiRowChanging As AmbitiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AmbitiRowChanged As AmbitiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AmbitiRowDeleting As AmbitiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AmbitiRowDeleted As AmbitiRowChangeEventHandler
        
    End Class
    
End Class
