'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 Global.System.Xml.Serialization.XmlRootAttribute("DatiIStitutoScuoleDataSet"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
Partial Public Class DatiIStitutoScuoleDataSet
    Inherits Global.System.Data.DataSet

    Private tableComuni As ComuniDataTable

    Private tableProvince As ProvinceDataTable

    Private tableIstituto As IstitutoDataTable

    Private tableTipologiaIstituto As TipologiaIstitutoDataTable

    Private tableTipologiaScuola As TipologiaScuolaDataTable

    Private tableReferenti As ReferentiDataTable

    Private tableComuniPerScuole As ComuniPerScuoleDataTable

    Private tableProvincePerScuola As ProvincePerScuolaDataTable

    Private tableDestinatari As DestinatariDataTable

    Private tableScuole As ScuoleDataTable

    Private tableStrumenti As StrumentiDataTable

    Private tableDatiElaborati As DatiElaboratiDataTable

    Private tableElencoCompletoItem As ElencoCompletoItemDataTable

    Private tableStrumentiPerDatiElaborati As StrumentiPerDatiElaboratiDataTable

    Private relationProvince_Comuni As Global.System.Data.DataRelation

    Private relationProvincePerScuola_ComuniPerScuole As Global.System.Data.DataRelation

    Private relationStrumentiPerDatiElaborati_ElencoCompletoItem As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Comuni")) Is Nothing) Then
                MyBase.Tables.Add(New ComuniDataTable(ds.Tables("Comuni")))
            End If
            If (Not (ds.Tables("Province")) Is Nothing) Then
                MyBase.Tables.Add(New ProvinceDataTable(ds.Tables("Province")))
            End If
            If (Not (ds.Tables("Istituto")) Is Nothing) Then
                MyBase.Tables.Add(New IstitutoDataTable(ds.Tables("Istituto")))
            End If
            If (Not (ds.Tables("TipologiaIstituto")) Is Nothing) Then
                MyBase.Tables.Add(New TipologiaIstitutoDataTable(ds.Tables("TipologiaIstituto")))
            End If
            If (Not (ds.Tables("TipologiaScuola")) Is Nothing) Then
                MyBase.Tables.Add(New TipologiaScuolaDataTable(ds.Tables("TipologiaScuola")))
            End If
            If (Not (ds.Tables("Referenti")) Is Nothing) Then
                MyBase.Tables.Add(New ReferentiDataTable(ds.Tables("Referenti")))
            End If
            If (Not (ds.Tables("ComuniPerScuole")) Is Nothing) Then
                MyBase.Tables.Add(New ComuniPerScuoleDataTable(ds.Tables("ComuniPerScuole")))
            End If
            If (Not (ds.Tables("ProvincePerScuola")) Is Nothing) Then
                MyBase.Tables.Add(New ProvincePerScuolaDataTable(ds.Tables("ProvincePerScuola")))
            End If
            If (Not (ds.Tables("Destinatari")) Is Nothing) Then
                MyBase.Tables.Add(New DestinatariDataTable(ds.Tables("Destinatari")))
            End If
            If (Not (ds.Tables("Scuole")) Is Nothing) Then
                MyBase.Tables.Add(New ScuoleDataTable(ds.Tables("Scuole")))
            End If
            If (Not (ds.Tables("Strumenti")) Is Nothing) Then
                MyBase.Tables.Add(New StrumentiDataTable(ds.Tables("Strumenti")))
            End If
            If (Not (ds.Tables("DatiElaborati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiElaboratiDataTable(ds.Tables("DatiElaborati")))
            End If
            If (Not (ds.Tables("ElencoCompletoItem")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemDataTable(ds.Tables("ElencoCompletoItem")))
            End If
            If (Not (ds.Tables("StrumentiPerDatiElaborati")) Is Nothing) Then
                MyBase.Tables.Add(New StrumentiPerDatiElaboratiDataTable(ds.Tables("StrumentiPerDatiElaborati")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Comuni() As ComuniDataTable
        Get
            Return Me.tableComuni
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Province() As ProvinceDataTable
        Get
            Return Me.tableProvince
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Istituto() As IstitutoDataTable
        Get
            Return Me.tableIstituto
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TipologiaIstituto() As TipologiaIstitutoDataTable
        Get
            Return Me.tableTipologiaIstituto
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property TipologiaScuola() As TipologiaScuolaDataTable
        Get
            Return Me.tableTipologiaScuola
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Referenti() As ReferentiDataTable
        Get
            Return Me.tableReferenti
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ComuniPerScuole() As ComuniPerScuoleDataTable
        Get
            Return Me.tableComuniPerScuole
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ProvincePerScuola() As ProvincePerScuolaDataTable
        Get
            Return Me.tableProvincePerScuola
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Destinatari() As DestinatariDataTable
        Get
            Return Me.tableDestinatari
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Scuole() As ScuoleDataTable
        Get
            Return Me.tableScuole
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Strumenti() As StrumentiDataTable
        Get
            Return Me.tableStrumenti
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property DatiElaborati() As DatiElaboratiDataTable
        Get
            Return Me.tableDatiElaborati
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ElencoCompletoItem() As ElencoCompletoItemDataTable
        Get
            Return Me.tableElencoCompletoItem
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property StrumentiPerDatiElaborati() As StrumentiPerDatiElaboratiDataTable
        Get
            Return Me.tableStrumentiPerDatiElaborati
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DatiIStitutoScuoleDataSet = CType(MyBase.Clone, DatiIStitutoScuoleDataSet)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Comuni")) Is Nothing) Then
                MyBase.Tables.Add(New ComuniDataTable(ds.Tables("Comuni")))
            End If
            If (Not (ds.Tables("Province")) Is Nothing) Then
                MyBase.Tables.Add(New ProvinceDataTable(ds.Tables("Province")))
            End If
            If (Not (ds.Tables("Istituto")) Is Nothing) Then
                MyBase.Tables.Add(New IstitutoDataTable(ds.Tables("Istituto")))
            End If
            If (Not (ds.Tables("TipologiaIstituto")) Is Nothing) Then
                MyBase.Tables.Add(New TipologiaIstitutoDataTable(ds.Tables("TipologiaIstituto")))
            End If
            If (Not (ds.Tables("TipologiaScuola")) Is Nothing) Then
                MyBase.Tables.Add(New TipologiaScuolaDataTable(ds.Tables("TipologiaScuola")))
            End If
            If (Not (ds.Tables("Referenti")) Is Nothing) Then
                MyBase.Tables.Add(New ReferentiDataTable(ds.Tables("Referenti")))
            End If
            If (Not (ds.Tables("ComuniPerScuole")) Is Nothing) Then
                MyBase.Tables.Add(New ComuniPerScuoleDataTable(ds.Tables("ComuniPerScuole")))
            End If
            If (Not (ds.Tables("ProvincePerScuola")) Is Nothing) Then
                MyBase.Tables.Add(New ProvincePerScuolaDataTable(ds.Tables("ProvincePerScuola")))
            End If
            If (Not (ds.Tables("Destinatari")) Is Nothing) Then
                MyBase.Tables.Add(New DestinatariDataTable(ds.Tables("Destinatari")))
            End If
            If (Not (ds.Tables("Scuole")) Is Nothing) Then
                MyBase.Tables.Add(New ScuoleDataTable(ds.Tables("Scuole")))
            End If
            If (Not (ds.Tables("Strumenti")) Is Nothing) Then
                MyBase.Tables.Add(New StrumentiDataTable(ds.Tables("Strumenti")))
            End If
            If (Not (ds.Tables("DatiElaborati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiElaboratiDataTable(ds.Tables("DatiElaborati")))
            End If
            If (Not (ds.Tables("ElencoCompletoItem")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemDataTable(ds.Tables("ElencoCompletoItem")))
            End If
            If (Not (ds.Tables("StrumentiPerDatiElaborati")) Is Nothing) Then
                MyBase.Tables.Add(New StrumentiPerDatiElaboratiDataTable(ds.Tables("StrumentiPerDatiElaborati")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableComuni = CType(MyBase.Tables("Comuni"), ComuniDataTable)
        If (initTable = True) Then
            If (Not (Me.tableComuni) Is Nothing) Then
                Me.tableComuni.InitVars()
            End If
        End If
        Me.tableProvince = CType(MyBase.Tables("Province"), ProvinceDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProvince) Is Nothing) Then
                Me.tableProvince.InitVars()
            End If
        End If
        Me.tableIstituto = CType(MyBase.Tables("Istituto"), IstitutoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableIstituto) Is Nothing) Then
                Me.tableIstituto.InitVars()
            End If
        End If
        Me.tableTipologiaIstituto = CType(MyBase.Tables("TipologiaIstituto"), TipologiaIstitutoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTipologiaIstituto) Is Nothing) Then
                Me.tableTipologiaIstituto.InitVars()
            End If
        End If
        Me.tableTipologiaScuola = CType(MyBase.Tables("TipologiaScuola"), TipologiaScuolaDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTipologiaScuola) Is Nothing) Then
                Me.tableTipologiaScuola.InitVars()
            End If
        End If
        Me.tableReferenti = CType(MyBase.Tables("Referenti"), ReferentiDataTable)
        If (initTable = True) Then
            If (Not (Me.tableReferenti) Is Nothing) Then
                Me.tableReferenti.InitVars()
            End If
        End If
        Me.tableComuniPerScuole = CType(MyBase.Tables("ComuniPerScuole"), ComuniPerScuoleDataTable)
        If (initTable = True) Then
            If (Not (Me.tableComuniPerScuole) Is Nothing) Then
                Me.tableComuniPerScuole.InitVars()
            End If
        End If
        Me.tableProvincePerScuola = CType(MyBase.Tables("ProvincePerScuola"), ProvincePerScuolaDataTable)
        If (initTable = True) Then
            If (Not (Me.tableProvincePerScuola) Is Nothing) Then
                Me.tableProvincePerScuola.InitVars()
            End If
        End If
        Me.tableDestinatari = CType(MyBase.Tables("Destinatari"), DestinatariDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDestinatari) Is Nothing) Then
                Me.tableDestinatari.InitVars()
            End If
        End If
        Me.tableScuole = CType(MyBase.Tables("Scuole"), ScuoleDataTable)
        If (initTable = True) Then
            If (Not (Me.tableScuole) Is Nothing) Then
                Me.tableScuole.InitVars()
            End If
        End If
        Me.tableStrumenti = CType(MyBase.Tables("Strumenti"), StrumentiDataTable)
        If (initTable = True) Then
            If (Not (Me.tableStrumenti) Is Nothing) Then
                Me.tableStrumenti.InitVars()
            End If
        End If
        Me.tableDatiElaborati = CType(MyBase.Tables("DatiElaborati"), DatiElaboratiDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDatiElaborati) Is Nothing) Then
                Me.tableDatiElaborati.InitVars()
            End If
        End If
        Me.tableElencoCompletoItem = CType(MyBase.Tables("ElencoCompletoItem"), ElencoCompletoItemDataTable)
        If (initTable = True) Then
            If (Not (Me.tableElencoCompletoItem) Is Nothing) Then
                Me.tableElencoCompletoItem.InitVars()
            End If
        End If
        Me.tableStrumentiPerDatiElaborati = CType(MyBase.Tables("StrumentiPerDatiElaborati"), StrumentiPerDatiElaboratiDataTable)
        If (initTable = True) Then
            If (Not (Me.tableStrumentiPerDatiElaborati) Is Nothing) Then
                Me.tableStrumentiPerDatiElaborati.InitVars()
            End If
        End If
        Me.relationProvince_Comuni = Me.Relations("Province_Comuni")
        Me.relationProvincePerScuola_ComuniPerScuole = Me.Relations("ProvincePerScuola_ComuniPerScuole")
        Me.relationStrumentiPerDatiElaborati_ElencoCompletoItem = Me.Relations("StrumentiPerDatiElaborati_ElencoCompletoItem")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "DatiIStitutoScuoleDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DatiIStitutoScuoleDataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableComuni = New ComuniDataTable()
        MyBase.Tables.Add(Me.tableComuni)
        Me.tableProvince = New ProvinceDataTable()
        MyBase.Tables.Add(Me.tableProvince)
        Me.tableIstituto = New IstitutoDataTable()
        MyBase.Tables.Add(Me.tableIstituto)
        Me.tableTipologiaIstituto = New TipologiaIstitutoDataTable()
        MyBase.Tables.Add(Me.tableTipologiaIstituto)
        Me.tableTipologiaScuola = New TipologiaScuolaDataTable()
        MyBase.Tables.Add(Me.tableTipologiaScuola)
        Me.tableReferenti = New ReferentiDataTable()
        MyBase.Tables.Add(Me.tableReferenti)
        Me.tableComuniPerScuole = New ComuniPerScuoleDataTable()
        MyBase.Tables.Add(Me.tableComuniPerScuole)
        Me.tableProvincePerScuola = New ProvincePerScuolaDataTable()
        MyBase.Tables.Add(Me.tableProvincePerScuola)
        Me.tableDestinatari = New DestinatariDataTable()
        MyBase.Tables.Add(Me.tableDestinatari)
        Me.tableScuole = New ScuoleDataTable()
        MyBase.Tables.Add(Me.tableScuole)
        Me.tableStrumenti = New StrumentiDataTable()
        MyBase.Tables.Add(Me.tableStrumenti)
        Me.tableDatiElaborati = New DatiElaboratiDataTable()
        MyBase.Tables.Add(Me.tableDatiElaborati)
        Me.tableElencoCompletoItem = New ElencoCompletoItemDataTable()
        MyBase.Tables.Add(Me.tableElencoCompletoItem)
        Me.tableStrumentiPerDatiElaborati = New StrumentiPerDatiElaboratiDataTable()
        MyBase.Tables.Add(Me.tableStrumentiPerDatiElaborati)
        Me.relationProvince_Comuni = New Global.System.Data.DataRelation("Province_Comuni", New Global.System.Data.DataColumn() {Me.tableProvince.SiglaColumn}, New Global.System.Data.DataColumn() {Me.tableComuni.ProvinciaColumn}, False)
        Me.Relations.Add(Me.relationProvince_Comuni)
        Me.relationProvincePerScuola_ComuniPerScuole = New Global.System.Data.DataRelation("ProvincePerScuola_ComuniPerScuole", New Global.System.Data.DataColumn() {Me.tableProvincePerScuola.SiglaColumn}, New Global.System.Data.DataColumn() {Me.tableComuniPerScuole.ProvinciaColumn}, False)
        Me.Relations.Add(Me.relationProvincePerScuola_ComuniPerScuole)
        Me.relationStrumentiPerDatiElaborati_ElencoCompletoItem = New Global.System.Data.DataRelation("StrumentiPerDatiElaborati_ElencoCompletoItem", New Global.System.Data.DataColumn() {Me.tableStrumentiPerDatiElaborati.CodiceStrumentoColumn}, New Global.System.Data.DataColumn() {Me.tableElencoCompletoItem.StrumentoColumn}, False)
        Me.Relations.Add(Me.relationStrumentiPerDatiElaborati_ElencoCompletoItem)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeComuni() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProvince() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeIstituto() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTipologiaIstituto() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeTipologiaScuola() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeReferenti() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeComuniPerScuole() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeProvincePerScuola() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDestinatari() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeScuole() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeStrumenti() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeDatiElaborati() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeElencoCompletoItem() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeStrumentiPerDatiElaborati() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

End Class
