Option Strict Off
Option Explicit On

' The DatiIStitutoScuoleDataSet's TableAdapters: each reads its table's columns from velrotia.mdb in ID order.
Namespace DatiIStitutoScuoleDataSetTableAdapters

    ''' <summary>
    ''' Reads every town with its province, CAP and code; the query reads no ID and has no ORDER BY,
    ''' so rows come in whatever order the database returns them.
    ''' </summary>
    Public Class ComuniTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT Comune, Provincia, CAP, CodiceComune FROM Comuni")
        End Sub
    End Class

    ''' <summary>
    ''' Same query as ComuniTableAdapter, as its own type so that UpdateAll pairs it with the
    ''' DataSet's ComuniPerScuole table rather than with Comuni.
    ''' </summary>
    Public Class ComuniPerScuoleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT Comune, Provincia, CAP, CodiceComune FROM Comuni")
        End Sub
    End Class

    ''' <summary>
    ''' Update inserts new rows without their ID, so the database numbers them and the ID a row had
    ''' in memory is not the one stored.
    ''' </summary>
    Public Class DatiElaboratiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Ambito, Criterio, FattoreQualita, Indicatore, PunteggioMassimo, PunteggioRaggiunto, NumeroRisposte, NumeroRisposteVuote, MediaRisposte FROM DatiElaborati ORDER BY ID")
        End Sub
    End Class

    Public Class DestinatariTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, Destinatari, Compilati, NonCompletati, Strumento FROM Destinatari ORDER BY ID")
        End Sub
    End Class

    Public Class ElencoCompletoItemTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, NumProg, Ambito, Criterio, IndicatoreQualitaID, FattoreQualita, Indicatore, VariabileOperativa, Strumento, OrdineSubitem, PunteggioDomanda, PunteggioMassimo, IDRisposte FROM ElencoCompletoItem ORDER BY ID")
        End Sub
    End Class

    Public Class IstitutoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' ""e-mail"" puts the column name in double quotes, which the hyphen requires; inside
            ' a VB string each pair of quotes yields one quote.
            MyBase.New("SELECT ID, TipologiaIstituto, NomeIstituto, CodiceIstituto, Indirizzo, Comune, Provincia, CAP, Telefono, Fax, ""e-mail"" FROM Istituto ORDER BY ID")
        End Sub
    End Class

    Public Class ProvincePerScuolaTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' No ORDER BY and no ID: provinces come in the database's order.
            MyBase.New("SELECT Provincia, Sigla FROM Province")
        End Sub
    End Class

    ''' <summary>
    ''' Same query as ProvincePerScuolaTableAdapter, kept as a separate type so each fills and saves
    ''' its own DataTable.
    ''' </summary>
    Public Class ProvinceTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT Provincia, Sigla FROM Province")
        End Sub
    End Class

    Public Class ReferentiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, Nome, ""e-mail"" FROM Referenti ORDER BY ID")
        End Sub
    End Class

    Public Class ScuoleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' True makes Update insert new schools with the ID they already hold in the DataTable:
            ' a new row with ID 12 is stored as 12 instead of being numbered by the database.
            MyBase.New("SELECT ID, LivelloScolastico, NomeScuole, Indirizzo, Comune, Provincia, CAP, Telefono, Fax, ""e-mail"" FROM Scuole ORDER BY ID", True)
        End Sub
    End Class

    Public Class StrumentiPerDatiElaboratiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' SQLite matches column names without regard to case, so Id and ID name the same
            ' column.
            MyBase.New("SELECT Id, CodiceStrumento, Strumento, NomeDocumento FROM Strumenti ORDER BY Id")
        End Sub
    End Class

    Public Class StrumentiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT Id, CodiceStrumento, Strumento, NomeDocumento FROM Strumenti ORDER BY Id")
        End Sub
    End Class

    Public Class TipologiaIstitutoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, TipologiaIstituto FROM TipologiaIstituto ORDER BY ID")
        End Sub
    End Class

    Public Class TipologiaScuolaTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, LivelloScolastico FROM TipologiaScuola ORDER BY ID")
        End Sub
    End Class

    ''' <summary>
    ''' UpdateAll saves each property here that is set into the DataSet table named by the property
    ''' without "TableAdapter": ScuoleTableAdapter saves Scuole. A property left Nothing is skipped,
    ''' so only the adapters that a form assigns are written.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        ''' <summary>
        ''' Renaming a property changes the table UpdateAll looks for, so each name must stay the
        ''' table's name followed by TableAdapter.
        ''' </summary>
        Public Property ComuniTableAdapter As ComuniTableAdapter
        Public Property ComuniPerScuoleTableAdapter As ComuniPerScuoleTableAdapter
        Public Property DatiElaboratiTableAdapter As DatiElaboratiTableAdapter
        Public Property DestinatariTableAdapter As DestinatariTableAdapter
        Public Property ElencoCompletoItemTableAdapter As ElencoCompletoItemTableAdapter
        Public Property IstitutoTableAdapter As IstitutoTableAdapter
        Public Property ProvincePerScuolaTableAdapter As ProvincePerScuolaTableAdapter
        Public Property ProvinceTableAdapter As ProvinceTableAdapter
        Public Property ReferentiTableAdapter As ReferentiTableAdapter
        Public Property ScuoleTableAdapter As ScuoleTableAdapter
        Public Property StrumentiPerDatiElaboratiTableAdapter As StrumentiPerDatiElaboratiTableAdapter
        Public Property StrumentiTableAdapter As StrumentiTableAdapter
        Public Property TipologiaIstitutoTableAdapter As TipologiaIstitutoTableAdapter
        Public Property TipologiaScuolaTableAdapter As TipologiaScuolaTableAdapter
    End Class

End Namespace
