Option Strict Off
Option Explicit On

' The StrutturaVelrotiaDataSet's TableAdapters: each reads its table's columns from velrotia.mdb in ID order.
Namespace StrutturaVelrotiaDataSetTableAdapters

    Public Class AmbitiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Ambiti with Sigla and Descrizione, in ID order.
            MyBase.New("SELECT ID, Sigla, Ambito, Descrizione FROM Ambiti ORDER BY ID")
        End Sub
    End Class

    Public Class CriteriTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Criterio is read before Sigla, the reverse of ReportDataSet; Fill matches by name,
            ' so it makes no difference.
            MyBase.New("SELECT ID, Criterio, Sigla FROM Criteri ORDER BY ID")
        End Sub
    End Class

    Public Class ElencoCompletoItemTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Twelve columns without IDRisposte, which the other DataSets read; Update leaves
            ' IDRisposte as stored, and a new item is inserted without it.
            MyBase.New("SELECT ID, NumProg, Ambito, Criterio, FattoreQualita, Indicatore, VariabileOperativa, Strumento, OrdineSubitem, PunteggioDomanda, PunteggioMassimo, IndicatoreQualitaID FROM ElencoCompletoItem ORDER BY ID")
        End Sub
    End Class

    Public Class ElencoCompletoItemPerAmbitiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Same query as ElencoCompletoItemTableAdapter, as its own type so UpdateAll saves the
            ' ElencoCompletoItemPerAmbiti table. All four ElencoCompletoItem adapters write into
            ' the same database table and find rows by key alone, so when two DataTables change
            ' the same item, the one saved last wins.
            MyBase.New("SELECT ID, NumProg, Ambito, Criterio, FattoreQualita, Indicatore, VariabileOperativa, Strumento, OrdineSubitem, PunteggioDomanda, PunteggioMassimo, IndicatoreQualitaID FROM ElencoCompletoItem ORDER BY ID")
        End Sub
    End Class

    Public Class ElencoCompletoItemPerCriteriTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Same query again, paired by UpdateAll with the ElencoCompletoItemPerCriteri table.
            MyBase.New("SELECT ID, NumProg, Ambito, Criterio, FattoreQualita, Indicatore, VariabileOperativa, Strumento, OrdineSubitem, PunteggioDomanda, PunteggioMassimo, IndicatoreQualitaID FROM ElencoCompletoItem ORDER BY ID")
        End Sub
    End Class

    Public Class ElencoCompletoItemPerFattoriQualitaTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Same query again, paired by UpdateAll with the ElencoCompletoItemPerFattoriQualita
            ' table.
            MyBase.New("SELECT ID, NumProg, Ambito, Criterio, FattoreQualita, Indicatore, VariabileOperativa, Strumento, OrdineSubitem, PunteggioDomanda, PunteggioMassimo, IndicatoreQualitaID FROM ElencoCompletoItem ORDER BY ID")
        End Sub
    End Class

    Public Class FattoriQualitaTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, FattoreQualita FROM FattoriQualita ORDER BY ID")
        End Sub
    End Class

    Public Class IndicatoriQualitaTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Each indicator with its number and the NumFattoreQualita it is filed under.
            MyBase.New("SELECT ID, NumIndicatore, IndicatoreQualita, NumFattoreQualita FROM IndicatoriQualita ORDER BY ID")
        End Sub
    End Class

    Public Class IndicatoriQualitaPerElencoCompletoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Same columns as IndicatoriQualitaTableAdapter in another order; a separate type so
            ' that UpdateAll pairs it with the IndicatoriQualitaPerElencoCompleto table.
            MyBase.New("SELECT ID, NumFattoreQualita, NumIndicatore, IndicatoreQualita FROM IndicatoriQualita ORDER BY ID")
        End Sub
    End Class

    Public Class StrumentiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' SQLite matches column names without regard to case, so Id here is the ID column.
            MyBase.New("SELECT Id, CodiceStrumento, Strumento, NomeDocumento FROM Strumenti ORDER BY Id")
        End Sub
    End Class

    ''' <summary>
    ''' Ten adapters; UpdateAll saves each one that is set into the table named by its property, so
    ''' several of them can write the same database table.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property AmbitiTableAdapter As AmbitiTableAdapter
        Public Property CriteriTableAdapter As CriteriTableAdapter
        Public Property ElencoCompletoItemTableAdapter As ElencoCompletoItemTableAdapter
        Public Property ElencoCompletoItemPerAmbitiTableAdapter As ElencoCompletoItemPerAmbitiTableAdapter
        Public Property ElencoCompletoItemPerCriteriTableAdapter As ElencoCompletoItemPerCriteriTableAdapter
        Public Property ElencoCompletoItemPerFattoriQualitaTableAdapter As ElencoCompletoItemPerFattoriQualitaTableAdapter
        Public Property FattoriQualitaTableAdapter As FattoriQualitaTableAdapter
        Public Property IndicatoriQualitaTableAdapter As IndicatoriQualitaTableAdapter
        Public Property IndicatoriQualitaPerElencoCompletoTableAdapter As IndicatoriQualitaPerElencoCompletoTableAdapter
        Public Property StrumentiTableAdapter As StrumentiTableAdapter
    End Class

End Namespace
