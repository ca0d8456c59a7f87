' Stand-in for ADODB.Recordset on an Access file. The file named by the connection's Data Source
' holds the tables as a DataSet written with its schema; System.Data does the filtering and the
' ordering, and each Update writes the file again.
Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace ADODB

    Public Class Recordset
        Private Shared ReadOnly SelectSql As New Regex("^\s*Select \* From (\w+)(?: where (.+?))?(?: order by (.+?))?\s*$", RegexOptions.IgnoreCase)
        Private Shared ReadOnly DateLiteral As New Regex("#([^#]*)#")
        ''' <summary>Access keeps a time with no date on this day.</summary>
        Private Shared ReadOnly DayZero As New Date(1899, 12, 30)
        Private Const NoCurrentRecord As String = "Either BOF or EOF is True, or the current record has been deleted."

        Private _path As String
        Private _data As DataSet
        Private _table As DataTable
        Private ReadOnly _rows As New List(Of DataRow)
        Private _position As Integer
        Private _newRow As DataRow

        Public Sub Open(ByVal source As String, ByVal activeConnection As Connection, ByVal cursorType As CursorTypeEnum, ByVal lockType As LockTypeEnum, ByVal options As Integer)
            Dim query As Match = SelectSql.Match(source)
            If Not query.Success Then Throw New NotSupportedException("Unsupported SQL: " & source)
            _path = activeConnection.DataSource
            _data = New DataSet()
            _data.ReadXml(_path, XmlReadMode.ReadSchema)
            _table = _data.Tables(query.Groups(1).Value)
            If _table Is Nothing Then Throw New ArgumentException("No table " & query.Groups(1).Value)
            Dim filter As String = DateLiteral.Replace(query.Groups(2).Value, Function(literal) "#" & ToDate(literal.Groups(1).Value).ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#")
            _rows.AddRange(_table.Select(filter, query.Groups(3).Value))
        End Sub

        Public ReadOnly Property EOF As Boolean
            Get
                Return _position >= _rows.Count
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        Public Sub MoveFirst()
            If _rows.Count = 0 Then Throw New InvalidOperationException(NoCurrentRecord)
            _position = 0
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException(NoCurrentRecord)
            _position += 1
        End Sub

        Public Sub MoveLast()
            MoveFirst()
            _position = _rows.Count - 1
        End Sub

        Public Sub AddNew()
            _newRow = _table.NewRow()
        End Sub

        Public Sub Delete(ByVal affectRecords As AffectEnum)
            CurrentRow().Delete()
        End Sub

        ''' <summary>Adds the row begun by AddNew, then writes the file with every change.</summary>
        Public Sub Update()
            If _newRow IsNot Nothing Then
                ' An AutoNumber is never handed out again, so the file keeps the next one as the seed.
                For Each column As DataColumn In _table.Columns
                    If column.AutoIncrement Then
                        _newRow(column) = column.AutoIncrementSeed
                        column.AutoIncrementSeed += 1
                    End If
                Next
                _table.Rows.Add(_newRow)
                _rows.Add(_newRow)
                _position = _rows.Count - 1
                _newRow = Nothing
            End If
            _data.AcceptChanges()
            _data.WriteXml(_path, XmlWriteMode.WriteSchema)
        End Sub

        ''' <summary>Lets go of the rows read by Open.</summary>
        Public Sub Close()
            _rows.Clear()
            _data = Nothing
            _table = Nothing
        End Sub

        Friend Function CurrentRow() As DataRow
            If _newRow IsNot Nothing Then Return _newRow
            If EOF OrElse _rows(_position).RowState = DataRowState.Deleted OrElse _rows(_position).RowState = DataRowState.Detached Then
                Throw New InvalidOperationException(NoCurrentRecord)
            End If
            Return _rows(_position)
        End Function

        ''' <summary>A date and time as Access reads it from text: a time alone falls on day zero.</summary>
        Friend Shared Function ToDate(ByVal value As Object) As Date
            Dim result As Date = CDate(value)
            If result.Date = Date.MinValue Then Return DayZero.Add(result.TimeOfDay)
            Return result
        End Function
    End Class

    Public Class RecordsetClass
        Inherits Recordset
    End Class

End Namespace
