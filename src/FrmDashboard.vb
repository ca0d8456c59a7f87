' The form lists the stored bells in a grid, opens child forms for adding bells and managing bell
' sounds, and plays a bell sound when one is due. On load it fills the grid and starts Timer2,
' which waits for second zero and then starts Timer1. Each Timer1 tick builds the current time and
' day, asks ConManager which bell type is due, and plays the matching mp3 from the executable's
' folder if that file exists. Closing or minimizing the form hides it in the tray while the timers
' keep running, and double-clicking the tray icon restores it.
Imports DevComponents.DotNetBar
Imports WMPLib

Public Class FrmDashboard

    ''' <summary>
    ''' Set to the child form most recently opened by the add-bell or manage-sound button;
    ''' CloseSubForms closes that form but does not clear this reference.
    ''' </summary>
    Public CurForm As OfficeForm

#Region "Functions --"

    Public Function bellPath() As String
        ' The executable's folder, so the bell files are found wherever the app was started from.
        Return IO.Path.GetDirectoryName(GetType(FrmDashboard).Assembly.Location) & "\"
    End Function

    ''' <summary>
    ''' Every dialog on this form gets the caption "School Bell"; the other arguments are passed
    ''' into the TaskDialogInfo unchanged.
    ''' </summary>
    Private Function CreateTaskDialogIngo(ByVal msg As String, ByVal icon As eTaskDialogIcon, ByVal button As eTaskDialogButton, ByVal title As String) As TaskDialogInfo

        Dim Info As New TaskDialogInfo("School Bell", icon, title, msg, button)
        Return Info

    End Function

    ''' <summary>
    ''' Closing every MDI child first keeps at most one sub form open. Any exception ends the loop
    ''' silently.
    ''' </summary>
    Private Sub CloseSubForms()
        Try
            ' Loop through all of the form's MDI children.
            Dim ChildForm As Form
            For Each ChildForm In Me.MdiChildren
                ' Close them.
                ChildForm.Close()
                ChildForm.Dispose()
            Next
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Buttons --"

    ''' <summary>
    ''' setParentForm gives the new child a reference back to this dashboard, which it can use to
    ''' refresh the grid.
    ''' </summary>
    Private Sub btnAddNew_Click_1(sender As Object, e As EventArgs) Handles btnAddNew.Click
        CloseSubForms()

        Try

            Dim FrmAddBell As New FrmAddNewBell
            CurForm = FrmAddBell
            FrmAddBell.setParentForm(Me)
            FrmAddBell.Show()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Only a user close is cancelled, so the bell keeps running hidden; other close reasons, such
    ''' as Windows shutting down, still end the app.
    ''' </summary>
    Private Sub FrmDashboard_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
            NotifyIcon1.Visible = True
            NotifyIcon1.BalloonTipTitle = "School Bell Timer"
            NotifyIcon1.BalloonTipText = "Relax and don't worry about Lecture / Break / School Dismisal Bells I will handle it."
            NotifyIcon1.ShowBalloonTip(1000)
        End If
    End Sub
    ''' <summary>
    ''' Rebinding on focus shows changes made in child forms once the user returns here.
    ''' </summary>
    Private Sub FrmDashboard_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        BindBellInfo()
    End Sub

    Private Sub FrmDashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BindBellInfo()
        ' Only Timer2 is started here; Timer1 waits until Timer2 sees second zero.
        Timer2.Start()
    End Sub

    ''' <summary>
    ''' A new ConManager is created on each call, and it fills DataGridViewX1 itself.
    ''' </summary>
    Public Sub BindBellInfo()

        Dim ConMgr As New ConManager()
        With ConMgr
            .BindBellInfo(DataGridViewX1)
        End With

    End Sub

    ''' <summary>
    ''' Column 2 holds the time shown in the confirmation, and column 0 holds the id that is parsed
    ''' as an Integer for DeleteBellInfo. Both are read from CurrentRow. After Yes, the grid is
    ''' rebound whether the delete succeeded or not.
    ''' </summary>
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click

        If DataGridViewX1.SelectedRows.Count > 0 Then
            Dim bellTimeText As String = ""
            bellTimeText = DataGridViewX1.Item(2, DataGridViewX1.CurrentRow.Index).Value.ToString()
            Dim Bt As eTaskDialogButton = eTaskDialogButton.Yes Or eTaskDialogButton.No
            Dim Res As eTaskDialogResult = TaskDialog.Show(CreateTaskDialogIngo("Are you sure want to remove bell : " & bellTimeText, eTaskDialogIcon.AlertError, Bt, "Delete"))

            If Res = eTaskDialogResult.Yes Then
                Dim ConMgr As New ConManager()
                With ConMgr
                    If .DeleteBellInfo(Integer.Parse(DataGridViewX1.Item(0, DataGridViewX1.CurrentRow.Index).Value.ToString())) = True Then
                        Dim bt2 As eTaskDialogButton = eTaskDialogButton.Ok
                        TaskDialog.Show(CreateTaskDialogIngo("Bell Successfully Deleted", eTaskDialogIcon.Information, bt2, "No Value"))
                    End If
                End With
                BindBellInfo()
            End If
        Else
            Dim bt As eTaskDialogButton = eTaskDialogButton.Ok
            TaskDialog.Show(CreateTaskDialogIngo("Please Select Bell To Remove", eTaskDialogIcon.Warning, bt, "No Value Selected"))

        End If

    End Sub

    Private Sub DataGridViewX1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewX1.CellContentClick

    End Sub
    Private Sub DataGridViewX1_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs) Handles DataGridViewX1.RowPrePaint


    End Sub
    ''' <summary>
    ''' Remove stays enabled only while the grid has rows.
    ''' </summary>
    Private Sub DataGridViewX1_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DataGridViewX1.RowsAdded

        If DataGridViewX1.Rows.Count > 0 Then
            btnRemove.Enabled = True
        Else
            btnRemove.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' For example, deleting the last row leaves Rows.Count at 0, which disables Remove.
    ''' </summary>
    Private Sub DataGridViewX1_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles DataGridViewX1.RowsRemoved

        If DataGridViewX1.Rows.Count > 0 Then
            btnRemove.Enabled = True
        Else
            btnRemove.Enabled = False
        End If

    End Sub
    Private Sub btnManageBellSound_Click(sender As Object, e As EventArgs) Handles btnManageBellSound.Click
        CloseSubForms()

        Try

            Dim frmManageBellMp3 As New FrmManageBell
            CurForm = frmManageBellMp3
            frmManageBellMp3.setParentForm(Me)
            frmManageBellMp3.Show()
        Catch ex As Exception

        End Try

    End Sub

#End Region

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
    ''' Example: a tick at 08:30:02 sets the next interval to (60 - 2) * 1000 = 58000 ms, so the
    ''' next tick lands near 08:31:00.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' The next tick is aimed at the start of the coming minute, so the ticks never drift past
        ' a minute boundary.
        Timer1.Interval = (60 - Now.Second) * 1000
        ' Hour and minute are not zero-padded, so 9:05 becomes "9:5:00".
        Dim CurrentTime As String = Now.Hour & ":" & Now.Minute & ":00"
        ' "ddd" gives the abbreviated day name for the current culture, for example "Mon" in
        ' English.
        Dim CurDay As String = Date.Today.ToString("ddd")

        Dim ConMgr As New ConManager

        ' Only the exact strings "Lecture", "Break" and "School Dis" play a sound; any other
        ' result plays nothing this minute.
        Dim BellType As String = ConMgr.CheckBellsToPlay(CurrentTime, CurDay)

        If BellType.Equals("Lecture") Then

            ' If the mp3 is missing, the bell is skipped silently.
            If IO.File.Exists(GetLectureMP3()) Then
                AxWindowsMediaPlayer1.URL = GetLectureMP3()
                AxWindowsMediaPlayer1.Ctlcontrols.play()
            End If

        ElseIf BellType.Equals("Break") Then

            If IO.File.Exists(GetBreakMP3()) Then
                AxWindowsMediaPlayer1.URL = GetBreakMP3()
                AxWindowsMediaPlayer1.Ctlcontrols.play()
            End If

        ElseIf BellType.Equals("School Dis") Then

            If IO.File.Exists(GetDismMP3()) Then
                AxWindowsMediaPlayer1.URL = GetDismMP3()
                AxWindowsMediaPlayer1.Ctlcontrols.play()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Minimizing hides the form in the tray just as closing does.
    ''' </summary>
    Private Sub FrmDashboard_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Hide()
            NotifyIcon1.Visible = True
            NotifyIcon1.BalloonTipTitle = "School Bell Timer"
            NotifyIcon1.BalloonTipText = "Relax and don't worry about Lecture / Break / School Dismisal Bells I will handle it."
            NotifyIcon1.ShowBalloonTip(1000)
        End If
    End Sub

    ''' <summary>
    ''' Restores the window and hides the tray icon until the form is hidden again.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        Me.BringToFront()
        NotifyIcon1.Visible = False
    End Sub

    ''' <summary>
    ''' Polls every second until the clock reaches second 0, then hands over to Timer1, which ticks
    ''' at the start of each minute. Timer2 is then stopped and never restarted here.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If Now.Second = 0 Then
            Timer1.Enabled = True
            Timer1.Start()
            Timer2.Enabled = False
            Timer2.Stop()
            ' This message box appears once, when minute-aligned checking begins.
            MsgBox("TIME START")
        End If
    End Sub

End Class
