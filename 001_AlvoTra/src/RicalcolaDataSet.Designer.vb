'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("RicalcolaDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class RicalcolaDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCompilazioniDati As CompilazioniDatiDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CompilazioniDati")) Is Nothing) Then
                MyBase.Tables.Add(New CompilazioniDatiDataTable(ds.Tables("CompilazioniDati")))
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
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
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
        Dim cln As RicalcolaDataSet = CType(MyBase.Clone,RicalcolaDataSet)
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
            If (Not (ds.Tables("CompilazioniDati")) Is Nothing) Then
                MyBase.Tables.Add(New CompilazioniDatiDataTable(ds.Tables("CompilazioniDati")))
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
        Me.tableCompilazioniDati = CType(MyBase.Tables("CompilazioniDati"),CompilazioniDatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompilazioniDati) Is Nothing) Then
                Me.tableCompilazioniDati.InitVars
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
        Me.DataSetName = "RicalcolaDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/RicalcolaDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCompilazioniDati = New CompilazioniDatiDataTable()
        MyBase.Tables.Add(Me.tableCompilazioniDati)
        Me.tableDatiElaborati = New DatiElaboratiDataTable()
        MyBase.Tables.Add(Me.tableDatiElaborati)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCompilazioniDati() As Boolean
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
        Dim ds As RicalcolaDataSet = New RicalcolaDataSet()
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
    
    Public Delegate Sub CompilazioniDatiRowChangeEventHandler(ByVal sender As Object, ByVal e As CompilazioniDatiRowChangeEvent)
    
    Public Delegate Sub DatiElaboratiRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiElaboratiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CompilazioniDatiDataTable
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompilazioniDatiRow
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
            Return New CompilazioniDatiDataTable()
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
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CompilazioniDatiRowDeletingEvent) Is Nothing) Then
                RaiseEvent CompilazioniDatiRowDeleting(Me, New CompilazioniDatiRowChangeEvent(CType(e.Row,CompilazioniDatiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCompilazioniDatiRow(ByVal row As CompilazioniDatiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RicalcolaDataSet = New RicalcolaDataSet()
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
            attribute2.FixedValue = "CompilazioniDatiDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class DatiElaboratiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiElaboratiRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodiceScuola As Global.System.Data.DataColumn
        
        Private columnCodiceStrumento As Global.System.Data.DataColumn
        
        Private columnNumProgItem As Global.System.Data.DataColumn
        
        Private columnOrdineSubitem As Global.System.Data.DataColumn
        
        Private columnAmbito As Global.System.Data.DataColumn
        
        Private columnCriterio As Global.System.Data.DataColumn
        
        Private columnFattoreQualita As Global.System.Data.DataColumn
        
        Private columnIndicatore As Global.System.Data.DataColumn
        
        Private columnPunteggioMassimo As Global.System.Data.DataColumn
        
        Private columnPunteggioRaggiunto As Global.System.Data.DataColumn
        
        Private columnNumeroRisposte As Global.System.Data.DataColumn
        
        Private columnNumeroRisposteVuote As Global.System.Data.DataColumn
        
        Private columnMediaRisposte As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DatiElaborati"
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
        Public ReadOnly Property AmbitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmbito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CriterioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCriterio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FattoreQualitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFattoreQualita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndicatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndicatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PunteggioMassimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunteggioMassimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PunteggioRaggiuntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunteggioRaggiunto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroRisposteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroRisposte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroRisposteVuoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroRisposteVuote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MediaRisposteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMediaRisposte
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiElaboratiRow
            Get
                Return CType(Me.Rows(index),DatiElaboratiRow)
            End Get
        End Property
        
        Public Event DatiElaboratiRowChanging As DatiElaboratiRowChangeEventHandler
        
        Public Event DatiElaboratiRowChanged As DatiElaboratiRowChangeEventHandler
        
        Public Event DatiElaboratiRowDeleting As DatiElaboratiRowChangeEventHandler
        
        Public Event DatiElaboratiRowDeleted As DatiElaboratiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDatiElaboratiRow(ByVal row As DatiElaboratiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDatiElaboratiRow(ByVal CodiceScuola As Integer, ByVal CodiceStrumento As String, ByVal NumProgItem As Short, ByVal OrdineSubitem As Short, ByVal Ambito As String, ByVal Criterio As String, ByVal FattoreQualita As Short, ByVal Indicatore As Short, ByVal PunteggioMassimo As Short, ByVal PunteggioRaggiunto As Short, ByVal NumeroRisposte As Short, ByVal NumeroRisposteVuote As Short, ByVal MediaRisposte As Double) As DatiElaboratiRow
            Dim rowDatiElaboratiRow As DatiElaboratiRow = CType(Me.NewRow,DatiElaboratiRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Ambito, Criterio, FattoreQualita, Indicatore, PunteggioMassimo, PunteggioRaggiunto, NumeroRisposte, NumeroRisposteVuote, MediaRisposte}
            rowDatiElaboratiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiElaboratiRow)
            Return rowDatiElaboratiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As DatiElaboratiRow
            Return CType(Me.Rows.Find(New Object() {ID}),DatiElaboratiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiElaboratiDataTable = CType(MyBase.Clone,DatiElaboratiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiElaboratiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodiceScuola = MyBase.Columns("CodiceScuola")
            Me.columnCodiceStrumento = MyBase.Columns("CodiceStrumento")
            Me.columnNumProgItem = MyBase.Columns("NumProgItem")
            Me.columnOrdineSubitem = MyBase.Columns("OrdineSubitem")
            Me.columnAmbito = MyBase.Columns("Ambito")
            Me.columnCriterio = MyBase.Columns("Criterio")
            Me.columnFattoreQualita = MyBase.Columns("FattoreQualita")
            Me.columnIndicatore = MyBase.Columns("Indicatore")
            Me.columnPunteggioMassimo = MyBase.Columns("PunteggioMassimo")
            Me.columnPunteggioRaggiunto = MyBase.Columns("PunteggioRaggiunto")
            Me.columnNumeroRisposte = MyBase.Columns("NumeroRisposte")
            Me.columnNumeroRisposteVuote = MyBase.Columns("NumeroRisposteVuote")
            Me.columnMediaRisposte = MyBase.Columns("MediaRisposte")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodiceScuola = New Global.System.Data.DataColumn("CodiceScuola", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceScuola)
            Me.columnCodiceStrumento = New Global.System.Data.DataColumn("CodiceStrumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceStrumento)
            Me.columnNumProgItem = New Global.System.Data.DataColumn("NumProgItem", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumProgItem)
            Me.columnOrdineSubitem = New Global.System.Data.DataColumn("OrdineSubitem", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdineSubitem)
            Me.columnAmbito = New Global.System.Data.DataColumn("Ambito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmbito)
            Me.columnCriterio = New Global.System.Data.DataColumn("Criterio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCriterio)
            Me.columnFattoreQualita = New Global.System.Data.DataColumn("FattoreQualita", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFattoreQualita)
            Me.columnIndicatore = New Global.System.Data.DataColumn("Indicatore", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndicatore)
            Me.columnPunteggioMassimo = New Global.System.Data.DataColumn("PunteggioMassimo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunteggioMassimo)
            Me.columnPunteggioRaggiunto = New Global.System.Data.DataColumn("PunteggioRaggiunto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunteggioRaggiunto)
            Me.columnNumeroRisposte = New Global.System.Data.DataColumn("NumeroRisposte", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroRisposte)
            Me.columnNumeroRisposteVuote = New Global.System.Data.DataColumn("NumeroRisposteVuote", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroRisposteVuote)
            Me.columnMediaRisposte = New Global.System.Data.DataColumn("MediaRisposte", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMediaRisposte)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCodiceStrumento.MaxLength = 6
            Me.columnAmbito.MaxLength = 1
            Me.columnCriterio.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDatiElaboratiRow() As DatiElaboratiRow
            Return CType(Me.NewRow,DatiElaboratiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiElaboratiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiElaboratiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DatiElaboratiRowChangedEvent) Is Nothing) Then
                RaiseEvent DatiElaboratiRowChanged(Me, New DatiElaboratiRowChangeEvent(CType(e.Row,DatiElaboratiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DatiElaboratiRowChangingEvent) Is Nothing) Then
                RaiseEvent DatiElaboratiRowChanging(Me, New DatiElaboratiRowChangeEvent(CType(e.Row,DatiElaboratiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DatiElaboratiRowDeletedEvent) Is Nothing) Then
                RaiseEvent DatiElaboratiRowDeleted(Me, New DatiElaboratiRowChangeEvent(CType(e.Row,DatiElaboratiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DatiElaboratiRowDeletingEvent) Is Nothing) Then
                RaiseEvent DatiElaboratiRowDeleting(Me, New DatiElaboratiRowChangeEvent(CType(e.Row,DatiElaboratiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDatiElaboratiRow(ByVal row As DatiElaboratiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RicalcolaDataSet = New RicalcolaDataSet()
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
            attribute2.FixedValue = "DatiElaboratiDataTable"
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
    Public Class CompilazioniDatiRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompilazioniDati As CompilazioniDatiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompilazioniDati = CType(Me.Table,CompilazioniDatiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCompilazioniDati.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCompilazioniDati.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDGenerale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompilazioniDati.IDGeneraleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IDGenerale' nella tabella 'CompilazioniDati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompilazioniDati.IDGeneraleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceScuola() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompilazioniDati.CodiceScuolaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceScuola' nella tabella 'CompilazioniDati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompilazioniDati.CodiceScuolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceStrumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompilazioniDati.CodiceStrumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceStrumento' nella tabella 'CompilazioniDati' è " & _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompilazioniDati.CodiceStrumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumProgItem() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCompilazioniDati.NumProgItemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumProgItem' nella tabella 'CompilazioniDati' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableCompilazioniDati.NumProgItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdineSubitem() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCompilazioniDati.OrdineSubitemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrdineSubitem' nella tabella 'CompilazioniDati' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompilazioniDati.OrdineSubitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Punteggio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCompilazioniDati.PunteggioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Punteggio' nella tabella 'CompilazioniDati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompilazioniDati.PunteggioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDGeneraleNull() As Boolean
            Return Me.IsNull(Me.tableCompilazioniDati.IDGeneraleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDGeneraleNull()
            Me(Me.tableCompilazioniDati.IDGeneraleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceScuolaNull() As Boolean
            Return Me.IsNull(Me.tableCompilazioniDati.CodiceScuolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceScuolaNull()
            Me(Me.tableCompilazioniDati.CodiceScuolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceStrumentoNull() As Boolean
            Return Me.IsNull(Me.tableCompilazioniDati.CodiceStrumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceStrumentoNull()
            Me(Me.tableCompilazioniDati.CodiceStrumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumProgItemNull() As Boolean
            Return Me.IsNull(Me.tableCompilazioniDati.NumProgItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumProgItemNull()
            Me(Me.tableCompilazioniDati.NumProgItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdineSubitemNull() As Boolean
            Return Me.IsNull(Me.tableCompilazioniDati.OrdineSubitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdineSubitemNull()
            Me(Me.tableCompilazioniDati.OrdineSubitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioNull() As Boolean
            Return Me.IsNull(Me.tableCompilazioniDati.PunteggioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioNull()
            Me(Me.tableCompilazioniDati.PunteggioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DatiElaboratiRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatiElaborati As DatiElaboratiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatiElaborati = CType(Me.Table,DatiElaboratiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDatiElaborati.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDatiElaborati.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceScuola() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.CodiceScuolaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceScuola' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.CodiceScuolaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceStrumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.CodiceStrumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceStrumento' nella tabella 'DatiElaborati' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.CodiceStrumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumProgItem() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.NumProgItemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumProgItem' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.NumProgItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdineSubitem() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.OrdineSubitemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrdineSubitem' nella tabella 'DatiElaborati' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.OrdineSubitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ambito() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.AmbitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ambito' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.AmbitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Criterio() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.CriterioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Criterio' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.CriterioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FattoreQualita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.FattoreQualitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FattoreQualita' nella tabella 'DatiElaborati' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.FattoreQualitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indicatore() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.IndicatoreColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indicatore' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.IndicatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioMassimo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.PunteggioMassimoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioMassimo' nella tabella 'DatiElaborati' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.PunteggioMassimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioRaggiunto() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.PunteggioRaggiuntoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioRaggiunto' nella tabella 'DatiElaborati' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.PunteggioRaggiuntoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroRisposte() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.NumeroRisposteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroRisposte' nella tabella 'DatiElaborati' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.NumeroRisposteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroRisposteVuote() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.NumeroRisposteVuoteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroRisposteVuote' nella tabella 'DatiElaborati' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.NumeroRisposteVuoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MediaRisposte() As Double
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.MediaRisposteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MediaRisposte' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.MediaRisposteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceScuolaNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.CodiceScuolaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceScuolaNull()
            Me(Me.tableDatiElaborati.CodiceScuolaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceStrumentoNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.CodiceStrumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceStrumentoNull()
            Me(Me.tableDatiElaborati.CodiceStrumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumProgItemNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.NumProgItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumProgItemNull()
            Me(Me.tableDatiElaborati.NumProgItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdineSubitemNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.OrdineSubitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdineSubitemNull()
            Me(Me.tableDatiElaborati.OrdineSubitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmbitoNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.AmbitoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmbitoNull()
            Me(Me.tableDatiElaborati.AmbitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCriterioNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.CriterioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCriterioNull()
            Me(Me.tableDatiElaborati.CriterioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFattoreQualitaNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.FattoreQualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFattoreQualitaNull()
            Me(Me.tableDatiElaborati.FattoreQualitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.IndicatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreNull()
            Me(Me.tableDatiElaborati.IndicatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioMassimoNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.PunteggioMassimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioMassimoNull()
            Me(Me.tableDatiElaborati.PunteggioMassimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioRaggiuntoNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.PunteggioRaggiuntoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioRaggiuntoNull()
            Me(Me.tableDatiElaborati.PunteggioRaggiuntoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroRisposteNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.NumeroRisposteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroRisposteNull()
            Me(Me.tableDatiElaborati.NumeroRisposteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroRisposteVuoteNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.NumeroRisposteVuoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroRisposteVuoteNull()
            Me(Me.tableDatiElaborati.NumeroRisposteVuoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMediaRisposteNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.MediaRisposteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMediaRisposteNull()
            Me(Me.tableDatiElaborati.MediaRisposteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CompilazioniDatiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CompilazioniDatiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CompilazioniDatiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CompilazioniDatiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DatiElaboratiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DatiElaboratiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DatiElaboratiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DatiElaboratiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
