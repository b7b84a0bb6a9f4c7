Imports System.IO.Compression

<Collection("Program")>
Public Class ReadmeTests
    ''' <summary>
    ''' The readme shipped beside the test binaries, read once, serves as the expected bytes for
    ''' packing and unpacking.
    ''' </summary>
    Private Shared ReadOnly ShippedPdf As Byte() = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "core", "Liesmich.pdf"))

    ''' <summary>
    ''' Decompresses a gzip file fully into memory and returns its bytes.
    ''' </summary>
    Private Shared Function Gunzip(ByVal file As String) As Byte()
        Using source As New GZipStream(System.IO.File.OpenRead(file), CompressionMode.Decompress), target As New MemoryStream
            source.CopyTo(target)
            Return target.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub AdminPanelPacksTheReadme()
        Ui.NewWorkDir()
        ' The archive is deleted first so the test proves that the admin panel writes it anew.
        File.Delete("core/Liesmich.gzip")
        ' Another program may have the readme open for reading; packing only reads it.
        Using File.Open("core/Liesmich.pdf", FileMode.Open, FileAccess.Read, FileShare.Read)
            Ui.Run(Sub()
                       ' The command "open.ACP" typed into the prompt opens the admin panel, whose
                       ' first button packs the readme.
                       Forms.frmEingabeaufforderung.TextBox1.Text = "open.ACP"
                       Forms.frmEingabeaufforderung.Show()
                       Forms.frmEingabeaufforderung.KryptonButton1.PerformClick()
                       Forms.frmAdmin.KryptonButton1.PerformClick()
                       Forms.frmAdmin.Close()
                   End Sub)
        End Using
        Assert.Equal(ShippedPdf, Gunzip("core/Liesmich.gzip"))
    End Sub

    <Fact>
    Public Sub UnzipRestoresTheReadmeAndFailsWithoutTheArchive()
        Ui.NewWorkDir()
        ' The PDF is deleted so that unpacking must recreate it from the archive.
        File.Delete("core/Liesmich.pdf")
        Dim unpacked, missing As Boolean
        ' The archive is held open by another reader, so unpacking must open it for reading with
        ' shared access.
        Using File.Open("core/Liesmich.gzip", FileMode.Open, FileAccess.Read, FileShare.Read)
            Ui.Run(Sub()
                       unpacked = Forms.frmMain.UnzipFile("core/Liesmich.gzip", "core/Liesmich.pdf")
                       ' A missing archive gives False instead of an exception.
                       missing = Forms.frmMain.UnzipFile("core/Fehlt.gzip", "core/Fehlt.pdf")
                   End Sub)
        End Using
        Assert.True(unpacked)
        Assert.Equal(ShippedPdf, File.ReadAllBytes("core/Liesmich.pdf"))
        Assert.False(missing)
    End Sub

    <Fact>
    Public Sub ClosingTheProgramDeletesTheUnpackedReadme()
        StartTests.StartProgram(False)
        Ui.Run(Sub() Forms.frmMain.Close())
        ' Closing the main form must remove the readme unpacked into the working directory.
        Assert.False(File.Exists("core/Liesmich.pdf"))
    End Sub
End Class
