''' <summary>
''' Tests the main form's code box buttons. They cover copying the scratch box (RichTextBox2) onto
''' the end of the code box (RichTextBox1) and deleting the scratch box only after a confirmation.
''' They also check that saving refuses an empty code box. Each test first restarts the program
''' without the mission notepad.
''' </summary>
<Collection("Program")>
Public Class CodeBoxTests
    <Fact>
    Public Sub KopierenAppendsScratchBoxToCodeBoxAndEmptiesIt()
        StartTests.StartProgram(False)
        Dim code As String = Nothing, scratch As String = Nothing
        Dim messages = Ui.Run(Sub()
                                  Forms.frmMain.RichTextBox1.Text = "a" & vbCr
                                  Forms.frmMain.RichTextBox2.Text = "b" & vbCr
                                  Forms.frmMain.KryptonButton1.PerformClick()
                                  code = Forms.frmMain.RichTextBox1.Text
                                  scratch = Forms.frmMain.RichTextBox2.Text
                              End Sub)
        Assert.Equal({"Erfolgreich kopiert."}, messages)
        ' Copying adds the scratch text after the existing code, so "a"+vbCr and "b"+vbCr join in
        ' that order.
        Assert.Equal("a" & vbCr & "b" & vbCr, code)
        Assert.Equal("", scratch)
    End Sub

    <Fact>
    Public Sub DeleteAsksFirstAndSaveRefusesAnEmptyCodeBox()
        StartTests.StartProgram(False)
        Dim kept As String = Nothing, emptied As String = Nothing
        Dim messages = Ui.Run(Sub()
                                  Forms.frmMain.RichTextBox2.Text = "b"
                                  Forms.frmMain.KryptonButton5.PerformClick()
                                  kept = Forms.frmMain.RichTextBox2.Text
                                  Forms.frmMain.KryptonButton5.PerformClick()
                                  emptied = Forms.frmMain.RichTextBox2.Text
                                  ' The code box is emptied so that the save button has no usable
                                  ' code and must refuse.
                                  Forms.frmMain.RichTextBox1.Clear()
                                  Forms.frmMain.KryptonButton3.PerformClick()
                              End Sub, DialogResult.No, DialogResult.Yes)
        Assert.Equal("b", kept)
        Assert.Equal("", emptied)
        Assert.Equal({"Sind Sie sicher das Sie den kompletten Inhalt löschen wollen?",
                      "Sind Sie sicher das Sie den kompletten Inhalt löschen wollen?",
                      "Erfolgreich gelöscht.",
                      "Die Codebox enthält keinen brauchbaren Code!"}, messages)
    End Sub
End Class
