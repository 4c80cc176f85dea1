Public Class Class_ler_arquivo
    ''' <summary>
    ''' The values of a text file, split at the separator and trimmed.
    ''' </summary>
    Public Shared Function lerArquivo(ByVal caminho As String, ByVal separador As String) As String()
        Return System.IO.File.ReadAllText(caminho).Split(separador).Select(Function(v) v.Trim()).ToArray()
    End Function
End Class
