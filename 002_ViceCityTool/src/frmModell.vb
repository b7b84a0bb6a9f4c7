''' <summary>
''' Dialog that adds a model request and a load command to the end of the main form's scratch box
''' (RichTextBox2). An empty model entry is refused with a message and the dialog stays open; the
''' second button closes it without adding anything.
''' </summary>
Public Class frmModell
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        If txtModell.Text = "" Then
            MsgBox("Bitte geben Sie ein Modell ein!")
        Else
            ' The model is requested first and loaded by the second line.
            frmMain.RichTextBox2.Text &= "0247: request_model #" & txtModell.Text & vbCr & "038B: load_requested_models" & vbCr
            Me.Close()
        End If
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub
End Class
