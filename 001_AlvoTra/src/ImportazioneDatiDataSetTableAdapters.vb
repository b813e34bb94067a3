Option Strict Off
Option Explicit On

' The ImportazioneDatiDataSet's TableAdapters: each reads its table's columns from velrotia.mdb in ID order.
Namespace ImportazioneDatiDataSetTableAdapters

    Public Class CompilazioniDatiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' IDGenerale holds a CompilazioniGenerale ID; because that adapter inserts with its
            ' in-memory ID, an IDGenerale copied from a new compilation before saving still
            ' matches afterwards.
            MyBase.New("SELECT ID, IDGenerale, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Punteggio FROM CompilazioniDati ORDER BY ID")
        End Sub
    End Class

    Public Class CompilazioniGeneraleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' True: new compilations are inserted with the ID they hold in the DataTable, so the
            ' ID is known before UpdateAll runs; a row created with ID 40 is stored as 40.
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, Data FROM CompilazioniGenerale ORDER BY ID", True)
        End Sub
    End Class

    Public Class DatiElaboratiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Ambito, Criterio, FattoreQualita, Indicatore, PunteggioMassimo, PunteggioRaggiunto, NumeroRisposte, NumeroRisposteVuote, MediaRisposte FROM DatiElaborati ORDER BY ID")
        End Sub
    End Class

    Public Class DestinatariTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Strumento comes before Destinatari here, unlike the other Destinatari queries; Fill
            ' matches columns to the DataTable by name, so the order does not change what is
            ' filled.
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, Strumento, Destinatari, Compilati, NonCompletati FROM Destinatari ORDER BY ID")
        End Sub
    End Class

    Public Class ElencoCompletoItemTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, NumProg, Ambito, Criterio, IndicatoreQualitaID, FattoreQualita, Indicatore, VariabileOperativa, Strumento, OrdineSubitem, PunteggioDomanda, PunteggioMassimo, IDRisposte FROM ElencoCompletoItem ORDER BY ID")
        End Sub
    End Class

    Public Class ScuoleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, LivelloScolastico, NomeScuole, Indirizzo, Comune, Provincia, CAP, Telefono, Fax, ""e-mail"" FROM Scuole ORDER BY ID")
        End Sub
    End Class

    ''' <summary>
    ''' UpdateAll saves each of these six tables whose adapter property is set, by the property's
    ''' name.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property CompilazioniDatiTableAdapter As CompilazioniDatiTableAdapter
        Public Property CompilazioniGeneraleTableAdapter As CompilazioniGeneraleTableAdapter
        Public Property DatiElaboratiTableAdapter As DatiElaboratiTableAdapter
        Public Property DestinatariTableAdapter As DestinatariTableAdapter
        Public Property ElencoCompletoItemTableAdapter As ElencoCompletoItemTableAdapter
        Public Property ScuoleTableAdapter As ScuoleTableAdapter
    End Class

End Namespace
