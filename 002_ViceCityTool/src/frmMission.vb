' Shows the text of info.txt in an editable box, lets the user save it back to the same file, and
' mirrors the inverted mi_show setting in a check box. Load messages follow My.Settings.language.
' Only "Deutsch" and "English" produce a message, so any other value shows nothing and never
' closes the form. A right-click menu from oPopUp offers copy, paste and close.
Imports System.IO

Public Class frmMission

#Region "Variables"
    Private oPopUp As obroRel.PopUp
#End Region

    Private Sub txtInfo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInfo.TextChanged
        ' Clearing all text disables the save button, and any character enables it again.
        If txtInfo.Text = "" Then
            KryptonButton1.Enabled = False
        Else
            KryptonButton1.Enabled = True
        End If
    End Sub

    Private Sub frmMission_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim txt As StreamReader
        oPopUp = New obroRel.PopUpClass
        oPopUp.Init("XXXXXX-XXXXXX-XXXXXX-XXXXXX")
        oPopUp.Style = obroRel.obroRelMenuStyle.popXPStyle
        If My.Computer.FileSystem.FileExists("info.txt") Then
            txt = New StreamReader("info.txt")
            Try
                ' A read error is swallowed. The box then stays as it was, and an empty box is
                ' reported below as a failed load, as is an empty file.
                txtInfo.Text = txt.ReadToEnd
            Catch
            End Try
            txt.Close()
            If txtInfo.Text = "" Then
                If My.Settings.language = "Deutsch" Then
                    MsgBox("Laden fehlgeschlagen.")
                    Me.Close()
                End If
                If My.Settings.language = "English" Then
                    MsgBox("Loading is failed.")
                    Me.Close()
                End If
            Else
                If My.Settings.language = "Deutsch" Then
                    MsgBox("Laden erfolgreich.")
                End If
                If My.Settings.language = "English" Then
                    MsgBox("Loading succesful.")
                End If
            End If
        End If
        ' The check box is the inverse of mi_show, so True leaves it unchecked. Setting Checked
        ' raises CheckedChanged when the value differs, and that handler saves the same value
        ' back.
        If My.Settings.mi_show = True Then
            CheckBox1.Checked = False
        Else
            CheckBox1.Checked = True
        End If
    End Sub

    Private Sub txtInfo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtInfo.MouseUp
        Dim i As Integer
        If e.Button = Windows.Forms.MouseButtons.Right Then
            With oPopUp
                .AddItem("Kopieren", "mnuCopy", , 6401)
                .AddItem("Einfügen", "mnuPaste", , 6415)
                .AddItem("-")
                .AddItem("Schließen", "mnuExit", , 6953)
                i = .Show
                ' Only a positive result is looked up, and the id is mapped back to the key given
                ' in AddItem.
                If i > 0 Then
                    Select Case .get_KeyFromID(i)
                        Case "mnuCopy"
                            If txtInfo.SelectedText <> "" Then
                                My.Computer.Clipboard.SetText(txtInfo.SelectedText)
                            End If
                        Case "mnuPaste"
                            ' Clipboard text is appended to the end, not inserted at the caret.
                            txtInfo.Text &= My.Computer.Clipboard.GetText()
                        Case "mnuExit"
                            Me.Close()
                    End Select
                End If
            End With
        End If
    End Sub

    Private Sub frmMission_Close(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        oPopUp = Nothing
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            My.Settings.mi_show = False
            My.Settings.Save()
        Else
            My.Settings.mi_show = True
            My.Settings.Save()
        End If
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Dim txt As StreamWriter
        ' The relative path resolves against the current working directory, and this writer
        ' overwrites any existing file.
        txt = New StreamWriter("info.txt")
        txt.Write(txtInfo.Text)
        txt.Close()
        ' The file has just been written, so this check normally passes and the form closes after
        ' the message.
        If My.Computer.FileSystem.FileExists("info.txt") Then
            If My.Settings.language = "Deutsch" Then
                MsgBox("Datei ist vorhanden.")
                Me.Close()
            End If
            If My.Settings.language = "English" Then
                MsgBox("File is exists.")
                Me.Close()
            End If
        End If
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Me.Close()
    End Sub
End Class
