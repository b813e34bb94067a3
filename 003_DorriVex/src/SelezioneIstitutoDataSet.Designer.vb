Option Strict Off
Option Explicit On

'''<summary>
'''What FormInserisciDatiIstituto shows: the institute and the recipients' counts that enable its
'''instrument buttons.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class SelezioneIstitutoDataSet
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property Istituto As IstitutoDataTable = New IstitutoDataTable()

    Public ReadOnly Property Destinatari As DestinatariDataTable = New DestinatariDataTable()

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "SelezioneIstitutoDataSet"
        MyBase.Tables.AddRange(New Global.System.Data.DataTable() {Me.Istituto, Me.Destinatari})
        Me.EndInit
    End Sub

    Public Class IstitutoDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Istituto")
            AddColumns(Me, -1, "TipologiaIstituto", GetType(String), "NomeIstituto", GetType(String), "Indirizzo", GetType(String), "Comune", GetType(String), "Provincia", GetType(String))
        End Sub
    End Class

    Public Class DestinatariDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Destinatari")
            AddColumns(Me, -1, "CodiceScuola", GetType(Integer), "CodiceStrumento", GetType(String), "Destinatari", GetType(Integer), "Compilati", GetType(Integer))
        End Sub
    End Class

End Class

Namespace SelezioneIstitutoDataSetTableAdapters

    Public Class IstitutoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, TipologiaIstituto, NomeIstituto, Indirizzo, Comune, Provincia FROM Istituto ORDER BY ID")
        End Sub
    End Class

    Public Class DestinatariTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, CodiceScuola, CodiceStrumento, Destinatari, Compilati FROM Destinatari ORDER BY ID")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase
        Public Property IstitutoTableAdapter As IstitutoTableAdapter
        Public Property DestinatariTableAdapter As DestinatariTableAdapter
    End Class

End Namespace
