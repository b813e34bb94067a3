' Stand-in for Windows' opening of a document or link with its program (Process.Start(path or link)):
' hands it to xdg-open, through the framework's own Process, with the path's backslashes made "/".
Namespace Global.System.Diagnostics

    Public Class Process

        Public Shared Function Start(ByVal fileName As String) As Object
            Dim processoVero As Type = Type.GetType("System.Diagnostics.Process, System")
            Return processoVero.GetMethod("Start", New Type() {GetType(String), GetType(String)}).Invoke(Nothing, New Object() {"xdg-open", """" & fileName.Replace("\", "/") & """"})
        End Function

    End Class

End Namespace
