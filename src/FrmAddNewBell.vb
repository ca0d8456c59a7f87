' Collects a new bell's time, days and type on a form, validates them in a fixed order and stores
' them through ConManager. The save handler stops at the first failed check and shows a warning
' dialog for it: zero time, no day, no type, or a time already stored for a checked day. On a
' valid form it builds a property_BellInfo, inserts it, asks the dashboard passed to setParentForm
' to rebind its bell list, and closes. setParentForm must be called before a valid save, since
' that path uses dboard.
Imports DevComponents.DotNetBar

Public Class FrmAddNewBell
#Region "PRIVATE_VARIABLES "
    ''' <summary>
    ''' Dashboard to refresh after a save; set only through setParentForm.
    ''' </summary>
    Private dboard As FrmDashboard
#End Region
#Region "PRIVATE METHODS "
    ''' <summary>
    ''' Every dialog gets the fixed first argument "School Bell"; title and msg are passed to the
    ''' constructor in a different order from this method's parameters.
    ''' </summary>
    Private Function CreateTaskDialogIngo(ByVal msg As String, _
                                       ByVal icon As eTaskDialogIcon, _
                                       ByVal button As eTaskDialogButton, _
                                       ByVal title As String) As TaskDialogInfo
        Dim tdi As TaskDialogInfo = New TaskDialogInfo("School Bell", icon, title, msg, button)
        Return tdi
    End Function
#End Region
#Region "PUBLIC METHODS"
    Public Sub setParentForm(ByRef dashboard As FrmDashboard)
        dboard = dashboard
    End Sub
#End Region
#Region "EVENTS"
    Private Sub FrmAddNewBell_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        setDaysDefault()
    End Sub
    ''' <summary>
    ''' Every day except Sunday starts checked, both on load and in ClearAll.
    ''' </summary>
    Private Sub setDaysDefault()
        chkMon.Checked = True
        chkTue.Checked = True
        chkWed.Checked = True
        chkThu.Checked = True
        chkFri.Checked = True
        chkSat.Checked = True
    End Sub
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' A time of 00:00:00 counts as no time chosen, so a midnight bell is rejected here.
        If bellTime.SelectedTime.ToString.Equals("00:00:00") Then
            Dim button As eTaskDialogButton = eTaskDialogButton.Ok
            Dim info As TaskDialogInfo = CreateTaskDialogIngo("Please Select Time For Bell", eTaskDialogIcon.Warning, button, "No Value")
            TaskDialog.Show(info)
        ElseIf isDaySelected() = False Then
            Dim button As eTaskDialogButton = eTaskDialogButton.Ok
            Dim info As TaskDialogInfo = CreateTaskDialogIngo("Please Select Days For Bell To Play", eTaskDialogIcon.Warning, button, "No Value")
            TaskDialog.Show(info)
        ElseIf ((rbBreak.Checked = False) And (rbLectureChange.Checked = False) And (rbSchoolDis.Checked = False)) Then
            Dim button As eTaskDialogButton = eTaskDialogButton.Ok
            Dim info As TaskDialogInfo = CreateTaskDialogIngo("Please Select Bell Type", eTaskDialogIcon.Warning, button, "No Value")
            TaskDialog.Show(info)
        ElseIf isDuplicateEntry() = True Then
            Dim button As eTaskDialogButton = eTaskDialogButton.Ok
            Dim info As TaskDialogInfo = CreateTaskDialogIngo("Duplicate Same Time and Day Entry Found", eTaskDialogIcon.Warning, button, "Duplicate Entry Found")
            TaskDialog.Show(info)
        Else
            Dim bellType As String = ""
            Dim bellInfo As property_BellInfo = New property_BellInfo()
            ' Only one branch runs, so if more than one option were checked, Lecture wins over
            ' Break and Break wins over School Dis.
            If rbLectureChange.Checked = True Then
                bellType = "Lecture"
            ElseIf rbBreak.Checked = True Then
                bellType = "Break"
            ElseIf rbSchoolDis.Checked = True Then
                bellType = "School Dis"
            End If
            ' Stored in the same string form the duplicate check compares against, such as
            ' "08:30:00".
            bellInfo.BellTime = bellTime.SelectedTime.ToString
            bellInfo.BellType = bellType
            bellInfo.Mon = chkMon.Checked
            bellInfo.Tue = chkTue.Checked
            bellInfo.Wed = chkWed.Checked
            bellInfo.Thu = chkThu.Checked
            bellInfo.Fri = chkFri.Checked
            bellInfo.Sat = chkSat.Checked
            bellInfo.Sun = chkSun.Checked
            Dim con As ConManager = New ConManager()
            ' The success dialog shows only when the insert returns a count above zero; the
            ' dashboard refresh and the close below run either way.
            If con.InsertNewBell(bellInfo) > 0 Then
                Dim button As eTaskDialogButton = eTaskDialogButton.Ok
                Dim info As TaskDialogInfo = CreateTaskDialogIngo("Record Saved Successfully", eTaskDialogIcon.Success, button, "Record Saved")
                TaskDialog.Show(info)
            End If
            dboard.BindBellInfo()
            Me.Close()
        End If
    End Sub
    Private Function isDaySelected() As Boolean
        Dim daySelected As Boolean = False
        ' Returns True when at least one of the seven day boxes, Sunday included, is checked.
        If ((chkMon.Checked = False) And (chkTue.Checked = False) And (chkWed.Checked = False) And (chkThu.Checked = False) And (chkFri.Checked = False) And (chkSat.Checked = False) And (chkSun.Checked = False)) Then
            daySelected = False
        Else
            daySelected = True
        End If
        Return daySelected
    End Function
    ''' <summary>
    ''' Days are tested Mon to Sun, and only checked days are queried. The method returns at the
    ''' first clash, so later days are skipped: with Mon and Sat checked and a clash only on Sat,
    ''' Mon's query returns False, then Sat's returns True.
    ''' </summary>
    Private Function isDuplicateEntry() As Boolean
        Dim duplicateEntry As Boolean = False
        Dim selectTime As String
        Dim con As ConManager = New ConManager()
        selectTime = bellTime.SelectedTime.ToString
        If (chkMon.Checked = True And (con.isDuplicatBellEntry(selectTime, "Mon") = True)) Then
            duplicateEntry = True
            Return duplicateEntry
        End If
        If (chkTue.Checked = True And (con.isDuplicatBellEntry(selectTime, "Tue") = True)) Then
            duplicateEntry = True
            Return duplicateEntry
        End If
        If (chkWed.Checked = True And (con.isDuplicatBellEntry(selectTime, "Wed") = True)) Then
            duplicateEntry = True
            Return duplicateEntry
        End If
        If (chkThu.Checked = True And (con.isDuplicatBellEntry(selectTime, "Thu") = True)) Then
            duplicateEntry = True
            Return duplicateEntry
        End If
        If (chkFri.Checked = True And (con.isDuplicatBellEntry(selectTime, "Fri") = True)) Then
            duplicateEntry = True
            Return duplicateEntry
        End If
        If (chkSat.Checked = True And (con.isDuplicatBellEntry(selectTime, "Sat") = True)) Then
            duplicateEntry = True
            Return duplicateEntry
        End If
        If (chkSun.Checked = True And (con.isDuplicatBellEntry(selectTime, "Sun") = True)) Then
            duplicateEntry = True
            Return duplicateEntry
        End If
        Return duplicateEntry
    End Function
    ''' <summary>
    ''' Returns the form to its load state: time cleared, days back to Monday through Saturday, no
    ''' bell type chosen.
    ''' </summary>
    Private Sub ClearAll()
        bellTime.ClearText = ""
        setDaysDefault()
        rbBreak.Checked = False
        rbLectureChange.Checked = False
        rbSchoolDis.Checked = False
    End Sub
    ''' <summary>
    ''' Closes without saving and without refreshing the dashboard.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
#End Region

End Class
