Partial Public Class StrutturaVelrotiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IndicatoriQualitaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndicatoreQualita() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndicatoriQualita.IndicatoreQualitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndicatoreQualita' nella tabella 'IndicatoriQualita' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndicatoriQualita.IndicatoreQualitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumFattoreQualita() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIndicatoriQualita.NumFattoreQualitaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumFattoreQualita' nella tabella 'IndicatoriQualita' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndicatoriQualita.NumFattoreQualitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FattoriQualitaRow() As FattoriQualitaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FattoriQualita_IndicatoriQualita")),FattoriQualitaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FattoriQualita_IndicatoriQualita"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumIndicatoreNull() As Boolean
            Return Me.IsNull(Me.tableIndicatoriQualita.NumIndicatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumIndicatoreNull()
            Me(Me.tableIndicatoriQualita.NumIndicatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreQualitaNull() As Boolean
            Return Me.IsNull(Me.tableIndicatoriQualita.IndicatoreQualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreQualitaNull()
            Me(Me.tableIndicatoriQualita.IndicatoreQualitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumFattoreQualitaNull() As Boolean
            Return Me.IsNull(Me.tableIndicatoriQualita.NumFattoreQualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumFattoreQualitaNull()
            Me(Me.tableIndicatoriQualita.NumFattoreQualitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetElencoCompletoItemPerFattoriQualitaRows() As ElencoCompletoItemPerFattoriQualitaRow()
            If (Me.Table.ChildRelations("IndicatoriQualita_ElencoCompletoItemPerFattoriQualita") Is Nothing) Then
                Return New ElencoCompletoItemPerFattoriQualitaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("IndicatoriQualita_ElencoCompletoItemPerFattoriQualita")),ElencoCompletoItemPerFattoriQualitaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IndicatoriQualitaPerElencoCompletoRow
        Inherits Global.System.Data.DataRow
        
        Private tableIndicatoriQualitaPerElencoCompleto As IndicatoriQualitaPerElencoCompletoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIndicatoriQualitaPerElencoCompleto = CType(Me.Table,IndicatoriQualitaPerElencoCompletoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIndicatoriQualitaPerElencoCompleto.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIndicatoriQualitaPerElencoCompleto.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumFattoreQualita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableIndicatoriQualitaPerElencoCompleto.NumFattoreQualitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumFattoreQualita' nella tabella 'IndicatoriQualitaPerEle"& _ 
                            "ncoCompleto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndicatoriQualitaPerElencoCompleto.NumFattoreQualitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumIndicatore() As Short
            Get
                Try 
                    Return CType(Me(Me.tableIndicatoriQualitaPerElencoCompleto.NumIndicatoreColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumIndicatore' nella tabella 'IndicatoriQualitaPerElencoC"& _ 
                            "ompleto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndicatoriQualitaPerElencoCompleto.NumIndicatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndicatoreQualita() As String
            Get
                Try 
                    Return CType(Me(Me.tableIndicatoriQualitaPerElencoCompleto.IndicatoreQualitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndicatoreQualita' nella tabella 'IndicatoriQualitaPerElen"& _ 
                            "coCompleto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndicatoriQualitaPerElencoCompleto.IndicatoreQualitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ElencoCompletoItemRow() As ElencoCompletoItemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ElencoCompletoItem_IndicatoriQualitaPerElencoCompleto")),ElencoCompletoItemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ElencoCompletoItem_IndicatoriQualitaPerElencoCompleto"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumFattoreQualitaNull() As Boolean
            Return Me.IsNull(Me.tableIndicatoriQualitaPerElencoCompleto.NumFattoreQualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumFattoreQualitaNull()
            Me(Me.tableIndicatoriQualitaPerElencoCompleto.NumFattoreQualitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumIndicatoreNull() As Boolean
            Return Me.IsNull(Me.tableIndicatoriQualitaPerElencoCompleto.NumIndicatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumIndicatoreNull()
            Me(Me.tableIndicatoriQualitaPerElencoCompleto.NumIndicatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreQualitaNull() As Boolean
            Return Me.IsNull(Me.tableIndicatoriQualitaPerElencoCompleto.IndicatoreQualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreQualitaNull()
            Me(Me.tableIndicatoriQualitaPerElencoCompleto.IndicatoreQualitaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ElencoCompletoItemPerAmbitiRow
        Inherits Global.System.Data.DataRow
        
        Private tableElencoCompletoItemPerAmbiti As ElencoCompletoItemPerAmbitiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableElencoCompletoItemPerAmbiti = CType(Me.Table,ElencoCompletoItemPerAmbitiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumProg() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.NumProgColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumProg' nella tabella 'ElencoCompletoItemPerAmbiti' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.NumProgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ambito() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.AmbitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ambito' nella tabella 'ElencoCompletoItemPerAmbiti' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.AmbitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Criterio() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.CriterioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Criterio' nella tabella 'ElencoCompletoItemPerAmbiti' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.CriterioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FattoreQualita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.FattoreQualitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FattoreQualita' nella tabella 'ElencoCompletoItemPerAmbiti"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.FattoreQualitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indicatore() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.IndicatoreColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indicatore' nella tabella 'ElencoCompletoItemPerAmbiti' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.IndicatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VariabileOperativa() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.VariabileOperativaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VariabileOperativa' nella tabella 'ElencoCompletoItemPerAmb"& _ 
                            "iti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.VariabileOperativaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.StrumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Strumento' nella tabella 'ElencoCompletoItemPerAmbiti' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.StrumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdineSubitem() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.OrdineSubitemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrdineSubitem' nella tabella 'ElencoCompletoItemPerAmbiti'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.OrdineSubitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioDomanda() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.PunteggioDomandaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioDomanda' nella tabella 'ElencoCompletoItemPerAmbi"& _ 
                            "ti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.PunteggioDomandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioMassimo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.PunteggioMassimoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioMassimo' nella tabella 'ElencoCompletoItemPerAmbi"& _ 
                            "ti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.PunteggioMassimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndicatoreQualitaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerAmbiti.IndicatoreQualitaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndicatoreQualitaID' nella tabella 'ElencoCompletoItemPerAm"& _ 
                            "biti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerAmbiti.IndicatoreQualitaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AmbitiRow() As AmbitiRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Ambiti_ElencoCompletoItemPerAmbiti")),AmbitiRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Ambiti_ElencoCompletoItemPerAmbiti"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumProgNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.NumProgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumProgNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.NumProgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmbitoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.AmbitoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmbitoNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.AmbitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCriterioNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.CriterioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCriterioNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.CriterioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFattoreQualitaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.FattoreQualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFattoreQualitaNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.FattoreQualitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.IndicatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.IndicatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariabileOperativaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.VariabileOperativaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariabileOperativaNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.VariabileOperativaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrumentoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.StrumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrumentoNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.StrumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdineSubitemNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.OrdineSubitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdineSubitemNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.OrdineSubitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioDomandaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.PunteggioDomandaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioDomandaNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.PunteggioDomandaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioMassimoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.PunteggioMassimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioMassimoNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.PunteggioMassimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreQualitaIDNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItemPerAmbiti.IndicatoreQualitaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreQualitaIDNull()
            Me(Me.tableElencoCompletoItemPerAmbiti.IndicatoreQualitaIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ElencoCompletoItemPerCriteriRow
        Inherits Global.System.Data.DataRow
        
        Private tableElencoCompletoItemPerCriteri As ElencoCompletoItemPerCriteriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableElencoCompletoItemPerCriteri = CType(Me.Table,ElencoCompletoItemPerCriteriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableElencoCompletoItemPerCriteri.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumProg() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.NumProgColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumProg' nella tabella 'ElencoCompletoItemPerCriteri' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.NumProgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ambito() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.AmbitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ambito' nella tabella 'ElencoCompletoItemPerCriteri' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.AmbitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Criterio() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.CriterioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Criterio' nella tabella 'ElencoCompletoItemPerCriteri' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.CriterioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FattoreQualita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.FattoreQualitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FattoreQualita' nella tabella 'ElencoCompletoItemPerCriteri"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.FattoreQualitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indicatore() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.IndicatoreColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indicatore' nella tabella 'ElencoCompletoItemPerCriteri' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.IndicatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VariabileOperativa() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItemPerCriteri.VariabileOperativaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VariabileOperativa' nella tabella 'ElencoCompletoItemPerCr"& _ 
                            "iteri' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItemPerCriteri.VariabileOperativaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
