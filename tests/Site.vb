''' <summary>
''' Starts the site with the project's serve script before the tests and stops it after them.
''' </summary>
Public Class Site
    Implements IDisposable

    Public Const Folder As String = "http://127.0.0.1:8080/Windows/WinSxS/x86_netfx-aspnet_webadmin_help_b03f5f7f11d50a3a_10.0.14393.0_none_336b49bd59f33d3c/"
    ''' <summary>
    ''' Walks upward from the test output folder to the directory holding the serve script, where
    ''' Serve runs.
    ''' </summary>
    Public Shared ReadOnly Root As String = FindRoot(AppContext.BaseDirectory)

    Public Sub New()
        ' An empty argument runs serve alone; xUnit builds this fixture once before the class's
        ' tests.
        Serve("")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Serve("stop")
    End Sub

    ''' <summary>
    ''' Waits for the script to exit and throws on a nonzero code, so a failed start halts the
    ''' tests.
    ''' </summary>
    Private Shared Sub Serve(ByVal arguments As String)
        Dim start As New ProcessStartInfo("bash", "serve " & arguments)
        start.WorkingDirectory = Root
        start.UseShellExecute = False
        Using script As Process = Process.Start(start)
            script.WaitForExit()
            If script.ExitCode <> 0 Then Throw New InvalidOperationException("serve " & arguments & " failed")
        End Using
    End Sub

    Private Shared Function FindRoot(ByVal folder As String) As String
        Do Until File.Exists(Path.Combine(folder, "serve"))
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return folder
    End Function
End Class
