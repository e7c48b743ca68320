' Stand-in for the ComponentFactory Krypton Toolkit, which no registry here serves:
' the Krypton controls that src/ uses are the plain Windows Forms controls, and the
' palette and context menu settings are held without drawing anything more.
Namespace ComponentFactory.Krypton.Toolkit

    Public Enum PaletteMode
        Office2007Blue
        Office2010Black
    End Enum

    ' The Values.Text of a KryptonLabel or KryptonButton is the control's own Text.
    Public Class ControlValues
        Private ReadOnly Owner As Control

        Public Sub New(ByVal owner As Control)
            Me.Owner = owner
        End Sub

        Public Property Text As String
            Get
                Return Owner.Text
            End Get
            Set(ByVal value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

    Public Class KryptonRichTextBox
        Inherits RichTextBox
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Property PaletteMode As PaletteMode

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label

        Public Sub New()
            Values = New ControlValues(Me)
        End Sub

        Public ReadOnly Property Values As ControlValues
    End Class

    Public Class KryptonButton
        Inherits Button

        Public Sub New()
            Values = New ControlValues(Me)
        End Sub

        Public ReadOnly Property Values As ControlValues
        Public Property PaletteMode As PaletteMode
    End Class

    Public Class KryptonContextMenuItemBase
        Public Property Text As String
    End Class

    Public Class KryptonContextMenuHeading
        Inherits KryptonContextMenuItemBase

        Public Property ExtraText As String
    End Class

    Public Class KryptonContextMenuCheckButton
        Inherits KryptonContextMenuItemBase
    End Class

    Public Class KryptonContextMenu
        Public ReadOnly Property Items As New List(Of KryptonContextMenuItemBase)
    End Class

End Namespace
