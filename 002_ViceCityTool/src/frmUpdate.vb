''' <summary>
''' Shows the installed version from the settings and, on the first button, reads the version text
''' from the download host and compares it with that setting. The result appears in a message box. A
''' failed request or read goes to the Catch and is shown as an error box instead.
''' </summary>
Public Class frmUpdate
    Private Sub frmUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        KryptonLabel2.Text = My.Settings.version
    End Sub

    ''' <summary>
    ''' version.txt on the download host holds the newest version; any other text than the
    ''' installed version counts as a newer one.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Try
            Dim request As Net.HttpWebRequest = Net.HttpWebRequest.Create("http://downloads.example/VCT/version.txt")
            Dim response As Net.HttpWebResponse = request.GetResponse
            Dim SR As New System.IO.StreamReader(response.GetResponseStream())
            ' Trim removes a trailing line break the file may end with, so a served "1.1" followed
            ' by a newline still equals an installed "1.1".
            Dim strVersion As String = SR.ReadToEnd.Trim
            SR.Close()
            ' The comparison is plain string equality, so an installed "1.1" against a served
            ' "1.1" reports the current version, while an installed "1.0" reports "1.1" as new.
            If strVersion = My.Settings.version Then
                MsgBox("Sie benutzen die aktuelle Version " & strVersion & ".")
            Else
                MsgBox("Die neue Version " & strVersion & " ist verfügbar.")
            End If
        Catch ex As Exception
            MessageBox.Show("Fehler: " & vbNewLine & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub
End Class
