<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in a new temporary current directory holding a copy of the shipped, empty
''' database, as the program finds it when started from that folder.
''' </summary>
Public MustInherit Class BellDatabase
    Implements IDisposable

    Private ReadOnly _previous As String = Environment.CurrentDirectory
    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Protected ReadOnly Bells As New ConManager()

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "dbSBInfo.accdb"), IO.Path.Combine(Folder, "dbSBInfo.accdb"))
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>Saves a bell as FrmAddNewBell does, ticked for the days named.</summary>
    Protected Function AddBell(ByVal time As String, ByVal type As String, ByVal ParamArray days As String()) As Integer
        Dim bell As New property_BellInfo With {.BellTime = time, .BellType = type}
        For Each day As String In days
            CallByName(bell, day, CallType.Let, True)
        Next
        Return Bells.InsertNewBell(bell)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = _previous
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
