''' <summary>
''' Acts as a small command prompt. KryptonButton1 compares the text in TextBox1 exactly, case
''' included, against fixed keywords. It then opens the matching form or changes the mission info
''' setting, and closes itself.
''' </summary>
Public Class frmEingabeaufforderung

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' Each keyword is tested on its own. Unrecognised text triggers nothing and just closes
        ' the window.
        If TextBox1.Text = "Beenden" Then
            Application.Exit()
        End If
        If TextBox1.Text = "BackUp" Then
            BackUp.Show()
        End If
        If TextBox1.Text = "Close" Then
            Me.Close()
        End If
        If TextBox1.Text = "MissionInfo" Then
            frmMission.Show()
        End If
        If TextBox1.Text = "Konfig" Then
            frmAssistent.Show()
        End If
        If TextBox1.Text = "Kommentar" Then
            frmKommentar.Show()
        End If
        If TextBox1.Text = "Wartebefehl" Then
            frmWartebefehl.Show()
        End If
        If TextBox1.Text = "Update" Then
            frmUpdate.Show()
        End If
        If TextBox1.Text = "set.MissInfo.on" Then
            ' These two commands write mi_show to storage at once through My.Settings.Save.
            My.Settings.mi_show = True
            My.Settings.Save()
        End If
        If TextBox1.Text = "set.MissInfo.off" Then
            My.Settings.mi_show = False
            My.Settings.Save()
        End If
        If TextBox1.Text = "open.ACP" Then
            frmAdmin.Show()
        End If
        ' Runs for every input, after any matching form has been shown.
        Me.Close()
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub

End Class
