''' <summary>
''' What the forms share: the instrument and the school that the chosen questionnaire is about,
''' and the column helper of the typed DataSets.
''' </summary>
Public Module ModuloGlobale

    ''' <summary>The instrument code, e.g. "AD"; compared with CodiceStrumento.</summary>
    Public StrumentoInUso As String

    ''' <summary>0 for the institute, otherwise the school's Scuole.ID.</summary>
    Public CodiceScuolaInUso As Integer

    ' The ID column of every table, then the others by name and type. A table whose new IDs the
    ' code reads before saving counts them from 1, as the database does.
    Friend Sub AddColumns(ByVal table As Global.System.Data.DataTable, ByVal seed As Integer, ByVal ParamArray columns() As Object)
        Dim columnID As New Global.System.Data.DataColumn("ID", GetType(Integer))
        columnID.AutoIncrement = true
        columnID.AutoIncrementSeed = seed
        columnID.AutoIncrementStep = If(seed = 1, 1, -1)
        columnID.AllowDBNull = false
        columnID.Unique = true
        table.Columns.Add(columnID)
        table.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
        For i = 0 To columns.Length - 1 Step 2
            table.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Global.System.Type))
        Next
    End Sub

End Module
