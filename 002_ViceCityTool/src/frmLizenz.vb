''' <summary>
''' Shows core/License.html in a browser control. One button closes this form, and the other quits
''' the whole application.
''' </summary>
Public Class frmLizenz
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        System.Windows.Forms.Application.Exit()
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Me.Close()
    End Sub

    Private Sub frmLizenz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The file check uses a path relative to the working directory, but the page loads from
        ' the startup path. If the file is missing, the application exits.
        If My.Computer.FileSystem.FileExists("core/License.html") = True Then
            LicenseBrowser.Navigate(Application.StartupPath & "/core/License.html")
        Else
            System.Windows.Forms.Application.Exit()
        End If
    End Sub

End Class
