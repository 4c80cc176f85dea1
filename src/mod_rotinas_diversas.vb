''' <summary>
''' Screens a key code for numeric entry. It returns the code for a digit, period, comma, backspace
''' (8) or enter (13) and returns 0 for anything else.
''' </summary>
Module mod_rotinas_diversas
    Public Function SoNumeros(ByVal Keyascii As Short) As Short
        If InStr("1234567890.,", Chr(Keyascii)) = 0 Then
            SoNumeros = 0
        Else
            SoNumeros = Keyascii
        End If
        Select Case Keyascii
            Case 8  'permite backspace
                SoNumeros = Keyascii
            Case 13  'permite enter
                SoNumeros = Keyascii
        End Select

    End Function

End Module
