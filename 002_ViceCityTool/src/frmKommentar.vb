''' <summary>
''' Lets the user add a comment line to the main form's second rich text box, or close the dialog
''' without changes.
''' </summary>
Public Class frmKommentar
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        If txtComment.Text = "" Then
            MsgBox("Geben Sie ein Kommentar ein.")
        Else
            ' Each comment becomes its own line prefixed with ";; ", and it ends with a lone
            ' carriage return rather than CR+LF.
            frmMain.RichTextBox2.Text = frmMain.RichTextBox2.Text & ";; " & txtComment.Text & vbCr
            Me.Close()
        End If

    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub
End Class
