<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on the shipped, empty database in the program's folder, with another folder as
''' the current directory, as when the program is started from a shortcut.
''' </summary>
Public MustInherit Class BellDatabase
    Implements IDisposable

    Private ReadOnly _previous As String = Environment.CurrentDirectory
    Protected ReadOnly Bells As New ConManager()
    Protected ReadOnly Folder As String = IO.Path.GetDirectoryName(Bells.DataBaseFile())
    Private ReadOnly _shipped As Byte() = IO.File.ReadAllBytes(Bells.DataBaseFile())

    Protected Sub New()
        Environment.CurrentDirectory = IO.Path.GetTempPath()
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
        IO.File.WriteAllBytes(Bells.DataBaseFile(), _shipped)
        For Each sound As String In {"Lec.mp3", "Break.mp3", "Dism.mp3"}
            IO.File.Delete(IO.Path.Combine(Folder, sound))
        Next
    End Sub
End Class
