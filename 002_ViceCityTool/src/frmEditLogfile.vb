''' <summary>
''' Lets the user edit the log file name and switch logging on or off, both stored in My.Settings.
''' Load copies the stored values into the text box and check box. The check box writes the log flag
''' back on every change. The file name is written only by KryptonButton1, and KryptonButton2 closes
''' the form without writing it.
''' </summary>
Public Class frmEditLogfile

    Private Sub frmEditLogfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtLOGName.Text = My.Settings.logfile
        If My.Settings.log = "yes" Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            My.Settings.log = "yes"
        Else
            My.Settings.log = "no"
        End If
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' An empty name is refused with a message and the form stays open. A name made only of
        ' spaces is accepted.
        If txtLOGName.Text = "" Then
            MsgBox("Bitte geben Sie einen Dateinamen für die Logdatei ein!")
        Else
            My.Settings.logfile = txtLOGName.Text
            If My.Settings.logfile = txtLOGName.Text Then
                Me.Close()
            Else
                MsgBox("Es gab Probleme beim speichern der Logdatei!")
                Me.Close()
            End If
        End If
    End Sub
End Class
