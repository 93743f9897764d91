<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in a new temporary working directory that holds the recorder folder, so that
''' c:\Program Files\MCM2 Recorder\ resolves there under MONO_IOMAP=all; closes every form after.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Private ReadOnly startDirectory As String = Environment.CurrentDirectory
    Private ReadOnly workDirectory As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Protected ReadOnly RecorderFolder As String = Path.Combine(workDirectory, "c:", "Program Files", "MCM2 Recorder")

    Protected Sub New()
        Directory.CreateDirectory(RecorderFolder)
        Environment.CurrentDirectory = workDirectory
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Environment.CurrentDirectory = startDirectory
        Directory.Delete(workDirectory, True)
    End Sub

End Class
