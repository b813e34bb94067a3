Option Strict Off
Option Explicit On

' The ReportDataSet's TableAdapters: each reads its table's columns from velrotia.mdb in ID order.
Namespace ReportDataSetTableAdapters

    Public Class AmbitiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Each area of evaluation with its Sigla and Descrizione, in ID order.
            MyBase.New("SELECT ID, Sigla, Ambito, Descrizione FROM Ambiti ORDER BY ID")
        End Sub
    End Class

    Public Class CriteriTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Sigla comes before Criterio here and after it in StrutturaVelrotiaDataSet; because
            ' columns are matched by name, both fill the same way.
            MyBase.New("SELECT ID, Sigla, Criterio FROM Criteri ORDER BY ID")
        End Sub
    End Class

    Public Class DatiElaboratiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' DatiElaborati keeps per-item totals (PunteggioRaggiunto, NumeroRisposte,
            ' NumeroRisposteVuote, MediaRisposte) by school and instrument; new rows are inserted
            ' without ID and numbered by the database.
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Ambito, Criterio, FattoreQualita, Indicatore, PunteggioMassimo, PunteggioRaggiunto, NumeroRisposte, NumeroRisposteVuote, MediaRisposte FROM DatiElaborati ORDER BY ID")
        End Sub
    End Class

    Public Class DestinatariTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, Strumento, Destinatari, Compilati, NonCompletati FROM Destinatari ORDER BY ID")
        End Sub
    End Class

    Public Class ElencoCompletoItemTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, NumProg, Ambito, Criterio, IndicatoreQualitaID, FattoreQualita, Indicatore, VariabileOperativa, Strumento, OrdineSubitem, PunteggioDomanda, PunteggioMassimo, IDRisposte FROM ElencoCompletoItem ORDER BY ID")
        End Sub
    End Class

    Public Class FattoriQualitaTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, FattoreQualita FROM FattoriQualita ORDER BY ID")
        End Sub
    End Class

    Public Class IstitutoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Reads four of Istituto's columns; the commands built for Update cover only these, so
            ' the address and phone columns stay as stored.
            MyBase.New("SELECT ID, TipologiaIstituto, NomeIstituto, ""e-mail"" FROM Istituto ORDER BY ID")
        End Sub
    End Class

    Public Class ScuoleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Reads only each school's ID, level and name.
            MyBase.New("SELECT ID, LivelloScolastico, NomeScuole FROM Scuole ORDER BY ID")
        End Sub
    End Class

    Public Class StrumentiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT Id, CodiceStrumento, Strumento, NomeDocumento FROM Strumenti ORDER BY Id")
        End Sub
    End Class

    ''' <summary>
    ''' Nine adapters; UpdateAll writes only those that a form sets, each into the DataSet table
    ''' that shares the property's name minus TableAdapter.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property AmbitiTableAdapter As AmbitiTableAdapter
        Public Property CriteriTableAdapter As CriteriTableAdapter
        Public Property DatiElaboratiTableAdapter As DatiElaboratiTableAdapter
        Public Property DestinatariTableAdapter As DestinatariTableAdapter
        Public Property ElencoCompletoItemTableAdapter As ElencoCompletoItemTableAdapter
        Public Property FattoriQualitaTableAdapter As FattoriQualitaTableAdapter
        Public Property IstitutoTableAdapter As IstitutoTableAdapter
        Public Property ScuoleTableAdapter As ScuoleTableAdapter
        Public Property StrumentiTableAdapter As StrumentiTableAdapter
    End Class

End Namespace
