''' <summary>
''' Drives the setup wizard through its steps inside Ui.Run, then checks that the choices reached
''' the shared Settings fields and that the only message was the restart prompt.
''' </summary>
<Collection("Program")>
Public Class WizardTests
    <Fact>
    Public Sub FinishSavesLanguageAndFoldersAndOffersRestart()
        ' Clears the shared settings first, so the final assertions pass only if the wizard writes
        ' them.
        Settings.language = ""
        Settings.vc_path = ""
        Settings.vc_userfiles = ""
        Dim backShowsStepOne, closed As Boolean
        Dim messages = Ui.Run(Sub()
                                  Dim wizard = Forms.frmAssistent
                                  wizard.Show()
                                  wizard.ComboBox1.SelectedItem = "Deutsch"
                                  wizard.Next_Button.PerformClick()
                                  ' Going back from step two must show step one alone, which the
                                  ' next line records.
                                  wizard.Back_Button.PerformClick()
                                  backShowsStepOne = wizard.pnlSTEP1.Visible And Not wizard.pnlSTEP2.Visible
                                  wizard.Next_Button.PerformClick()
                                  wizard.TextBox1.Text = "/spiele/vc"
                                  wizard.TextBox2.Text = "/spiele/vc/user"
                                  ' The third Next finishes the wizard, which is expected to
                                  ' dispose the form.
                                  wizard.Next_Button.PerformClick()
                                  closed = wizard.IsDisposed
                              End Sub, DialogResult.No)
        Assert.True(backShowsStepOne)
        Assert.True(closed)
        Assert.Equal({"Sie müssen das Programm neustarten. Jetzt neustarten?"}, messages)
        ' The values must be saved even though DialogResult.No was given to Ui.Run.
        Assert.Equal({"Deutsch", "/spiele/vc", "/spiele/vc/user"}, {Settings.language, Settings.vc_path, Settings.vc_userfiles})
    End Sub
End Class
