Partial Public Class StrutturaVelrotiaDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AmbitiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sigla() As String
            Get
                Try 
                    Return CType(Me(Me.tableAmbiti.SiglaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sigla' nella tabella 'Ambiti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAmbiti.SiglaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ambito() As String
            Get
                Try 
                    Return CType(Me(Me.tableAmbiti.AmbitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ambito' nella tabella 'Ambiti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAmbiti.AmbitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAmbiti.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'Ambiti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAmbiti.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiglaNull() As Boolean
            Return Me.IsNull(Me.tableAmbiti.SiglaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiglaNull()
            Me(Me.tableAmbiti.SiglaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmbitoNull() As Boolean
            Return Me.IsNull(Me.tableAmbiti.AmbitoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmbitoNull()
            Me(Me.tableAmbiti.AmbitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableAmbiti.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableAmbiti.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetElencoCompletoItemPerAmbitiRows() As ElencoCompletoItemPerAmbitiRow()
            If (Me.Table.ChildRelations("Ambiti_ElencoCompletoItemPerAmbiti") Is Nothing) Then
                Return New ElencoCompletoItemPerAmbitiRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Ambiti_ElencoCompletoItemPerAmbiti")),ElencoCompletoItemPerAmbitiRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CriteriRow
        Inherits Global.System.Data.DataRow
        
        Private tableCriteri As CriteriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCriteri = CType(Me.Table,CriteriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCriteri.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCriteri.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Criterio() As String
            Get
                Try 
                    Return CType(Me(Me.tableCriteri.CriterioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Criterio' nella tabella 'Criteri' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCriteri.CriterioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sigla() As String
            Get
                Try 
                    Return CType(Me(Me.tableCriteri.SiglaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sigla' nella tabella 'Criteri' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCriteri.SiglaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCriterioNull() As Boolean
            Return Me.IsNull(Me.tableCriteri.CriterioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCriterioNull()
            Me(Me.tableCriteri.CriterioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiglaNull() As Boolean
            Return Me.IsNull(Me.tableCriteri.SiglaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiglaNull()
            Me(Me.tableCriteri.SiglaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetElencoCompletoItemPerCriteriRows() As ElencoCompletoItemPerCriteriRow()
            If (Me.Table.ChildRelations("Criteri_ElencoCompletoItemPerCriteri") Is Nothing) Then
                Return New ElencoCompletoItemPerCriteriRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Criteri_ElencoCompletoItemPerCriteri")),ElencoCompletoItemPerCriteriRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class StrumentiRow
        Inherits Global.System.Data.DataRow
        
        Private tableStrumenti As StrumentiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStrumenti = CType(Me.Table,StrumentiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableStrumenti.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableStrumenti.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceStrumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableStrumenti.CodiceStrumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceStrumento' nella tabella 'Strumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStrumenti.CodiceStrumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableStrumenti.StrumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Strumento' nella tabella 'Strumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStrumenti.StrumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeDocumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableStrumenti.NomeDocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeDocumento' nella tabella 'Strumenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStrumenti.NomeDocumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceStrumentoNull() As Boolean
            Return Me.IsNull(Me.tableStrumenti.CodiceStrumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodiceStrumentoNull()
            Me(Me.tableStrumenti.CodiceStrumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrumentoNull() As Boolean
            Return Me.IsNull(Me.tableStrumenti.StrumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrumentoNull()
            Me(Me.tableStrumenti.StrumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeDocumentoNull() As Boolean
            Return Me.IsNull(Me.tableStrumenti.NomeDocumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeDocumentoNull()
            Me(Me.tableStrumenti.NomeDocumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ElencoCompletoItemRow
        Inherits Global.System.Data.DataRow
        
        Private tableElencoCompletoItem As ElencoCompletoItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableElencoCompletoItem = CType(Me.Table,ElencoCompletoItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableElencoCompletoItem.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableElencoCompletoItem.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumProg() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.NumProgColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumProg' nella tabella 'ElencoCompletoItem' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.NumProgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ambito() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.AmbitoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ambito' nella tabella 'ElencoCompletoItem' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.AmbitoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Criterio() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.CriterioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Criterio' nella tabella 'ElencoCompletoItem' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.CriterioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FattoreQualita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.FattoreQualitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FattoreQualita' nella tabella 'ElencoCompletoItem' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.FattoreQualitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indicatore() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.IndicatoreColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indicatore' nella tabella 'ElencoCompletoItem' è D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.IndicatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VariabileOperativa() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.VariabileOperativaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VariabileOperativa' nella tabella 'ElencoCompletoIt"& _ 
                            "em' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.VariabileOperativaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.StrumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Strumento' nella tabella 'ElencoCompletoItem' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.StrumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdineSubitem() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.OrdineSubitemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrdineSubitem' nella tabella 'ElencoCompletoItem' è"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.OrdineSubitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioDomanda() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.PunteggioDomandaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioDomanda' nella tabella 'ElencoCompletoItem'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.PunteggioDomandaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioMassimo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.PunteggioMassimoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioMassimo' nella tabella 'ElencoCompletoItem"& _ 
                            "' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.PunteggioMassimoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IndicatoreQualitaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableElencoCompletoItem.IndicatoreQualitaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndicatoreQualitaID' nella tabella 'ElencoCompletoIt"& _ 
                            "em' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableElencoCompletoItem.IndicatoreQualitaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumProgNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.NumProgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumProgNull()
            Me(Me.tableElencoCompletoItem.NumProgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmbitoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.AmbitoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmbitoNull()
            Me(Me.tableElencoCompletoItem.AmbitoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCriterioNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.CriterioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCriterioNull()
            Me(Me.tableElencoCompletoItem.CriterioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFattoreQualitaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.FattoreQualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFattoreQualitaNull()
            Me(Me.tableElencoCompletoItem.FattoreQualitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.IndicatoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreNull()
            Me(Me.tableElencoCompletoItem.IndicatoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVariabileOperativaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.VariabileOperativaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVariabileOperativaNull()
            Me(Me.tableElencoCompletoItem.VariabileOperativaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrumentoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.StrumentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrumentoNull()
            Me(Me.tableElencoCompletoItem.StrumentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrdineSubitemNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.OrdineSubitemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrdineSubitemNull()
            Me(Me.tableElencoCompletoItem.OrdineSubitemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioDomandaNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.PunteggioDomandaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioDomandaNull()
            Me(Me.tableElencoCompletoItem.PunteggioDomandaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioMassimoNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.PunteggioMassimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioMassimoNull()
            Me(Me.tableElencoCompletoItem.PunteggioMassimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIndicatoreQualitaIDNull() As Boolean
            Return Me.IsNull(Me.tableElencoCompletoItem.IndicatoreQualitaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIndicatoreQualitaIDNull()
            Me(Me.tableElencoCompletoItem.IndicatoreQualitaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetIndicatoriQualitaPerElencoCompletoRows() As IndicatoriQualitaPerElencoCompletoRow()
            If (Me.Table.ChildRelations("ElencoCompletoItem_IndicatoriQualitaPerElencoCompleto") Is Nothing) Then
                Return New IndicatoriQualitaPerElencoCompletoRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ElencoCompletoItem_IndicatoriQualitaPerElencoCompleto")),IndicatoriQualitaPerElencoCompletoRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FattoriQualitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableFattoriQualita As FattoriQualitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFattoriQualita = CType(Me.Table,FattoriQualitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableFattoriQualita.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableFattoriQualita.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FattoreQualita() As String
            Get
                Try 
                    Return CType(Me(Me.tableFattoriQualita.FattoreQualitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FattoreQualita' nella tabella 'FattoriQualita' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFattoriQualita.FattoreQualitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFattoreQualitaNull() As Boolean
            Return Me.IsNull(Me.tableFattoriQualita.FattoreQualitaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFattoreQualitaNull()
            Me(Me.tableFattoriQualita.FattoreQualitaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetIndicatoriQualitaRows() As IndicatoriQualitaRow()
            If (Me.Table.ChildRelations("FattoriQualita_IndicatoriQualita") Is Nothing) Then
                Return New IndicatoriQualitaRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FattoriQualita_IndicatoriQualita")),IndicatoriQualitaRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IndicatoriQualitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableIndicatoriQualita As IndicatoriQualitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIndicatoriQualita = CType(Me.Table,IndicatoriQualitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableIndicatoriQualita.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableIndicatoriQualita.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumIndicatore() As Short
            Get
                Try 
                    Return CType(Me(Me.tableIndicatoriQualita.NumIndicatoreColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumIndicatore' nella tabella 'IndicatoriQualita' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndicatoriQualita.NumIndicatoreColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
