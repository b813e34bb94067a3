Option Strict Off
Option Explicit On

'''<summary>
'''What FormInserimentoDatiScuola shows: the schools and, through Scuole_Destinatari, the current
'''school's recipients' counts that enable its instrument buttons.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class SelezioneScuolaDataSet
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property Scuole As ScuoleDataTable = New ScuoleDataTable()

    Public ReadOnly Property Destinatari As DestinatariDataTable = New DestinatariDataTable()

    ' Without constraints: Destinatari is filled first and holds the institute's rows (CodiceScuola 0).
    ' Added after EndInit, which is when AddRange puts the tables in the DataSet.
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "SelezioneScuolaDataSet"
        MyBase.Tables.AddRange(New Global.System.Data.DataTable() {Me.Scuole, Me.Destinatari})
        Me.EndInit
        Me.Relations.Add("Scuole_Destinatari", Me.Scuole.Columns("ID"), Me.Destinatari.Columns("CodiceScuola"), false)
    End Sub

    Public Class ScuoleDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Scuole")
            AddColumns(Me, -1, "LivelloScolastico", GetType(String), "NomeScuole", GetType(String))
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

Namespace SelezioneScuolaDataSetTableAdapters

    Public Class ScuoleTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT ID, LivelloScolastico, NomeScuole FROM Scuole ORDER BY ID")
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
        Public Property ScuoleTableAdapter As ScuoleTableAdapter
        Public Property DestinatariTableAdapter As DestinatariTableAdapter
    End Class

End Namespace
