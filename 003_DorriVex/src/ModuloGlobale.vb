''' <summary>
''' What the forms share: the instrument and the school that the chosen questionnaire is about.
''' </summary>
Public Module ModuloGlobale

    ''' <summary>The instrument code, e.g. "AD"; compared with CodiceStrumento.</summary>
    Public StrumentoInUso As String

    ''' <summary>0 for the institute, otherwise the school's Scuole.ID.</summary>
    Public CodiceScuolaInUso As Integer

End Module
