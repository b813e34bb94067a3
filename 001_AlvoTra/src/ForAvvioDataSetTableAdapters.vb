Option Strict Off
Option Explicit On

' The ForAvvioDataSet's TableAdapters: each reads its table's columns from velrotia.mdb in ID order.
Namespace ForAvvioDataSetTableAdapters

    Public Class CompilazioniGeneraleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' No True: a compilation saved through this adapter is numbered by the database,
            ' unlike ImportazioneDatiDataSet's CompilazioniGeneraleTableAdapter.
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, Data FROM CompilazioniGenerale ORDER BY ID")
        End Sub
    End Class

    Public Class ScuoleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, LivelloScolastico, NomeScuole, Indirizzo, Comune, Provincia, CAP, Telefono, Fax, ""e-mail"" FROM Scuole ORDER BY ID")
        End Sub
    End Class

    ''' <summary>
    ''' Only CompilazioniGenerale and Scuole can be saved by UpdateAll here.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property CompilazioniGeneraleTableAdapter As CompilazioniGeneraleTableAdapter
        Public Property ScuoleTableAdapter As ScuoleTableAdapter
    End Class

End Namespace
