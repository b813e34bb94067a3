Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ReportDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ReportDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableDestinatari As DestinatariDataTable
    
    Private tableIstituto As IstitutoDataTable
    
    Private tableScuole As ScuoleDataTable
    
    Private tableStrumenti As StrumentiDataTable
    
    Private tableAmbiti As AmbitiDataTable
    
    Private tableCriteri As CriteriDataTable
    
    Private tableDatiElaborati As DatiElaboratiDataTable
    
    Private tableElencoCompletoItem As ElencoCompletoItemDataTable
    
    Private tableFattoriQualita As FattoriQualitaDataTable
    
    Private relationElencoCompletoItem_DatiElaborati As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Destinatari")) Is Nothing) Then
                MyBase.Tables.Add(New DestinatariDataTable(ds.Tables("Destinatari")))
            End If
            If (Not (ds.Tables("Istituto")) Is Nothing) Then
                MyBase.Tables.Add(New IstitutoDataTable(ds.Tables("Istituto")))
            End If
            If (Not (ds.Tables("Scuole")) Is Nothing) Then
                MyBase.Tables.Add(New ScuoleDataTable(ds.Tables("Scuole")))
            End If
            If (Not (ds.Tables("Strumenti")) Is Nothing) Then
                MyBase.Tables.Add(New StrumentiDataTable(ds.Tables("Strumenti")))
            End If
            If (Not (ds.Tables("Ambiti")) Is Nothing) Then
                MyBase.Tables.Add(New AmbitiDataTable(ds.Tables("Ambiti")))
            End If
            If (Not (ds.Tables("Criteri")) Is Nothing) Then
                MyBase.Tables.Add(New CriteriDataTable(ds.Tables("Criteri")))
            End If
            If (Not (ds.Tables("DatiElaborati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiElaboratiDataTable(ds.Tables("DatiElaborati")))
            End If
            If (Not (ds.Tables("ElencoCompletoItem")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemDataTable(ds.Tables("ElencoCompletoItem")))
            End If
            If (Not (ds.Tables("FattoriQualita")) Is Nothing) Then
                MyBase.Tables.Add(New FattoriQualitaDataTable(ds.Tables("FattoriQualita")))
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
    Public ReadOnly Property Destinatari() As DestinatariDataTable
        Get
            Return Me.tableDestinatari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Istituto() As IstitutoDataTable
        Get
            Return Me.tableIstituto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Scuole() As ScuoleDataTable
        Get
            Return Me.tableScuole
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
    Public ReadOnly Property DatiElaborati() As DatiElaboratiDataTable
        Get
            Return Me.tableDatiElaborati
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
        Dim cln As ReportDataSet = CType(MyBase.Clone,ReportDataSet)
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
            If (Not (ds.Tables("Destinatari")) Is Nothing) Then
                MyBase.Tables.Add(New DestinatariDataTable(ds.Tables("Destinatari")))
            End If
            If (Not (ds.Tables("Istituto")) Is Nothing) Then
                MyBase.Tables.Add(New IstitutoDataTable(ds.Tables("Istituto")))
            End If
            If (Not (ds.Tables("Scuole")) Is Nothing) Then
                MyBase.Tables.Add(New ScuoleDataTable(ds.Tables("Scuole")))
            End If
            If (Not (ds.Tables("Strumenti")) Is Nothing) Then
                MyBase.Tables.Add(New StrumentiDataTable(ds.Tables("Strumenti")))
            End If
            If (Not (ds.Tables("Ambiti")) Is Nothing) Then
                MyBase.Tables.Add(New AmbitiDataTable(ds.Tables("Ambiti")))
            End If
            If (Not (ds.Tables("Criteri")) Is Nothing) Then
                MyBase.Tables.Add(New CriteriDataTable(ds.Tables("Criteri")))
            End If
            If (Not (ds.Tables("DatiElaborati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiElaboratiDataTable(ds.Tables("DatiElaborati")))
            End If
            If (Not (ds.Tables("ElencoCompletoItem")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemDataTable(ds.Tables("ElencoCompletoItem")))
            End If
            If (Not (ds.Tables("FattoriQualita")) Is Nothing) Then
                MyBase.Tables.Add(New FattoriQualitaDataTable(ds.Tables("FattoriQualita")))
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
        Me.tableDestinatari = CType(MyBase.Tables("Destinatari"),DestinatariDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDestinatari) Is Nothing) Then
                Me.tableDestinatari.InitVars
            End If
        End If
        Me.tableIstituto = CType(MyBase.Tables("Istituto"),IstitutoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIstituto) Is Nothing) Then
                Me.tableIstituto.InitVars
            End If
        End If
        Me.tableScuole = CType(MyBase.Tables("Scuole"),ScuoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScuole) Is Nothing) Then
                Me.tableScuole.InitVars
            End If
        End If
        Me.tableStrumenti = CType(MyBase.Tables("Strumenti"),StrumentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStrumenti) Is Nothing) Then
                Me.tableStrumenti.InitVars
            End If
        End If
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
        Me.tableDatiElaborati = CType(MyBase.Tables("DatiElaborati"),DatiElaboratiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiElaborati) Is Nothing) Then
                Me.tableDatiElaborati.InitVars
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
        Me.relationElencoCompletoItem_DatiElaborati = Me.Relations("ElencoCompletoItem_DatiElaborati")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ReportDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ReportDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDestinatari = New DestinatariDataTable()
        MyBase.Tables.Add(Me.tableDestinatari)
        Me.tableIstituto = New IstitutoDataTable()
        MyBase.Tables.Add(Me.tableIstituto)
        Me.tableScuole = New ScuoleDataTable()
        MyBase.Tables.Add(Me.tableScuole)
        Me.tableStrumenti = New StrumentiDataTable()
        MyBase.Tables.Add(Me.tableStrumenti)
        Me.tableAmbiti = New AmbitiDataTable()
        MyBase.Tables.Add(Me.tableAmbiti)
        Me.tableCriteri = New CriteriDataTable()
        MyBase.Tables.Add(Me.tableCriteri)
        Me.tableDatiElaborati = New DatiElaboratiDataTable()
        MyBase.Tables.Add(Me.tableDatiElaborati)
        Me.tableElencoCompletoItem = New ElencoCompletoItemDataTable()
        MyBase.Tables.Add(Me.tableElencoCompletoItem)
        Me.tableFattoriQualita = New FattoriQualitaDataTable()
        MyBase.Tables.Add(Me.tableFattoriQualita)
        Me.relationElencoCompletoItem_DatiElaborati = New Global.System.Data.DataRelation("ElencoCompletoItem_DatiElaborati", New Global.System.Data.DataColumn() {Me.tableElencoCompletoItem.NumProgColumn, Me.tableElencoCompletoItem.OrdineSubitemColumn}, New Global.System.Data.DataColumn() {Me.tableDatiElaborati.NumProgItemColumn, Me.tableDatiElaborati.OrdineSubitemColumn}, false)
        Me.Relations.Add(Me.relationElencoCompletoItem_DatiElaborati)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDestinatari() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIstituto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeScuole() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStrumenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAmbiti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCriteri() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDatiElaborati() As Boolean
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
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ReportDataSet = New ReportDataSet()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DestinatariDataTable
        Inherits Global.System.Data.TypedTableBase(Of DestinatariRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodiceScuola As Global.System.Data.DataColumn
        
        Private columnCodiceStrumento As Global.System.Data.DataColumn
        
        Private columnStrumento As Global.System.Data.DataColumn
        
        Private columnDestinatari As Global.System.Data.DataColumn
        
        Private columnCompilati As Global.System.Data.DataColumn
        
        Private columnNonCompletati As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Destinatari"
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
        Public ReadOnly Property CodiceScuolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceScuola
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceStrumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceStrumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DestinatariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestinatari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompilatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompilati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NonCompletatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonCompletati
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DestinatariRow
            Get
                Return CType(Me.Rows(index),DestinatariRow)
            End Get
        End Property
        
        Public Event DestinatariRowChanging As DestinatariRowChangeEventHandler
        
        Public Event DestinatariRowChanged As DestinatariRowChangeEventHandler
        
        Public Event DestinatariRowDeleting As DestinatariRowChangeEventHandler
        
        Public Event DestinatariRowDeleted As DestinatariRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDestinatariRow(ByVal row As DestinatariRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDestinatariRow(ByVal CodiceScuola As Integer, ByVal CodiceStrumento As String, ByVal Strumento As String, ByVal Destinatari As Integer, ByVal Compilati As Integer, ByVal NonCompletati As Integer) As DestinatariRow
            Dim rowDestinatariRow As DestinatariRow = CType(Me.NewRow,DestinatariRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodiceScuola, CodiceStrumento, Strumento, Destinatari, Compilati, NonCompletati}
            rowDestinatariRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDestinatariRow)
            Return rowDestinatariRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As DestinatariRow
            Return CType(Me.Rows.Find(New Object() {ID}),DestinatariRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DestinatariDataTable = CType(MyBase.Clone,DestinatariDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DestinatariDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodiceScuola = MyBase.Columns("CodiceScuola")
            Me.columnCodiceStrumento = MyBase.Columns("CodiceStrumento")
            Me.columnStrumento = MyBase.Columns("Strumento")
            Me.columnDestinatari = MyBase.Columns("Destinatari")
            Me.columnCompilati = MyBase.Columns("Compilati")
            Me.columnNonCompletati = MyBase.Columns("NonCompletati")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodiceScuola = New Global.System.Data.DataColumn("CodiceScuola", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceScuola)
            Me.columnCodiceStrumento = New Global.System.Data.DataColumn("CodiceStrumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceStrumento)
            Me.columnStrumento = New Global.System.Data.DataColumn("Strumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrumento)
            Me.columnDestinatari = New Global.System.Data.DataColumn("Destinatari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinatari)
            Me.columnCompilati = New Global.System.Data.DataColumn("Compilati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompilati)
            Me.columnNonCompletati = New Global.System.Data.DataColumn("NonCompletati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonCompletati)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCodiceStrumento.MaxLength = 6
            Me.columnStrumento.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDestinatariRow() As DestinatariRow
            Return CType(Me.NewRow,DestinatariRow)
        End Function
        
    End Class
    
End Class
