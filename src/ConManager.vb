' Stores and reads bell schedule rows in the tblBellInfo table of an Access database kept beside
' the program, through ADODB. Each public method builds its connection from GetConnectionString,
' opens its own recordset and closes both before returning, so calls share no state besides the
' fixed list of day columns. Lookups by time and day pass through IsSafeBellFilter before their
' values are joined into the SQL text. When a lookup finds no match, it returns False or "No"
' instead of raising an error.
Imports ADODB

Public Class ConManager

    Private Shared ReadOnly BellDayColumns As String() = {"Mon", "Tue", "Wed", "Thu", "Fri", "Sat", "Sun"}

    Public Function GetConnectionString() As String
        Dim _strPath As String = DataBaseFile()
        ' Uses the ACE OLE DB provider, so that provider must be installed to open the .accdb
        ' file.
        Dim _strConnect As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & _strPath & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        GetConnectionString = _strConnect
    End Function

    Public Function DataBaseFile() As String
        ' Resolved against the program's own folder, wherever it was started from.
        DataBaseFile = IO.Path.GetDirectoryName(GetType(ConManager).Assembly.Location) + "\dbSBInfo.accdb"
    End Function

    ''' <summary>
    ''' Returns True only when bellTime parses as a date without any '#' and dayColumn matches one
    ''' of the seven day names, ignoring case. Callers splice both values straight into the query,
    ''' so this keeps them to a date literal and a known column name.
    ''' </summary>
    Private Shared Function IsSafeBellFilter(ByVal bellTime As String, ByVal dayColumn As String) As Boolean
        If Not IsDate(bellTime) OrElse bellTime.Contains("#") Then Return False
        For Each col As String In BellDayColumns
            If String.Equals(col, dayColumn, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function


#Region "Insert Bell Info Function"
    Public Function InsertNewBell(ByVal bellInfo As property_BellInfo) As Integer
        ' Errors do not propagate. If the ID can't be read, the result stays 0.
        On Error Resume Next
        InsertNewBell = 0
        Dim conn As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        conn.ConnectionString = GetConnectionString()
        conn.Open()
        rs.Open("Select * From tblBellInfo", conn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic, -1)
        With rs
            .AddNew()
            .Fields("BellTime").Value = bellInfo.BellTime
            .Fields("BellType").Value = bellInfo.BellType
            .Fields("Mon").Value = bellInfo.Mon
            .Fields("Tue").Value = bellInfo.Tue
            .Fields("Wed").Value = bellInfo.Wed
            .Fields("Thu").Value = bellInfo.Thu
            .Fields("Fri").Value = bellInfo.Fri
            .Fields("Sat").Value = bellInfo.Sat
            .Fields("Sun").Value = bellInfo.Sun
            .Fields("Note").Value = bellInfo.Note
            .Update()
        End With
        Threading.Thread.Sleep(500)
        ' The ID is read from the record at the end of the recordset after the update, and that
        ' value is the result.
        rs.MoveLast()
        InsertNewBell = CInt(rs.Fields("ID").Value)
        rs.Close()
        conn.Close()
    End Function
#End Region

#Region "Match entry"
    Public Function isDuplicatBellEntry(ByVal bellTime As String, ByVal strDay As String) As Boolean
        isDuplicatBellEntry = False
        Dim conn As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        ' A rejected filter exits with False before any connection is opened.
        If Not IsSafeBellFilter(bellTime, strDay) Then Exit Function
        conn.ConnectionString = GetConnectionString()
        conn.Open()

        rs.Open("Select * From tblBellInfo where BellTime=#" & bellTime & "# and " & strDay & "=True", conn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic, -1)
        Try
            With rs
                ' MoveFirst throws on an empty recordset, so reaching the next line means at least
                ' one bell matches that time and day.
                .MoveFirst()
                isDuplicatBellEntry = True
            End With
        Catch ex As Exception
            isDuplicatBellEntry = False
        End Try
        rs.Close()
        conn.Close()
    End Function
#End Region

#Region "Show bells in table"
    Public Sub BindBellInfo(ByRef grid As DevComponents.DotNetBar.Controls.DataGridViewX)
        grid.Rows.Clear()
        Dim rowIndex As Integer = 0
        Dim strTime As String = ""
        Dim conn As ADODB.Connection = New ADODB.ConnectionClass
        Dim rs As ADODB.Recordset = New ADODB.RecordsetClass
        Dim bellDateTime As DateTime = Nothing
        conn.ConnectionString = GetConnectionString()
        conn.Open()

        rs.Open("Select * From tblBellInfo order by BellTime asc", conn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic, -1)
        If rs.EOF = False Then rs.MoveFirst()
        While rs.EOF = False
            bellDateTime = CDate(rs.Fields("BellTime").Value)
            ' Hour and minute are joined without zero padding, so 07:05 shows as "7:5".
            strTime = bellDateTime.Hour & ":" & bellDateTime.Minute
            ' Grid column order is ID, running row number, time, type, then the Mon to Sun flags,
            ' and it must match the grid's columns.
            grid.Rows.Add(rs.Fields("ID").Value.ToString, rowIndex, strTime, rs.Fields("BellType").Value, rs.Fields("Mon").Value, rs.Fields("Tue").Value, rs.Fields("Wed").Value, rs.Fields("Thu").Value, rs.Fields("Fri").Value, rs.Fields("Sat").Value, rs.Fields("Sun").Value)
            rowIndex = rowIndex + 1
            rs.MoveNext()
        End While
        rs.Close()
        conn.Close()
    End Sub
#End Region

#Region "Delete bell info"
    Public Function DeleteBellInfo(ByRef bellid As Integer) As Boolean
        DeleteBellInfo = False
        Dim conn As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        conn.ConnectionString = GetConnectionString()
        conn.Open()
        ' The loop deletes every row carrying this ID and reports True if at least one was
        ' removed.
        rs.Open("Select * From tblBellInfo where ID=" & bellid, conn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic, -1)
        Try
            ' An empty result makes MoveFirst throw, which is caught and returns False.
            rs.MoveFirst()
            Do While Not rs.EOF
                rs.Delete(AffectEnum.adAffectCurrent)
                rs.Update()
                DeleteBellInfo = True
                rs.MoveNext()
            Loop
        Catch ex As Exception
            DeleteBellInfo = False
        End Try
        rs.Close()
        conn.Close()
    End Function
#End Region

#Region "Check bell to play"
    Public Function CheckBellsToPlay(ByVal belltime As String, ByVal wday As String) As String
        CheckBellsToPlay = "No"
        Dim conn As New ADODB.Connection
        Dim rs As New ADODB.Recordset
        If Not IsSafeBellFilter(belltime, wday) Then Exit Function
        conn.ConnectionString = GetConnectionString()
        conn.Open()
        rs.Open("Select * From tblBellInfo where BellTime=#" & belltime & "# and " & wday & "=True", conn, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic, -1)
        Try
            With rs
                .MoveFirst()
                ' Returns the type of the first matching bell. "No" stays the result when the
                ' filter is rejected or nothing matches.
                CheckBellsToPlay = .Fields("BellType").Value
            End With
        Catch ex As Exception
            CheckBellsToPlay = "No"
        End Try
        rs.Close()
        conn.Close()
    End Function
#End Region

End Class
