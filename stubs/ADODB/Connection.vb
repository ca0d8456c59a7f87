' Stand-in for ADODB.Connection: names the database file that Recordset.Open reads and writes.
Namespace ADODB

    Public Class Connection
        Public Property ConnectionString As String

        ''' <summary>The file named by Data Source; set by Open.</summary>
        Friend Property DataSource As String

        Public Sub Open()
            Dim settings As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            DataSource = CStr(settings("Data Source"))
            If Not IO.File.Exists(DataSource) Then Throw New IO.FileNotFoundException("Database file not found", DataSource)
        End Sub

        Public Sub Close()
            DataSource = Nothing
        End Sub
    End Class

    Public Class ConnectionClass
        Inherits Connection
    End Class

End Namespace
