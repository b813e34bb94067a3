Option Strict Off
Option Explicit On

Partial Public Class StrutturaVelrotiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ElencoCompletoItemPerCriteriDataTable
        Inherits Global.System.Data.TypedTableBase(Of ElencoCompletoItemPerCriteriRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ElencoCompletoItemPerCriteriRowChangedEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemPerCriteriRowChanged(Me, New ElencoCompletoItemPerCriteriRowChangeEvent(CType(e.Row,ElencoCompletoItemPerCriteriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ElencoCompletoItemPerCriteriRowChangingEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemPerCriteriRowChanging(Me, New ElencoCompletoItemPerCriteriRowChangeEvent(CType(e.Row,ElencoCompletoItemPerCriteriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ElencoCompletoItemPerCriteriRowDeletedEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemPerCriteriRowDeleted(Me, New ElencoCompletoItemPerCriteriRowChangeEvent(CType(e.Row,ElencoCompletoItemPerCriteriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ElencoCompletoItemPerCriteriRowDeletingEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemPerCriteriRowDeleting(Me, New ElencoCompletoItemPerCriteriRowChangeEvent(CType(e.Row,ElencoCompletoItemPerCriteriRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveElencoCompletoItemPerCriteriRow(ByVal row As ElencoCompletoItemPerCriteriRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StrutturaVelrotiaDataSet = New StrutturaVelrotiaDataSet()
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
            attribute2.FixedValue = "ElencoCompletoItemPerCriteriDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ElencoCompletoItemPerFattoriQualitaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ElencoCompletoItemPerFattoriQualitaRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNumProg As Global.System.Data.DataColumn
        
        Private columnAmbito As Global.System.Data.DataColumn
        
        Private columnCriterio As Global.System.Data.DataColumn
        
        Private columnFattoreQualita As Global.System.Data.DataColumn
        
        Private columnIndicatore As Global.System.Data.DataColumn
        
        Private columnVariabileOperativa As Global.System.Data.DataColumn
        
        Private columnStrumento As Global.System.Data.DataColumn
        
        Private columnOrdineSubitem As Global.System.Data.DataColumn
        
        Private columnPunteggioDomanda As Global.System.Data.DataColumn
        
        Private columnPunteggioMassimo As Global.System.Data.DataColumn
        
        Private columnIndicatoreQualitaID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ElencoCompletoItemPerFattoriQualita"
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
        Public ReadOnly Property NumProgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumProg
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
        Public ReadOnly Property VariabileOperativaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariabileOperativa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrdineSubitemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdineSubitem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PunteggioDomandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunteggioDomanda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PunteggioMassimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunteggioMassimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IndicatoreQualitaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndicatoreQualitaID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ElencoCompletoItemPerFattoriQualitaRow
            Get
                Return CType(Me.Rows(index),ElencoCompletoItemPerFattoriQualitaRow)
            End Get
        End Property
        
        Public Event ElencoCompletoItemPerFattoriQualitaRowChanging As ElencoCompletoItemPerFattoriQualitaRowChangeEventHandler
        
        Public Event ElencoCompletoItemPerFattoriQualitaRowChanged As ElencoCompletoItemPerFattoriQualitaRowChangeEventHandler
        
        Public Event ElencoCompletoItemPerFattoriQualitaRowDeleting As ElencoCompletoItemPerFattoriQualitaRowChangeEventHandler
        
        Public Event ElencoCompletoItemPerFattoriQualitaRowDeleted As ElencoCompletoItemPerFattoriQualitaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddElencoCompletoItemPerFattoriQualitaRow(ByVal row As ElencoCompletoItemPerFattoriQualitaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddElencoCompletoItemPerFattoriQualitaRow(ByVal NumProg As Short, ByVal Ambito As String, ByVal Criterio As String, ByVal FattoreQualita As Short, ByVal Indicatore As Short, ByVal VariabileOperativa As String, ByVal Strumento As String, ByVal OrdineSubitem As Short, ByVal PunteggioDomanda As Short, ByVal PunteggioMassimo As Short, ByVal parentIndicatoriQualitaRowByIndicatoriQualita_ElencoCompletoItemPerFattoriQualita As IndicatoriQualitaRow) As ElencoCompletoItemPerFattoriQualitaRow
            Dim rowElencoCompletoItemPerFattoriQualitaRow As ElencoCompletoItemPerFattoriQualitaRow = CType(Me.NewRow,ElencoCompletoItemPerFattoriQualitaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NumProg, Ambito, Criterio, FattoreQualita, Indicatore, VariabileOperativa, Strumento, OrdineSubitem, PunteggioDomanda, PunteggioMassimo, Nothing}
            If (Not (parentIndicatoriQualitaRowByIndicatoriQualita_ElencoCompletoItemPerFattoriQualita) Is Nothing) Then
                columnValuesArray(11) = parentIndicatoriQualitaRowByIndicatoriQualita_ElencoCompletoItemPerFattoriQualita(0)
            End If
            rowElencoCompletoItemPerFattoriQualitaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowElencoCompletoItemPerFattoriQualitaRow)
            Return rowElencoCompletoItemPerFattoriQualitaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ElencoCompletoItemPerFattoriQualitaRow
            Return CType(Me.Rows.Find(New Object() {ID}),ElencoCompletoItemPerFattoriQualitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ElencoCompletoItemPerFattoriQualitaDataTable = CType(MyBase.Clone,ElencoCompletoItemPerFattoriQualitaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ElencoCompletoItemPerFattoriQualitaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNumProg = MyBase.Columns("NumProg")
            Me.columnAmbito = MyBase.Columns("Ambito")
            Me.columnCriterio = MyBase.Columns("Criterio")
            Me.columnFattoreQualita = MyBase.Columns("FattoreQualita")
            Me.columnIndicatore = MyBase.Columns("Indicatore")
            Me.columnVariabileOperativa = MyBase.Columns("VariabileOperativa")
            Me.columnStrumento = MyBase.Columns("Strumento")
            Me.columnOrdineSubitem = MyBase.Columns("OrdineSubitem")
            Me.columnPunteggioDomanda = MyBase.Columns("PunteggioDomanda")
            Me.columnPunteggioMassimo = MyBase.Columns("PunteggioMassimo")
            Me.columnIndicatoreQualitaID = MyBase.Columns("IndicatoreQualitaID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNumProg = New Global.System.Data.DataColumn("NumProg", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumProg)
            Me.columnAmbito = New Global.System.Data.DataColumn("Ambito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmbito)
            Me.columnCriterio = New Global.System.Data.DataColumn("Criterio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCriterio)
            Me.columnFattoreQualita = New Global.System.Data.DataColumn("FattoreQualita", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFattoreQualita)
            Me.columnIndicatore = New Global.System.Data.DataColumn("Indicatore", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndicatore)
            Me.columnVariabileOperativa = New Global.System.Data.DataColumn("VariabileOperativa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariabileOperativa)
            Me.columnStrumento = New Global.System.Data.DataColumn("Strumento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrumento)
            Me.columnOrdineSubitem = New Global.System.Data.DataColumn("OrdineSubitem", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdineSubitem)
            Me.columnPunteggioDomanda = New Global.System.Data.DataColumn("PunteggioDomanda", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunteggioDomanda)
            Me.columnPunteggioMassimo = New Global.System.Data.DataColumn("PunteggioMassimo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunteggioMassimo)
            Me.columnIndicatoreQualitaID = New Global.System.Data.DataColumn("IndicatoreQualitaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndicatoreQualitaID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnAmbito.MaxLength = 1
            Me.columnCriterio.MaxLength = 2
            Me.columnVariabileOperativa.MaxLength = 536870910
            Me.columnStrumento.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewElencoCompletoItemPerFattoriQualitaRow() As ElencoCompletoItemPerFattoriQualitaRow
            Return CType(Me.NewRow,ElencoCompletoItemPerFattoriQualitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ElencoCompletoItemPerFattoriQualitaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ElencoCompletoItemPerFattoriQualitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ElencoCompletoItemPerFattoriQualitaRowChangedEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemPerFattoriQualitaRowChanged(Me, New ElencoCompletoItemPerFattoriQualitaRowChangeEvent(CType(e.Row,ElencoCompletoItemPerFattoriQualitaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ElencoCompletoItemPerFattoriQualitaRowChangingEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemPerFattoriQualitaRowChanging(Me, New ElencoCompletoItemPerFattoriQualitaRowChangeEvent(CType(e.Row,ElencoCompletoItemPerFattoriQualitaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ElencoCompletoItemPerFattoriQualitaRowDeletedEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemPerFattoriQualitaRowDeleted(Me, New ElencoCompletoItemPerFattoriQualitaRowChangeEvent(CType(e.Row,ElencoCompletoItemPerFattoriQualitaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ElencoCompletoItemPerFattoriQualitaRowDeletingEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemPerFattoriQualitaRowDeleting(Me, New ElencoCompletoItemPerFattoriQualitaRowChangeEvent(CType(e.Row,ElencoCompletoItemPerFattoriQualitaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveElencoCompletoItemPerFattoriQualitaRow(ByVal row As ElencoCompletoItemPerFattoriQualitaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As StrutturaVelrotiaDataSet = New StrutturaVelrotiaDataSet()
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
            attribute2.FixedValue = "ElencoCompletoItemPerFattoriQualitaDataTable"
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
    Partial Public Class AmbitiRow
        Inherits Global.System.Data.DataRow
        
        Private tableAmbiti As AmbitiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAmbiti = CType(Me.Table,AmbitiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAmbiti.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAmbiti.IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
