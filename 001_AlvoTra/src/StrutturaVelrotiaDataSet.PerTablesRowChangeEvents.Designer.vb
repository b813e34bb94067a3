Option Strict Off
Option Explicit On

Partial Public Class StrutturaVelrotiaDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub AmbitiRowChangeEventHandler(ByVal sender As Object, ByVal e As AmbitiRowChangeEvent)
    
    Public Delegate Sub CriteriRowChangeEventHandler(ByVal sender As Object, ByVal e As CriteriRowChangeEvent)
    
    Public Delegate Sub StrumentiRowChangeEventHandler(ByVal sender As Object, ByVal e As StrumentiRowChangeEvent)
    
    Public Delegate Sub ElencoCompletoItemRowChangeEventHandler(ByVal sender As Object, ByVal e As ElencoCompletoItemRowChangeEvent)
    
    Public Delegate Sub FattoriQualitaRowChangeEventHandler(ByVal sender As Object, ByVal e As FattoriQualitaRowChangeEvent)
    
    Public Delegate Sub IndicatoriQualitaRowChangeEventHandler(ByVal sender As Object, ByVal e As IndicatoriQualitaRowChangeEvent)
    
    Public Delegate Sub ElencoCompletoItemPerAmbitiRowChangeEventHandler(ByVal sender As Object, ByVal e As ElencoCompletoItemPerAmbitiRowChangeEvent)
    
    Public Delegate Sub ElencoCompletoItemPerCriteriRowChangeEventHandler(ByVal sender As Object, ByVal e As ElencoCompletoItemPerCriteriRowChangeEvent)
    
    Public Delegate Sub ElencoCompletoItemPerFattoriQualitaRowChangeEventHandler(ByVal sender As Object, ByVal e As ElencoCompletoItemPerFattoriQualitaRowChangeEvent)
    
    Public Delegate Sub IndicatoriQualitaPerElencoCompletoRowChangeEventHandler(ByVal sender As Object, ByVal e As IndicatoriQualitaPerElencoCompletoRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ElencoCompletoItemPerAmbitiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ElencoCompletoItemPerAmbitiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ElencoCompletoItemPerAmbitiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ElencoCompletoItemPerAmbitiRow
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
    Public Class ElencoCompletoItemPerCriteriRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ElencoCompletoItemPerCriteriRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ElencoCompletoItemPerCriteriRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ElencoCompletoItemPerCriteriRow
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
    Public Class ElencoCompletoItemPerFattoriQualitaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ElencoCompletoItemPerFattoriQualitaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ElencoCompletoItemPerFattoriQualitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ElencoCompletoItemPerFattoriQualitaRow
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
    Public Class IndicatoriQualitaPerElencoCompletoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IndicatoriQualitaPerElencoCompletoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As IndicatoriQualitaPerElencoCompletoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As IndicatoriQualitaPerElencoCompletoRow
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
