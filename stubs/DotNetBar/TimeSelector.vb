' Stand-in for DotNetBar's TimeSelector: the user picks an hour and a minute.
Namespace DevComponents.Editors.DateTimeAdv

    Public Class TimeSelector
        Inherits UserControl

        Private ReadOnly _hour As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 60}
        Private ReadOnly _minute As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 60, .Left = 70}

        Public Sub New()
            For value As Integer = 0 To 59
                If value < 24 Then _hour.Items.Add(value.ToString("00"))
                _minute.Items.Add(value.ToString("00"))
            Next
            _hour.SelectedIndex = 0
            _minute.SelectedIndex = 0
            Controls.Add(_hour)
            Controls.Add(_minute)
        End Sub

        ''' <summary>The time picked; 00:00:00 until the user picks one.</summary>
        Public ReadOnly Property SelectedTime As TimeSpan
            Get
                Return New TimeSpan(_hour.SelectedIndex, _minute.SelectedIndex, 0)
            End Get
        End Property

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        ''' <summary>
        ''' ClearText and OkButtonVisible are only stored, so this stub shows no Clear or OK button,
        ''' unlike DotNetBar's selector.
        ''' </summary>
        Public Property ClearText As String
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property OkButtonVisible As Boolean
    End Class

End Namespace
