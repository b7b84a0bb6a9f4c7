' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package
' registry serves. It holds only the members the program's forms use; each control is the
' matching Windows Forms control, and its Values read and write the control's own text.

''' <summary>Holds the content values a Krypton control shows.</summary>
Public Class LabelValues
    Private ReadOnly owner As Control

    Friend Sub New(ByVal owner As Control)
        Me.owner = owner
    End Sub

    Public Property ExtraText As String = ""

    Public Property Image As Image

    Public Property Text As String
        Get
            Return owner.Text
        End Get
        Set(ByVal value As String)
            owner.Text = value
        End Set
    End Property
End Class

''' <summary>The images a button shows while it is checked.</summary>
Public Class ButtonImageStates
    Public Property ImageCheckedNormal As Image
    Public Property ImageCheckedPressed As Image
    Public Property ImageCheckedTracking As Image
End Class

Public Class ButtonValues
    Inherits LabelValues

    Friend Sub New(ByVal owner As Control)
        MyBase.New(owner)
    End Sub

    Public ReadOnly Property ImageStates As New ButtonImageStates
End Class

Public Class KryptonForm
    Inherits Form

    ''' <summary>The caption's extra text; kept only, the window caption shows Text.</summary>
    Public Property TextExtra As String
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements System.ComponentModel.ISupportInitialize

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonButton
    Inherits Button
    Implements System.ComponentModel.ISupportInitialize

    Public Sub New()
        Values = New ButtonValues(Me)
    End Sub

    Public Property DirtyPaletteCounter As Integer

    Public ReadOnly Property Values As ButtonValues

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonLabel
    Inherits Label
    Implements System.ComponentModel.ISupportInitialize

    Public Sub New()
        Values = New LabelValues(Me)
    End Sub

    Public Property DirtyPaletteCounter As Integer

    Public ReadOnly Property Values As LabelValues

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonLinkLabel
    Inherits LinkLabel
    Implements System.ComponentModel.ISupportInitialize

    ''' <summary>Raised by a click on the label.</summary>
    Public Shadows Event LinkClicked As EventHandler

    Public Sub New()
        Values = New LabelValues(Me)
    End Sub

    Public Property DirtyPaletteCounter As Integer

    Public ReadOnly Property Values As LabelValues

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent LinkClicked(Me, e)
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
