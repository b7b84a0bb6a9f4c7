''' <summary>
''' Appends a "0001: wait" line with the entered millisecond text to frmMain.RichTextBox2 and
''' closes. Empty input shows a German prompt and keeps the dialog open. The second button closes
''' without appending.
''' </summary>
Public Class frmWartebefehl

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click

        If txtTimeMS.Text = "" Then
            MsgBox("Bitte geben Sie eine Zeit ein!")
        Else
            frmMain.RichTextBox2.Text &= "0001: wait  " & txtTimeMS.Text & " ms" & vbCr
            Me.Close()
        End If

    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub

End Class
