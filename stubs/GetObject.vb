' Stand-in for one member of Visual Basic's runtime, GetObject. Mono's runtime has no running
' object table and raises error 429 for every GetObject call with no path. This one binds ahead of
' Microsoft.VisualBasic: with no path it attaches to the class of the program whose ProgId the
' call names, found as the runtime's own GetObject("", Class) finds it, and it raises error 429,
' as the real one does, when that program isn't running.
Module MGetObject

    Public Function GetObject(Optional ByVal PathName As String = Nothing, Optional ByVal [Class] As String = Nothing) As Object
        If Not String.IsNullOrEmpty(PathName) Then Return Interaction.GetObject(PathName, [Class])
        Try
            Return Interaction.GetObject("", [Class])
        Catch
            Err.Raise(429)
            Return Nothing
        End Try
    End Function

End Module
