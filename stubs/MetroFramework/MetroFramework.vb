' Stand-in for the MetroFramework control library, which no registry serves: the members
' that Form1 uses, each control doing its work through the Windows Forms control it inherits.
Namespace MetroFramework

    Public Enum MetroColorStyle
        Blue
    End Enum

    Public Enum MetroThemeStyle
        Light
        Dark
    End Enum

End Namespace

Namespace MetroFramework.Forms

    Public Enum MetroFormShadowType
        AeroShadow
    End Enum

    Public Class MetroForm
        Inherits Form

        Public Property ShadowType As MetroFormShadowType
    End Class

End Namespace

Namespace MetroFramework.Controls

    Public Class MetroLabel
        Inherits Label
    End Class

    Public Class MetroTextBox
        Inherits TextBox

        Public ReadOnly Property CustomButton As New MetroTextButton()
        Public Property UseSelectable As Boolean
        Public Property WaterMarkColor As Color
        Public Property WaterMarkFont As Font

        Public Class MetroTextButton
            Inherits Button

            Public Property UseSelectable As Boolean
            Public Property Style As MetroColorStyle
            Public Property Theme As MetroThemeStyle
        End Class
    End Class

    Public Class MetroComboBox
        Inherits ComboBox

        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroLink
        Inherits LinkLabel

        Public Property UseSelectable As Boolean

        Public Sub New()
            ' Metro controls draw in a font of their own: in the form's 14.25 pt font the text
            ' does not fit the link's size, and Mono's LinkLabel then draws none of it.
            Me.Font = New Font("Segoe UI", 12.0!, FontStyle.Regular, GraphicsUnit.Pixel)
        End Sub
    End Class

    Public Class MetroCheckBox
        Inherits CheckBox

        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroRadioButton
        Inherits RadioButton

        Public Property UseSelectable As Boolean
    End Class

    Public Class MetroTile
        Inherits Button

        Public Property ActiveControl As Control
        Public Property UseSelectable As Boolean

        Public Property TileImage As Image
            Get
                Return Me.Image
            End Get
            Set(value As Image)
                Me.Image = value
            End Set
        End Property
    End Class

    Public Class MetroTrackBar
        Inherits TrackBar

        Public Property Theme As MetroThemeStyle

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
    End Class

    Public Class MetroProgressBar
        Inherits ProgressBar
    End Class

    Public Class MetroDateTime
        Inherits DateTimePicker
    End Class

    Public Class MetroGrid
        Inherits DataGridView

        Public Sub New()
            ' Mono's grid shows at most one row when the add-row is offered while its bound table is filled.
            Me.AllowUserToAddRows = False
        End Sub
    End Class

End Namespace
