''' <summary>
''' Drives the sound-management window over a dashboard. Each play and delete button must be enabled
''' only while its sound file is in the database folder. Picking the lecture file itself as the new
''' lecture sound must keep its contents.
''' </summary>
Public Class ManageBellTests
    Inherits BellDatabase

    <Fact>
    Public Sub LectureButtonsFollowLecMp3AndDeleteBellRemovesIt()
        IO.File.WriteAllText(IO.Path.Combine(Folder, "Lec.mp3"), "")
        Using dashboard As New FrmDashboard(), form As New FrmManageBell()
            ' Hands the window its dashboard before Show, as the tests always do.
            form.setParentForm(dashboard)
            form.Show()
            ' Only Lec.mp3 exists, so only the two lecture buttons are enabled.
            Assert.Equal({True, True, False, False, False, False}, {form.btnPlayLec.Enabled, form.btnDelLec.Enabled, form.btnPlayBreak.Enabled, form.btnDelBreak.Enabled, form.btnPlayDism.Enabled, form.btnDellDism.Enabled})

            ' Deleting the file must also disable both lecture buttons.
            form.btnDelLec.PerformClick()
            Assert.False(IO.File.Exists(IO.Path.Combine(Folder, "Lec.mp3")))
            Assert.False(form.btnPlayLec.Enabled)
            Assert.False(form.btnDelLec.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingTheLectureBellItselfAsTheNewOneKeepsIt()
        Dim lecture As String = IO.Path.Combine(Folder, "Lec.mp3")
        IO.File.WriteAllText(lecture, "bell")
        ' The Select click blocks in a modal file dialog, so this timer ticks inside that dialog's
        ' message loop and answers it after 500 ms.
        Using dashboard As New FrmDashboard(), form As New FrmManageBell(), answer As New Timer With {.Interval = 500}
            form.setParentForm(dashboard)
            form.Show()
            ' Picks Lec.mp3 in the open file dialog, as the user would.
            AddHandler answer.Tick, Sub()
                                        answer.Stop()
                                        ' The dialog is taken to be the form opened last.
                                        Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                        dialog.ActiveControl.Text = lecture
                                        dialog.AcceptButton.PerformClick()
                                    End Sub
            answer.Start()
            form.btnSelectLec.PerformClick()
            ' The unchanged text shows that copying the file onto itself neither emptied nor
            ' replaced it.
            Assert.Equal("bell", IO.File.ReadAllText(lecture))
        End Using
    End Sub
End Class
