Option Strict Off
Option Explicit On

'''<summary>
'''What FormDati and FormDatiSoloNumerici read and write: the instrument with its items and their
'''answers, the recipients' counts, the questionnaires filled in and the scores per item.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class InserimentoDatiDataSet
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property Strumenti As StrumentiDataTable = New StrumentiDataTable()

    Public ReadOnly Property ElencoCompletoItem As ElencoCompletoItemDataTable = New ElencoCompletoItemDataTable()

    Public ReadOnly Property Risposte As RisposteDataTable = New RisposteDataTable()

    Public ReadOnly Property Destinatari As DestinatariDataTable = New DestinatariDataTable()

    Public ReadOnly Property CompilazioniGenerale As CompilazioniGeneraleDataTable = New CompilazioniGeneraleDataTable()

    Public ReadOnly Property CompilazioniDati As CompilazioniDatiDataTable = New CompilazioniDatiDataTable()

    Public ReadOnly Property DatiElaborati As DatiElaboratiDataTable = New DatiElaboratiDataTable()

    ' The relations the binding sources follow: an instrument's items, an item's answers. Without
    ' constraints, as the tables are filled children first and IDRisposte repeats. Added after
    ' EndInit, which is when AddRange puts the tables in the DataSet.
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "InserimentoDatiDataSet"
        MyBase.Tables.AddRange(New Global.System.Data.DataTable() {Me.Strumenti, Me.ElencoCompletoItem, Me.Risposte, Me.Destinatari, Me.CompilazioniGenerale, Me.CompilazioniDati, Me.DatiElaborati})
        Me.EndInit
        Me.Relations.Add("Strumenti_ElencoCompletoItem", Me.Strumenti.Columns("CodiceStrumento"), Me.ElencoCompletoItem.Columns("Strumento"), false)
        Me.Relations.Add("ElencoCompletoItem_Risposte", Me.ElencoCompletoItem.Columns("IDRisposte"), Me.Risposte.Columns("ID"), false)
    End Sub

    Public Class StrumentiDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Strumenti")
            AddColumns(Me, -1, "CodiceStrumento", GetType(String), "Strumento", GetType(String))
            Me.Columns("ID").ColumnName = "Id"
        End Sub
    End Class

    Public Class ElencoCompletoItemDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("ElencoCompletoItem")
            AddColumns(Me, -1, "NumProg", GetType(Short), "VariabileOperativa", GetType(String), "Strumento", GetType(String), "OrdineSubitem", GetType(Short), "IDRisposte", GetType(Integer))
        End Sub
    End Class

    Public Class RisposteDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Risposte")
            AddColumns(Me, -1, "Valore1", GetType(Short), "Risposta1", GetType(String), "Valore2", GetType(Short), "Risposta2", GetType(String), "Valore3", GetType(Short), "Risposta3", GetType(String), "Valore4", GetType(Short), "Risposta4", GetType(String))
        End Sub
    End Class

    Public Class DestinatariDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Destinatari")
            AddColumns(Me, -1, "CodiceScuola", GetType(Integer), "CodiceStrumento", GetType(String), "Compilati", GetType(Integer), "NonCompletati", GetType(Integer))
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
            AddColumns(Me, -1, "IDGenerale", GetType(Integer), "CodiceScuola", GetType(Integer), "CodiceStrumento", GetType(String), "NumProgItem", GetType(Short), "OrdineSubitem", GetType(Short), "Punteggio", GetType(Short))
        End Sub
    End Class

    Public Class DatiElaboratiDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("DatiElaborati")
            AddColumns(Me, -1, "CodiceScuola", GetType(Integer), "CodiceStrumento", GetType(String), "PunteggioRaggiunto", GetType(Short), "NumeroRisposte", GetType(Short), "NumeroRisposteVuote", GetType(Short), "MediaRisposte", GetType(Double))
        End Sub
    End Class

End Class

Namespace InserimentoDatiDataSetTableAdapters

    Public Class StrumentiTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT Id, CodiceStrumento, Strumento FROM Strumenti ORDER BY Id")
        End Sub
    End Class

    Public Class ElencoCompletoItemTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, NumProg, VariabileOperativa, Strumento, OrdineSubitem, IDRisposte FROM ElencoCompletoItem ORDER BY ID")
        End Sub
    End Class

    Public Class RisposteTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, Valore1, Risposta1, Valore2, Risposta2, Valore3, Risposta3, Valore4, Risposta4 FROM Risposte ORDER BY ID")
        End Sub
    End Class

    Public Class DestinatariTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, Compilati, NonCompletati FROM Destinatari ORDER BY ID")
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
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, PunteggioRaggiunto, NumeroRisposte, NumeroRisposteVuote, MediaRisposte FROM DatiElaborati ORDER BY ID")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property StrumentiTableAdapter As StrumentiTableAdapter
        Public Property ElencoCompletoItemTableAdapter As ElencoCompletoItemTableAdapter
        Public Property RisposteTableAdapter As RisposteTableAdapter
        Public Property DestinatariTableAdapter As DestinatariTableAdapter
        Public Property CompilazioniGeneraleTableAdapter As CompilazioniGeneraleTableAdapter
        Public Property CompilazioniDatiTableAdapter As CompilazioniDatiTableAdapter
        Public Property DatiElaboratiTableAdapter As DatiElaboratiTableAdapter
    End Class

End Namespace
