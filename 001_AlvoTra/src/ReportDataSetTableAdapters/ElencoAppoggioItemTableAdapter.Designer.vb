Namespace ReportDataSetTableAdapters
    
    Public Class ElencoAppoggioItemTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
    End Class
    
End Namespace
