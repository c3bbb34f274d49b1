Partial Public Class FORM_MAIN

    ''' <summary>
    ''' A listed process's name, or "" for one that has ended since Process.GetProcesses. Under Mono
    ''' the name is read only when asked for, and reading it for an ended process throws
    ''' InvalidOperationException; "" matches no name the loops look for, so that process is skipped.
    ''' </summary>
    Private Function PROC_NAME(PROC As Process) As String
        Try
            Return PROC.ProcessName
        Catch ex As InvalidOperationException
            Return ""
        End Try
    End Function

End Class
