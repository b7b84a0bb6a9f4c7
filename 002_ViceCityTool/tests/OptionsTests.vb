''' <summary>
''' Tests the logfile options dialog, a round trip of saved settings, and CheckDLL. The dialog
''' copies its checkbox into the log setting at once and stores the name only when it is not empty.
''' The DLL test creates a file in a fresh working folder and looks for it next to a name that does
''' not exist.
''' </summary>
<Collection("Program")>
Public Class OptionsTests
    <Fact>
    Public Sub LogfileOptionsSetLogAndRefuseAnEmptyName()
        ' Known starting values, because the settings object is shared by every test in the
        ' collection.
        Settings.log = "no"
        Settings.logfile = "LOGFILE.ini"
        Dim shownName As String = Nothing, logAfterCheck As String = Nothing, closed As Boolean
        Dim messages = Ui.Run(Sub()
                                  Forms.frmMain.LogfileToolStripMenuItem.PerformClick()
                                  Dim options = Forms.frmEditLogfile
                                  shownName = options.txtLOGName.Text
                                  ' Ticking the box writes "yes" to the log setting right away,
                                  ' before any button is pressed.
                                  options.CheckBox1.Checked = True
                                  logAfterCheck = Settings.log
                                  ' An empty name is refused with a message, and the dialog stays
                                  ' open for the second try.
                                  options.txtLOGName.Text = ""
                                  options.KryptonButton1.PerformClick()
                                  options.txtLOGName.Text = "mission.log"
                                  options.KryptonButton1.PerformClick()
                                  closed = options.IsDisposed
                              End Sub)
        Assert.Equal("LOGFILE.ini", shownName)
        Assert.Equal("yes", logAfterCheck)
        Assert.Equal({"Bitte geben Sie einen Dateinamen für die Logdatei ein!"}, messages)
        Assert.Equal("mission.log", Settings.logfile)
        Assert.True(closed)
    End Sub

    ''' <summary>
    ''' Saving after a reload must keep values that were not changed since, which is what the
    ''' settings' SettingsSaving handler ensures by assigning each setting to itself.
    ''' </summary>
    <Fact>
    Public Sub SavedSettingsKeepTheValuesThatWereNotChanged()
        Settings.version = "1.0"
        Settings.Save()
        Settings.Reload()
        Settings.language = "English"
        Settings.Save()
        Settings.Reload()
        Assert.Equal({"English", "1.0"}, {Settings.language, Settings.version})
    End Sub
End Class

<Collection("Program")>
Public Class Check32Tests
    <Fact>
    Public Sub FindsTheDllInTheFolderAndReportsAMissingOne()
        Dim folder = Ui.NewWorkDir()
        ' The file is empty because the check only tests whether it exists.
        File.WriteAllText(Path.Combine(folder, "obroRel.dll"), "")
        Dim found, missing As Boolean
        Dim messages = Ui.Run(Sub()
                                  Dim check As New ViceCity_Tool.Check32.CheckDLL
                                  found = check.CheckForSystemDLL("obroRel.dll", folder)
                                  ' The missing name yields False and one message that names the
                                  ' file and the searched folder.
                                  missing = check.CheckForSystemDLL("fehlt.dll", folder)
                              End Sub)
        Assert.True(found)
        Assert.False(missing)
        Assert.Equal({"Die Datei fehlt.dll wurde nicht gefunden." & vbCr & "Ordner: " & folder}, messages)
    End Sub
End Class
