' Stand-in for the Krypton toolkit (ComponentFactory.Krypton.Toolkit), which can't be had here:
' plain Windows Forms controls under its names, with only the members that the launcher's designer
' files use. The palette is kept but not painted.

Public Enum PaletteModeManager
    Office2010Silver
End Enum

Public Enum LabelStyle
    NormalControl
    TitleControl
End Enum

Public Class KryptonManager
    Inherits Component

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property GlobalPaletteMode As PaletteModeManager
End Class

Public Class KryptonForm
    Inherits Form
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>The text and image that a Krypton control shows, kept on the control itself.</summary>
Public Class ContentValues
    Private ReadOnly _owner As Control

    Public Sub New(owner As Control)
        _owner = owner
    End Sub

    Public Property Text As String
        Get
            Return _owner.Text
        End Get
        Set(value As String)
            _owner.Text = value
        End Set
    End Property

    Public Property Image As Image
        Get
            Return CObj(_owner).Image
        End Get
        Set(value As Image)
            CObj(_owner).Image = value
        End Set
    End Property
End Class

Public Class KryptonButton
    Inherits Button

    Public ReadOnly Property Values As New ContentValues(Me)
End Class

Public Class KryptonLabel
    Inherits Label

    Private _labelStyle As LabelStyle

    Public Sub New()
        AutoSize = True
        ImageAlign = ContentAlignment.MiddleLeft
        TextAlign = ContentAlignment.MiddleRight
    End Sub

    Public ReadOnly Property Values As New ContentValues(Me)

    ' The image stands left of the text, so the label grows by its width.
    Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
        Dim size As Size = MyBase.GetPreferredSize(proposedSize)
        If Image IsNot Nothing Then size.Width += Image.Width
        Return size
    End Function

    Public Property LabelStyle As LabelStyle
        Get
            Return _labelStyle
        End Get
        Set(value As LabelStyle)
            _labelStyle = value
            If value = LabelStyle.TitleControl Then Font = New Font(Font.FontFamily, 12.0F, FontStyle.Bold)
        End Set
    End Property
End Class

Public Class KryptonTextBox
    Inherits TextBox
End Class

Public Class KryptonBreadCrumbItem
    Public ReadOnly Property Items As New List(Of KryptonBreadCrumbItem)
    Public Property ShortText As String
End Class
