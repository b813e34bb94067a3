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
            Dim columnId As New Global.System.Data.DataColumn("Id", GetType(Integer))
            columnId.AutoIncrement = true
            columnId.AutoIncrementSeed = -1
            columnId.AutoIncrementStep = -1
            columnId.AllowDBNull = false
            columnId.Unique = true
            Me.Columns.Add(columnId)
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnId}
            Me.Columns.Add("CodiceStrumento", GetType(String))
            Me.Columns.Add("Strumento", GetType(String))
            Me.Columns.Add("NomeDocumento", GetType(String))
        End Sub
    End Class

End Class
