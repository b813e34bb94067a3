Option Strict Off
Option Explicit On

'''<summary>
'''The master velrotia.mdb's tables that Form1 shows and merges into, each with the database's
'''columns in their physical order (Form1 copies and compares rows by ordinal).
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class velrotiaDataSet
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property Istituto As IstitutoDataTable = New IstitutoDataTable()

    Public ReadOnly Property Scuole As ScuoleDataTable = New ScuoleDataTable()

    Public ReadOnly Property Destinatari As DestinatariDataTable = New DestinatariDataTable()

    Public ReadOnly Property CompilazioniGenerale As CompilazioniGeneraleDataTable = New CompilazioniGeneraleDataTable()

    Public ReadOnly Property CompilazioniDati As CompilazioniDatiDataTable = New CompilazioniDatiDataTable()

    Public ReadOnly Property DatiElaborati As DatiElaboratiDataTable = New DatiElaboratiDataTable()

    Public ReadOnly Property Referenti As ReferentiDataTable = New ReferentiDataTable()

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "velrotiaDataSet"
        MyBase.Tables.AddRange(New Global.System.Data.DataTable() {Me.Istituto, Me.Scuole, Me.Destinatari, Me.CompilazioniGenerale, Me.CompilazioniDati, Me.DatiElaborati, Me.Referenti})
        Me.EndInit
    End Sub

    Public Class IstitutoDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Istituto")
            AddColumns(Me, -1, "TipologiaIstituto", GetType(String), "NomeIstituto", GetType(String), "CodiceIstituto", GetType(String), "Indirizzo", GetType(String), "Comune", GetType(String), "Provincia", GetType(String), "CAP", GetType(String), "Telefono", GetType(String), "Fax", GetType(String), "e-mail", GetType(String))
        End Sub
    End Class

    Public Class ScuoleDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Scuole")
            AddColumns(Me, -1, "LivelloScolastico", GetType(String), "NomeScuole", GetType(String), "Indirizzo", GetType(String), "Comune", GetType(String), "Provincia", GetType(String), "CAP", GetType(String), "Telefono", GetType(String), "Fax", GetType(String), "e-mail", GetType(String))
        End Sub
    End Class

    Public Class DestinatariDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Destinatari")
            AddColumns(Me, -1, "CodiceScuola", GetType(Integer), "CodiceStrumento", GetType(String), "Strumento", GetType(String), "Destinatari", GetType(Integer), "Compilati", GetType(Integer), "NonCompletati", GetType(Integer))
        End Sub
    End Class

    Public Class CompilazioniGeneraleDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("CompilazioniGenerale")
            AddColumns(Me, 1, "CodiceScuola", GetType(Integer), "CodiceStrumento", GetType(String), "Data", GetType(Date))
        End Sub
    End Class

    Public Class CompilazioniDatiDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("CompilazioniDati")
            AddColumns(Me, 1, "IDGenerale", GetType(Integer), "CodiceScuola", GetType(Integer), "CodiceStrumento", GetType(String), "NumProgItem", GetType(Short), "OrdineSubitem", GetType(Short), "Punteggio", GetType(Short))
        End Sub
    End Class

    Public Class DatiElaboratiDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("DatiElaborati")
            AddColumns(Me, -1, "CodiceScuola", GetType(Integer), "CodiceStrumento", GetType(String), "NumProgItem", GetType(Short), "OrdineSubitem", GetType(Short), "Ambito", GetType(String), "Criterio", GetType(String), "FattoreQualita", GetType(Short), "Indicatore", GetType(Short), "PunteggioMassimo", GetType(Short), "PunteggioRaggiunto", GetType(Short), "NumeroRisposte", GetType(Short), "NumeroRisposteVuote", GetType(Short), "MediaRisposte", GetType(Double))
        End Sub
    End Class

    Public Class ReferentiDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Referenti")
            AddColumns(Me, -1, "Nome", GetType(String), "e-mail", GetType(String))
        End Sub
    End Class

End Class

Namespace velrotiaDataSetTableAdapters

    Public Class IstitutoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, TipologiaIstituto, NomeIstituto, CodiceIstituto, Indirizzo, Comune, Provincia, CAP, Telefono, Fax, ""e-mail"" FROM Istituto ORDER BY ID")
        End Sub
    End Class

    Public Class ScuoleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, LivelloScolastico, NomeScuole, Indirizzo, Comune, Provincia, CAP, Telefono, Fax, ""e-mail"" FROM Scuole ORDER BY ID")
        End Sub
    End Class

    Public Class DestinatariTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, Strumento, Destinatari, Compilati, NonCompletati FROM Destinatari ORDER BY ID")
        End Sub
    End Class

    Public Class CompilazioniGeneraleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, Data FROM CompilazioniGenerale ORDER BY ID", True)
        End Sub
    End Class

    Public Class CompilazioniDatiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, IDGenerale, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Punteggio FROM CompilazioniDati ORDER BY ID")
        End Sub
    End Class

    Public Class DatiElaboratiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, NumProgItem, OrdineSubitem, Ambito, Criterio, FattoreQualita, Indicatore, PunteggioMassimo, PunteggioRaggiunto, NumeroRisposte, NumeroRisposteVuote, MediaRisposte FROM DatiElaborati ORDER BY ID")
        End Sub
    End Class

    Public Class ReferentiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, Nome, ""e-mail"" FROM Referenti ORDER BY ID")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property IstitutoTableAdapter As IstitutoTableAdapter
        Public Property ScuoleTableAdapter As ScuoleTableAdapter
        Public Property DestinatariTableAdapter As DestinatariTableAdapter
        Public Property CompilazioniGeneraleTableAdapter As CompilazioniGeneraleTableAdapter
        Public Property CompilazioniDatiTableAdapter As CompilazioniDatiTableAdapter
        Public Property DatiElaboratiTableAdapter As DatiElaboratiTableAdapter
        Public Property ReferentiTableAdapter As ReferentiTableAdapter
    End Class

End Namespace
