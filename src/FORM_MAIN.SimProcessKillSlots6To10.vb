' Five click handlers each stop the simulator processes that belong to one build slot, 6 through
' 10. Each handler walks a fresh process list twice: first the processes whose PROC_NAME is "DCS",
' then those named "MAC". It kills a process only when its executable path equals that slot's
' SLOTn_BUILDPATH plus "\bin\" or "\bin-mt\" and the exe name. Each kill writes a line tagged with
' SLOTn_BUILDNAME to HOME_LOG_TEXTBOX. After both passes the handler waits 500 ms and then calls
' CHECK_SIM_PROCESSES.
Option Compare Text
Imports System.ComponentModel

Partial Public Class FORM_MAIN
	Inherits MetroSet_UI.Forms.MetroSetForm

#Region "SLOT6-10"

	'BUILDVARS
	Public SLOT6_BUILDPATH As String
	''' <summary>
	''' Each SLOTn_BUILDPATH is a slot's build root folder. Its handler joins it to the subfolder
	''' and exe name with plain string concatenation.
	''' </summary>
	Public SLOT7_BUILDPATH As String
	Public SLOT8_BUILDPATH As String


	''' <summary>
	''' Handles slot 6, so only paths built from SLOT6_BUILDPATH and log lines tagged with
	''' SLOT6_BUILDNAME are used. Processes from other slots are left alone even when they run the
	''' same exe name.
	''' </summary>
	Private Sub PROCESSES_SIM_SLOT6_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT6.Click
		For Each simProcess As Process In System.Diagnostics.Process.GetProcesses()
			' Under Option Compare Text this name test ignores case, so "dcs" also passes.
			' Processes that fail the test are only disposed.
			If PROC_NAME(simProcess) = "DCS" Then
				Dim appDir As String

				' Modules(0) is the process's main module, whose FileName is the full exe path.
				' Reading another process's modules can throw Win32Exception, for example when
				' access is denied. The fallback "n/a" can never equal a path ending in
				' "\DCS.exe", so such a process is skipped.
				Try : appDir = simProcess.Modules(0).FileName
				Catch ex As Win32Exception : appDir = "n/a"
				End Try

				' BUILDPATH must have no trailing backslash; letter case is ignored under Option
				' Compare Text. For example, C:\Sims\Build
				' plus "\bin\DCS.exe" gives C:\Sims\Build\bin\DCS.exe. A Nothing path gives
				' "\bin\DCS.exe", which matches no process.
				If appDir = SLOT6_BUILDPATH & "\bin\DCS.exe" Then
					' The log line is CUR_DATE, TIME, CAT_CHK and the build name joined with no
					' separators, then " TERMINATING SIM". It is written before Kill, so the entry
					' appears even if Kill fails.
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SIM")
					' Process.Kill asks the system to end the process and returns without waiting
					' for it to exit.
					simProcess.Kill()
				ElseIf appDir = SLOT6_BUILDPATH & "\bin-mt\DCS.exe" Then
					' The "\bin-mt" layout is handled exactly like "\bin".
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				End If
			End If
			' Every enumerated Process is disposed, matched or not, which releases its handle.
			simProcess.Dispose()
		Next
		' The second pass takes a new process snapshot, so MAC processes are checked only after
		' every DCS match has been killed.
		For Each simProcess As Process In System.Diagnostics.Process.GetProcesses()
			If PROC_NAME(simProcess) = "MAC" Then
				Dim appDir As String

				Try : appDir = simProcess.Modules(0).FileName
				Catch ex As Win32Exception : appDir = "n/a"
				End Try

				' With a build path of C:\Sims\Build, only C:\Sims\Build\bin\MAC.exe or
				' C:\Sims\Build\bin-mt\MAC.exe match.
				If appDir = SLOT6_BUILDPATH & "\bin\MAC.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				ElseIf appDir = SLOT6_BUILDPATH & "\bin-mt\MAC.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT6_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				End If
			End If
			simProcess.Dispose()
		Next
		' This blocks the UI thread for 500 ms, giving the asynchronously killed processes time to
		' exit before the recheck.
		System.Threading.Thread.Sleep(500)
		' CHECK_SIM_PROCESSES runs once per click, after both passes, even when nothing was
		' killed.
		CHECK_SIM_PROCESSES()
	End Sub


	''' <summary>
	''' This is the same two-pass routine for slot 7, using SLOT7_BUILDPATH and SLOT7_BUILDNAME.
	''' </summary>
	Private Sub PROCESSES_SIM_SLOT7_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT7.Click
		For Each simProcess As Process In System.Diagnostics.Process.GetProcesses()
			If PROC_NAME(simProcess) = "DCS" Then
				Dim appDir As String

				Try : appDir = simProcess.Modules(0).FileName
				Catch ex As Win32Exception : appDir = "n/a"
				End Try

				' A slot 7 build path that equals another slot's path would also match that slot's
				' running processes.
				If appDir = SLOT7_BUILDPATH & "\bin\DCS.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				ElseIf appDir = SLOT7_BUILDPATH & "\bin-mt\DCS.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				End If
			End If
			simProcess.Dispose()
		Next
		For Each simProcess As Process In System.Diagnostics.Process.GetProcesses()
			If PROC_NAME(simProcess) = "MAC" Then
				Dim appDir As String

				Try : appDir = simProcess.Modules(0).FileName
				Catch ex As Win32Exception : appDir = "n/a"
				End Try

				' The MAC pass uses the same two subfolders as the DCS pass.
				If appDir = SLOT7_BUILDPATH & "\bin\MAC.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				ElseIf appDir = SLOT7_BUILDPATH & "\bin-mt\MAC.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT7_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				End If
			End If
			simProcess.Dispose()
		Next
		System.Threading.Thread.Sleep(500)
		CHECK_SIM_PROCESSES()
	End Sub


	''' <summary>
	''' This is the same two-pass routine for slot 8, using SLOT8_BUILDPATH and SLOT8_BUILDNAME.
	''' </summary>
	Private Sub PROCESSES_SIM_SLOT8_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT8.Click
		For Each simProcess As Process In System.Diagnostics.Process.GetProcesses()
			If PROC_NAME(simProcess) = "DCS" Then
				Dim appDir As String

				Try : appDir = simProcess.Modules(0).FileName
				Catch ex As Win32Exception : appDir = "n/a"
				End Try

				If appDir = SLOT8_BUILDPATH & "\bin\DCS.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				ElseIf appDir = SLOT8_BUILDPATH & "\bin-mt\DCS.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				End If
			End If
			simProcess.Dispose()
		Next
		For Each simProcess As Process In System.Diagnostics.Process.GetProcesses()
			If PROC_NAME(simProcess) = "MAC" Then
				Dim appDir As String

				Try : appDir = simProcess.Modules(0).FileName
				Catch ex As Win32Exception : appDir = "n/a"
				End Try

				If appDir = SLOT8_BUILDPATH & "\bin\MAC.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				ElseIf appDir = SLOT8_BUILDPATH & "\bin-mt\MAC.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT8_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				End If
			End If
			simProcess.Dispose()
		Next
		' This is the same 500 ms pause before the recheck.
		System.Threading.Thread.Sleep(500)
		CHECK_SIM_PROCESSES()
	End Sub


	''' <summary>
	''' This is the same two-pass routine for slot 9, using SLOT9_BUILDPATH and SLOT9_BUILDNAME.
	''' </summary>
	Private Sub PROCESSES_SIM_SLOT9_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT9.Click
		For Each simProcess As Process In System.Diagnostics.Process.GetProcesses()
			If PROC_NAME(simProcess) = "DCS" Then
				Dim appDir As String

				Try : appDir = simProcess.Modules(0).FileName
				Catch ex As Win32Exception : appDir = "n/a"
				End Try

				If appDir = SLOT9_BUILDPATH & "\bin\DCS.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				ElseIf appDir = SLOT9_BUILDPATH & "\bin-mt\DCS.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				End If
			End If
			' Each snapshot entry is disposed inside the loop, so no Process object outlives its
			' pass.
			simProcess.Dispose()
		Next
		For Each simProcess As Process In System.Diagnostics.Process.GetProcesses()
			If PROC_NAME(simProcess) = "MAC" Then
				Dim appDir As String

				Try : appDir = simProcess.Modules(0).FileName
				Catch ex As Win32Exception : appDir = "n/a"
				End Try

				If appDir = SLOT9_BUILDPATH & "\bin\MAC.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				ElseIf appDir = SLOT9_BUILDPATH & "\bin-mt\MAC.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT9_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				End If
			End If
			simProcess.Dispose()
		Next
		System.Threading.Thread.Sleep(500)
		CHECK_SIM_PROCESSES()
	End Sub


	''' <summary>
	''' This is the same two-pass routine for slot 10, using SLOT10_BUILDPATH and SLOT10_BUILDNAME.
	''' </summary>
	Private Sub PROCESSES_SIM_SLOT10_Click(sender As Object, e As EventArgs) Handles PROCESSES_SIM_SLOT10.Click
		For Each simProcess As Process In System.Diagnostics.Process.GetProcesses()
			If PROC_NAME(simProcess) = "DCS" Then
				Dim appDir As String

				Try : appDir = simProcess.Modules(0).FileName
				Catch ex As Win32Exception : appDir = "n/a"
				End Try

				If appDir = SLOT10_BUILDPATH & "\bin\DCS.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				ElseIf appDir = SLOT10_BUILDPATH & "\bin-mt\DCS.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				End If
			End If
			simProcess.Dispose()
		Next
		For Each simProcess As Process In System.Diagnostics.Process.GetProcesses()
			If PROC_NAME(simProcess) = "MAC" Then
				Dim appDir As String

				Try : appDir = simProcess.Modules(0).FileName
				Catch ex As Win32Exception : appDir = "n/a"
				End Try

				' The match needs the whole path to be equal, so a MAC.exe in any other folder
				' under the build root is not killed.
				If appDir = SLOT10_BUILDPATH & "\bin\MAC.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				ElseIf appDir = SLOT10_BUILDPATH & "\bin-mt\MAC.exe" Then
					HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_CHK & SLOT10_BUILDNAME & " TERMINATING SIM")
					simProcess.Kill()
				End If
			End If
			simProcess.Dispose()
		Next
		System.Threading.Thread.Sleep(500)
		' CHECK_SIM_PROCESSES is called last here as well, after the pause.
		CHECK_SIM_PROCESSES()
	End Sub


#End Region

End Class
