Option Strict Off
Option Explicit On

' The EsportazioneFoglioDataSet's TableAdapters: each reads its table's columns from velrotia.mdb in ID order.
Namespace EsportazioneFoglioDataSetTableAdapters

    ''' <summary>
    ''' Reads six of ElencoCompletoItem's columns; the commands built for Update cover only these,
    ''' so the other columns stay as stored. UpdateAll pairs it with the ElencoCompletoItemPerFogli
    ''' table.
    ''' </summary>
    Public Class ElencoCompletoItemPerFogliTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, NumProg, VariabileOperativa, Strumento, OrdineSubitem, IDRisposte FROM ElencoCompletoItem ORDER BY ID")
        End Sub
    End Class

    Public Class RisposteTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Each row holds four Valore and Risposta pairs in fixed columns, so a fifth choice
            ' would need new columns here and in the DataSet.
            MyBase.New("SELECT ID, Valore1, Risposta1, Valore2, Risposta2, Valore3, Risposta3, Valore4, Risposta4 FROM Risposte ORDER BY ID")
        End Sub
    End Class

    Public Class ScuoleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, LivelloScolastico, NomeScuole, Indirizzo, Comune, Provincia, CAP, Telefono, Fax, ""e-mail"" FROM Scuole ORDER BY ID")
        End Sub
    End Class

    Public Class StrumentiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT Id, CodiceStrumento, Strumento, NomeDocumento FROM Strumenti ORDER BY Id")
        End Sub
    End Class

    ''' <summary>
    ''' UpdateAll saves any of these four tables whose adapter property is set.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property ElencoCompletoItemPerFogliTableAdapter As ElencoCompletoItemPerFogliTableAdapter
        Public Property RisposteTableAdapter As RisposteTableAdapter
        Public Property ScuoleTableAdapter As ScuoleTableAdapter
        Public Property StrumentiTableAdapter As StrumentiTableAdapter
    End Class

End Namespace
