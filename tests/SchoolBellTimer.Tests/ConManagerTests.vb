''' <summary>
''' Checks ConManager on the shipped database. Inserting a bell must return a positive id, and a
''' duplicate is found only on ticked days. Listing sorts the bells by time, deleting reports
''' whether a row was removed, and a bell plays only when both the time and the day match.
''' </summary>
Public Class ConManagerTests
    Inherits BellDatabase

    <Fact>
    Public Sub InsertedBellGetsAnIdAndCountsAsDuplicateOnlyForTickedDays()
        Dim id As Integer = AddBell("09:05:00", "Lecture", "Mon", "Sun")
        Assert.True(id > 0)
        ' The duplicate check is per day, so the same time on an unticked Tuesday is still free.
        Assert.True(Bells.isDuplicatBellEntry("09:05:00", "Mon"))
        Assert.False(Bells.isDuplicatBellEntry("09:05:00", "Tue"))
    End Sub

    <Fact>
    Public Sub BindBellInfoListsBellsByTimeAndNothingOnAnEmptyTable()
        Using form As New FrmDashboard()
            Bells.BindBellInfo(form.DataGridViewX1)
            ' An empty table must leave the grid with no rows, not raise an error.
            Assert.Equal(0, form.DataGridViewX1.Rows.Count)

            AddBell("14:30:00", "School Dis", "Sun")
            Dim id As Integer = AddBell("08:05:00", "Lecture", "Mon", "Sun")
            Bells.BindBellInfo(form.DataGridViewX1)

            Dim first As DataGridViewRow = form.DataGridViewX1.Rows(0)
            ' The 08:05 bell is listed first although it was added second. Its time shows as 8:5,
            ' with no leading zeros. Cells 4 and 5 are True and False for a bell ticked on Monday
            ' but not on Tuesday.
            Assert.Equal({id.ToString(), 0, "8:5", "Lecture", True, False}, {first.Cells(0).Value, first.Cells(1).Value, first.Cells(2).Value, first.Cells(3).Value, first.Cells(4).Value, first.Cells(5).Value})
            Assert.Equal("14:30", form.DataGridViewX1.Rows(1).Cells(2).Value)
            Assert.Equal(False, form.DataGridViewX1.Rows(1).Cells(4).Value)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteBellInfoRemovesTheBellAndIsFalseForAnUnknownId()
        Dim id As Integer = AddBell("10:00:00", "Break", "Mon", "Sun")
        Assert.True(Bells.DeleteBellInfo(id))
        Assert.False(Bells.isDuplicatBellEntry("10:00:00", "Mon"))
        ' The second delete finds no row with that id, so the result turns False.
        Assert.False(Bells.DeleteBellInfo(id))
    End Sub

    <Fact>
    Public Sub CheckBellsToPlayMatchesTheTimerTimeOnTickedDaysOnly()
        AddBell("09:05:00", "Break", "Mon", "Sun")
        ' The timer passes its time without leading zeros, as 9:5:00, and it still matches the
        ' bell stored as 09:05:00.
        Assert.Equal("Break", Bells.CheckBellsToPlay("9:5:00", "Mon"))
        Assert.Equal("No", Bells.CheckBellsToPlay("9:5:00", "Tue"))
        ' A stray # in the time, or a day text carrying an extra condition, must match nothing and
        ' return No.
        Assert.Equal("No", Bells.CheckBellsToPlay("9:5:00#", "Mon"))
        Assert.Equal("No", Bells.CheckBellsToPlay("9:5:00", "Mon=True or Tue"))
    End Sub
End Class
