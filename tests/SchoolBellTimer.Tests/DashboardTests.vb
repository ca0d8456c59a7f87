Imports System.Reflection

''' <summary>
''' Drives the dashboard window with real bells in the database. It checks that the grid lists the
''' bells by time, that closing only hides the window to the tray icon, and that a timer tick sets
''' the player to the Break sound of a bell due this minute.
''' </summary>
Public Class DashboardTests
    Inherits BellDatabase

    <Fact>
    Public Sub MainWindowOpensListingTheBellsInTimeOrder()
        AddBell("14:30:00", "School Dis", "Mon", "Sun")
        AddBell("08:05:00", "Lecture", "Mon", "Sun")
        Using form As New FrmDashboard()
            form.Show()
            ' Stopped at once, so its ticks cannot change the form while the assertions run.
            form.Timer2.Stop()
            ' Cell 2 holds the time without leading zeros, and the rows come in time order, not in
            ' insertion order.
            Assert.Equal({"8:5", "14:30"}, form.DataGridViewX1.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells(2).Value))
            Assert.True(form.btnRemove.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowHidesItToTheTray()
        Using form As New FrmDashboard()
            form.Show()
            form.Timer2.Stop()
            form.Close()
            ' Close must only hide the window, leaving the form undisposed and the tray icon
            ' showing.
            Assert.False(form.IsDisposed)
            Assert.False(form.Visible)
            Assert.True(form.NotifyIcon1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TimerTickPlaysTheBreakBellSavedForThisMinuteAndAimsAtTheNextMinute()
        ' A bell for this minute and the next, so the tick matches even when the minute turns.
        Dim thisMinute As Date = Now
        AddBell(thisMinute.ToString("HH:mm:00"), "Break", thisMinute.ToString("ddd"))
        AddBell(thisMinute.AddMinutes(1).ToString("HH:mm:00"), "Break", thisMinute.AddMinutes(1).ToString("ddd"))
        IO.File.WriteAllText(IO.Path.Combine(Folder, "Break.mp3"), "")
        Using form As New FrmDashboard()
            ' OnTick is protected, so it is called through reflection to raise Tick at once rather
            ' than waiting for the interval.
            GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Timer1, {EventArgs.Empty})
            ' The sound's path is the database folder joined with a backslash, not the current
            ' directory set by BellDatabase.
            Assert.Equal(Folder & "\Break.mp3", form.AxWindowsMediaPlayer1.URL)
            ' The next tick is due at the start of the coming minute.
            Assert.InRange(Now.AddMilliseconds(form.Timer1.Interval).Second, 0, 1)
        End Using
    End Sub
End Class
