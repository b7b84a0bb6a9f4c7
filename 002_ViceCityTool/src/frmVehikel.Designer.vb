<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehikel
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtX = New System.Windows.Forms.TextBox()
        Me.txtVEH = New System.Windows.Forms.TextBox()
        Me.txtCOR = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.KryptonLinkLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtX
        '
        Me.txtX.Location = New System.Drawing.Point(139, 8)
        Me.txtX.Name = "txtX"
        Me.txtX.Size = New System.Drawing.Size(52, 20)
        Me.txtX.TabIndex = 3
        '
        'txtVEH
        '
        Me.txtVEH.Location = New System.Drawing.Point(139, 34)
        Me.txtVEH.Name = "txtVEH"
        Me.txtVEH.Size = New System.Drawing.Size(100, 20)
        Me.txtVEH.TabIndex = 4
        '
        'txtCOR
        '
        Me.txtCOR.Location = New System.Drawing.Point(139, 60)
        Me.txtCOR.Name = "txtCOR"
        Me.txtCOR.Size = New System.Drawing.Size(100, 20)
        Me.txtCOR.TabIndex = 5
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 117)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 62)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hilfe"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.KryptonLabel2)
        Me.GroupBox2.Controls.Add(Me.KryptonLinkLabel1)
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 185)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(218, 77)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "VCPos"
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.DirtyPaletteCounter = 2
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(6, 19)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(61, 16)
        Me.KryptonLinkLabel1.TabIndex = 13
        Me.KryptonLinkLabel1.Text = "Download"
        Me.KryptonLinkLabel1.Values.ExtraText = ""
        Me.KryptonLinkLabel1.Values.Image = Nothing
        Me.KryptonLinkLabel1.Values.Text = "Download"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(6, 41)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(196, 10)
        Me.ProgressBar1.TabIndex = 1
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel5)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonButton1)
        Me.KryptonPanel1.Controls.Add(Me.GroupBox2)
        Me.KryptonPanel1.Controls.Add(Me.txtCOR)
        Me.KryptonPanel1.Controls.Add(Me.GroupBox1)
        Me.KryptonPanel1.Controls.Add(Me.txtVEH)
        Me.KryptonPanel1.Controls.Add(Me.txtX)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(247, 268)
        Me.KryptonPanel1.TabIndex = 10
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.DirtyPaletteCounter = 3
        Me.KryptonLabel1.Location = New System.Drawing.Point(6, 19)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(215, 41)
        Me.KryptonLabel1.TabIndex = 11
        Me.KryptonLabel1.Text = "Wie ließt man die Koordinaten X,Y und Z" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Vice City aus? A" & _
            "uch hierfür gibt es ein" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kleines Tool das VCPos heißt."
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Wie ließt man die Koordinaten X,Y und Z" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in Vice City aus? A" & _
            "uch hierfür gibt es ein" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kleines Tool das VCPos heißt."
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.DirtyPaletteCounter = 3
        Me.KryptonLabel2.Location = New System.Drawing.Point(6, 57)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(160, 16)
        Me.KryptonLabel2.TabIndex = 12
        Me.KryptonLabel2.Text = "VCPos Copyright by Jan K."
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "VCPos Copyright by Jan K."
        '
        'KryptonButton1
        '
        Me.KryptonButton1.DirtyPaletteCounter = 1
        Me.KryptonButton1.Location = New System.Drawing.Point(12, 86)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton1.TabIndex = 10
        Me.KryptonButton1.Text = "Erstellen"
        Me.KryptonButton1.Values.ExtraText = ""
        Me.KryptonButton1.Values.Image = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton1.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton1.Values.Text = "Erstellen"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.DirtyPaletteCounter = 1
        Me.KryptonButton2.Location = New System.Drawing.Point(149, 86)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton2.TabIndex = 11
        Me.KryptonButton2.Text = "Abbrechen"
        Me.KryptonButton2.Values.ExtraText = ""
        Me.KryptonButton2.Values.Image = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.KryptonButton2.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.KryptonButton2.Values.Text = "Abbrechen"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.DirtyPaletteCounter = 1
        Me.KryptonLabel3.Location = New System.Drawing.Point(12, 12)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(55, 16)
        Me.KryptonLabel3.TabIndex = 12
        Me.KryptonLabel3.Text = "Variable:"
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "Variable:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.DirtyPaletteCounter = 1
        Me.KryptonLabel4.Location = New System.Drawing.Point(12, 38)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(51, 16)
        Me.KryptonLabel4.TabIndex = 13
        Me.KryptonLabel4.Text = "Vehikel:"
        Me.KryptonLabel4.Values.ExtraText = ""
        Me.KryptonLabel4.Values.Image = Nothing
        Me.KryptonLabel4.Values.Text = "Vehikel:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.DirtyPaletteCounter = 1
        Me.KryptonLabel5.Location = New System.Drawing.Point(12, 64)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(119, 16)
        Me.KryptonLabel5.TabIndex = 14
        Me.KryptonLabel5.Text = "Koordinaten (X, Y, Z):"
        Me.KryptonLabel5.Values.ExtraText = ""
        Me.KryptonLabel5.Values.Image = Nothing
        Me.KryptonLabel5.Values.Text = "Koordinaten (X, Y, Z):"
        '
        'frmVehikel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(247, 268)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVehikel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vehikel erstellen"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.KryptonLinkLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonButton2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtX As System.Windows.Forms.TextBox
    Friend WithEvents txtVEH As System.Windows.Forms.TextBox
    Friend WithEvents txtCOR As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
