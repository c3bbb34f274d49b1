Imports System.Management
Imports DCS_Updater_GUI_Utility.Form_Main

Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Threading
Imports System.Collections.ObjectModel
Imports Microsoft.Win32
Imports System.Text

Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports System.IO.Compression
Imports System.Math
Imports System.Security.Permissions
Partial Public Class Form_Main
    Inherits MetroSetForm

    Friend WithEvents TextBox_LOG_NEWUI As TextBox

    Dim LOCX
    Dim LOCY
    Dim SCRNW
    Dim SCRNH
    Dim DISP

    'GET SYS INFO VAR
    Dim CPU_LOGICAL_CORES As Integer ' CORES
    'GET SYS INFO VAR

    Sub GET_HARDWARE_INFO()                                                                              ' RETRIEVE SPECIAL HARDWARE 

        Get_CPU_TYPE()                                                                              ' CPU & GPU INFO, NAME, CORES
        Get_CPU_NAME()
        Get_CPU_LOG_CORE()
        Get_CPU_SPEED()
        Get_GPU_MFG()
        Get_GPU_NAME()
        Get_GPU_MFG2()
        Get_GPU_NAME2()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Hardware Profile: " & HARDWARE_PROFILE)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Operating System: " & OS_NAME & " (" & OS_Version & ")")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Processor Architecture: " & SYSTEM_TYPE)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Processor Name: " & CPU_NAME)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Processor Cores: " & CPU_LOGICAL_CORES & ", Processor Threads: " & CPU_THREADS & " @ " & CPU_SPEED)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "System Memory Total / Available : " & SYSTEM_MEMORY & " GB, (" & AVAILAB_MEMORY & " GB Free)")
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Primary GPU Manufacturer: " & GraphicsCardMfg)
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Primary GPU Model: " & GraphicsCardName)
        ' An unset Object compares equal to "" here, so a single-adapter machine skips both
        ' secondary lines.
        If Not (GraphicsCardMfg2 = "") Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Secondary GPU Manufacturer: " & GraphicsCardMfg2)
        End If
        If Not (GraphicsCardName2 = "") Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Secondary GPU Model: " & GraphicsCardName2)
        End If

        DISPLAY_DETECT()
    End Sub

    ' DISPLAY OUTPUT DETECT
    Public Function GetInfo(stringIn As String) As String
        Dim outStr As New StringBuilder(String.Empty)
        Dim gMC As ManagementClass
        Dim gMOC As ManagementObjectCollection
        Dim gMO As ManagementObject
        Dim gMDC As PropertyDataCollection
        Dim gMD As PropertyData
        Try
            'create management class object
            gMC = New ManagementClass(stringIn)
            'collection to store all management objects
            gMOC = gMC.GetInstances
            'get properties in WMI class
            gMDC = gMC.Properties
            For Each gMO In gMOC
                For Each gMD In gMDC
                    ' A property that fails to read is skipped, so the rest of the instance is
                    ' still listed.
                    Try
                        'build property name and its value to output
                        outStr.AppendLine(gMD.Name & ":  " & gMO.Properties(gMD.Name).Value)
                    Catch
                    End Try
                Next
                'add a blank line to separate instances
                outStr.AppendLine()
            Next
        Catch
        End Try
        ' Returns an empty string if the class cannot be opened. Instances are separated by blank
        ' lines, and each property is written as "Name:  Value".
        Return outStr.ToString()
    End Function

    Sub DISPLAY_DETECT()
        ' GET APPLICATION WINDOW MODE EXTENDED OR PRIMARY RESOLUTION
        Dim g As System.Drawing.Graphics = CreateGraphics()
        ' AllScreens and PrimaryScreen must be assigned before this runs. Each monitor is matched
        ' to the primary one by reference.
        For Each monitor In AllScreens
            SCRNW = monitor.PrimaryScreen.Bounds.Width.ToString()       ' DETECT PRIMARY WIDTH
            SCRNH = monitor.PrimaryScreen.Bounds.Height.ToString()      ' DETECT PRIMARY HEIGHT
            If monitor Is PrimaryScreen Then
                DISP = "Primary"
            Else
                DISP = "Extended"
                SCRNW = monitor.Bounds.Width.ToString()                 ' DETECT EXTENDED WIDTH
                SCRNH = monitor.Bounds.Height.ToString()                ' DETECT EXTENDED HEIGHT
            End If

            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Display Type: " & DISP & ", Screen Resolution: " & SCRNW & " x " & SCRNH)
            ' DPI is read once from this form's Graphics, so every monitor line shows the same
            ' DPI. The scale is DpiX relative to 96 DPI, rounded to a whole percent. For
            ' example, 120 DPI is shown as 125%.
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Windows DPI-X:" & g.DpiX & " DPI, Windows DPI-Y:" & g.DpiY & " DPI, DPI Scale: " & Round(g.DpiX / 96 * 100) & "%")

        Next
        g.Dispose()
    End Sub

    Sub HIGH_DPI_TEXT_SCALING()
        Dim g As System.Drawing.Graphics = CreateGraphics()                 ' READ DPI AND SIZE DISPLAY OUTPUT
        Dim DPIScale As Double
        ' 96 DPI is 100%. At 120 DPI this gives 0.8, and at 144 DPI it gives 0.667. A value of 1
        ' or more leaves the fonts unchanged.
        DPIScale = Round(96.00 / g.DpiX.ToString, 3)
        g.Dispose()
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SYS & "Windows Scaling: " & DPIScale)

        ' Each call shrinks the fonts again from their current size, so this must run only once
        ' per form.
        If DPIScale < 1 Then                                                ' IF DPI SCALE IS NON DEFAULT 100% 

            SetContainer = Me
            ' This loop reaches only the form's direct children. Controls nested in panels or
            ' other containers keep their size.
            For Each obj As Control In SetContainer.Controls                ' CHECK ALL CONTROL ITEMS BUTTONS LABELS FORM LIBRARY LABELS
                If TypeOf obj Is Button Then
                    ' Sizes are floored to whole points. For example, 9pt at 0.8 gives 7.2, which
                    ' becomes 7.
                    CType(obj, Button).Font = New Font(obj.Font.FontFamily, CInt(Math.Floor(obj.Font.Size * DPIScale)))
                End If
                If TypeOf obj Is Label Then
                    CType(obj, Label).Font = New Font(obj.Font.FontFamily, CInt(Math.Floor(obj.Font.Size * DPIScale)))
                End If
                If TypeOf obj Is MetroSetLabel Then
                    CType(obj, MetroSetLabel).Font = New Font(obj.Font.FontFamily, CInt(Math.Floor(obj.Font.Size * DPIScale)))
                End If
            Next
            SetContainer = TAB_CONTROL_MAIN_HOME
            ' On the tab page only labels are scaled. Buttons there keep their size.
            For Each obj As Control In SetContainer.Controls                ' CHECK ALL CONTROL ITEMS IN AN GUI CONTAINER
                If TypeOf obj Is Label Then
                    CType(obj, Label).Font = New Font(obj.Font.FontFamily, CInt(Math.Floor(obj.Font.Size * DPIScale)))
                End If
            Next

        End If
    End Sub
    '
    ' WINDOWS APPLICATION LOCATION 
    Sub SCREEN_DETECT()
        LOCX = Location.X.ToString     ' REQ  SCREEN POSITIONING
        LOCY = Location.Y.ToString     ' REQ  SCREEN POSITIONING  ' MULTI SCREEN DOES NOT ALWAYS USE 0-0 TOP FRAME LOCATION FOR APP POSITION
        ' Windows places a minimized window at -32000, -32000, so only X is tested. LOCX holds a
        ' string here, and the comparison converts it back to a number.
        TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "App Window Location:" & LOCX & " x " & LOCY)
        ' IF SOFTWARE TRIES TO LAUNCH OUTSIDE OF THE WINDOWS AREA RESET THE LOCATION TO A SAFE POINT
        If LOCX <= -32000 Then
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_WRN & "App Location Bug Detected")
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "Resetting Location")
            ' Restore to Normal before moving the window. Otherwise the new Location applies to
            ' the minimized state and the window stays hidden.
            WindowState = FormWindowState.Normal                ' SET THE WINDOW STATE TO NORMAL SCREEN
            Show()           'force form to show
            Focus()          ' set form focus on screen
            ' The primary monitor's top-left corner is always 0,0, so 10,10 lands on the primary
            ' screen.
            Location = New Point(10, 10)
            LOCX = Location.X.ToString     ' REQ  SCREEN POSITIONING
            LOCY = Location.Y.ToString     ' REQ  SCREEN POSITIONING
            TextBox_LOG_NEWUI.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_APP & "App Window Location:" & LOCX & " x " & LOCY)
        End If
    End Sub
    ' ######################################################################################################################################## REGION : CPU START GATHER PROCESSING TYPE CORES SPEED
