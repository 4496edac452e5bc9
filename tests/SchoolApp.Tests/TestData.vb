Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Puts the program's databases back to the state their scripts make.</summary>
Friend Module TestData
    Friend ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    Friend Sub Reset()
        For Each file As String In Directory.GetFiles(Folder, "*.sdf")
            IO.File.Delete(file)
        Next
    End Sub
End Module
