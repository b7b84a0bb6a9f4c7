''' <summary>
''' Tests the start of the program: the title, language and version shown, the licence and mission
''' notepad at start, and ending the program. StartProgram sets the settings and restarts the main
''' form in a fresh working directory. Every test here and in the other classes calls it first. A
''' second class in this file tests the right-click popup menus of the notepad and the tray icon.
''' </summary>
<Collection("Program")>
Public Class StartTests
    ''' <summary>
    ''' Starts the program anew: fills the settings the way the wizard leaves them and shows the main
    ''' form in a fresh working directory, which holds info.txt when a note is given.
    ''' </summary>
    Friend Shared Function StartProgram(ByVal missionInfo As Boolean, Optional ByVal note As String = Nothing) As List(Of String)
        ' These are the values the setup wizard leaves, so the main form starts without running
        ' it.
        Settings.language = "Deutsch"
        Settings.vc_path = "C:\Spiele\Vice City"
        Settings.vc_userfiles = "C:\Spiele\Vice City\User"
        Settings.mi_show = missionInfo
        ' Closing every form first means the default form instances are created anew when the main
        ' form is shown.
        Ui.CloseAll()
        Ui.NewWorkDir()
        If note IsNot Nothing Then File.WriteAllText("info.txt", note)
        ' The messages from startup are returned so that a test can check what the start itself
        ' reported.
        Return Ui.Run(Sub() Forms.frmMain.Show())
    End Function

    <Fact>
    Public Sub StartWithSettingsShowsPathLanguageVersionAndLicence()
        StartProgram(False)
        Dim title As String = Nothing, language As String = Nothing, version As String = Nothing
        Dim open As String() = Nothing
        Ui.Run(Sub()
                   ' The title holds the game path from vc_path in square brackets.
                   title = Forms.frmMain.Text
                   language = Forms.frmMain.ToolStrip_language.Text
                   version = Forms.frmMain.ToolStripStatusLabel3.Text
                   ' The names of all open forms just after start: the licence must be among them
                   ' and the notepad must not, since mi_show is False.
                   open = Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name).ToArray()
                   ' Accepting the licence closes it, so no extra form is left open afterwards.
                   Forms.frmLizenz.KryptonButton1.PerformClick()
               End Sub)
        Assert.Equal("ViceCity Tool - [C:\Spiele\Vice City]", title)
        Assert.Equal("Deutsch", language)
        Assert.Equal("1.0.0.0", version)
        Assert.Contains("frmLizenz", open)
        Assert.DoesNotContain("frmMission", open)
    End Sub

    <Fact>
    Public Sub AblehnenInTheLicenceEndsTheProgram()
        StartProgram(False)
        Dim left As Integer
        Ui.Run(Sub()
                   ' Declining the licence must close every form, not just the licence.
                   Forms.frmLizenz.KryptonButton2.PerformClick()
                   left = Application.OpenForms.Count
               End Sub)
        Assert.Equal(0, left)
    End Sub

    <Fact>
    Public Sub NotepadOpensAtStartLoadsAndSavesInfoTxt()
        Dim loaded As String = Nothing
        ' With mi_show True the notepad opens at start and loads info.txt, which reports "Laden
        ' erfolgreich.".
        Dim messages = StartProgram(True, "Mission 1")
        messages.AddRange(Ui.Run(Sub()
                                     loaded = Forms.frmMission.txtInfo.Text
                                     Forms.frmMission.txtInfo.Text = "Mission 2"
                                     ' Ticking the box turns mi_show off for later starts, and the
                                     ' button saves the text, which reports "Datei ist
                                     ' vorhanden.".
                                     Forms.frmMission.CheckBox1.Checked = True
                                     Forms.frmMission.KryptonButton1.PerformClick()
                                 End Sub))
        Assert.Equal({"Laden erfolgreich.", "Datei ist vorhanden."}, messages)
        Assert.Equal("Mission 1", loaded)
        Assert.Equal("Mission 2", File.ReadAllText("info.txt"))
        Assert.False(Settings.mi_show)
    End Sub

    <Fact>
    Public Sub BeendenAsksBeforeItEndsAndAboutShowsTheVersion()
        StartProgram(False)
        Dim openAfterNo As Boolean
        Dim messages = Ui.Run(Sub()
                                  Forms.frmMain.ÜberUnsToolStripMenuItem.PerformClick()
                                  Forms.frmMain.BeendenToolStripMenuItem.PerformClick()
                                  openAfterNo = Forms.frmMain.Visible
                              End Sub, DialogResult.No)
        Assert.Contains("Version: 1.0.0.0", messages(0))
        Assert.Equal("Sind Sie sicher, dass Sie das Programm beenden wollen?", messages(1))
        Assert.True(openAfterNo)
    End Sub
End Class

<Collection("Program")>
Public Class PopupMenuTests
    <Fact>
    Public Sub NotepadKopierenCopiesTheSelectionAndTheNextMenuClosesIt()
        StartTests.StartProgram(False)
        Dim clip As String = Nothing
        Dim closed As Boolean
        Dim menus = Ui.Run(Sub()
                               Forms.frmMain.MissionScrToolStripMenuItem.PerformClick()
                               Dim notepad = Forms.frmMission
                               notepad.txtInfo.Text = "Mission 1: Auto holen"
                               ' Selecting the first nine characters marks "Mission 1" as the text
                               ' to copy.
                               notepad.txtInfo.Select(0, 9)
                               Ui.RightClick(notepad.txtInfo)
                               clip = Clipboard.GetText()
                               Ui.RightClick(notepad.txtInfo)
                               closed = notepad.IsDisposed
                           End Sub, "Kopieren", "Schließen")
        Assert.Equal("Mission 1", clip)
        ' Each right-click builds its menu anew: the second shows its own items once.
        Assert.Equal({"Kopieren, Einfügen, -, Schließen", "Kopieren, Einfügen, -, Schließen"}, menus)
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub TraySchliessenEndsTheProgram()
        StartTests.StartProgram(False)
        Dim left As Integer
        Dim icon As NotifyIcon = Nothing
        Ui.Run(Sub()
                   icon = Forms.frmMain.NotifyIcon1
                   ' Choosing "Schließen" in the tray menu must end the program, leaving no form
                   ' open.
                   Ui.RightClick(icon)
                   left = Application.OpenForms.Count
               End Sub, "Schließen")
        Assert.Equal(0, left)
        ' A disposed tray icon lets go of its image; one left to its finalizer still holds it.
        Assert.Null(icon.Icon)
    End Sub
End Class
