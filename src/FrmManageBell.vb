' Keeps three bell sounds (lecture, break and dismissal) as fixed-name MP3 files beside the
' executable, and lets the user replace, delete or preview each one. Replacing copies a chosen MP3
' over the bell's path, and deleting removes it. Both steps first close this form's player and the
' dashboard's player so neither holds the file open. After each change, setButtons re-reads the
' disk, so each Play and Delete button is enabled only while its bell file exists. setParentForm
' must be called before any replace or delete, because closePlayers reaches the dashboard through
' the field it sets.
Imports System.IO, DevComponents.DotNetBar

Public Class FrmManageBell
    ''' <summary>
    ''' Dashboard whose media player may also have a bell file open; set by setParentForm and read
    ''' only by closePlayers.
    ''' </summary>
    Dim dboard As FrmDashboard


    Function bellPath() As String

        ' Uses the executable's folder, so the bell paths stay put wherever the app was started
        ' from. The trailing backslash lets callers append a bare file name, e.g. "C:\Bell" gives
        ' "C:\Bell\Lec.mp3".
        Return IO.Path.GetDirectoryName(GetType(FrmManageBell).Assembly.Location) & "\"
    End Function

    ''' <summary>
    ''' Wraps a DotNetBar task dialog description with "School Bell" as its fixed first argument,
    ''' followed by the caller's icon, title, message and buttons.
    ''' </summary>
    Private Function CreateTaskDialogIngo(ByVal msg As String, ByVal icon As DevComponents.DotNetBar.eTaskDialogIcon, ByVal button As DevComponents.DotNetBar.eTaskDialogButton, ByVal title As String) As DevComponents.DotNetBar.TaskDialogInfo
        Dim tkInfo As DevComponents.DotNetBar.TaskDialogInfo

        tkInfo = New DevComponents.DotNetBar.TaskDialogInfo("School Bell", icon, title, msg, button)
        Return tkInfo
    End Function


    ''' <summary>
    ''' Stores the dashboard reference; without it, closePlayers cannot release the dashboard's
    ''' player.
    ''' </summary>
    Sub setParentForm(ByRef dashboard As FrmDashboard)
        dboard = dashboard
    End Sub

    ''' <summary>
    ''' A media player keeps the last file it played open, so both players let go of it before a
    ''' bell file is deleted.
    ''' </summary>
    Private Sub closePlayers()
        AxWindowsMediaPlayer1.close()
        dboard.AxWindowsMediaPlayer1.close()
    End Sub

    Private Sub FrmManageBell_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        setButtons()
    End Sub

    ''' <summary>
    ''' Select buttons are never disabled here, so a missing bell can always be chosen again; Play
    ''' and Delete follow the file's presence.
    ''' </summary>
    Private Sub setButtons()
        btnPlayLec.Enabled = CheckBell("Lec")
        btnPlayBreak.Enabled = CheckBell("Break")
        btnPlayDism.Enabled = CheckBell("Dism")

        btnDelLec.Enabled = CheckBell("Lec")
        btnDelBreak.Enabled = CheckBell("Break")
        btnDellDism.Enabled = CheckBell("Dism")
    End Sub

    ''' <summary>
    ''' The bell type must match "Lec", "Break" or "Dism" exactly, case included; any other string
    ''' gives False, which disables that button.
    ''' </summary>
    Private Function CheckBell(belltype As String) As Boolean
        Dim result As Boolean = False
        If belltype.Equals("Lec") Then
            result = File.Exists(GetLectureMP3)
        ElseIf belltype.Equals("Break") Then
            result = File.Exists(GetBreakMP3)
        ElseIf belltype.Equals("Dism") Then
            result = File.Exists(GetDismMP3)
        End If

        Return result

    End Function

    Private Sub btnSelectLec_Click(sender As Object, e As EventArgs) Handles btnSelectLec.Click
        Using openMP3Dialog As New OpenFileDialog
            openMP3Dialog.Title = "Select Lecture Bell"
            openMP3Dialog.Filter = "MP3 Files (*.mp3)|*.mp3"
            openMP3Dialog.Multiselect = False
            ' Puts the working directory back after browsing in the dialog.
            openMP3Dialog.RestoreDirectory = True
            ' Cancelling the dialog leaves the current bell and button states untouched.
            If openMP3Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim filesourcePath As String = openMP3Dialog.FileName
                Dim lecDestpath As String = GetLectureMP3()
                ' Nothing to copy when the chosen file is the bell itself.
                If Path.GetFullPath(filesourcePath).Equals(Path.GetFullPath(lecDestpath), StringComparison.OrdinalIgnoreCase) Then Exit Sub
                ' File.Copy without the overwrite flag fails when the target exists, so an old
                ' bell is deleted first, after both players have released it.
                If File.Exists(lecDestpath) Then
                    closePlayers()
                    File.Delete(lecDestpath)
                End If
                ' The copy takes the fixed bell name whatever the source was called, e.g.
                ' "Chime.mp3" is stored as "Lec.mp3".
                File.Copy(filesourcePath, lecDestpath)


                ' Refreshed so the Play and Delete buttons for the lecture bell become usable once
                ' the file exists.
                setButtons()

            End If


        End Using
    End Sub

    Private Sub btnSelectBreak_Click(sender As Object, e As EventArgs) Handles btnSelectBreak.Click
        Using openMP3Dialog As New OpenFileDialog
            openMP3Dialog.Title = "Select Break Bell"
            openMP3Dialog.Filter = "MP3 Files (*.mp3)|*.mp3"
            openMP3Dialog.Multiselect = False
            openMP3Dialog.RestoreDirectory = True
            ' Follows the same steps as the lecture handler, applied to the break bell's path.
            If openMP3Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim filesourcePath As String = openMP3Dialog.FileName
                Dim breakDestpath As String = GetBreakMP3()
                ' Nothing to copy when the chosen file is the bell itself.
                If Path.GetFullPath(filesourcePath).Equals(Path.GetFullPath(breakDestpath), StringComparison.OrdinalIgnoreCase) Then Exit Sub
                If File.Exists(breakDestpath) Then
                    closePlayers()
                    File.Delete(breakDestpath)
                End If
                File.Copy(filesourcePath, breakDestpath)

                setButtons()
            End If


        End Using
    End Sub

    Private Sub btnSelectDism_Click(sender As Object, e As EventArgs) Handles btnSelectDism.Click
        Using openMP3Dialog As New OpenFileDialog
            openMP3Dialog.Title = "Select School Dismisal Bell"
            openMP3Dialog.Filter = "MP3 Files (*.mp3)|*.mp3"
            openMP3Dialog.Multiselect = False
            openMP3Dialog.RestoreDirectory = True
            ' Follows the same steps as the lecture handler, applied to the dismissal bell's path.
            If openMP3Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim filesourcePath As String = openMP3Dialog.FileName
                Dim DismDestpath As String = GetDismMP3()
                ' Nothing to copy when the chosen file is the bell itself.
                If Path.GetFullPath(filesourcePath).Equals(Path.GetFullPath(DismDestpath), StringComparison.OrdinalIgnoreCase) Then Exit Sub
                If File.Exists(DismDestpath) Then
                    closePlayers()
                    File.Delete(DismDestpath)
                End If
                File.Copy(filesourcePath, DismDestpath)

                setButtons()
            End If


        End Using
    End Sub

    ''' <summary>
    ''' Deleting an absent bell does nothing. Otherwise the players are closed first so the delete
    ''' does not hit a file still in use.
    ''' </summary>
    Private Sub btnDelLec_Click(sender As Object, e As EventArgs) Handles btnDelLec.Click
        If File.Exists(GetLectureMP3) Then
            closePlayers()
            File.Delete(GetLectureMP3)
            setButtons()
        End If
    End Sub

    ''' <summary>
    ''' Each bell has exactly one fixed path, so replacing, deleting, checking and playing all agree
    ''' on which file is meant.
    ''' </summary>
    Private Function GetLectureMP3() As String

        Return bellPath() & "Lec.mp3"
    End Function

    Private Function GetBreakMP3() As String

        Return bellPath() & "Break.mp3"
    End Function
    Private Function GetDismMP3() As String

        Return bellPath() & "Dism.mp3"
    End Function
    ''' <summary>
    ''' Same pattern as the lecture delete, for the break bell.
    ''' </summary>
    Private Sub btnDelBreak_Click(sender As Object, e As EventArgs) Handles btnDelBreak.Click
        If File.Exists(GetBreakMP3) Then
            closePlayers()
            File.Delete(GetBreakMP3)
            setButtons()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the lecture delete, for the dismissal bell.
    ''' </summary>
    Private Sub btnDellDism_Click(sender As Object, e As EventArgs) Handles btnDellDism.Click
        If File.Exists(GetDismMP3) Then
            closePlayers()
            File.Delete(GetDismMP3)
            setButtons()
        End If
    End Sub

    ''' <summary>
    ''' Re-checks the file, since it may have vanished after setButtons last ran. Playing uses only
    ''' this form's player, and the next replace or delete closes that player again.
    ''' </summary>
    Private Sub btnPlayLec_Click(sender As Object, e As EventArgs) Handles btnPlayLec.Click
        If File.Exists(GetLectureMP3) Then
            AxWindowsMediaPlayer1.URL = GetLectureMP3()
            AxWindowsMediaPlayer1.Ctlcontrols.play()
        End If
    End Sub

    ''' <summary>
    ''' Previews the break bell in the same way.
    ''' </summary>
    Private Sub btnPlayBreak_Click(sender As Object, e As EventArgs) Handles btnPlayBreak.Click
        If File.Exists(GetBreakMP3) Then
            AxWindowsMediaPlayer1.URL = GetBreakMP3()
            AxWindowsMediaPlayer1.Ctlcontrols.play()
        End If
    End Sub

    ''' <summary>
    ''' Previews the dismissal bell in the same way.
    ''' </summary>
    Private Sub btnPlayDism_Click(sender As Object, e As EventArgs) Handles btnPlayDism.Click
        If File.Exists(GetDismMP3) Then
            AxWindowsMediaPlayer1.URL = GetDismMP3()
            AxWindowsMediaPlayer1.Ctlcontrols.play()
        End If
    End Sub
End Class
