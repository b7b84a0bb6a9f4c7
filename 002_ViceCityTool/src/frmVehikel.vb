Imports System.IO.File
Imports System.IO.FileInfo
Imports System.IO.StreamReader

''' <summary>
''' A small form that offers two actions. Clicking the link downloads VCPos.exe over HTTP into a
''' tools folder under the working directory, shows progress on ProgressBar1, and offers to launch
''' it. The first button appends a create_car line to frmMain.RichTextBox2, built from the three
''' text boxes, then closes the form.
''' </summary>
Public Class frmVehikel
    Dim strFolder As String = String.Empty
    Dim strFile As String = String.Empty

    Private Sub DownloadItem()
        Dim buffer(1024) As Byte
        Dim size As Integer
        Dim response As Net.HttpWebResponse

        ' Reset so a repeated download starts the bar from zero.
        ProgressBar1.Value = 0

        If Not My.Computer.FileSystem.DirectoryExists("tools") Then
            My.Computer.FileSystem.CreateDirectory("tools")
        End If


        Try
            Dim request As Net.HttpWebRequest = Net.HttpWebRequest.Create("http://downloads.example/VCT/tools/VCPos.exe")
            response = request.GetResponse
            ' The bar's maximum is the server-reported length, so the summed chunk sizes fill it.
            ProgressBar1.Maximum = response.ContentLength

            Dim FS As New System.IO.FileStream(".\tools\VCPos.exe", IO.FileMode.Create)

            Dim BR As System.IO.BinaryReader = New System.IO.BinaryReader(response.GetResponseStream())
            Dim BW As System.IO.BinaryWriter = New System.IO.BinaryWriter(FS)
            ' Reads at most 1024 bytes per pass; the final Read returns 0, writing nothing and
            ' ending the loop.
            Do
                size = BR.Read(buffer, 0, 1024)
                BW.Write(buffer, 0, size)
                ProgressBar1.Value += size
                ProgressBar1.Update()
            Loop Until size = 0
            BW.Close()
            BR.Close()
            FS.Close()
        Catch ex As Exception
            MessageBox.Show("Fehler: " & vbNewLine & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Exit Sub
        End Try

        If MessageBox.Show("Möchten Sie VCPosition Tool jetzt starten?", "VCPos starten?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            System.Diagnostics.Process.Start(".\tools\VCPos.exe")
        End If
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked
        DownloadItem()
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' For example, txtX "c1", txtVEH "130" and txtCOR "1 2 3" append "00A5: $c1 = create_car
        ' #130 at 1 2 3" plus a carriage return, unvalidated.
        frmMain.RichTextBox2.Text &= "00A5: $" & txtX.Text & " = create_car #" & txtVEH.Text & " at " & txtCOR.Text & vbCr
        Me.Close()
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub

End Class
