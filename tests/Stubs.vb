Imports System.IO

''' <summary>Points the program at the stand-ins in stubs/.</summary>
Public Module Stubs
    Public ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))

    ''' <summary>Puts the browser stand-in first on PATH; returns the file it records addresses in.</summary>
    Public Function Browser() As String
        Dim log = Path.Combine(Path.GetTempPath(), "xdg-open-" & Guid.NewGuid().ToString() & ".log")
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Environment.SetEnvironmentVariable("PATH", Path.Combine(Root, "bin") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return log
    End Function
End Module
