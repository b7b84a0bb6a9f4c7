Imports System.IO

Namespace Check32
    Public Class CheckDLL
        ''' <summary>
        ''' True when sDLL lies in the system folder or in sPath. Otherwise a message names the
        ''' file and the folder, and the result is False.
        ''' </summary>
        Public Function CheckForSystemDLL(ByVal sDLL As String, ByVal sPath As String) As Boolean
            If File.Exists(Environment.SystemDirectory & "\" & sDLL) Or File.Exists(sPath & "\" & sDLL) Then
                Return True
            End If
            MsgBox("Die Datei " & sDLL & " wurde nicht gefunden." & vbCr & "Ordner: " & sPath)
            Return False
        End Function
    End Class
End Namespace
