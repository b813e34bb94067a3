' Holds report data in memory as a typed DataSet whose nested tables Destinatari, Istituto and
' Scuole each expose typed rows, column accessors and typed row events. Each table builds its
' columns in InitClass and keeps references to them in private fields. InitVars looks those fields
' up again by column name after cloning or deserialization, so the accessors stay bound to the
' table's own columns. Base DataTable row notifications are re-raised through overrides with typed
' event arguments. GetTypedTableSchema describes each table for XML serialization and adds the
' DataSet's schema to the caller's schema set unless a stored schema passes its byte comparison.
Option Strict Off
Option Explicit On

Partial Public Class ReportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DestinatariDataTable
        Inherits Global.System.Data.TypedTableBase(Of DestinatariRow)
        
        ''' <summary>
        ''' DataTable.NewRow calls this factory, so every row created through the table is a
        ''' DestinatariRow; the CType casts in the event overrides below depend on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DestinatariRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, matching the type produced by
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DestinatariRow)
        End Function
        
        ''' <summary>
        ''' Runs the base notification first, so handlers of the untyped RowChanged event see the
        ''' change before typed DestinatariRowChanged handlers. The test reads the hidden delegate
        ''' field VB creates for the event, which is Nothing while nobody is subscribed, so no
        ''' event-argument object is built in that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DestinatariRowChangedEvent) Is Nothing) Then
                RaiseEvent DestinatariRowChanged(Me, New DestinatariRowChangeEvent(CType(e.Row,DestinatariRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before a change is applied; an exception thrown by a typed handler propagates out
        ''' of the edit that triggered it, just as with the untyped RowChanging event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DestinatariRowChangingEvent) Is Nothing) Then
                RaiseEvent DestinatariRowChanging(Me, New DestinatariRowChangeEvent(CType(e.Row,DestinatariRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row has been marked deleted; e.Action tells subscribers which operation
        ''' caused it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DestinatariRowDeletedEvent) Is Nothing) Then
                RaiseEvent DestinatariRowDeleted(Me, New DestinatariRowChangeEvent(CType(e.Row,DestinatariRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same forwarding pattern as the change events, raised before the deletion takes effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DestinatariRowDeletingEvent) Is Nothing) Then
                RaiseEvent DestinatariRowDeleting(Me, New DestinatariRowChangeEvent(CType(e.Row,DestinatariRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of marking it Deleted, so unlike
        ''' DataRow.Delete no deletion is left pending for a later update to a data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDestinatariRow(ByVal row As DestinatariRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Called through XmlSchemaProviderAttribute when XmlSerializer needs the XML type of this
        ''' table. It returns a complex type whose content is any XSD-namespace elements (an inline
        ''' schema) followed by one diffgram element, and as a side effect puts the DataSet's own
        ''' schema into xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway ReportDataSet supplies the namespace and the serializable schema; none
            ' of its data is used.
            Dim ds As ReportDataSet = New ReportDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the schema object model expresses maxOccurs="unbounded", so
            ' any number of inline schema elements, including none, is accepted.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content only where a matching declaration is known
            ' and lets everything else through.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required, since MaxOccurs keeps its default of one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values pin the DataSet namespace and the table class name into the
            ' type, so a reader can tell which typed table the XML belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DestinatariDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already contains schemas for the same target namespace, each is serialized
            ' and compared with this DataSet's schema, so one with the same bytes is not added a
            ' second time.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once and reused for every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write drops the bytes of the previous
                        ' candidate, so the length test and the byte loop see only the current
                        ' schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length are skipped without reading any
                        ' bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams; the loop stops at the
                            ' end of s1 or at the first pair that differs. With two 5-byte streams
                            ' that differ at index 2, the third ReadByte pair mismatches, leaving
                            ' s1.Position at 3, which is not 5, so that candidate is not accepted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Returning here leaves xs unchanged; the Finally block still closes
                            ' both streams.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing runs on the early return, on normal loop exit and on an exception
                    ' from Write, so neither memory stream outlives the call.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or no candidate passed the
            ' comparison.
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
    Partial Public Class IstitutoDataTable
        Inherits Global.System.Data.TypedTableBase(Of IstitutoRow)
        
        ''' <summary>
        ''' Column references cached for the typed accessors; set by InitClass when the table builds
        ''' its own columns, or looked up by name in InitVars, and Nothing before either runs.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnTipologiaIstituto As Global.System.Data.DataColumn
        
        Private columnNomeIstituto As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Refers to the column named "e-mail"; a hyphen is not allowed in a VB identifier, hence
        ''' the underscore spelling of this field and of its property.
        ''' </summary>
        Private _columne_mail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Istituto"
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
            ' Locales are compared by their culture name string, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the DataSet.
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
        Public ReadOnly Property TipologiaIstitutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipologiaIstituto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeIstitutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeIstituto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _e_mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columne_mail
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides the property from designer property grids; the value is simply
        ''' Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder creates only IstitutoRow instances; an index
        ''' outside 0 to Count - 1 throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IstitutoRow
            Get
                Return CType(Me.Rows(index),IstitutoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the DataTable row events, raised from the On... overrides below
        ''' with the row already cast to IstitutoRow.
        ''' </summary>
        Public Event IstitutoRowChanging As IstitutoRowChangeEventHandler
        
        Public Event IstitutoRowChanged As IstitutoRowChangeEventHandler
        
        Public Event IstitutoRowDeleting As IstitutoRowChangeEventHandler
        
        Public Event IstitutoRowDeleted As IstitutoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddIstitutoRow(ByVal row As IstitutoRow)
            ' The row should come from NewIstitutoRow and still be detached; a row that already
            ' belongs to a table is rejected by Rows.Add.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values go into ItemArray in the column order fixed by InitClass: ID, TipologiaIstituto,
        ''' NomeIstituto, e-mail. Nothing in the ID slot keeps the auto-increment value, so the
        ''' first row added to an empty table gets ID -1 and the next -2. A string longer than its
        ''' column's MaxLength, such as a 31-character e-mail, is rejected when the array is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddIstitutoRow(ByVal TipologiaIstituto As String, ByVal NomeIstituto As String, ByVal _e_mail As String) As IstitutoRow
            Dim rowIstitutoRow As IstitutoRow = CType(Me.NewRow,IstitutoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TipologiaIstituto, NomeIstituto, _e_mail}
            rowIstitutoRow.ItemArray = columnValuesArray
            ' Adding attaches the row to the table and raises IstitutoRowChanging and
            ' IstitutoRowChanged with action Add.
            Me.Rows.Add(rowIstitutoRow)
            Return rowIstitutoRow
        End Function
        
        ''' <summary>
        ''' Rows.Find works because InitClass makes ID the primary key; it returns Nothing when no
        ''' row has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As IstitutoRow
            Return CType(Me.Rows.Find(New Object() {ID}),IstitutoRow)
        End Function
        
        ''' <summary>
        ''' The base clone copies the schema into a new instance from CreateInstance; InitVars then
        ''' rebinds the clone's cached fields by name, so its column accessors refer to the clone's
        ''' own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IstitutoDataTable = CType(MyBase.Clone,IstitutoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IstitutoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTipologiaIstituto = MyBase.Columns("TipologiaIstituto")
            Me.columnNomeIstituto = MyBase.Columns("NomeIstituto")
            Me._columne_mail = MyBase.Columns("e-mail")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTipologiaIstituto = New Global.System.Data.DataColumn("TipologiaIstituto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipologiaIstituto)
            Me.columnNomeIstituto = New Global.System.Data.DataColumn("NomeIstituto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeIstituto)
            Me._columne_mail = New Global.System.Data.DataColumn("e-mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties record the field name and the user-facing column name for
            ' the e-mail column and travel with the table schema.
            Me._columne_mail.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columne_mail")
            Me._columne_mail.ExtendedProperties.Add("Generator_UserColumnName", "e-mail")
            MyBase.Columns.Add(Me._columne_mail)
            ' The final true makes this unique constraint the primary key, which Rows.Find in
            ' FindByID needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            ' Seed -1 with step -1 numbers new rows -1, -2, -3 and so on, keeping locally assigned
            ' keys negative and apart from any positive ID values.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' Assigning a longer string to a column with a MaxLength raises an exception rather
            ' than truncating the value.
            Me.columnTipologiaIstituto.MaxLength = 35
            Me.columnNomeIstituto.MaxLength = 100
            Me._columne_mail.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIstitutoRow() As IstitutoRow
            Return CType(Me.NewRow,IstitutoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IstitutoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IstitutoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.IstitutoRowChangedEvent) Is Nothing) Then
                RaiseEvent IstitutoRowChanged(Me, New IstitutoRowChangeEvent(CType(e.Row,IstitutoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.IstitutoRowChangingEvent) Is Nothing) Then
                RaiseEvent IstitutoRowChanging(Me, New IstitutoRowChangeEvent(CType(e.Row,IstitutoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.IstitutoRowDeletedEvent) Is Nothing) Then
                RaiseEvent IstitutoRowDeleted(Me, New IstitutoRowChangeEvent(CType(e.Row,IstitutoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.IstitutoRowDeletingEvent) Is Nothing) Then
                RaiseEvent IstitutoRowDeleting(Me, New IstitutoRowChangeEvent(CType(e.Row,IstitutoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveIstitutoRow(ByVal row As IstitutoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ReportDataSet = New ReportDataSet()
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
            attribute2.FixedValue = "IstitutoDataTable"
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
    Partial Public Class ScuoleDataTable
        Inherits Global.System.Data.TypedTableBase(Of ScuoleRow)
        
        ''' <summary>
        ''' Cached columns for the Scuole table, filled by InitClass or InitVars in the same way as
        ''' in IstitutoDataTable.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnLivelloScolastico As Global.System.Data.DataColumn
        
        Private columnNomeScuole As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Scuole"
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
        Public ReadOnly Property LivelloScolasticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLivelloScolastico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NomeScuoleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeScuole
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ScuoleRow
            Get
                Return CType(Me.Rows(index),ScuoleRow)
            End Get
        End Property
        
        Public Event ScuoleRowChanging As ScuoleRowChangeEventHandler
        
        Public Event ScuoleRowChanged As ScuoleRowChangeEventHandler
        
        Public Event ScuoleRowDeleting As ScuoleRowChangeEventHandler
        
        Public Event ScuoleRowDeleted As ScuoleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddScuoleRow(ByVal row As ScuoleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddScuoleRow(ByVal LivelloScolastico As String, ByVal NomeScuole As String) As ScuoleRow
            Dim rowScuoleRow As ScuoleRow = CType(Me.NewRow,ScuoleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LivelloScolastico, NomeScuole}
            rowScuoleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowScuoleRow)
            Return rowScuoleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ScuoleRow
            Return CType(Me.Rows.Find(New Object() {ID}),ScuoleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ScuoleDataTable = CType(MyBase.Clone,ScuoleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ScuoleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLivelloScolastico = MyBase.Columns("LivelloScolastico")
            Me.columnNomeScuole = MyBase.Columns("NomeScuole")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLivelloScolastico = New Global.System.Data.DataColumn("LivelloScolastico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLivelloScolastico)
            Me.columnNomeScuole = New Global.System.Data.DataColumn("NomeScuole", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeScuole)
            ' The true argument makes ID the primary key that FindByID depends on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            ' New rows get IDs -1, -2, -3 and so on, staying negative.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' Longer strings are rejected on assignment, not truncated.
            Me.columnLivelloScolastico.MaxLength = 35
            Me.columnNomeScuole.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewScuoleRow() As ScuoleRow
            Return CType(Me.NewRow,ScuoleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ScuoleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ScuoleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ScuoleRowChangedEvent) Is Nothing) Then
                RaiseEvent ScuoleRowChanged(Me, New ScuoleRowChangeEvent(CType(e.Row,ScuoleRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
