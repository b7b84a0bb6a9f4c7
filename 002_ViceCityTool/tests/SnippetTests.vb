''' <summary>
''' Tests the snippet forms that the main form's list opens. Each form adds its script lines to the
''' scratch box (RichTextBox2) and refuses an empty entry with one message. Snippet clears the box,
''' selects the item, runs the form's steps and returns both the resulting text and the messages
''' shown. Because it always starts from an empty box, each assertion sees exactly the lines one
''' snippet added.
''' </summary>
<Collection("Program")>
Public Class SnippetTests
    ''' <summary>Empties the scratch box, picks the list item and runs the snippet's steps.</summary>
    Private Shared Function Snippet(ByVal item As String, ByVal steps As Action, ByRef script As String) As List(Of String)
        ' A ByRef parameter may not be used inside a lambda, so the text is kept in a local and
        ' copied to script afterwards.
        Dim result As String = Nothing
        Dim messages = Ui.Run(Sub()
                                  Forms.frmMain.RichTextBox2.Clear()
                                  Forms.frmMain.ListBox1.SelectedItem = item
                                  steps()
                                  result = Forms.frmMain.RichTextBox2.Text
                              End Sub)
        script = result
        Return messages
    End Function

    <Fact>
    Public Sub KommentarAppendsCommentLineAndRefusesEmptyText()
        Dim script As String = Nothing
        Dim messages = Snippet("Kommentar", Sub()
                                                ' The first click, with an empty comment, must be
                                                ' refused; only the second adds a line.
                                                Forms.frmKommentar.KryptonButton1.PerformClick()
                                                Forms.frmKommentar.txtComment.Text = "Start"
                                                Forms.frmKommentar.KryptonButton1.PerformClick()
                                            End Sub, script)
        Assert.Equal({"Geben Sie ein Kommentar ein."}, messages)
        ' A comment line starts with two semicolons and a space, so "Start" becomes ";; Start".
        Assert.Equal(";; Start" & vbCr, script)
    End Sub

    <Fact>
    Public Sub SnippetFormsAppendTheirLines()
        Dim script As String = Nothing
        Dim messages = Snippet("Wartebefehl", Sub()
                                                  Forms.frmWartebefehl.KryptonButton1.PerformClick()
                                                  Forms.frmWartebefehl.txtTimeMS.Text = "250"
                                                  Forms.frmWartebefehl.KryptonButton1.PerformClick()
                                              End Sub, script)
        Assert.Equal({"Bitte geben Sie eine Zeit ein!"}, messages)
        ' There are two spaces between "wait" and the time, so "250" becomes "0001: wait  250 ms".
        Assert.Equal("0001: wait  250 ms" & vbCr, script)

        Snippet("Version definieren", Sub()
                                          ' Only the start of the line is checked, so this asserts
                                          ' the prefix that "10" produces, not the whole line.
                                          Forms.frmViceVersion.MaskedTextBox1.Text = "10"
                                          Forms.frmViceVersion.KryptonButton1.PerformClick()
                                      End Sub, script)
        Assert.StartsWith("DEFINE VERSION VICE 1", script)

        Snippet("Widescreen", Sub()
                                  ' The second option turns widescreen off, which writes 0 as the
                                  ' argument.
                                  Forms.frmWidescreen.RadioButton2.Checked = True
                                  Forms.frmWidescreen.KryptonButton1.PerformClick()
                              End Sub, script)
        Assert.Equal("02A3: toggle_widescreen 0" & vbCr, script)

        ' No steps are needed: selecting this item alone adds its fixed line with set coordinates.
        Snippet("Zufälliger Wagen", Sub()
                                    End Sub, script)
        Assert.Equal("03C5: create_random_car_for_carpark  310.2  1234.8  16.2  90.2" & vbCr, script)

        Snippet("Vehikel erstellen", Sub()
                                         Forms.frmVehikel.txtX.Text = "car"
                                         Forms.frmVehikel.txtVEH.Text = "191"
                                         Forms.frmVehikel.txtCOR.Text = "-1000.0 100.0 10.0"
                                         Forms.frmVehikel.KryptonButton1.PerformClick()
                                     End Sub, script)
        ' The variable, model number and coordinates are joined in that order, so "car", "191" and
        ' the text "-1000.0 100.0 10.0" give the asserted line.
        Assert.Equal("00A5: $car = create_car #191 at -1000.0 100.0 10.0" & vbCr, script)
    End Sub

    <Fact>
    Public Sub ModellRequestsAndLoadsTheModelAndRefusesEmptyModel()
        Dim script As String = Nothing
        Dim messages = Snippet("Modell laden", Sub()
                                                   Forms.frmModell.KryptonButton1.PerformClick()
                                                   Forms.frmModell.txtModell.Text = "PCJ600"
                                                   Forms.frmModell.KryptonButton1.PerformClick()
                                               End Sub, script)
        Assert.Equal({"Bitte geben Sie ein Modell ein!"}, messages)
        Assert.Equal("0247: request_model #PCJ600" & vbCr & "038B: load_requested_models" & vbCr, script)
    End Sub

    <Fact>
    Public Sub SprungmarkeAppendsTheLabelAndRefusesEmptyName()
        Dim script As String = Nothing
        Dim messages = Snippet("Sprungmarke", Sub()
                                                  Forms.frmSprungmarke.KryptonButton1.PerformClick()
                                                  Forms.frmSprungmarke.txtName.Text = "MISSION_START"
                                                  Forms.frmSprungmarke.KryptonButton1.PerformClick()
                                              End Sub, script)
        Assert.Equal({"Bitte geben Sie einen Namen für die Sprungmarke ein!"}, messages)
        Assert.Equal(":MISSION_START" & vbCr, script)
    End Sub
End Class
