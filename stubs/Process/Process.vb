' Stand-in for System.Diagnostics.Process.Start(fileName) where Mono 6.8 fails it: for a web
' address Mono finds xdg-open but never runs it and throws "Cannot find the specified file".
' Compiled into the program only off Windows (src/Evrevo.vbproj); the program's unchanged calls
' Process.Start(...) reach this class before System.Diagnostics.Process.
Public Class Process
    ''' <summary>Hands an address (holding "://") to xdg-open, as the desktop opens it; starts anything else as before.</summary>
    Public Shared Function Start(fileName As String) As System.Diagnostics.Process
        If fileName.Contains("://") Then
            Return System.Diagnostics.Process.Start(New ProcessStartInfo("xdg-open", """" & fileName & """") With {.UseShellExecute = False})
        End If
        Return System.Diagnostics.Process.Start(fileName)
    End Function
End Class
