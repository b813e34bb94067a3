Option Strict Off
Option Explicit On

'''<summary>
'''The instruments that FormIstruzioniStrumentiIndagine lists, each with the name of its instructions document.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true)>  _
Partial Public Class InformazioniDataSet
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property Strumenti As StrumentiDataTable = New StrumentiDataTable()

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "InformazioniDataSet"
        MyBase.Tables.Add(Me.Strumenti)
        Me.EndInit
    End Sub

    Public Class StrumentiDataTable
        Inherits Global.System.Data.DataTable
        Public Sub New()
            MyBase.New("Strumenti")
            AddColumns(Me, -1, "CodiceStrumento", GetType(String), "Strumento", GetType(String), "NomeDocumento", GetType(String))
            Me.Columns("ID").ColumnName = "Id"
        End Sub
    End Class

End Class
