''' <summary>
''' Tests the prompt form: its help text must name each command, and each entered command must take
''' effect. The form closes after any input, even an unknown one. Each command is entered through
''' the main menu so that a new prompt instance is created every time.
''' </summary>
<Collection("Program")>
Public Class PromptTests
    <Fact>
    Public Sub HelpListsEveryCommand()
        Dim help As String = Nothing
        ' Reading the default instance creates the form, which already holds the help text in
        ' RichTextBox1.
        Ui.Run(Sub() help = Forms.frmEingabeaufforderung.RichTextBox1.Text)
        For Each keyword In {"Beenden", "BackUp", "Close", "MissionInfo", "Konfig", "Kommentar", "Wartebefehl", "Update", "set.MissInfo.on", "set.MissInfo.off", "open.ACP"}
            ' The trailing space requires each keyword to stand as a word of its own in the help,
            ' followed by its description.
            Assert.Contains(keyword & " ", help)
        Next
    End Sub

    <Fact>
    Public Sub CommandsActAndThePromptClosesAfterAnyInput()
        Dim missionInfoAfterOff, missionInfoAfterOn, commentOpened, closedOnUnknown As Boolean
        Dim messages = Ui.Run(Sub()
                                  ' The helper opens the prompt from the main menu before each
                                  ' input, since the previous prompt has closed itself.
                                  Dim prompt As Func(Of String, ViceCity_Tool.frmEingabeaufforderung) =
                                      Function(text)
                                          Forms.frmMain.EingabeaufforderungToolStripMenuItem.PerformClick()
                                          Forms.frmEingabeaufforderung.TextBox1.Text = text
                                          Dim shown = Forms.frmEingabeaufforderung
                                          shown.KryptonButton1.PerformClick()
                                          Return shown
                                      End Function
                                  prompt("set.MissInfo.off")
                                  missionInfoAfterOff = Settings.mi_show
                                  prompt("set.MissInfo.on")
                                  missionInfoAfterOn = Settings.mi_show
                                  prompt("Kommentar")
                                  commentOpened = Forms.frmKommentar.Visible
                                  Forms.frmKommentar.Close()
                                  ' Lowercase "kommentar" does not match the command "Kommentar",
                                  ' yet the prompt still closes.
                                  closedOnUnknown = prompt("kommentar").IsDisposed
                              End Sub)
        Assert.False(missionInfoAfterOff)
        Assert.True(missionInfoAfterOn)
        Assert.True(commentOpened)
        Assert.True(closedOnUnknown)
        ' No input, including the unknown one, shows a message box.
        Assert.Empty(messages)
    End Sub
End Class
