' Stand-in for ADODB.Fields and ADODB.Field: the columns of a Recordset's current record.
Namespace ADODB

    Public Class Fields
        Private ReadOnly _recordset As Recordset

        Friend Sub New(ByVal recordset As Recordset)
            _recordset = recordset
        End Sub

        ''' <summary>
        ''' Looks a field up by name only; ADO's Fields.Item also takes a column's ordinal position.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                Return New Field(_recordset, name)
            End Get
        End Property
    End Class

    Public Class Field
        Private ReadOnly _recordset As Recordset
        Private ReadOnly _name As String

        Friend Sub New(ByVal recordset As Recordset, ByVal name As String)
            _recordset = recordset
            _name = name
        End Sub

        ''' <summary>Reading or writing with no current record raises an error, as in ADO.</summary>
        Public Property Value As Object
            Get
                Return _recordset.CurrentRow()(_name)
            End Get
            Set(ByVal value As Object)
                Dim row As DataRow = _recordset.CurrentRow()
                If value Is Nothing Then
                    value = DBNull.Value
                ElseIf row.Table.Columns(_name).DataType Is GetType(Date) Then
                    value = Recordset.ToDate(value)
                End If
                row(_name) = value
            End Set
        End Property
    End Class

End Namespace
