Option Strict Off
Option Explicit On

' The DestinatariDataSet's TableAdapters: each reads its table's columns from velrotia.mdb in ID order.
Namespace DestinatariDataSetTableAdapters

    ''' <summary>
    ''' Same query as the Destinatari adapter of DatiIStitutoScuoleDataSet; each DataSet keeps its
    ''' own classes in its own namespace.
    ''' </summary>
    Public Class DestinatariTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, Destinatari, Compilati, NonCompletati, Strumento FROM Destinatari ORDER BY ID")
        End Sub
    End Class

    Public Class ScuoleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            ' No True here, unlike DatiIStitutoScuoleDataSet's ScuoleTableAdapter: a new school
            ' saved through this adapter gets its ID from the database.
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
    ''' UpdateAll here can save only Destinatari, Scuole and Strumenti, each one only when its
    ''' property is set.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property DestinatariTableAdapter As DestinatariTableAdapter
        Public Property ScuoleTableAdapter As ScuoleTableAdapter
        Public Property StrumentiTableAdapter As StrumentiTableAdapter
    End Class

End Namespace
