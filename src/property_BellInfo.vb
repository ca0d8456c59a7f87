''' <summary>
''' One bell as FrmAddNewBell fills it and ConManager.InsertNewBell stores it.
''' </summary>
Public Class property_BellInfo
    Public Property BellTime As String
    Public Property BellType As String
    Public Property Mon As Boolean
    Public Property Tue As Boolean
    Public Property Wed As Boolean
    Public Property Thu As Boolean
    Public Property Fri As Boolean
    Public Property Sat As Boolean
    Public Property Sun As Boolean
    Public Property Note As String
End Class
