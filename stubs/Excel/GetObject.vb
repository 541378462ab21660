' Stand-in for the VB runtime's GetObject (Microsoft.VisualBasic.Interaction.GetObject), which
' fails under Mono ("Cannot create ActiveX component."). For the class "Excel.Application" it
' returns the running Excel stand-in, whose open workbooks are the files named by the environment
' variable RENTELIO_EXCEL_BOOKS (paths separated by the path separator, ":" on Linux); when it
' names none, no Excel is running and the call fails as the real one does. Declared in the
' program's namespace, this is the GetObject that the program's callers (Excel.vb) bind to ahead
' of the runtime's; any other class is passed on to the runtime's GetObject.
Namespace RENTELIO

    Public Module ExcelGetObject

        Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
            If Not String.Equals([Class], "Excel.Application", StringComparison.OrdinalIgnoreCase) Then Return Interaction.GetObject(PathName, [Class])
            Dim books As String = Environment.GetEnvironmentVariable("RENTELIO_EXCEL_BOOKS")
            If books = "" Then Throw New Exception("Cannot create ActiveX component.")
            Dim app As New Global.Excel.Application
            For Each file As String In books.Split(IO.Path.PathSeparator)
                If file <> "" Then app.Workbooks.Open(file)
            Next
            Return app
        End Function

    End Module

End Namespace
