Imports System.IO

Public Class BackUp
    Private Sub BackUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        KryptonLabel2.Text = My.Settings.vc_userfiles
    End Sub

    ''' <summary>
    ''' Packs every file of the user files folder into backup\&lt;file name&gt;.gzip, relative to
    ''' the working directory, and reports how many were packed.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        If Not Directory.Exists(My.Settings.vc_userfiles) Then
            MsgBox("Der Ordner """ & My.Settings.vc_userfiles & """ existiert nicht!")
        Else
            Dim iCount As Integer = 0
            Directory.CreateDirectory("backup")
            For Each sFile As String In Directory.GetFiles(My.Settings.vc_userfiles)
                If frmMain.ZipFile(sFile, "backup\" & Path.GetFileName(sFile) & ".gzip") Then iCount += 1
            Next
            MsgBox(iCount & " Dateien gesichert.")
        End If
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub
End Class
