Option Strict Off
Option Explicit On


Partial Public Class ReportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiElaboratiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiElaboratiRow)
        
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ElencoCompletoItemDataTable
        Inherits Global.System.Data.TypedTableBase(Of ElencoCompletoItemRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNumProg As Global.System.Data.DataColumn
        
        Private columnAmbito As Global.System.Data.DataColumn
        
        Private columnCriterio As Global.System.Data.DataColumn
        
        Private columnIndicatoreQualitaID As Global.System.Data.DataColumn
        
        Private columnFattoreQualita As Global.System.Data.DataColumn
        
        Private columnIndicatore As Global.System.Data.DataColumn
        
        Private columnVariabileOperativa As Global.System.Data.DataColumn
        
        Private columnStrumento As Global.System.Data.DataColumn
        
        Private columnOrdineSubitem As Global.System.Data.DataColumn
        
        Private columnPunteggioDomanda As Global.System.Data.DataColumn
        
        Private columnPunteggioMassimo As Global.System.Data.DataColumn
        
        Private columnIDRisposte As Global.System.Data.DataColumn
        
        Private columnPunteggioTotaleRaggiuntoDep As Global.System.Data.DataColumn
        
        Private columnPunteggioRisposteDep As Global.System.Data.DataColumn
        
        Private columnNumeroRisposteDep As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ElencoCompletoItem"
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
        Public ReadOnly Property IndicatoreQualitaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndicatoreQualitaID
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
        Public ReadOnly Property IDRisposteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDRisposte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PunteggioTotaleRaggiuntoDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunteggioTotaleRaggiuntoDep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PunteggioRisposteDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunteggioRisposteDep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroRisposteDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroRisposteDep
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ElencoCompletoItemRow
            Get
                Return CType(Me.Rows(index),ElencoCompletoItemRow)
            End Get
        End Property
        
        Public Event ElencoCompletoItemRowChanging As ElencoCompletoItemRowChangeEventHandler
        
        Public Event ElencoCompletoItemRowChanged As ElencoCompletoItemRowChangeEventHandler
        
        Public Event ElencoCompletoItemRowDeleting As ElencoCompletoItemRowChangeEventHandler
        
        Public Event ElencoCompletoItemRowDeleted As ElencoCompletoItemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddElencoCompletoItemRow(ByVal row As ElencoCompletoItemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddElencoCompletoItemRow( _
                    ByVal NumProg As Short,  _
                    ByVal Ambito As String,  _
                    ByVal Criterio As String,  _
                    ByVal IndicatoreQualitaID As Integer,  _
                    ByVal FattoreQualita As Short,  _
                    ByVal Indicatore As Short,  _
                    ByVal VariabileOperativa As String,  _
                    ByVal Strumento As String,  _
                    ByVal OrdineSubitem As Short,  _
                    ByVal PunteggioDomanda As Short,  _
                    ByVal PunteggioMassimo As Short,  _
                    ByVal IDRisposte As Integer,  _
                    ByVal PunteggioTotaleRaggiuntoDep As Double,  _
                    ByVal PunteggioRisposteDep As Double,  _
                    ByVal NumeroRisposteDep As Short) As ElencoCompletoItemRow
            Dim rowElencoCompletoItemRow As ElencoCompletoItemRow = CType(Me.NewRow,ElencoCompletoItemRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NumProg, Ambito, Criterio, IndicatoreQualitaID, FattoreQualita, Indicatore, VariabileOperativa, Strumento, OrdineSubitem, PunteggioDomanda, PunteggioMassimo, IDRisposte, PunteggioTotaleRaggiuntoDep, PunteggioRisposteDep, NumeroRisposteDep}
            rowElencoCompletoItemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowElencoCompletoItemRow)
            Return rowElencoCompletoItemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As ElencoCompletoItemRow
            Return CType(Me.Rows.Find(New Object() {ID}),ElencoCompletoItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ElencoCompletoItemDataTable = CType(MyBase.Clone,ElencoCompletoItemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ElencoCompletoItemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNumProg = MyBase.Columns("NumProg")
            Me.columnAmbito = MyBase.Columns("Ambito")
            Me.columnCriterio = MyBase.Columns("Criterio")
            Me.columnIndicatoreQualitaID = MyBase.Columns("IndicatoreQualitaID")
            Me.columnFattoreQualita = MyBase.Columns("FattoreQualita")
            Me.columnIndicatore = MyBase.Columns("Indicatore")
            Me.columnVariabileOperativa = MyBase.Columns("VariabileOperativa")
            Me.columnStrumento = MyBase.Columns("Strumento")
            Me.columnOrdineSubitem = MyBase.Columns("OrdineSubitem")
            Me.columnPunteggioDomanda = MyBase.Columns("PunteggioDomanda")
            Me.columnPunteggioMassimo = MyBase.Columns("PunteggioMassimo")
            Me.columnIDRisposte = MyBase.Columns("IDRisposte")
            Me.columnPunteggioTotaleRaggiuntoDep = MyBase.Columns("PunteggioTotaleRaggiuntoDep")
            Me.columnPunteggioRisposteDep = MyBase.Columns("PunteggioRisposteDep")
            Me.columnNumeroRisposteDep = MyBase.Columns("NumeroRisposteDep")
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
            Me.columnIndicatoreQualitaID = New Global.System.Data.DataColumn("IndicatoreQualitaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndicatoreQualitaID)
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
            Me.columnIDRisposte = New Global.System.Data.DataColumn("IDRisposte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRisposte)
            Me.columnPunteggioTotaleRaggiuntoDep = New Global.System.Data.DataColumn("PunteggioTotaleRaggiuntoDep", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunteggioTotaleRaggiuntoDep)
            Me.columnPunteggioRisposteDep = New Global.System.Data.DataColumn("PunteggioRisposteDep", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunteggioRisposteDep)
            Me.columnNumeroRisposteDep = New Global.System.Data.DataColumn("NumeroRisposteDep", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroRisposteDep)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnAmbito.MaxLength = 1
            Me.columnCriterio.MaxLength = 2
            Me.columnVariabileOperativa.MaxLength = 536870910
            Me.columnStrumento.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewElencoCompletoItemRow() As ElencoCompletoItemRow
            Return CType(Me.NewRow,ElencoCompletoItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ElencoCompletoItemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ElencoCompletoItemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ElencoCompletoItemRowChangedEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemRowChanged(Me, New ElencoCompletoItemRowChangeEvent(CType(e.Row,ElencoCompletoItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ElencoCompletoItemRowChangingEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemRowChanging(Me, New ElencoCompletoItemRowChangeEvent(CType(e.Row,ElencoCompletoItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ElencoCompletoItemRowDeletedEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemRowDeleted(Me, New ElencoCompletoItemRowChangeEvent(CType(e.Row,ElencoCompletoItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ElencoCompletoItemRowDeletingEvent) Is Nothing) Then
                RaiseEvent ElencoCompletoItemRowDeleting(Me, New ElencoCompletoItemRowChangeEvent(CType(e.Row,ElencoCompletoItemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveElencoCompletoItemRow(ByVal row As ElencoCompletoItemRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
