' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no package registry here serves.
' Written from this program's own calls: the style and palette values that its designers set are held here,
' and nothing is painted from them.
Namespace ComponentFactory.Krypton.Toolkit

    <Flags()> Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        All = 15
    End Enum

    Public Enum InheritBool
        Inherit
        [True]
        [False]
    End Enum

    Public Enum PaletteRelativeAlign
        Inherit = -1
        Near = 0
        Center = 1
        Far = 2
    End Enum

    Public Enum VisualOrientation
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum ButtonStyle
        Standalone
        Alternate
        LowProfile
        Form
        Gallery
        Custom1
        Custom2
    End Enum

    Public Enum LabelStyle
        NormalControl
        TitlePanel
        AlternatePanel
        ItalicPanel
        ToolTip
    End Enum

    Public Enum InputControlStyle
        Standalone
        Ribbon
    End Enum

    ''' <summary>
    ''' Only the members this program names are declared, with their numbers fixed here. Krypton's
    ''' PaletteColorStyle has many more members.
    ''' </summary>
    Public Enum PaletteColorStyle
        Solid
        Dashed = 3
        Switch25 = 5
    End Enum

    Public Enum PaletteImageStyle
        Inherit
        TileFlipXY = 7
    End Enum

    Public Enum PaletteTextTrim
        Inherit
        EllipsisWord = 5
    End Enum

    Public Enum PaletteBackStyle
        GridBackgroundSheet
    End Enum

    Public Enum PaletteBorderStyle
        GridHeaderColumnList
    End Enum

    Public Enum PaletteButtonStyle
        LowProfile
    End Enum

    Public Enum PaletteModeManager
        ProfessionalSystem
        Custom
    End Enum

    Public Enum TabStyle
        Custom2
    End Enum

    Public Enum TabBorderStyle
        SlantEqualBoth
    End Enum

    Public Class PaletteBack
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle
        Public Property ColorAngle As Single
    End Class

    Public Class PaletteBorder
        Inherits PaletteBack
        Public Property DrawBorders As PaletteDrawBorders = PaletteDrawBorders.All
        Public Property Width As Integer
        Public Property Rounding As Integer
    End Class

    Public Class PaletteContentText
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public Property Font As Font
        Public Property TextH As PaletteRelativeAlign = PaletteRelativeAlign.Inherit
        Public Property TextV As PaletteRelativeAlign = PaletteRelativeAlign.Inherit
        Public Property MultiLine As InheritBool
        Public Property Trim As PaletteTextTrim
        Public Property ImageStyle As PaletteImageStyle
    End Class

    Public Class PaletteContentImage
        Public Property ImageH As PaletteRelativeAlign = PaletteRelativeAlign.Inherit
    End Class

    Public Class PaletteContent
        Public ReadOnly Property ShortText As New PaletteContentText
        Public ReadOnly Property LongText As New PaletteContentText
        Public ReadOnly Property Image As New PaletteContentImage
        Public Property Color1 As Color
        Public Property Font As Font
    End Class

    Public Class PaletteDoubleRedirect
        Public ReadOnly Property Back As New PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
    End Class

    Public Class PaletteTripleRedirect
        Inherits PaletteDoubleRedirect
        Public ReadOnly Property Content As New PaletteContent
    End Class

    ''' <summary>One state of a control or of a palette style: back, border and content, and the parts
    ''' that labels, panels, edges, combo boxes and the navigator set on their state.</summary>
    Public Class PaletteState
        Inherits PaletteTripleRedirect
        Public ReadOnly Property ShortText As PaletteContentText
            Get
                Return Content.ShortText
            End Get
        End Property
        Public ReadOnly Property Image As PaletteContentImage
            Get
                Return Content.Image
            End Get
        End Property
        Public Property Color1 As Color
        Public Property Color2 As Color
        Public ReadOnly Property ComboBox As New PaletteTripleRedirect
        Public ReadOnly Property Item As New PaletteTripleRedirect
        Public ReadOnly Property DropBack As New PaletteBack
        Public ReadOnly Property Panel As New PaletteBack
        Public ReadOnly Property Node As New PaletteTripleRedirect
    End Class

    ''' <summary>The states of one style of a palette.</summary>
    Public Class PaletteStyle
        Public ReadOnly Property StateCommon As New PaletteState
        Public ReadOnly Property StateNormal As New PaletteState
        Public ReadOnly Property StateDisabled As New PaletteState
        Public ReadOnly Property StateTracking As New PaletteState
        Public ReadOnly Property StatePressed As New PaletteState
        Public ReadOnly Property StateCheckedNormal As New PaletteState
        Public ReadOnly Property StateCheckedTracking As New PaletteState
        Public ReadOnly Property StateCheckedPressed As New PaletteState
        Public ReadOnly Property OverrideFocus As New PaletteState
        Public ReadOnly Property OverrideDefault As New PaletteState
    End Class

    Public Class PaletteButtonStyles
        Public ReadOnly Property ButtonCommon As New PaletteStyle
        Public ReadOnly Property ButtonStandalone As New PaletteStyle
        Public ReadOnly Property ButtonAlternate As New PaletteStyle
        Public ReadOnly Property ButtonGallery As New PaletteStyle
        Public ReadOnly Property ButtonCalendarDay As New PaletteStyle
    End Class

    Public Class PaletteLabelStyles
        Public ReadOnly Property LabelCommon As New PaletteStyle
        Public ReadOnly Property LabelToolTip As New PaletteStyle
        Public ReadOnly Property LabelSuperTip As New PaletteStyle
        Public ReadOnly Property LabelTitleControl As New PaletteStyle
    End Class

    Public Class PaletteHeaderStyles
        Public ReadOnly Property HeaderPrimary As New PaletteStyle
        Public ReadOnly Property HeaderForm As New PaletteStyle
        Public ReadOnly Property HeaderCalendar As New PaletteStyle
    End Class

    Public Class PaletteFormStyles
        Public ReadOnly Property FormCommon As New PaletteStyle
    End Class

    Public Class PaletteInputControlStyles
        Public ReadOnly Property InputControlRibbon As New PaletteStyle
    End Class

    Public Class KryptonPaletteButtonSpecBase
        Public Property Style As PaletteButtonStyle
        Public Property ColorMap As Color
    End Class

    Public Class PaletteButtonSpecs
        Public ReadOnly Property DropDown As New KryptonPaletteButtonSpecBase
    End Class

    Public Class KryptonPalette
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property ButtonStyles As New PaletteButtonStyles
        Public ReadOnly Property LabelStyles As New PaletteLabelStyles
        Public ReadOnly Property HeaderStyles As New PaletteHeaderStyles
        Public ReadOnly Property FormStyles As New PaletteFormStyles
        Public ReadOnly Property InputControlStyles As New PaletteInputControlStyles
        Public ReadOnly Property Common As New PaletteStyle
        Public ReadOnly Property CalendarDay As New PaletteStyle
        Public ReadOnly Property ButtonSpecs As New PaletteButtonSpecs
    End Class

    Public Class GlobalStrings
        ''' <summary>
        ''' Today starts as Nothing here, while Krypton's GlobalStrings starts with its own default
        ''' text.
        ''' </summary>
        Public Property Today As String
    End Class

    Public Class KryptonManager
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        ''' <summary>
        ''' Setting a palette here restyles no control, unlike Krypton, where the global palette
        ''' sets the look of every Krypton control that inherits from it.
        ''' </summary>
        Public Property GlobalPalette As KryptonPalette
        Public Property GlobalPaletteMode As PaletteModeManager
        Public ReadOnly Property GlobalStrings As New GlobalStrings
    End Class

End Namespace
