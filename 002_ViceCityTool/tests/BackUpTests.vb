Imports System.IO.Compression

<Collection("Program")>
Public Class BackUpTests
    <Fact>
    Public Sub BackUpPacksEveryUserFileAndRefusesAMissingFolder()
        ' NewWorkDir also makes the new folder the working directory, so the program's relative
        ' "backup" folder is created inside it.
        Dim work = Ui.NewWorkDir()
        Dim userFiles = Path.Combine(work, "User Files")
        Directory.CreateDirectory(userFiles)
        File.WriteAllText(Path.Combine(userFiles, "gta_vc.set"), "einstellungen")
        File.WriteAllText(Path.Combine(userFiles, "GTAVCsf1.b"), "spielstand")
        Dim shownFolder As String = Nothing
        ' The first backup points at a folder that does not exist, so it must end in the error
        ' message without packing anything.
        Settings.vc_userfiles = Path.Combine(work, "fehlt")
        Dim messages As List(Of String)
        ' The game may have a save open for reading while it is backed up.
        Using File.Open(Path.Combine(userFiles, "GTAVCsf1.b"), FileMode.Open, FileAccess.Read, FileShare.Read)
            ' The steps are: a failed backup, closing the form, repointing the setting, then
            ' reopening the form so its Load shows the new folder before the second backup.
            messages = Ui.Run(Sub()
                                  Forms.frmMain.BackUpToolStripMenuItem.PerformClick()
                                  Forms.BackUp.KryptonButton1.PerformClick()
                                  Forms.BackUp.Close()
                                  Settings.vc_userfiles = userFiles
                                  Forms.frmMain.BackUpToolStripMenuItem.PerformClick()
                                  shownFolder = Forms.BackUp.KryptonLabel2.Text
                                  Forms.BackUp.KryptonButton1.PerformClick()
                              End Sub)
        End Using
        ' Both files in the user folder are packed, including the one held open, so the count
        ' reads 2.
        Assert.Equal({"Der Ordner """ & Path.Combine(work, "fehlt") & """ existiert nicht!", "2 Dateien gesichert."}, messages)
        Assert.Equal(userFiles, shownFolder)
        ' Unpacking the archive must return the original text, which shows the content was really
        ' compressed from the source file.
        Using packed As New GZipStream(File.OpenRead("backup/GTAVCsf1.b.gzip"), CompressionMode.Decompress), reader As New StreamReader(packed)
            Assert.Equal("spielstand", reader.ReadToEnd())
        End Using
        Assert.True(File.Exists("backup/gta_vc.set.gzip"))
    End Sub
End Class
