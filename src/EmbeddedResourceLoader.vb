''' <summary>
''' Reads the SQL scripts that this assembly embeds.
''' </summary>
Public Class EmbeddedResourceLoader

    ''' <summary>
    ''' Returns, read as UTF-8, the embedded resource whose name ends with the given file name.
    ''' </summary>
    Public Shared Function LoadEmbeddedText(ByVal Ficheiro As String) As String
        Dim assemblyAtual As Reflection.Assembly = GetType(EmbeddedResourceLoader).Assembly
        Dim nomeRecurso As String = assemblyAtual.GetManifestResourceNames().First(Function(nome) nome.EndsWith(Ficheiro))
        Using leitor As New StreamReader(assemblyAtual.GetManifestResourceStream(nomeRecurso))
            Return leitor.ReadToEnd()
        End Using
    End Function

End Class
