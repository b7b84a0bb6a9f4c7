Imports System
Imports System.IO
Imports System.IO.Compression

Public Class frmAdmin
    ' Komprimiert die übergebene Datei unter dem Pfad der mitgegebenen ZIP-Datei
    Public Function ZipFile(ByVal sFile As String, Optional ByVal sZipFile As String = "") As Boolean
        Try
            Dim fsIn As FileStream
            Dim zipStr As GZipStream
            Dim fsOut As FileStream
            Dim fiIn As FileInfo
            Dim by() As Byte
            If File.Exists(sFile) Then ' Prüfen, ob die Datei überhaupt existiert
                If sZipFile.Length = 0 Then ' Wenn kein Pfad zur ZIP-Datei übergeben worden ist, so wird der Pfad zur ZIP-Datei generiert.
                    fiIn = New FileInfo(sFile)
                    sZipFile = fiIn.DirectoryName
                    ' DirectoryName already ends with a backslash only for a drive root such as
                    ' "C:\".
                    If Not sZipFile.EndsWith("\") Then
                        sZipFile += "\"
                    End If
                    ' Example: "core/Liesmich.pdf" becomes "<full path>\core\Liesmich.gzip".
                    sZipFile += fiIn.Name.Substring(0, fiIn.Name.Length - fiIn.Extension.Length) & ".gzip"
                    fiIn = Nothing ' Das FileInfo-Objekt wird sofort wieder frei gegeben.
                End If
                ' Hier wird die Datei in ein Byte-Array zwischengespeichert.
                fsIn = New FileStream(sFile, FileMode.Open, FileAccess.Read) ' Hier wird die Datei geöffnet
                ' CInt throws on files of 2 GB or more, which returns False; an empty file gives a
                ' zero-length array.
                ReDim by(CInt(fsIn.Length - 1)) ' Als Array verwenden wir ein dynamisches Array, welches hier auf die Grösse der Datei festgelegt wird.
                With fsIn
                    .Read(by, 0, by.Length) ' Die Datei wird in das Array eingelesen.
                    .Close() ' Die Datei wird geschlossen.
                End With

                ' FileMode.Create overwrites an existing file of that name.
                fsOut = New FileStream(sZipFile, FileMode.Create) ' Es wird die ZIP-Datei erstellt.
                zipStr = New GZipStream(fsOut, CompressionMode.Compress) ' Erstellt ein neues GZipStream mit Komprimieren
                With zipStr
                    .Write(by, 0, by.Length) ' Die Daten werden komprimiert in die Datei geschrieben
                    .Flush() ' Der Puffer wird geleert.
                    ' Closing the GZipStream writes its last compressed block and footer into
                    ' fsOut, so it must close before fsOut.
                    .Close() ' Die ZIP-Datei wird geschlossen.
                End With
                fsOut.Close() ' Der FileStream wird geschlossen.
            End If
            Return True ' Die Funktion wird für richtig befunden.
        Catch
            Return False ' Bei einem Fehler wird False zurückgegeben
        End Try
    End Function

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' The relative path resolves against the current working directory.
        If My.Computer.FileSystem.FileExists("core/Liesmich.pdf") Then
            Dim pdfZipped As Boolean = ZipFile("core/Liesmich.pdf", "")
            If Not pdfZipped Then MessageBox.Show("Die Datei konnte nicht komprimiert werden.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
