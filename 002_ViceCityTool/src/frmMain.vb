' Main window of a script-editing tool with two text boxes: a staging box (RichTextBox2) that
' list-box commands fill, and a code box (RichTextBox1) that receives the staged text and is saved
' to or loaded from files. On load it checks for a required DLL, then either opens the setup
' assistant or applies saved settings, and prepares the tray pop-up menu. ZipFile and UnzipFile
' wrap GZipStream whole-file. The readme handler uses UnzipFile to extract a PDF that the
' Leave/FormClosing handler deletes again. Most other menu and toolbar handlers only show other
' forms.
Imports System.IO
Imports System.IO.Compression

Public Class frmMain
    Dim oPopUp As obroRel.PopUp

    ''' <summary>
    ''' Compresses sFile into a gzip file and returns False if any exception occurs. It also returns
    ''' True when sFile does not exist, in which case nothing is written.
    ''' </summary>
    Function ZipFile(ByVal sFile As String, Optional ByVal sZipFile As String = "") As Boolean
        Try
            If File.Exists(sFile) Then
                ' With no target given, the name is built from the source: "C:\data\log.txt" gives
                ' directory "C:\data", a "\" is added, then the name without its extension, "log",
                ' and ".gzip", so the result is "C:\data\log.gzip".
                If sZipFile.Length = 0 Then
                    Dim oFI As New FileInfo(sFile)
                    sZipFile = oFI.DirectoryName
                    If Not sZipFile.EndsWith("\") Then sZipFile += "\"
                    sZipFile = sZipFile + oFI.Name.Substring(0, oFI.Name.Length - oFI.Extension.Length) + ".gzip"
                    oFI = Nothing
                End If

                ' The whole source is read into memory with one Read call before the target is
                ' opened, so the buffer is sized to the file length.
                Dim oFileStream As New FileStream(sFile, FileMode.Open, FileAccess.Read)
                Dim pBuffer(oFileStream.Length - 1) As Byte
                With oFileStream
                    .Read(pBuffer, 0, pBuffer.Length)
                    .Close()
                End With

                oFileStream = New FileStream(sZipFile, FileMode.Create)
                ' Closing the GZipStream writes the final gzip block; it must happen before the
                ' underlying FileStream is closed, or the archive is incomplete.
                Dim oGZFile As New GZipStream(oFileStream, CompressionMode.Compress)
                With oGZFile
                    .Write(pBuffer, 0, pBuffer.Length)
                    .Flush()
                    .Close()
                End With
                oFileStream.Close()
            End If
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Decompresses sZipFile into sDestFile, overwriting it. If the archive does not exist, control
    ''' falls off the end, so the function returns its default value, False; any exception also
    ''' gives False.
    ''' </summary>
    Function UnzipFile(ByVal sZipFile As String, ByVal sDestFile As String) As Boolean
        Try
            If File.Exists(sZipFile) Then
                Dim oFileStream As New FileStream(sZipFile, FileMode.Open, FileAccess.Read)
                Dim oGZFile As New GZipStream(oFileStream, CompressionMode.Decompress)
                Dim pBuffer() As Byte
                Dim iReadCount As Integer = 0
                Dim iCount As Integer
                While (True)
                    ' Each pass grows the buffer to iReadCount + 101 slots, so there is always
                    ' room for 100 more bytes at offset iReadCount. For example, after 250 bytes
                    ' the buffer has 351 slots, and the next read fills 250 to 349.
                    ReDim Preserve pBuffer(iReadCount + 100)
                    iCount = oGZFile.Read(pBuffer, iReadCount, 100)
                    ' Read returns 0 only at the end of the decompressed stream, which ends the
                    ' loop.
                    If iCount = 0 Then Exit While
                    iReadCount += iCount
                End While

                ' Trims the spare slots so exactly iReadCount bytes are written; after 250 bytes
                ' the buffer shrinks from 351 to 250 slots. With no data, ReDim to -1 leaves an
                ' empty array.
                ReDim Preserve pBuffer(iReadCount - 1)
                My.Computer.FileSystem.WriteAllBytes(sDestFile, pBuffer, False)
                oFileStream.Close()
                oGZFile.Close()
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    Private Sub EingabeaufforderungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EingabeaufforderungToolStripMenuItem.Click
        frmEingabeaufforderung.Show()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oCheck32 As New Check32.CheckDLL
        ' If the DLL check fails, End stops the application at once, before any settings or forms
        ' are touched.
        If oCheck32.CheckForSystemDLL("obroRel.dll", My.Application.Info.DirectoryPath + "\dlls") = False Then
            End
        End If
        ' Or evaluates all three settings; if any one is empty, the assistant is shown instead of
        ' the normal startup (title, language label, licence form, optional mission form).
        If My.Settings.language = "" Or My.Settings.vc_path = "" Or My.Settings.vc_userfiles = "" Then
            frmAssistent.Show()
        Else
            ToolStrip_language.Text = My.Settings.language
            Me.Text = "ViceCity Tool - [" & My.Settings.vc_path & "]"
            frmLizenz.Show()
            If My.Settings.mi_show = True Then frmMission.Show()
        End If
        ToolStripStatusLabel3.Text = ProductVersion
        ' The pop-up object is created here and used later by the tray icon's right-click handler,
        ' so that handler relies on Load having run.
        oPopUp = New obroRel.PopUp
        oPopUp.Init("YOUR-OBROREL-LICENSE-KEY")
        oPopUp.Style = obroRel.obroRelMenuStyle.popVistaStyle
    End Sub

    Private Sub ÜberUnsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÜberUnsToolStripMenuItem.Click
        MsgBox("Über uns..." & vbCr & _
        vbCr & _
        "Idee:" & vbCr & _
        "Jan Beispiel" & vbCr & _
        vbCr & _
        "Entwicklung:" & vbCr & _
        "Jan Beispiel" & vbCr & _
        "Tom Muster (bis Version 0.30)" & vbCr & _
        vbCr & _
        "Version: " & ProductVersion & vbCr & _
        vbCr & _
    "Copyright (C) 2007 by Jan Beispiel")
    End Sub

    Private Sub MissionScrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MissionScrToolStripMenuItem.Click
        frmMission.Show()
    End Sub

    Private Sub NotifyIcon1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseUp
        Dim menuID As Integer
        Dim menuKey As String

        If e.Button = MouseButtons.Right Then
            With Me.oPopUp
                .AddItem("Schließen", "mnuExit", , 6953)
                ' Show returns the numeric ID of the chosen item; a value of 0 or less means
                ' nothing was chosen. The ID is mapped back to the key given in AddItem to find
                ' which item was picked.
                menuID = .Show
                If menuID > 0 Then
                    menuKey = .get_KeyFromID(menuID)
                    If menuKey = "mnuExit" Then
                        Application.Exit()
                    End If
                End If
            End With
        End If
    End Sub

    Private Sub frmMain_Close(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.oPopUp = Nothing
    End Sub

    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing the tray icon while the form is closing removes it from the notification area
        ' before the form is gone.
        Me.NotifyIcon1.Dispose()
    End Sub

    Private Sub BackUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackUpToolStripMenuItem.Click
        BackUp.Show()
    End Sub

    Private Sub KonfigurationsAssistentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonfigurationsAssistentToolStripMenuItem.Click
        frmAssistent.Show()
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        If MessageBox.Show("Sind Sie sicher, dass Sie das Programm beenden wollen?", "Beenden?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The selected item's text is compared with fixed labels; each match opens its helper
        ' form.
        If ListBox1.SelectedItem = "Kommentar" Then frmKommentar.Show()
        If ListBox1.SelectedItem = "Wartebefehl" Then frmWartebefehl.Show()
        If ListBox1.SelectedItem = "Version definieren" Then frmViceVersion.Show()
        ' This entry opens no form and appends one fixed script line to the staging box.
        If ListBox1.SelectedItem = "Zufälliger Wagen" Then
            Me.RichTextBox2.Text += "03C5: create_random_car_for_carpark  310.2  1234.8  16.2  90.2" & vbCr
        End If
        If ListBox1.SelectedItem = "Widescreen" Then frmWidescreen.Show()
        If ListBox1.SelectedItem = "Vehikel erstellen" Then frmVehikel.Show()
        If ListBox1.SelectedItem = "Modell laden" Then frmModell.Show()
        If ListBox1.SelectedItem = "Sprungmarke" Then frmSprungmarke.Show()
    End Sub

    Private Sub LogfileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogfileToolStripMenuItem.Click
        frmEditLogfile.Show()
    End Sub

    Private Sub LiesmichToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiesmichToolStripMenuItem.Click
        ' Relative paths resolve against the current working directory. The PDF is opened with the
        ' program associated with .pdf, even when extraction failed but an older copy is still on
        ' disk.
        If My.Computer.FileSystem.FileExists("core/Liesmich.gzip") Then
            Dim check As Boolean = UnzipFile("core/Liesmich.gzip", "core/Liesmich.pdf")
            If Not check Then MessageBox.Show("Die Datei konnte nicht entpackt werden.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If My.Computer.FileSystem.FileExists("core/Liesmich.pdf") Then
                System.Diagnostics.Process.Start("core/Liesmich.pdf")
            End If
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        frmEingabeaufforderung.Show()
    End Sub

    ''' <summary>
    ''' Deletes the extracted readme PDF when the form raises Leave or closes.
    ''' </summary>
    Private Sub frmMain_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave, MyBase.FormClosing
        If My.Computer.FileSystem.FileExists("core/Liesmich.pdf") Then
            My.Computer.FileSystem.DeleteFile("core/Liesmich.pdf")
        End If
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        frmUpdate.Show()
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' Moves the staged text to the end of the code box and empties the staging box. A
        ' confirmation appears only for the languages "Deutsch" and "English"; any other setting
        ' shows nothing.
        RichTextBox1.Text += RichTextBox2.Text
        RichTextBox2.Clear()
        If My.Settings.language = "Deutsch" Then
            MsgBox("Erfolgreich kopiert.")
        End If
        If My.Settings.language = "English" Then
            MsgBox("Copy succesfil.")
        End If
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        ' Clears the code box only after the user answers Yes; No is the default button.
        If MessageBox.Show("Sind Sie sicher das Sie den kompletten Inhalt löschen wollen?", "Löschen?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Me.RichTextBox1.Clear()
            If My.Settings.language = "Deutsch" Then
                MsgBox("Erfolgreich gelöscht.")
            End If
            If My.Settings.language = "English" Then
                MsgBox("Deleted succesful.")
            End If
        End If
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        ' An empty code box is refused; otherwise its text is written to the file chosen in the
        ' save dialog, replacing any existing content.
        If RichTextBox1.Text = "" Then
            MsgBox("Die Codebox enthält keinen brauchbaren Code!")
        Else
            If save_code.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim objWriter As New System.IO.StreamWriter(save_code.FileName)
                objWriter.Write(RichTextBox1.Text)
                objWriter.Close()
            End If
        End If
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        If RichTextBox1.Text = "" Then
            If open_code.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim objReader As New System.IO.StreamReader(open_code.FileName)
                Me.RichTextBox1.Text = objReader.ReadToEnd
                objReader.Close()
            End If
        Else
            ' A non-empty code box needs confirmation first. It is cleared before the open dialog
            ' appears, so cancelling that dialog leaves the box empty.
            If MessageBox.Show("Die Codebox ist nicht leer. Der aktuelle Inhalt der Codebox wird gelöscht. Möchten Sie fortfahren?", "Inhalt der Codebox", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                Me.RichTextBox1.Text = ""
                If open_code.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim objReader As New System.IO.StreamReader(open_code.FileName)
                    Me.RichTextBox1.Text = objReader.ReadToEnd
                    objReader.Close()
                End If
            End If
        End If
    End Sub

    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click
        ' Same as clearing the code box, but for the staging box.
        If MessageBox.Show("Sind Sie sicher das Sie den kompletten Inhalt löschen wollen?", "Löschen?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Me.RichTextBox2.Clear()
            If My.Settings.language = "Deutsch" Then
                MsgBox("Erfolgreich gelöscht.")
            End If
            If My.Settings.language = "English" Then
                MsgBox("Deleted succesful.")
            End If
        End If
    End Sub
End Class
