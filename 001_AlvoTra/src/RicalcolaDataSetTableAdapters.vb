Option Strict Off
Option Explicit On

' The RicalcolaDataSet's TableAdapters: each reads its table's columns from velrotia.mdb in ID order.
Namespace RicalcolaDataSetTableAdapters

    Public Class CompilazioniDatiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Holds each single Punteggio by school, instrument, NumProgItem and OrdineSubitem,
            ' the same keys DatiElaborati uses.
            MyBase.New("SELECT ID, IDGenerale, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Punteggio FROM CompilazioniDati ORDER BY ID")
        End Sub
    End Class

    Public Class DatiElaboratiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' Same query as the DatiElaborati adapters of the other DataSets; new rows are
            ' numbered by the database.
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Ambito, Criterio, FattoreQualita, Indicatore, PunteggioMassimo, PunteggioRaggiunto, NumeroRisposte, NumeroRisposteVuote, MediaRisposte FROM DatiElaborati ORDER BY ID")
        End Sub
    End Class

    ''' <summary>
    ''' UpdateAll can save CompilazioniDati and DatiElaborati, each only when its property is set.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property CompilazioniDatiTableAdapter As CompilazioniDatiTableAdapter
        Public Property DatiElaboratiTableAdapter As DatiElaboratiTableAdapter
    End Class

End Namespace
