' Typed row classes for a report DataSet: each wraps a System.Data.DataRow and exposes its columns
' as typed properties that read and write through the row's indexer, using column objects held by
' the owning typed table. The Strumenti, Ambiti, Criteri, DatiElaborati and ElencoCompletoItem
' rows cache that table, cast to its typed class, in constructors that only the table calls while
' building rows. Apart from the integer keys, each column comes with a getter that turns a DBNull
' cast failure into a StrongTypingException carrying an Italian message, an IsXNull test and a
' SetXNull writer, so callers test before they read. DatiElaboratiRow also reaches its parent
' ElencoCompletoItemRow through the relation named ElencoCompletoItem_DatiElaborati. Option Strict
' Off permits late binding and implicit narrowing throughout.
Option Strict Off
Option Explicit On

Partial Public Class ReportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ScuoleRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes LivelloScolastico of a Scuole row through the table's column object
        ''' rather than by column name. The getter does not return Nothing for an empty column: it
        ''' throws, so call IsLivelloScolasticoNull first whenever the value may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LivelloScolastico() As String
            Get
                ' CType to String succeeds for a stored string but raises InvalidCastException for
                ' DBNull, which is the case this Try is there to catch.
                Try 
                    Return CType(Me(Me.tableScuole.LivelloScolasticoColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rewraps the cast failure and keeps it as the inner exception, so callers see
                    ' StrongTypingException whose Italian message names the column and table as
                    ' DBNull.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloScolastico' nella tabella 'Scuole' è DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer lets the table check the value against the
                ' column's type and constraints, and it moves an Unchanged row to Modified.
                Me(Me.tableScuole.LivelloScolasticoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read, throw and write behaviour as LivelloScolastico, applied to NomeScuole.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NomeScuole() As String
            Get
                Try 
                    Return CType(Me(Me.tableScuole.NomeScuoleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeScuole' nella tabella 'Scuole' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScuole.NomeScuoleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the stored value is DBNull; this is the check that keeps the LivelloScolastico
        ''' getter from throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLivelloScolasticoNull() As Boolean
            Return Me.IsNull(Me.tableScuole.LivelloScolasticoColumn)
        End Function
        
        ''' <summary>
        ''' Stores Convert.DBNull, the same DBNull.Value that IsLivelloScolasticoNull tests for, so
        ''' afterwards that test returns True and the getter throws until a string is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLivelloScolasticoNull()
            Me(Me.tableScuole.LivelloScolasticoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the NomeScuole getter, paired with SetNomeScuoleNull below in the same way as
        ''' the LivelloScolastico pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNomeScuoleNull() As Boolean
            Return Me.IsNull(Me.tableScuole.NomeScuoleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNomeScuoleNull()
            Me(Me.tableScuole.NomeScuoleColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StrumentiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning StrumentiDataTable, assigned once in the constructor;
        ''' every accessor in this class takes its column objects from it.
        ''' </summary>
        Private tableStrumenti As StrumentiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Must come after MyBase.New, which binds the row to its table; the cast raises
            ' InvalidCastException if the row's table is not a StrumentiDataTable.
            Me.tableStrumenti = CType(Me.Table,StrumentiDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer key with no Try wrapper and no IsIdNull: a DBNull value here surfaces as the
        ''' plain InvalidCastException from CType, not as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tableStrumenti.IdColumn),Integer)
            End Get
            Set
                Me(Me.tableStrumenti.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CodiceStrumento, Strumento and NomeDocumento follow one pattern: the getter throws
        ''' StrongTypingException on DBNull, and the Is/Set Null pair below tests for or writes the
        ''' empty value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceStrumento() As String
            Get
                ' Example: after SetCodiceStrumentoNull the column holds DBNull, the CType below
                ' fails, and the Catch turns that failure into a StrongTypingException.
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
        
        ''' <summary>
        ''' Same behaviour as CodiceStrumento for the Strumento column; test IsStrumentoNull before
        ''' reading.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same behaviour for NomeDocumento; writing a string replaces any DBNull that
        ''' SetNomeDocumentoNull stored earlier.
        ''' </summary>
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
        
        ''' <summary>
        ''' True only for DBNull; an empty string counts as a value, so this returns False for it
        ''' and the getter returns the empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceStrumentoNull() As Boolean
            Return Me.IsNull(Me.tableStrumenti.CodiceStrumentoColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull so that the column reads as missing; the CodiceStrumento getter throws
        ''' from then on until a new string is assigned.
        ''' </summary>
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
    Public Class AmbitiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning AmbitiDataTable, assigned in the constructor and used by
        ''' every accessor below to reach its columns.
        ''' </summary>
        Private tableAmbiti As AmbitiDataTable
        
        ''' <summary>
        ''' Called by the table through a DataRowBuilder; Friend keeps code outside the assembly
        ''' from constructing rows directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Runs after the base constructor has attached the row to its table; an owning table
            ' of another type makes this cast throw InvalidCastException.
            Me.tableAmbiti = CType(Me.Table,AmbitiDataTable)
        End Sub
        
        ''' <summary>
        ''' Key column read without a Try: DBNull would raise InvalidCastException directly, and
        ''' there is no IsIDNull to test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAmbiti.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAmbiti.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sigla, Ambito and Descrizione each throw StrongTypingException on DBNull and have an
        ''' IsXNull / SetXNull pair further down.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same DBNull handling as Sigla; the message names Ambito in table Ambiti, which helps
        ''' tell apart the Ambito column of DatiElaborati.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same pattern for Descrizione; check IsDescrizioneNull before reading.
        ''' </summary>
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
        
        ''' <summary>
        ''' Test before reading Sigla; True only when the stored value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiglaNull() As Boolean
            Return Me.IsNull(Me.tableAmbiti.SiglaColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsSiglaNull returns True and the Sigla getter throws until a string is
        ''' written again.
        ''' </summary>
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
        
        ''' <summary>
        ''' Guard for Descrizione, the last of the three pairs in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableAmbiti.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableAmbiti.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CriteriRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning CriteriDataTable, assigned in the constructor; the
        ''' accessors take their column objects from it.
        ''' </summary>
        Private tableCriteri As CriteriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Requires the base constructor to have bound the row first; the cast fails with
            ' InvalidCastException for a table that is not a CriteriDataTable.
            Me.tableCriteri = CType(Me.Table,CriteriDataTable)
        End Sub
        
        ''' <summary>
        ''' Key read without a DBNull guard; a DBNull here raises the raw InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCriteri.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCriteri.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sigla and Criterio both throw StrongTypingException on DBNull; use IsSiglaNull and
        ''' IsCriterioNull to test first.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same pattern as Sigla for the Criterio column of Criteri, separate from the Criterio
        ''' column of DatiElaborati.
        ''' </summary>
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
        
        ''' <summary>
        ''' Returns True for DBNull only; pair with SetSiglaNull to clear the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiglaNull() As Boolean
            Return Me.IsNull(Me.tableCriteri.SiglaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiglaNull()
            Me(Me.tableCriteri.SiglaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCriterioNull() As Boolean
            Return Me.IsNull(Me.tableCriteri.CriterioColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Criterio; IsCriterioNull then returns True and the getter throws until
        ''' a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCriterioNull()
            Me(Me.tableCriteri.CriterioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DatiElaboratiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning DatiElaboratiDataTable; the table, not the row, holds the
        ''' column objects that every accessor below uses.
        ''' </summary>
        Private tableDatiElaborati As DatiElaboratiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Must follow MyBase.New; the cast throws InvalidCastException if the row does not
            ' belong to a DatiElaboratiDataTable.
            Me.tableDatiElaborati = CType(Me.Table,DatiElaboratiDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer key read with no Try, so DBNull raises InvalidCastException directly; unlike the
        ''' other columns of this row it has no IsIDNull / SetIDNull pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableDatiElaborati.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableDatiElaborati.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CodiceScuola is an Integer that may be DBNull, unlike ID. Example: after
        ''' SetCodiceScuolaNull, IsCodiceScuolaNull returns True and reading this property throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceScuola() As Integer
            Get
                Try 
                    ' CType to Integer rejects DBNull with InvalidCastException, which the Catch
                    ' below rewraps.
                    Return CType(Me(Me.tableDatiElaborati.CodiceScuolaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceScuola' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.CodiceScuolaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column stored directly on this row; the only relation this class navigates is the
        ''' one to ElencoCompletoItem below, so no Strumenti row is read here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodiceStrumento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.CodiceStrumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceStrumento' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.CodiceStrumentoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short columns accept only -32768 to 32767 through the setter; larger values have to be
        ''' converted by the caller before they are assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumProgItem() As Short
            Get
                Try 
                    ' CType to Short fails on DBNull, which the getter reports as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableDatiElaborati.NumProgItemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumProgItem' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.NumProgItemColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short handling and DBNull behaviour as NumProgItem, applied to OrdineSubitem.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrdineSubitem() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.OrdineSubitemColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrdineSubitem' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.OrdineSubitemColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column with the same name as a column in Ambiti, read and written only here; test
        ''' IsAmbitoNull before reading.
        ''' </summary>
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
        
        ''' <summary>
        ''' String column with the same name as a column in Criteri; DBNull makes the getter throw.
        ''' </summary>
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
        
        ''' <summary>
        ''' Short value; DBNull is reported as StrongTypingException, so use IsFattoreQualitaNull to
        ''' test first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FattoreQualita() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.FattoreQualitaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FattoreQualita' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.FattoreQualitaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Short pattern for Indicatore.
        ''' </summary>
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
        
        ''' <summary>
        ''' Short column; the getter throws rather than returning 0 when the value is missing, so a
        ''' missing score cannot be mistaken for zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioMassimo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.PunteggioMassimoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    ' The two string pieces are joined into one message, identical in form to the
                    ' single-line messages elsewhere.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioMassimo' nella tabella 'DatiElaborati' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.PunteggioMassimoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column like PunteggioMassimo; both are stored values, and nothing here derives one
        ''' from the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PunteggioRaggiunto() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.PunteggioRaggiuntoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PunteggioRaggiunto' nella tabella 'DatiElaborati' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.PunteggioRaggiuntoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: assigning 12 stores 12 and the getter returns 12; after SetNumeroRisposteNull
        ''' the getter throws instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroRisposte() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.NumeroRisposteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroRisposte' nella tabella 'DatiElaborati' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.NumeroRisposteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short count with the same guard pattern; it is stored independently of NumeroRisposte,
        ''' and nothing here keeps the two consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroRisposteVuote() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDatiElaborati.NumeroRisposteVuoteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroRisposteVuote' nella tabella 'DatiElaborati' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.NumeroRisposteVuoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double, the only floating-point column in this row; it is stored as given, and nothing
        ''' here computes it from the response counts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MediaRisposte() As Double
            Get
                Try 
                    ' CType to Double fails on DBNull; a stored value of 0 is still returned as
                    ' 0.0.
                    Return CType(Me(Me.tableDatiElaborati.MediaRisposteColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MediaRisposte' nella tabella 'DatiElaborati' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiElaborati.MediaRisposteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates to the parent ElencoCompletoItemRow through the relation named
        ''' ElencoCompletoItem_DatiElaborati, which links the two tables by key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ElencoCompletoItemRowParent() As ElencoCompletoItemRow
            Get
                ' The relation is looked up by name on each access. GetParentRow returns Nothing
                ' when this row's child key matches no parent row, so check the result before
                ' using it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ElencoCompletoItem_DatiElaborati")),ElencoCompletoItemRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's child columns;
                ' passing Nothing sets those columns to DBNull.
                Me.SetParentRow(value, Me.Table.ParentRelations("ElencoCompletoItem_DatiElaborati"))
            End Set
        End Property
        
        ''' <summary>
        ''' Test before reading CodiceScuola; True only when the stored value is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodiceScuolaNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.CodiceScuolaColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull; IsCodiceScuolaNull then returns True and the CodiceScuola getter throws
        ''' until an Integer is assigned.
        ''' </summary>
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
        
        ''' <summary>
        ''' Guard for NumProgItem; the getter throws instead of returning 0 when the value is
        ''' missing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Guard for FattoreQualita; test it before reading, since the getter throws on DBNull.
        ''' </summary>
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
        
        ''' <summary>
        ''' Lets a caller tell a missing PunteggioMassimo apart from a stored 0, which the getter
        ''' alone cannot do because it throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPunteggioMassimoNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.PunteggioMassimoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPunteggioMassimoNull()
            Me(Me.tableDatiElaborati.PunteggioMassimoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same role for PunteggioRaggiunto: True means no score is stored.
        ''' </summary>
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
        
        ''' <summary>
        ''' Guard for NumeroRisposteVuote, tested separately from IsNumeroRisposteNull because
        ''' either column can be DBNull on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroRisposteVuoteNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.NumeroRisposteVuoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroRisposteVuoteNull()
            Me(Me.tableDatiElaborati.NumeroRisposteVuoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading MediaRisposte; True only for DBNull, never for a stored 0.0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMediaRisposteNull() As Boolean
            Return Me.IsNull(Me.tableDatiElaborati.MediaRisposteColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull, so the row can record that no average is available without storing 0.0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMediaRisposteNull()
            Me(Me.tableDatiElaborati.MediaRisposteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ElencoCompletoItemRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows are created by the table through a DataRowBuilder; Friend keeps construction inside
        ''' the assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Runs after MyBase.New has bound the row; the cast fails with InvalidCastException if
            ' the owning table is not an ElencoCompletoItemDataTable.
            Me.tableElencoCompletoItem = CType(Me.Table,ElencoCompletoItemDataTable)
        End Sub
        
        ''' <summary>
        ''' Key of the parent side of the ElencoCompletoItem_DatiElaborati relation, read without a
        ''' DBNull guard, so DBNull raises InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableElencoCompletoItem.IDColumn),Integer)
            End Get
            Set
                ' Changing this key goes through the indexer, so any rule the relation imposes on
                ' child DatiElaborati rows is applied by the DataSet, not by this class.
                Me(Me.tableElencoCompletoItem.IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
