Public Class frmWidescreen

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' Appends to the editor text, never replaces it: "An" writes toggle_widescreen 1, "Aus"
        ' writes 0, ending with vbCr only.
        If RadioButton1.Checked = True Then frmMain.RichTextBox2.Text += "02A3: toggle_widescreen 1" & vbCr Else frmMain.RichTextBox2.Text += "02A3: toggle_widescreen 0" & vbCr
        Me.Close()
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub
End Class