#Region "CPU START GATHER PROCESSING TYPE CORES SPEED"
    Private Function Get_CPU_TYPE() As String                                                                ' OS // CPU X32 64 BIT OS / x86 64bit PROCESSOR COMPATIBLE?
        Dim objWMIService As ManagementObjectSearcher

        Try
            objWMIService = New ManagementObjectSearcher("SELECT systemtype FROM Win32_ComputerSystem")
            ' Win32_ComputerSystem has one instance. On a ManagementException the previously
            ' stored value is returned.
            For Each item As ManagementBaseObject In objWMIService.Get()
                SYSTEM_TYPE = item("systemtype").ToString
            Next
            ' MESSAGE TO USER IF CODE CANNOT READ HARDWARE ALERT THE USER OTHERWISE NO ERROR
        Catch ex As ManagementException
            MessageBox.Show(ex.Message)
        End Try
        Return SYSTEM_TYPE
    End Function
    Private Function Get_CPU_NAME() As String
        ' This is a late-bound COM moniker with no error handling, unlike the
        ' ManagementObjectSearcher calls.
        Dim objWMIService = GetObject("WinMgmts:").instancesof("Win32_Processor")
        Dim objItem
        ' With several processors, the loop keeps only the last one's value.
        For Each objItem In objWMIService
            CPU_NAME = objItem.Name.ToString
        Next
        Return CPU_NAME
    End Function
    Private Function Get_CPU_LOG_CORE() As String
        Dim objWMIService = GetObject("WinMgmts:").instancesof("Win32_Processor")
        Dim objItem
        For Each objItem In objWMIService
            ' NumberOfCores counts the cores of one processor.
            CPU_LOGICAL_CORES = objItem.NumberOfCores.ToString
        Next
        Return CPU_LOGICAL_CORES
    End Function
    Private Function Get_CPU_SPEED() As String
        Dim objWMIService = GetObject("WinMgmts:").instancesof("Win32_Processor")
        Dim objItem
        For Each objItem In objWMIService
            ' CurrentClockSpeed is the speed at query time, in MHz.
            CPU_SPEED = objItem.CurrentClockSpeed.ToString & " Mhz"
        Next
        Return CPU_SPEED
    End Function
