''' <summary>
''' Runs stubs/unit.py, the unit stand-in, on a link path for the duration of a test and points
''' COM1 at it; its data file is stubs/unit.txt with the given text replacements.
''' </summary>
Public Class UnitStandIn
    Implements IDisposable

    Public Shared ReadOnly Stubs As String = FindStubs()
    Public ReadOnly Link As String = IO.Path.Combine(IO.Path.GetTempPath(), "unit-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly logFile As String = Link & ".log"
    Private ReadOnly process As Diagnostics.Process

    Public Sub New(ParamArray replacements() As String)
        Dim data = IO.File.ReadAllText(IO.Path.Combine(Stubs, "unit.txt"))
        For i = 0 To replacements.Length - 2 Step 2
            data = data.Replace(replacements(i), replacements(i + 1))
        Next
        IO.File.WriteAllText(Link & ".txt", data)
        process = Diagnostics.Process.Start("python3", String.Format("""{0}"" ""{1}"" ""{1}.txt"" ""{2}""", IO.Path.Combine(Stubs, "unit.py"), Link, logFile))
        Dim until = DateTime.Now.AddSeconds(10)
        While Not IO.File.Exists(Link) AndAlso DateTime.Now < until
            Threading.Thread.Sleep(50)
        End While
        Environment.SetEnvironmentVariable("COM1", Link)
    End Sub

    ''' <summary>Everything the stand-in has logged so far.</summary>
    Public ReadOnly Property Log As String
        Get
            Return IO.File.ReadAllText(logFile)
        End Get
    End Property

    ''' <summary>Stops the stand-in, as if the unit were switched off.</summary>
    Public Sub [Stop]()
        If Not process.HasExited Then process.Kill()
        process.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
        For Each f In {Link, Link & ".txt", logFile}
            IO.File.Delete(f)
        Next
    End Sub

    Private Shared Function FindStubs() As String
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        While Not IO.Directory.Exists(IO.Path.Combine(dir, "stubs"))
            dir = IO.Path.GetDirectoryName(dir.TrimEnd(IO.Path.DirectorySeparatorChar))
        End While
        Return IO.Path.Combine(dir, "stubs")
    End Function
End Class
