' Stand-in for My.Computer.Network.UploadFile(file, address, user, password, showUI, timeout) where
' Mono 6.8 fails it: with showUI True, Mono's progress dialog throws a NullReferenceException and
' nothing is uploaded. Compiled into the program only off Windows (src/Evrevo.vbproj); the
' program's unchanged call reaches this overload, which uploads through the same member without
' the dialog.
Namespace My
    Partial Friend Class MyComputer
        Private ReadOnly m_UploadNetwork As New UploadNetwork

        Public Shadows ReadOnly Property Network As UploadNetwork
            Get
                Return m_UploadNetwork
            End Get
        End Property
    End Class

    Friend Class UploadNetwork
        Inherits Microsoft.VisualBasic.Devices.Network

        Public Overloads Sub UploadFile(sourceFileName As String, address As String, userName As String, password As String, showUI As Boolean, connectionTimeout As Integer)
            MyBase.UploadFile(sourceFileName, address, userName, password, False, connectionTimeout)
        End Sub
    End Class
End Namespace