#End Region
    ' ######################################################################################################################################## REGION : GPU START GATHER VRAM MANUFACTURER FRIENDLY NAME CHECK 
    '
#Region "GPU START GATHER MEMORY AND FRIENDLY NAME CHECK"
    ' ######################################################################################################################################## REGION : GPU START GATHER MEMORY AND FRIENDLY NAME CHECK
    '
    ' GPU VRAM   # card
    Private Function Get_GPU_MEM() As String
        Dim objWMIService As ManagementObjectSearcher
        Try
            objWMIService = New ManagementObjectSearcher("SELECT AdapterRam FROM Win32_VideoController")
            For Each objInfo As ManagementObject In objWMIService.Get()
                GraphicsCardMem = CStr(objInfo.GetPropertyValue("AdapterRam"))
                If Not String.IsNullOrEmpty(GraphicsCardMem) Then Exit For
            Next objInfo
            ' MESSAGE TO USER IF CODE CANNOT READ HARDWARE ALERT THE USER OTHERWISE NO ERROR
        Catch ex As ManagementException
            MessageBox.Show(ex.Message)
        End Try
        ' AdapterRAM is a 32-bit value in WMI, so it never exceeds about 4 GB. 1024*1024*1024 =
        ' 1073741824 still fits an Integer. For example, 2147483648 bytes gives "2 GB", and an
        ' unset value counts as 0 and gives "0 GB".
        GraphicsCardMem = Math.Round((GraphicsCardMem / (1024 * 1024 * 1024)), 2) & " GB" ' BYTES CONV TO GB  ' WILL SHOW / 4 DUE TO DXGI BEING 32BIT
        Return GraphicsCardMem
    End Function
    Private Function Get_GPU_NAME() As String
        Dim objWMIService As ManagementObjectSearcher
        Try
            objWMIService = New ManagementObjectSearcher("SELECT Name FROM Win32_VideoController")
            ' WMI enumeration order decides which adapter counts as primary. The first non-empty
            ' name wins.
            Using results As ManagementObjectCollection = objWMIService.Get()
                For Each objInfo As ManagementObject In results
                    GraphicsCardName = objInfo.GetPropertyValue("Name").ToString
                    If Not String.IsNullOrEmpty(GraphicsCardName) Then Exit For
                Next objInfo
            End Using
            ' MESSAGE TO USER IF CODE CANNOT READ HARDWARE ALERT THE USER OTHERWISE NO ERROR
        Catch ex As ManagementException
            MessageBox.Show(ex.Message)
        Finally
            If objWMIService IsNot Nothing Then objWMIService.Dispose()
        End Try
        Return GraphicsCardName
    End Function
    Private Function Get_GPU_NAME2() As String
        Dim objWMIService As ManagementObjectSearcher
        Try
            ' This matches only the adapter whose DeviceID is VideoController2, and WQL compares
            ' it case-insensitively. With no match, the earlier value is kept.
            objWMIService = New ManagementObjectSearcher("SELECT Name FROM Win32_VideoController where deviceid = 'videocontroller2'")
            For Each objInfo As ManagementObject In objWMIService.Get()
                GraphicsCardName2 = objInfo.GetPropertyValue("Name").ToString
                If Not String.IsNullOrEmpty(GraphicsCardName2) Then Exit For
            Next objInfo
            ' MESSAGE TO USER IF CODE CANNOT READ HARDWARE ALERT THE USER OTHERWISE NO ERROR
        Catch ex As ManagementException
            MessageBox.Show(ex.Message)
        End Try
        Return GraphicsCardName2
    End Function
#End Region
End Class
