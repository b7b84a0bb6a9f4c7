''' <summary>
''' Dialog that adds a label line to the end of the main form's scratch box: a colon, the entered
''' name and vbCr, so "MISSION_START" becomes ":MISSION_START". An empty name is refused and the
''' dialog stays open.
''' </summary>
Public Class frmSprungmarke
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        If txtName.Text = "" Then
            MsgBox("Bitte geben Sie einen Namen für die Sprungmarke ein!")
        Else
            frmMain.RichTextBox2.Text &= ":" & txtName.Text & vbCr
            Me.Close()
        End If
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub
End Class
