' Stand-in for DotNetBar's style classes and enumerations: they only keep the values the designers
' set.
Namespace DevComponents.DotNetBar

    ''' <summary>
    ''' Only the members the designers use are declared; DotNetBar's enumerations here hold many
    ''' more.
    ''' </summary>
    Public Enum eStyle
        Office2013
    End Enum

    Public Enum eDotNetBarStyle
        StyleManagerControlled
        Office2007
        Office2013
    End Enum

    Public Enum eButtonColor
        BlueOrb
        OrangeWithBackground
    End Enum

    Public Enum eImagePosition
        Top
    End Enum

    Public Enum eBorderType
        SingleLine
    End Enum

    Public Enum eColorSchemePart
        BarDockedBorder
        ItemText
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Class RoundRectangleShapeDescriptor
        Public Sub New(ByVal cornerSize As Integer)
            Me.CornerSize = cornerSize
        End Sub

        Public ReadOnly Property CornerSize As Integer
    End Class

    ''' <summary>A colour given directly or by a part of the colour scheme.</summary>
    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>The Style of a PanelEx.</summary>
    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ColorEx
        Public Property Border As eBorderType
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property GradientAngle As Integer
    End Class

    ''' <summary>The Style, BackgroundStyle, StyleMouseDown and StyleMouseOver of the controls.</summary>
    Public Class ElementStyle
        ''' <summary>
        ''' These values are kept and never read, whereas DotNetBar draws the control's border,
        ''' colours, corners and text alignment from them.
        ''' </summary>
        Public Property [Class] As String
        Public Property BackColor As Color
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

End Namespace
