Option Strict Off
Option Explicit On

' The InformazioniDataSet's TableAdapters: each reads its table's columns from velrotia.mdb in ID order.
Namespace InformazioniDataSetTableAdapters

    Public Class StrumentiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT Id, CodiceStrumento, Strumento, NomeDocumento FROM Strumenti ORDER BY Id")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property StrumentiTableAdapter As StrumentiTableAdapter
    End Class

End Namespace
