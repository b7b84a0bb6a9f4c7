''' <summary>
''' Runs the download host's stand-in (stubs/downloads) for the tests and reaches it as the program
''' does: as its HTTP proxy.
''' </summary>
Public Class DownloadHost
    Implements IDisposable

    ''' <summary>
    ''' The download stub lies beside the test binaries, and its files also serve as the expected
    ''' bytes in the download test.
    ''' </summary>
    Public Shared ReadOnly Folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "downloads")
    Private ReadOnly server As Process
    Public ReadOnly Port As Integer

    Public Sub New()
        ' Port argument 0 leaves the choice of a free port to the server, which writes the chosen
        ' port as its first line of output.
        server = Process.Start(New ProcessStartInfo("python3", """" & Path.Combine(Folder, "server.py") & """ 0") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        ' Reading the error stream asynchronously keeps its redirected pipe from filling up and
        ' stalling the server.
        server.BeginErrorReadLine()
        ' ReadLine blocks until the server has printed its port, so no test starts before the host
        ' is reachable.
        Port = CInt(server.StandardOutput.ReadLine())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
    End Sub
End Class

<Collection("Program")>
Public Class DownloadTests
    Implements IClassFixture(Of DownloadHost)

    Public Sub New(ByVal host As DownloadHost)
        ' xUnit builds the test class anew for each test, so every test starts with all web
        ' requests sent through the local stub. This covers the program's fixed download address
        ' too.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", host.Port)
    End Sub

    <Fact>
    Public Sub UpdateReportsTheCurrentAndANewerVersion()
        Dim installed As String = Nothing
        ' The stub serves version 1.1. Installed "1.1" must give the current-version message, and
        ' changing the setting to "1.0" before the second click must give the new-version one.
        Settings.version = "1.1"
        Dim messages = Ui.Run(Sub()
                                  Forms.frmMain.UpdateToolStripMenuItem.PerformClick()
                                  installed = Forms.frmUpdate.KryptonLabel2.Text
                                  Forms.frmUpdate.KryptonButton1.PerformClick()
                                  Settings.version = "1.0"
                                  Forms.frmUpdate.KryptonButton1.PerformClick()
                                  Forms.frmUpdate.Close()
                              End Sub)
        Assert.Equal("1.1", installed)
        Assert.Equal({"Sie benutzen die aktuelle Version 1.1.", "Die neue Version 1.1 ist verfügbar."}, messages)
    End Sub

    <Fact>
    Public Sub DownloadWritesTheServedToolWithTheProgressBarFilled()
        Ui.NewWorkDir()
        Dim value, maximum As Integer
        Dim messages = Ui.Run(Sub()
                                  ' Selecting this list item opens the vehicle form, whose link
                                  ' starts the tool download.
                                  Forms.frmMain.ListBox1.SelectedItem = "Vehikel erstellen"
                                  Ui.Raise(Forms.frmVehikel.KryptonLinkLabel1, "OnClick", EventArgs.Empty)
                                  value = Forms.frmVehikel.ProgressBar1.Value
                                  maximum = Forms.frmVehikel.ProgressBar1.Maximum
                                  Forms.frmVehikel.Close()
                              End Sub, DialogResult.No)
        Assert.Equal({"Möchten Sie VCPosition Tool jetzt starten?"}, messages)
        Assert.Equal(File.ReadAllBytes(Path.Combine(DownloadHost.Folder, "VCT", "tools", "VCPos.exe")), File.ReadAllBytes("tools/VCPos.exe"))
        ' The bar must stand at its maximum once the download has finished.
        Assert.Equal(maximum, value)
    End Sub

    <Fact>
    Public Sub FailedRequestsShowTheError()
        ' Binding to port 0 and stopping right away yields a port that was just free and now has
        ' no listener, so every request through it fails.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim closedPort = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        ' This replaces the proxy that the constructor set, for this test only.
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", closedPort)
        Ui.NewWorkDir()
        Dim messages = Ui.Run(Sub()
                                  Forms.frmVehikel.Show()
                                  Ui.Raise(Forms.frmVehikel.KryptonLinkLabel1, "OnClick", EventArgs.Empty)
                                  Forms.frmVehikel.Close()
                                  Forms.frmUpdate.Show()
                                  Forms.frmUpdate.KryptonButton1.PerformClick()
                                  Forms.frmUpdate.Close()
                              End Sub, DialogResult.No)
        ' A failed download offers no start.
        Assert.Equal(2, messages.Count)
        Assert.StartsWith("Fehler: " & vbNewLine, messages(0))
        Assert.StartsWith("Fehler: " & vbNewLine, messages(1))
        ' A failed download must leave no partial tool file behind.
        Assert.False(File.Exists("tools/VCPos.exe"))
    End Sub
End Class
