''' <summary>
''' Appends a line "DEFINE VERSION VICE" plus the masked box's text and a carriage return to
''' frmMain.RichTextBox2, then closes; the second button closes without appending.
''' </summary>
Public Class frmViceVersion

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click

        frmMain.RichTextBox2.Text &= "DEFINE VERSION VICE " & MaskedTextBox1.Text & vbCr
        Me.Close()

    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click

        Me.Close()

    End Sub

End Class
