' Stand-in for DotNetBar's TaskDialog: a modal message box with the info's texts, icon and buttons.
Namespace DevComponents.DotNetBar

    Public Enum eTaskDialogIcon
        AlertError = MessageBoxIcon.Error
        Warning = MessageBoxIcon.Warning
        Information = MessageBoxIcon.Information
        ' A message box has no success icon.
        Success = MessageBoxIcon.Information
    End Enum

    <Flags>
    Public Enum eTaskDialogButton
        Ok = 1
        Yes = 2
        No = 4
    End Enum

    Public Enum eTaskDialogResult
        None = DialogResult.None
        Ok = DialogResult.OK
        Yes = DialogResult.Yes
        No = DialogResult.No
    End Enum

    Public Class TaskDialogInfo
        Public Sub New(ByVal header As String, ByVal icon As eTaskDialogIcon, ByVal title As String, ByVal text As String, ByVal buttons As eTaskDialogButton)
            Me.Header = header
            TaskDialogIcon = icon
            Me.Title = title
            Me.Text = text
            DialogButtons = buttons
        End Sub

        Public ReadOnly Property Header As String
        Public ReadOnly Property TaskDialogIcon As eTaskDialogIcon
        Public ReadOnly Property Title As String
        Public ReadOnly Property Text As String
        Public ReadOnly Property DialogButtons As eTaskDialogButton
    End Class

    Public Class TaskDialog
        ''' <summary>Shows the dialog and returns the button clicked.</summary>
        Public Shared Function Show(ByVal info As TaskDialogInfo) As eTaskDialogResult
            ' Only Yes together with No gives two buttons, and any other set shows a lone OK,
            ' whereas DotNetBar's dialog shows each flagged button.
            Dim buttons As MessageBoxButtons = If(info.DialogButtons = (eTaskDialogButton.Yes Or eTaskDialogButton.No), MessageBoxButtons.YesNo, MessageBoxButtons.OK)
            Return CType(MessageBox.Show(info.Header & vbCrLf & vbCrLf & info.Text, info.Title, buttons, CType(info.TaskDialogIcon, MessageBoxIcon)), eTaskDialogResult)
        End Function
    End Class

End Namespace
