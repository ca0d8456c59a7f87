' Stand-in for ADODB.Connection: names the database file that Recordset.Open reads and writes.
Namespace ADODB

    Public Class Connection
        Public Property ConnectionString As String

        ''' <summary>The file named by Data Source; set by Open.</summary>
        Friend Property DataSource As String

        Public Sub Open()
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair As String() = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then DataSource = pair(1).Trim()
            Next
            If Not IO.File.Exists(DataSource) Then Throw New IO.FileNotFoundException("Database file not found", DataSource)
        End Sub
    End Class

    Public Class ConnectionClass
        Inherits Connection
    End Class

End Namespace
