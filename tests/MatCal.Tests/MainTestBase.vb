<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a new folder of its own as the current folder, with a Main created as Sub
''' Main creates it. The Main is disposed at the end, which writes price.config into that folder.
''' </summary>
Public MustInherit Class MainTestBase
    Implements IDisposable

    Protected ReadOnly Folder As String
    Private ReadOnly oldFolder As String
    Protected Main As Main

    Protected Sub New()
        oldFolder = Environment.CurrentDirectory
        Folder = Path.Combine(Path.GetTempPath(), "MatCal.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Main = New Main()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
        Environment.CurrentDirectory = oldFolder
    End Sub
End Class
