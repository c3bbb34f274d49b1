' Stand-in for the flight simulator, a host program that this project does not rebuild.
' The same program also stands in for the other host programs the jobs start: the updater and
' the model viewer of an install, dxdiag, the external apps, and xdg-open (through which Mono
' hands URLs, folders and files given to Process.Start with the shell).
'
' Each run appends one line to a log file and then stays alive a few seconds:
'   <date time> TAB <name> TAB <arguments joined by single spaces> TAB <working directory>
' <name> is the STANDIN_NAME environment variable when a wrapper sets it, else the file name of
' this program (DCS.exe, DCS_updater.exe, ModelViewer2.exe, ...).
' The log file is <install>\standin.log when this program sits in an install's bin or bin-mt
' folder (<install> is that folder's parent); otherwise the file named by STANDIN_LOG; otherwise
' standin.log next to this program.
' STANDIN_SECONDS sets how long it stays alive (default 3). The exit code is 0.
' Under Mono a process is listed by the name of its program file, and this program's is mono-sgen.
' So that the host program's process checks see it by name, it stays alive by running a copy of
' the system's sleep named <name> without its extension (DCS, DCS_server, DCS_updater,
' ModelViewer2, MAC, ...), kept in <temp>/standin-copies/, for STANDIN_SECONDS, and waits for it:
' killing the copy (a force close by name) ends this program too. Where there is no sleep on PATH
' or the copy can't start, it sleeps itself.
' Under the name dxdiag it writes a short plain-text report into the file after /t (all the
' arguments after /t form the path; backslashes that Mono dropped on the way are restored from
' the existing folders).
Imports System.IO
Imports System.Threading

Public Module StandIn

    Public Function Main(args As String()) As Integer
        Dim exePath As String = System.Reflection.Assembly.GetEntryAssembly().Location
        Dim exeDir As String = Path.GetDirectoryName(exePath)

        Dim name As String = Environment.GetEnvironmentVariable("STANDIN_NAME")
        If String.IsNullOrEmpty(name) Then name = Path.GetFileName(exePath)

        Dim argText As String = String.Join(" ", args)
        Dim line As String = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & ControlChars.Tab & name & ControlChars.Tab &
            argText & ControlChars.Tab & Environment.CurrentDirectory
        AppendLine(LogPath(exeDir), line)

        If Path.GetFileNameWithoutExtension(name).Equals("dxdiag", StringComparison.OrdinalIgnoreCase) Then
            WriteDxdiagReport(args)
        End If

        Dim seconds As Double = 3
        Dim setting As String = Environment.GetEnvironmentVariable("STANDIN_SECONDS")
        If Not String.IsNullOrEmpty(setting) Then
            Double.TryParse(setting, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, seconds)
        End If
        If seconds > 0 AndAlso Not RunCopy(Path.GetFileNameWithoutExtension(name), seconds) Then Thread.Sleep(CInt(seconds * 1000))
        Return 0
    End Function

    ' Runs <temp>/standin-copies/<name>, a copy of the system's sleep, for the given seconds and
    ' waits for it. Stand-ins starting at once each copy to a name of their own and rename it, so
    ' the copy is made once per name. False when there is no sleep or the copy can't be run.
    Private Function RunCopy(name As String, seconds As Double) As Boolean
        Try
            Dim sleep As String = Nothing
            For Each folder As String In (Environment.GetEnvironmentVariable("PATH") & "").Split(Path.PathSeparator)
                If folder <> "" AndAlso IO.File.Exists(Path.Combine(folder, "sleep")) Then sleep = Path.Combine(folder, "sleep") : Exit For
            Next
            If sleep Is Nothing Then Return False
            Dim copy As String = Path.Combine(Path.GetTempPath(), "standin-copies", name)
            If Not IO.File.Exists(copy) Then
                Directory.CreateDirectory(Path.GetDirectoryName(copy))
                Dim tempCopy As String = copy & "." & Guid.NewGuid().ToString("N")
                IO.File.Copy(sleep, tempCopy)
                Try
                    IO.File.Move(tempCopy, copy)
                Catch ex As IOException
                    IO.File.Delete(tempCopy)
                End Try
            End If
            Dim info As New ProcessStartInfo(copy, seconds.ToString(Globalization.CultureInfo.InvariantCulture)) With {.UseShellExecute = False}
            Using sleeper As Process = Process.Start(info)
                sleeper.WaitForExit()
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' <install>\standin.log for a program in <install>\bin or <install>\bin-mt, else STANDIN_LOG,
    ' else standin.log in the program's own folder.
    Private Function LogPath(exeDir As String) As String
        Dim folder As String = Path.GetFileName(exeDir)
        If folder.Equals("bin", StringComparison.OrdinalIgnoreCase) OrElse folder.Equals("bin-mt", StringComparison.OrdinalIgnoreCase) Then
            Return Path.Combine(Path.GetDirectoryName(exeDir), "standin.log")
        End If
        Dim fromEnv As String = Environment.GetEnvironmentVariable("STANDIN_LOG")
        If Not String.IsNullOrEmpty(fromEnv) Then Return fromEnv
        Return Path.Combine(exeDir, "standin.log")
    End Function

    ' Several stand-ins may start at once: a lock file (<log>.lock, created exclusively) keeps their
    ' lines whole. A lock older than 5 seconds is left over from a killed run and is removed.
    Private Sub AppendLine(file As String, text As String)
        Dim lockFile As String = file & ".lock"
        Dim lockStream As FileStream = Nothing
        For attempt As Integer = 1 To 200
            Try
                lockStream = New FileStream(lockFile, FileMode.CreateNew, FileAccess.Write, FileShare.None)
                Exit For
            Catch ex As IOException
                Try
                    If IO.File.Exists(lockFile) AndAlso DateTime.Now - IO.File.GetLastWriteTime(lockFile) > TimeSpan.FromSeconds(5) Then IO.File.Delete(lockFile)
                Catch
                End Try
                Thread.Sleep(25)
            End Try
        Next
        Try
            IO.File.AppendAllText(file, text & Environment.NewLine)
        Finally
            If lockStream IsNot Nothing Then
                lockStream.Dispose()
                IO.File.Delete(lockFile)
            End If
        End Try
    End Sub

    ' dxdiag /t <file>: the program passes the file path unquoted, so everything after /t is the
    ' path. Backslashes become the platform's separator when the platform's separator differs.
    Private Sub WriteDxdiagReport(args As String())
        Dim index As Integer = Array.FindIndex(args, Function(a) a.Equals("/t", StringComparison.OrdinalIgnoreCase))
        If index < 0 OrElse index = args.Length - 1 Then Return
        Dim target As String = String.Join(" ", args, index + 1, args.Length - index - 1)
        If Path.DirectorySeparatorChar <> "\"c Then target = target.Replace("\"c, Path.DirectorySeparatorChar)
        ' Several arguments: the path had spaces and came unquoted, so Mono dropped its backslashes.
        If args.Length - index - 1 > 1 AndAlso Path.IsPathRooted(target) Then target = RestoreSeparators(target)

        Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(target))
        If Not String.IsNullOrEmpty(folder) Then Directory.CreateDirectory(folder)

        Dim report As New Text.StringBuilder()
        report.AppendLine("------------------")
        report.AppendLine("System Information")
        report.AppendLine("------------------")
        report.AppendLine("Time of this report: " & DateTime.Now.ToString("M/d/yyyy, HH:mm:ss"))
        report.AppendLine("       Machine name: " & Environment.MachineName)
        report.AppendLine("   Operating System: " & Environment.OSVersion.VersionString)
        report.AppendLine("         Processors: " & Environment.ProcessorCount.ToString())
        report.AppendLine("   64-bit Operating System: " & Environment.Is64BitOperatingSystem.ToString())
        report.AppendLine("(written by the dxdiag stand-in)")
        File.WriteAllText(target, report.ToString())
    End Sub

    ' Mono passes an unquoted argument on without its backslashes ("/home/u/Saved Games\A\f.txt"
    ' arrives as "/home/u/Saved GamesAf.txt"). Rebuild the path from the existing folders: at each
    ' level take the longest child folder name that begins the rest of the text; what remains is
    ' the file name.
    Private Function RestoreSeparators(target As String) As String
        Dim current As String = Path.GetPathRoot(target)
        Dim rest As String = target.Substring(current.Length)
        Do
            Dim best As String = Nothing
            Try
                For Each child As String In Directory.GetDirectories(current)
                    Dim childName As String = Path.GetFileName(child)
                    If rest.Length > childName.Length AndAlso rest.StartsWith(childName, StringComparison.Ordinal) AndAlso
                       (best Is Nothing OrElse childName.Length > best.Length) Then best = childName
                Next
            Catch ex As Exception
                Exit Do
            End Try
            If best Is Nothing Then Exit Do
            current = Path.Combine(current, best)
            rest = rest.Substring(best.Length).TrimStart(Path.DirectorySeparatorChar)
        Loop
        Return Path.Combine(current, rest)
    End Function

End Module
