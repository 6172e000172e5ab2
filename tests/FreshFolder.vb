<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in a fresh current folder, where the program keeps its records under Mono, and
''' with fresh default instances of its windows.
''' </summary>
Public MustInherit Class FreshFolder
    Implements System.IDisposable

    Protected Sub New()
        System.Environment.CurrentDirectory = System.IO.Directory.CreateDirectory(System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.Guid.NewGuid().ToString())).FullName
    End Sub

    ''' <summary>Starts the program's main window as the program does, in place of the last start's.</summary>
    Protected Function Start() As Form1
        My.MyProject.Forms.Form1 = Nothing
        My.MyProject.Forms.Form1.Show()
        Return My.MyProject.Forms.Form1
    End Function

    Protected Shared Function Course(ByVal main As Form1) As System.Windows.Forms.Button()
        Return New System.Windows.Forms.Button() {main.Button3, main.Button4, main.Button5, main.Button6, main.Button7, main.Button8, main.Button9}
    End Function

    Public Sub Dispose() Implements System.IDisposable.Dispose
        My.MyProject.Forms.frmOrder = Nothing
        My.MyProject.Forms.Form1 = Nothing
    End Sub
End Class
