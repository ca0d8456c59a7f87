' Stand-in for DotNetBar's controls: the Windows Forms controls they extend, keeping the style
' values the designers set.
Namespace DevComponents.DotNetBar

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
        Public Property ImagePosition As eImagePosition
        Public Property Shape As RoundRectangleShapeDescriptor
        Public Property Style As eDotNetBarStyle
        Public Property Symbol As String

        ''' <summary>Mono leaves out a button's text when a line of it does not fit inside the
        ''' border, as at the forms' 23-pixel height, so the text is drawn here as well.</summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    Public Class LabelX
        Inherits Label

        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class PanelEx
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ItemStyle
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

    ''' <summary>A check box; with CheckBoxStyle RadioButton it acts as a radio button among the
    ''' radio-style boxes of its container.</summary>
    Public Class CheckBoxX
        Inherits CheckBox

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property CheckBoxStyle As eCheckBoxStyle
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If CheckBoxStyle <> eCheckBoxStyle.RadioButton OrElse Not Checked Then MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            If Checked AndAlso CheckBoxStyle = eCheckBoxStyle.RadioButton AndAlso Parent IsNot Nothing Then
                For Each other As CheckBoxX In Parent.Controls.OfType(Of CheckBoxX)()
                    If other IsNot Me AndAlso other.CheckBoxStyle = eCheckBoxStyle.RadioButton Then other.Checked = False
                Next
            End If
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    ''' <summary>A container that shows its Text as a caption above its controls.</summary>
    Public Class GroupPanel
        Inherits GroupBox

        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property DrawTitleBox As Boolean
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle

        ''' <summary>The designers place the controls below the caption, so they move down by its
        ''' height.</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            For Each child As Control In Controls
                child.Top += Font.Height
            Next
        End Sub
    End Class

End Namespace
