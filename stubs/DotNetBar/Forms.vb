' Stand-in for DotNetBar's forms and style manager: plain Windows Forms; the style values are kept,
' the look is not rebuilt.
Namespace DevComponents.DotNetBar

    Public Class OfficeForm
        Inherits Form
    End Class

    Public Class StyleManager
        Inherits ComponentModel.Component

        Public Sub New(ByVal container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerColorTint As Color
        ''' <summary>
        ''' Stored only; unlike DotNetBar, setting these here restyles no form or control.
        ''' </summary>
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro

    Public Class MetroForm
        Inherits OfficeForm
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    Public Class MetroColorGeneratorParameters
        Public Sub New(ByVal canvasColor As Color, ByVal baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub

        Public ReadOnly Property CanvasColor As Color
        Public ReadOnly Property BaseColor As Color
    End Class

End Namespace
