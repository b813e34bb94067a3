'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ImportazioneDatiDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class ImportazioneDatiDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCompilazioniDati As CompilazioniDatiDataTable
    
    Private tableCompilazioniGenerale As CompilazioniGeneraleDataTable
    
    Private tableDestinatari As DestinatariDataTable
    
    Private tableScuole As ScuoleDataTable
    
    Private tableElencoCompletoItem As ElencoCompletoItemDataTable
    
    Private tableDatiElaborati As DatiElaboratiDataTable
    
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
            If (Not (ds.Tables("CompilazioniDati")) Is Nothing) Then
                MyBase.Tables.Add(New CompilazioniDatiDataTable(ds.Tables("CompilazioniDati")))
            End If
            If (Not (ds.Tables("CompilazioniGenerale")) Is Nothing) Then
                MyBase.Tables.Add(New CompilazioniGeneraleDataTable(ds.Tables("CompilazioniGenerale")))
            End If
            If (Not (ds.Tables("Destinatari")) Is Nothing) Then
                MyBase.Tables.Add(New DestinatariDataTable(ds.Tables("Destinatari")))
            End If
            If (Not (ds.Tables("Scuole")) Is Nothing) Then
                MyBase.Tables.Add(New ScuoleDataTable(ds.Tables("Scuole")))
            End If
            If (Not (ds.Tables("ElencoCompletoItem")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemDataTable(ds.Tables("ElencoCompletoItem")))
            End If
            If (Not (ds.Tables("DatiElaborati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiElaboratiDataTable(ds.Tables("DatiElaborati")))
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
    Public ReadOnly Property CompilazioniDati() As CompilazioniDatiDataTable
        Get
            Return Me.tableCompilazioniDati
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompilazioniGenerale() As CompilazioniGeneraleDataTable
        Get
            Return Me.tableCompilazioniGenerale
        End Get
    End Property
    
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
    Public ReadOnly Property Scuole() As ScuoleDataTable
        Get
            Return Me.tableScuole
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
    Public ReadOnly Property DatiElaborati() As DatiElaboratiDataTable
        Get
            Return Me.tableDatiElaborati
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
        Dim cln As ImportazioneDatiDataSet = CType(MyBase.Clone,ImportazioneDatiDataSet)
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
            If (Not (ds.Tables("CompilazioniDati")) Is Nothing) Then
                MyBase.Tables.Add(New CompilazioniDatiDataTable(ds.Tables("CompilazioniDati")))
            End If
            If (Not (ds.Tables("CompilazioniGenerale")) Is Nothing) Then
                MyBase.Tables.Add(New CompilazioniGeneraleDataTable(ds.Tables("CompilazioniGenerale")))
            End If
            If (Not (ds.Tables("Destinatari")) Is Nothing) Then
                MyBase.Tables.Add(New DestinatariDataTable(ds.Tables("Destinatari")))
            End If
            If (Not (ds.Tables("Scuole")) Is Nothing) Then
                MyBase.Tables.Add(New ScuoleDataTable(ds.Tables("Scuole")))
            End If
            If (Not (ds.Tables("ElencoCompletoItem")) Is Nothing) Then
                MyBase.Tables.Add(New ElencoCompletoItemDataTable(ds.Tables("ElencoCompletoItem")))
            End If
            If (Not (ds.Tables("DatiElaborati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiElaboratiDataTable(ds.Tables("DatiElaborati")))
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
        Me.tableCompilazioniDati = CType(MyBase.Tables("CompilazioniDati"),CompilazioniDatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompilazioniDati) Is Nothing) Then
                Me.tableCompilazioniDati.InitVars
            End If
        End If
        Me.tableCompilazioniGenerale = CType(MyBase.Tables("CompilazioniGenerale"),CompilazioniGeneraleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompilazioniGenerale) Is Nothing) Then
                Me.tableCompilazioniGenerale.InitVars
            End If
        End If
        Me.tableDestinatari = CType(MyBase.Tables("Destinatari"),DestinatariDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDestinatari) Is Nothing) Then
                Me.tableDestinatari.InitVars
            End If
        End If
        Me.tableScuole = CType(MyBase.Tables("Scuole"),ScuoleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScuole) Is Nothing) Then
                Me.tableScuole.InitVars
            End If
        End If
        Me.tableElencoCompletoItem = CType(MyBase.Tables("ElencoCompletoItem"),ElencoCompletoItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElencoCompletoItem) Is Nothing) Then
                Me.tableElencoCompletoItem.InitVars
            End If
        End If
        Me.tableDatiElaborati = CType(MyBase.Tables("DatiElaborati"),DatiElaboratiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiElaborati) Is Nothing) Then
                Me.tableDatiElaborati.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ImportazioneDatiDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ImportazioneDatiDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCompilazioniDati = New CompilazioniDatiDataTable
        MyBase.Tables.Add(Me.tableCompilazioniDati)
        Me.tableCompilazioniGenerale = New CompilazioniGeneraleDataTable
        MyBase.Tables.Add(Me.tableCompilazioniGenerale)
        Me.tableDestinatari = New DestinatariDataTable
        MyBase.Tables.Add(Me.tableDestinatari)
        Me.tableScuole = New ScuoleDataTable
        MyBase.Tables.Add(Me.tableScuole)
        Me.tableElencoCompletoItem = New ElencoCompletoItemDataTable
        MyBase.Tables.Add(Me.tableElencoCompletoItem)
        Me.tableDatiElaborati = New DatiElaboratiDataTable
        MyBase.Tables.Add(Me.tableDatiElaborati)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompilazioniDati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompilazioniGenerale() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDestinatari() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeScuole() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeElencoCompletoItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDatiElaborati() As Boolean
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
        Dim ds As ImportazioneDatiDataSet = New ImportazioneDatiDataSet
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CompilazioniDatiDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompilazioniDatiRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIDGenerale As Global.System.Data.DataColumn
        
        Private columnCodiceScuola As Global.System.Data.DataColumn
        
        Private columnCodiceStrumento As Global.System.Data.DataColumn
        
        Private columnNumProgItem As Global.System.Data.DataColumn
        
        Private columnOrdineSubitem As Global.System.Data.DataColumn
        
        Private columnPunteggio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CompilazioniDati"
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
        Public ReadOnly Property IDGeneraleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDGenerale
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
        Public ReadOnly Property NumProgItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumProgItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrdineSubitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdineSubitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PunteggioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunteggio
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As CompilazioniDatiRow
            Get
                Return CType(Me.Rows(index),CompilazioniDatiRow)
            End Get
        End Property
        
        Public Event CompilazioniDatiRowChanging As CompilazioniDatiRowChangeEventHandler
        
        Public Event CompilazioniDatiRowChanged As CompilazioniDatiRowChangeEventHandler
        
        Public Event CompilazioniDatiRowDeleting As CompilazioniDatiRowChangeEventHandler
        
        Public Event CompilazioniDatiRowDeleted As CompilazioniDatiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCompilazioniDatiRow(ByVal row As CompilazioniDatiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCompilazioniDatiRow(ByVal IDGenerale As Integer, ByVal CodiceScuola As Integer, ByVal CodiceStrumento As String, ByVal NumProgItem As Short, ByVal OrdineSubitem As Short, ByVal Punteggio As Short) As CompilazioniDatiRow
            Dim rowCompilazioniDatiRow As CompilazioniDatiRow = CType(Me.NewRow,CompilazioniDatiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDGenerale, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Punteggio}
            rowCompilazioniDatiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompilazioniDatiRow)
            Return rowCompilazioniDatiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As CompilazioniDatiRow
            Return CType(Me.Rows.Find(New Object() {ID}),CompilazioniDatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompilazioniDatiDataTable = CType(MyBase.Clone,CompilazioniDatiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompilazioniDatiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIDGenerale = MyBase.Columns("IDGenerale")
            Me.columnCodiceScuola = MyBase.Columns("CodiceScuola")
            Me.columnCodiceStrumento = MyBase.Columns("CodiceStrumento")
            Me.columnNumProgItem = MyBase.Columns("NumProgItem")
            Me.columnOrdineSubitem = MyBase.Columns("OrdineSubitem")
            Me.columnPunteggio = MyBase.Columns("Punteggio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIDGenerale = New Global.System.Data.DataColumn("IDGenerale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDGenerale)
            Me.columnCodiceScuola = New Global.System.Data.DataColumn("CodiceScuola", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceScuola)
            Me.columnCodiceStrumento = New Global.System.Data.DataColumn("CodiceStrumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceStrumento)
            Me.columnNumProgItem = New Global.System.Data.DataColumn("NumProgItem", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumProgItem)
            Me.columnOrdineSubitem = New Global.System.Data.DataColumn("OrdineSubitem", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdineSubitem)
            Me.columnPunteggio = New Global.System.Data.DataColumn("Punteggio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunteggio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = 1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCodiceStrumento.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCompilazioniDatiRow() As CompilazioniDatiRow
            Return CType(Me.NewRow,CompilazioniDatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompilazioniDatiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompilazioniDatiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CompilazioniDatiRowChangedEvent) Is Nothing) Then
                RaiseEvent CompilazioniDatiRowChanged(Me, New CompilazioniDatiRowChangeEvent(CType(e.Row,CompilazioniDatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CompilazioniDatiRowChangingEvent) Is Nothing) Then
                RaiseEvent CompilazioniDatiRowChanging(Me, New CompilazioniDatiRowChangeEvent(CType(e.Row,CompilazioniDatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CompilazioniDatiRowDeletedEvent) Is Nothing) Then
                RaiseEvent CompilazioniDatiRowDeleted(Me, New CompilazioniDatiRowChangeEvent(CType(e.Row,CompilazioniDatiRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
