' STAND-IN for the ComponentFactory Krypton toolkit, which no package registry serves here.
' Plain Windows Forms controls with only the members that CyreVik's forms use; the palettes and
' styles are kept as values and not drawn. Check boxes, radio buttons and labels size to their
' text by default, as the toolkit's do.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit

    Public Enum PaletteMode
        SparkleBlue
        SparkleOrange
        Office2010Black
    End Enum

    Public Enum PaletteBackStyle
        GridBackgroundList
    End Enum

    Public Enum LabelStyle
        BoldControl
        BoldPanel
    End Enum

    ''' <summary>The text, extra text and image a control shows.</summary>
    Public Class KryptonValues
        Private ReadOnly owner As Control
        Private textValue As String = ""
        Private extraValue As String = ""

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Property Text() As String
            Get
                Return textValue
            End Get
            Set(ByVal value As String)
                textValue = value
                ' Here Text and ExtraText are run together into the control's single Text with no
                ' separator. Krypton instead draws the extra text as a second text of its own.
                owner.Text = textValue & extraValue
            End Set
        End Property

        Public Property ExtraText() As String
            Get
                Return extraValue
            End Get
            Set(ByVal value As String)
                extraValue = value
                owner.Text = textValue & extraValue
            End Set
        End Property

        Public Property Heading() As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Public Property Description() As String
            Get
                Return ExtraText
            End Get
            Set(ByVal value As String)
                ExtraText = value
            End Set
        End Property

        Public Property Image() As Image
            Get
                Return CObj(owner).Image
            End Get
            Set(ByVal value As Image)
                CObj(owner).Image = value
                CObj(owner).ImageAlign = ContentAlignment.MiddleLeft
            End Set
        End Property
    End Class

    Public Class KryptonForm
        Inherits Form
    End Class

    Public Class KryptonButton
        Inherits Button
        Public ReadOnly Property Values() As New KryptonValues(Me)
        Public Property PaletteMode() As PaletteMode
    End Class

    ''' <summary>A button that keeps a Checked state between clicks.</summary>
    Public Class KryptonCheckButton
        Inherits CheckBox
        Public ReadOnly Property Values() As New KryptonValues(Me)
        Public Property PaletteMode() As PaletteMode

        Public Sub New()
            Appearance = Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox
        Public ReadOnly Property Values() As New KryptonValues(Me)

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton
        Public ReadOnly Property Values() As New KryptonValues(Me)

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label
        Public ReadOnly Property Values() As New KryptonValues(Me)
        Public Property LabelStyle() As LabelStyle

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonLinkLabel
        Inherits LinkLabel
        Public ReadOnly Property Values() As New KryptonValues(Me)
        Public Property LabelStyle() As LabelStyle

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonHeader
        Inherits Label
        Public ReadOnly Property Values() As New KryptonValues(Me)
        Public Property PaletteMode() As PaletteMode
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize
        Public Property PanelBackStyle() As PaletteBackStyle

        Public Sub New()
            ' Here the back colour is fixed to SteelBlue and PanelBackStyle is only stored. A
            ' Krypton panel takes its background from the palette and that style instead.
            BackColor = Color.SteelBlue
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A one-pixel line along the edge of a panel.</summary>
    Public Class KryptonBorderEdge
        Inherits Control
        Public Property Orientation() As Orientation

        Public Sub New()
            BackColor = SystemColors.ControlDark
        End Sub
    End Class

End Namespace
