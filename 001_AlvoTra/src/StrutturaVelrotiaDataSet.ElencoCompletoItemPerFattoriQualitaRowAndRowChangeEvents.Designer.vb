Option Strict Off
Option Explicit On

Partial Public Class StrutturaVelrotiaDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ElencoCompletoItemPerCriteriRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.StrumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Strumento' nella tabella 'ElencoCompletoItemPerCriteri' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.StrumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdineSubitem() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.OrdineSubitemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrdineSubitem' nella tabella 'ElencoCompletoItemPerCriteri"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.OrdineSubitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioDomanda() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.PunteggioDomandaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioDomanda' nella tabella 'ElencoCompletoItemPerCrite"& _ 
                            "ri' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.PunteggioDomandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioMassimo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.PunteggioMassimoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioMassimo' nella tabella 'ElencoCompletoItemPerCrit"& _ 
                            "eri' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.PunteggioMassimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndicatoreQualitaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.IndicatoreQualitaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndicatoreQualitaID' nella tabella 'ElencoCompletoItemPerC"& _ 
                            "riteri' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.IndicatoreQualitaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CriteriRow() As CriteriRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Criteri_ElencoCompletoItemPerCriteri")),CriteriRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Criteri_ElencoCompletoItemPerCriteri"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumProgNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.NumProgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumProgNull()
            Me(Me.tableElencoCompletoItemPerCriteri.NumProgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmbitoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.AmbitoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmbitoNull()
            Me(Me.tableElencoCompletoItemPerCriteri.AmbitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCriterioNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.CriterioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCriterioNull()
            Me(Me.tableElencoCompletoItemPerCriteri.CriterioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFattoreQualitaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.FattoreQualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFattoreQualitaNull()
            Me(Me.tableElencoCompletoItemPerCriteri.FattoreQualitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.IndicatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreNull()
            Me(Me.tableElencoCompletoItemPerCriteri.IndicatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariabileOperativaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.VariabileOperativaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariabileOperativaNull()
            Me(Me.tableElencoCompletoItemPerCriteri.VariabileOperativaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrumentoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.StrumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrumentoNull()
            Me(Me.tableElencoCompletoItemPerCriteri.StrumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdineSubitemNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.OrdineSubitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdineSubitemNull()
            Me(Me.tableElencoCompletoItemPerCriteri.OrdineSubitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioDomandaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.PunteggioDomandaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioDomandaNull()
            Me(Me.tableElencoCompletoItemPerCriteri.PunteggioDomandaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioMassimoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.PunteggioMassimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioMassimoNull()
            Me(Me.tableElencoCompletoItemPerCriteri.PunteggioMassimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreQualitaIDNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerCriteri.IndicatoreQualitaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreQualitaIDNull()
            Me(Me.tableElencoCompletoItemPerCriteri.IndicatoreQualitaIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ElencoCompletoItemPerFattoriQualitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableElencoCompletoItemPerFattoriQualita As ElencoCompletoItemPerFattoriQualitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableElencoCompletoItemPerFattoriQualita = CType(Me.Table,ElencoCompletoItemPerFattoriQualitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumProg() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.NumProgColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumProg' nella tabella 'ElencoCompletoItemPerFattoriQualita"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.NumProgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ambito() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.AmbitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ambito' nella tabella 'ElencoCompletoItemPerFattoriQualita"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.AmbitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Criterio() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.CriterioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Criterio' nella tabella 'ElencoCompletoItemPerFattoriQualit"& _ 
                            "a' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.CriterioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FattoreQualita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.FattoreQualitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FattoreQualita' nella tabella 'ElencoCompletoItemPerFattor"& _ 
                            "iQualita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.FattoreQualitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indicatore() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.IndicatoreColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indicatore' nella tabella 'ElencoCompletoItemPerFattoriQua"& _ 
                            "lita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.IndicatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VariabileOperativa() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.VariabileOperativaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VariabileOperativa' nella tabella 'ElencoCompletoItemPerFa"& _ 
                            "ttoriQualita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.VariabileOperativaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.StrumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Strumento' nella tabella 'ElencoCompletoItemPerFattoriQual"& _ 
                            "ita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.StrumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdineSubitem() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.OrdineSubitemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrdineSubitem' nella tabella 'ElencoCompletoItemPerFattori"& _ 
                            "Qualita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.OrdineSubitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioDomanda() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.PunteggioDomandaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioDomanda' nella tabella 'ElencoCompletoItemPerFatt"& _ 
                            "oriQualita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.PunteggioDomandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioMassimo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.PunteggioMassimoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioMassimo' nella tabella 'ElencoCompletoItemPerFatt"& _ 
                            "oriQualita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.PunteggioMassimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndicatoreQualitaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerFattoriQualita.IndicatoreQualitaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndicatoreQualitaID' nella tabella 'ElencoCompletoItemPerF"& _ 
                            "attoriQualita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerFattoriQualita.IndicatoreQualitaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndicatoriQualitaRow() As IndicatoriQualitaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IndicatoriQualita_ElencoCompletoItemPerFattoriQualita")),IndicatoriQualitaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("IndicatoriQualita_ElencoCompletoItemPerFattoriQualita"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumProgNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.NumProgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumProgNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.NumProgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmbitoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.AmbitoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmbitoNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.AmbitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCriterioNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.CriterioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCriterioNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.CriterioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFattoreQualitaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.FattoreQualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFattoreQualitaNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.FattoreQualitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.IndicatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.IndicatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariabileOperativaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.VariabileOperativaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariabileOperativaNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.VariabileOperativaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrumentoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.StrumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrumentoNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.StrumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdineSubitemNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.OrdineSubitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdineSubitemNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.OrdineSubitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioDomandaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.PunteggioDomandaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioDomandaNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.PunteggioDomandaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioMassimoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.PunteggioMassimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioMassimoNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.PunteggioMassimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreQualitaIDNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerFattoriQualita.IndicatoreQualitaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreQualitaIDNull()
            Me(Me.tableElencoCompletoItemPerFattoriQualita.IndicatoreQualitaIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AmbitiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AmbitiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AmbitiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AmbitiRow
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
    Public Class CriteriRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CriteriRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CriteriRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CriteriRow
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
    Public Class StrumentiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As StrumentiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StrumentiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StrumentiRow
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
    Public Class ElencoCompletoItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ElencoCompletoItemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ElencoCompletoItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ElencoCompletoItemRow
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
    Public Class FattoriQualitaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FattoriQualitaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FattoriQualitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FattoriQualitaRow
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
    Public Class IndicatoriQualitaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IndicatoriQualitaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IndicatoriQualitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IndicatoriQualitaRow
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
