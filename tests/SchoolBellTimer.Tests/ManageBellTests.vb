Public Class ManageBellTests
    Inherits BellDatabase

    <Fact>
    Public Sub LectureButtonsFollowLecMp3AndDeleteBellRemovesIt()
        IO.File.WriteAllText("Lec.mp3", "")
        Using form As New FrmManageBell()
            form.Show()
            Assert.Equal({True, True, False, False, False, False}, {form.btnPlayLec.Enabled, form.btnDelLec.Enabled, form.btnPlayBreak.Enabled, form.btnDelBreak.Enabled, form.btnPlayDism.Enabled, form.btnDellDism.Enabled})

            form.btnDelLec.PerformClick()
            Assert.False(IO.File.Exists("Lec.mp3"))
            Assert.False(form.btnPlayLec.Enabled)
            Assert.False(form.btnDelLec.Enabled)
        End Using
    End Sub
End Class
