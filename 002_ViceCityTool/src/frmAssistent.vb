''' <summary>
''' Runs a three-step setup wizard that picks a language and two folder paths, then stores them in
''' the application settings. The field Schritt holds the current step. Next and Back move it up or
''' down and swap which panel and header texts are visible. The folder links fill the path text
''' boxes through one shared folder dialog. On reaching the last step the values are saved, the form
''' closes, and the user may be offered a restart of the program.
''' </summary>
Public Class frmAssistent
    ''' <summary>
    ''' Current wizard step, from 1 to 3. Starting at 1 matches the first panel being visible when
    ''' the form opens.
    ''' </summary>
    Dim Schritt As Integer = 1
    Private Sub Next_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Next_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Schritt = Schritt + 1
        ' Only steps 2 and 3 need handling here, because a click from step 1 gives 2 and a click
        ' from step 2 gives 3.
        Select Case Schritt
            Case 2
                Back_Button.Enabled = True
                pnlSTEP1.Hide()
                pnlSTEP2.Show()
                TitlTitel.Text = "Paths - Pfade"
                TitlBeschr.Text = "Select the paths" + vbCrLf + "Bitte wählen Sie die Pfäde aus"
            Case 3
                Back_Button.Enabled = True
                Next_Button.Text = "End - Ende"
                pnlSTEP2.Hide()
                pnlFINISH.Show()
                TitlTitel.Text = "Finish - Fertig"
                TitlBeschr.Text = "You have finished the konfiguration successful" + vbCrLf + "Sie haben die Konfiguration erfolgreich abgeschlossen"
        End Select
        ' Completion is detected by the button caption that Case 3 has just set. So the settings
        ' are saved on the same click that reaches step 3: Schritt goes from 2 to 3, the caption
        ' changes, and this block runs at once.
        If Next_Button.Text = "End - Ende" Then

            My.Settings.language = ComboBox1.Text
            My.Settings.vc_path = TextBox1.Text
            My.Settings.vc_userfiles = TextBox2.Text
            My.Settings.Save()

            Me.Close()

            ' The restart prompt appears only when the saved language is exactly Deutsch or
            ' English, so any other combo text saves without a prompt. Button2 makes No the
            ' default answer.
            If My.Settings.language = "Deutsch" Then
                Dim RestartNow As Boolean

                RestartNow = MessageBox.Show("Sie müssen das Programm neustarten. Jetzt neustarten?", "Neustart", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes
                If RestartNow = True Then
                    ' Application.Exit only asks the message loops to end and then returns, so the
                    ' following lines still run and can launch the new instance.
                    Application.Exit()
                    Dim FileExists As Boolean
                    ' The relative path resolves against the current working directory, which is
                    ' not necessarily the executable's folder.
                    FileExists = My.Computer.FileSystem.FileExists(".\ViceCity Tool.exe")
                    If FileExists = True Then
                        System.Diagnostics.Process.Start(".\ViceCity Tool.exe")
                    Else
                        MsgBox("Programm konnte nicht neu gestartet werden." + vbCr + "Sie müssen es manuell neustarten.")
                    End If

                End If
            End If

            If My.Settings.language = "English" Then
                Dim RestartNow As Boolean

                RestartNow = MessageBox.Show("You must reboot the program. Do yo want to reboot the program now?", "Reboot", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes
                If RestartNow = True Then
                    Application.Exit()
                    Dim FileExists As Boolean
                    FileExists = My.Computer.FileSystem.FileExists(".\ViceCity Tool.exe")
                    If FileExists = True Then
                        System.Diagnostics.Process.Start(".\ViceCity Tool.exe")
                    Else
                        MsgBox("The program can not reboot automatic." + vbCr + "You must reboot the program manually.")
                    End If

                End If
            End If
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Closes without writing anything to the settings.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmAssistent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Back_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back_Button.Click
        ' Mirrors Next. Going back to step 1 shows the language panel again and disables Back.
        ' Going back to step 2 restores the Next caption, so the completion check no longer fires.
        Schritt = Schritt - 1
        Select Case Schritt
            Case 1
                Back_Button.Enabled = False
                pnlSTEP2.Hide()
                pnlSTEP1.Show()
                TitlTitel.Text = "Language - Sprache"
                TitlBeschr.Text = "Please select your desired language" + vbCrLf + "Bitte wählen Sie ihre geünschte Sprache"
            Case 2
                Next_Button.Text = "Next - Weiter"
                pnlFINISH.Hide()
                pnlSTEP2.Show()
                TitlTitel.Text = "Paths - Pfade"
                TitlBeschr.Text = "Select the paths" + vbCrLf + "Bitte wählen Sie die Pfade aus"
        End Select
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The same folder dialog serves both links, and cancelling it leaves the text box
        ' unchanged. TextBox1 is later stored as vc_path.
        If fbd.ShowDialog = DialogResult.OK Then
            TextBox1.Text = fbd.SelectedPath.ToString
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Fills TextBox2, which is saved as vc_userfiles.
        If fbd.ShowDialog = DialogResult.OK Then
            TextBox2.Text = fbd.SelectedPath.ToString
        End If
    End Sub
End Class
