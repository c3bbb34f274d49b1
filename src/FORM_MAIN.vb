Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports System.Timers
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Windows.Forms
Imports System.Management
Imports System.Security.Principal

Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    'CREATES GLOBAL VARIABLES TO BE USED BY THE THREADING CLASS THAT HAVE BEEN CALCULATED WITH TIMER OBJECTS AND OTHER METHODS
    Public SYS_HARDWARE_CPU_LOGICAL_CORES As Integer
    Public MOUSE_Drag As Boolean
    Public MOUSE_X As Integer
    Public MOUSE_Y As Integer
    'CREATES A FUNCTION TO HANDLE OBTAINING A VALUE ONCE AND PASSING IT BACK TO A HIGHER LEVEL FUNCTION INSTEAD TO REPEAT CALLBACKS CONSTANTLY OR SPAM GLOBAL ACCESS UNLESS ONE PICKS A GLOBAL VARIABLE IN THE SCOPE OF THAT FUNCTION AND THAT FUNCTION CALL WHICH IS WHAT ONE DOES WHEN DECLARING COM OBJECTS
    'CAT_SCN = THE CATCH CALLBACK THAT IS DEFINED BY FUNCTION DEFINITION NEEDS GLOBAL CALLBACKS FOR LOGGING SHARED AMONGST OTHER SUB CLASSES
    'SYS_HARDWARE_CPU_SPEED = RETURNS THE CLOCK SPEED AS A INTERPRETABLE STRING FOR LATER USE
    'SYS_HARDWARE_CPU_MAX_SPEED = RETURNS THE CLOCK SPEE AS A INTERPRETABLE STRING FOR LATER USE
    'SYS_HARDWARE_CPU_LOGICAL_CORES =  RETURNS THE NUMBER OF CORES IN PROCESSOR AS A INTERPRETABLE NUMBER FOR LATER USE
    Private Function GET_CPU_LOG_CORE() As String
        Try
            ' ONE ROW COMES BACK PER PROCESSOR SOCKET. THE LOOP KEEPS THE FIRST NON EMPTY VALUE
            ' AND STOPS, SO ON A MULTI SOCKET BOARD ONLY THE FIRST SOCKET IS COUNTED.
            Dim c_count As New ManagementObjectSearcher("SELECT NumberOfCores FROM Win32_Processor")
            Dim c_count_rows As ManagementObjectCollection = c_count.Get()
            For Each obj As ManagementObject In c_count_rows
                SYS_HARDWARE_CPU_LOGICAL_CORES = obj.GetPropertyValue("NumberOfCores").ToString()
                If String.IsNullOrEmpty(SYS_HARDWARE_CPU_LOGICAL_CORES) = False Then Exit For
            Next
            c_count_rows.Dispose()
            c_count.Dispose()
        Catch ex As ManagementException
            ' CUR_DATE, TIME AND CAT_SCN ARE JOINED WITH NO SEPARATOR, AND ANY OF THEM LEFT AS
            ' Nothing ADDS AN EMPTY STRING.
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Unable to Detect CPU Core Count")
        End Try
        ' THE INTEGER FIELD IS TURNED INTO A STRING HERE, SO A COUNT THAT WAS NEVER SET COMES BACK
        ' AS "0".
        Return SYS_HARDWARE_CPU_LOGICAL_CORES
    End Function
    'MODIFIED CALLBACK FUNCTION PER ABOVE RETURNS THE CLOCK SPEED OF MAIN PROCESSOR
    Private Function GET_CPU_SPEED() As String
        Try
            ' CurrentClockSpeed IS IN MHZ, SO A VALUE OF 3600 MEANS 3.6 GHZ.
            Dim c_name As New ManagementObjectSearcher("SELECT CurrentClockSpeed FROM Win32_Processor")
            Dim c_name_rows As ManagementObjectCollection = c_name.Get()
            For Each obj As ManagementObject In c_name_rows
                SYS_HARDWARE_CPU_SPEED = obj.GetPropertyValue("CurrentClockSpeed").ToString()
                If String.IsNullOrEmpty(SYS_HARDWARE_CPU_SPEED) = False Then Exit For
            Next
            c_name_rows.Dispose()
            c_name.Dispose()
        Catch ex As ManagementException
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Unable to Detect CPU Frequency")
        End Try
        Return SYS_HARDWARE_CPU_SPEED
    End Function
    'MODIFIED BUT RETURNS THE MAX CLOCK SPEED ALSO CLOSE TO BUT NOT EXACTLY THE MULTIPLER OF CLOCK SPEED
    Private Function GET_CPU_MAX_SPEED() As String
        Try
            Dim c_name As New ManagementObjectSearcher("SELECT MaxClockSpeed FROM Win32_Processor")
            Dim c_name_rows As ManagementObjectCollection = c_name.Get()
            For Each obj As ManagementObject In c_name_rows
                SYS_HARDWARE_CPU_MAX_SPEED = obj.GetPropertyValue("MaxClockSpeed").ToString()
                If String.IsNullOrEmpty(SYS_HARDWARE_CPU_MAX_SPEED) = False Then Exit For
            Next
            c_name_rows.Dispose()
            c_name.Dispose()
        Catch ex As ManagementException
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Unable to Detect CPU Max Frequency")
        End Try
        Return SYS_HARDWARE_CPU_MAX_SPEED
    End Function
    'RETURNS THE PRODUCT NAME OF THE GPU ADAPTER BY ADYING A LOOP COLLECTION FOR MULTIPLE OBJECTS AVAILABLE VIA STRING ARRAY MORE GPUs CAN BE ADDED WITH A CLASS ARRAY OF POTENTIAL MULTI SKU GPU SETUPS IN THE FUTURE!
    'RETURNS THE MANUFACTURER OF THE GPU ADAPTER BY ADYING A LOOP COLLECTION FOR MULTIPLE OBJECTS AVAILABLE VIA STRING ARRAY MORE GPUs CAN BE ADDED WITH A CLASS ARRAY OF POTENTIAL MULTI SKU GPU SETUPS IN THE FUTURE!
    Private Function GET_GPU00_NAME() As String
        Try
            ' THIS QUERY HAS NO DEVICEID FILTER. IT TAKES THE FIRST ADAPTER WITH A NON EMPTY NAME
            ' IN WMI ORDER, WHICH MAY BE THE SAME CARD THAT THE VideoController2 OR
            ' VideoController3 LOOKUPS FIND.
            Dim g_name As New ManagementObjectSearcher("SELECT Name FROM Win32_VideoController")
            Dim g_name_rows As ManagementObjectCollection = g_name.Get()
            For Each obj As ManagementObject In g_name_rows
                SYS_HARDWARE_GPU00_NAME = obj.GetPropertyValue("Name").ToString()
                If String.IsNullOrEmpty(SYS_HARDWARE_GPU00_NAME) = False Then Exit For
            Next
            g_name_rows.Dispose()
            g_name.Dispose()
        Catch ex As ManagementException
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Unable to Detect GPU_01 Name")
        End Try
        Return SYS_HARDWARE_GPU00_NAME
    End Function
    Private Function GET_GPU01_NAME() As String
        Try
            ' IF NO ADAPTER HAS THIS DEVICEID, THE LOOP NEVER RUNS AND THE FIELD STAYS Nothing ON
            ' THE FIRST CALL. NO LOG LINE IS WRITTEN FOR THAT CASE.
            Dim g_name As New ManagementObjectSearcher("SELECT Name FROM Win32_VideoController where deviceid = 'videocontroller2'")
            Dim g_name_rows As ManagementObjectCollection = g_name.Get()
            For Each obj As ManagementObject In g_name_rows
                SYS_HARDWARE_GPU01_NAME = obj.GetPropertyValue("Name").ToString()
                If String.IsNullOrEmpty(SYS_HARDWARE_GPU01_NAME) = False Then Exit For
            Next
            g_name_rows.Dispose()
            g_name.Dispose()
        Catch ex As ManagementException
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Unable to Detect GPU_02 Name")
        End Try
        Return SYS_HARDWARE_GPU01_NAME
    End Function
    Private Function GET_GPU02_NAME() As String
        Try
            Dim g_name As New ManagementObjectSearcher("SELECT Name FROM Win32_VideoController where deviceid = 'videocontroller3'")
            Dim g_name_rows As ManagementObjectCollection = g_name.Get()
            For Each obj As ManagementObject In g_name_rows
                SYS_HARDWARE_GPU02_NAME = obj.GetPropertyValue("Name").ToString()
                If String.IsNullOrEmpty(SYS_HARDWARE_GPU02_NAME) = False Then Exit For
            Next
            g_name_rows.Dispose()
            g_name.Dispose()
        Catch ex As ManagementException
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Unable to Detect GPU_03 Name")
        End Try
        Return SYS_HARDWARE_GPU02_NAME
    End Function
    Private Function GET_GPU00_MFG() As String
        Try
            ' AdapterCompatibility HOLDS THE MAKER STRING. LIKE THE NAME LOOKUP, IT HAS NO FILTER,
            ' SO IT MAY COME FROM A DIFFERENT ADAPTER THAN GPU00_NAME IF THE ORDER OR THE EMPTY
            ' VALUES DIFFER.
            Dim g_vender As New ManagementObjectSearcher("SELECT AdapterCompatibility FROM Win32_VideoController")
            Dim g_vender_rows As ManagementObjectCollection = g_vender.Get()
            For Each obj As ManagementObject In g_vender_rows
                SYS_HARDWARE_GPU00_VENDER = Convert.ToString(obj.GetPropertyValue("AdapterCompatibility"))
                If String.IsNullOrEmpty(SYS_HARDWARE_GPU00_VENDER) = False Then Exit For
            Next
            g_vender_rows.Dispose()
            g_vender.Dispose()
        Catch ex As ManagementException
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Unable to Detect GPU_01 Vendor")
        End Try
        Return SYS_HARDWARE_GPU00_VENDER
    End Function
    Private Function GET_GPU01_MFG() As String
        Try
            Dim g_vender As New ManagementObjectSearcher("SELECT AdapterCompatibility FROM Win32_VideoController where deviceid = 'videocontroller2'")
            Dim g_vender_rows As ManagementObjectCollection = g_vender.Get()
            For Each obj As ManagementObject In g_vender_rows
                SYS_HARDWARE_GPU01_VENDER = Convert.ToString(obj.GetPropertyValue("AdapterCompatibility"))
                If String.IsNullOrEmpty(SYS_HARDWARE_GPU01_VENDER) = False Then Exit For
            Next
            g_vender_rows.Dispose()
            g_vender.Dispose()
        Catch ex As ManagementException
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Unable to Detect GPU_02 Vendor")
        End Try
        Return SYS_HARDWARE_GPU01_VENDER
    End Function
    Private Function GET_GPU02_MFG() As String
        Try
            Dim g_vender As New ManagementObjectSearcher("SELECT AdapterCompatibility FROM Win32_VideoController where deviceid = 'videocontroller3'")
            Dim g_vender_rows As ManagementObjectCollection = g_vender.Get()
            For Each obj As ManagementObject In g_vender_rows
                SYS_HARDWARE_GPU02_VENDER = Convert.ToString(obj.GetPropertyValue("AdapterCompatibility"))
                If String.IsNullOrEmpty(SYS_HARDWARE_GPU02_VENDER) = False Then Exit For
            Next
            g_vender_rows.Dispose()
            g_vender.Dispose()
        Catch ex As ManagementException
            HOME_LOG_TEXTBOX.AppendText(Environment.NewLine & CUR_DATE & TIME & CAT_SCN & "Unable to Detect GPU_03 Vendor")
        End Try
        Return SYS_HARDWARE_GPU02_VENDER
    End Function
    ''' <summary>
    ''' THE HEADER LABEL AND THE LOGO SHARE THESE THREE HANDLERS, SO EITHER ONE CAN DRAG THE
    ''' BORDERLESS WINDOW.
    ''' </summary>
    Private Sub APP_HOME_HEADER_LABEL_MouseDown(sender As Object, e As MouseEventArgs) Handles APP_HOME_HEADER_LABEL.MouseDown, HOME_LOGO.MouseDown
        MOUSE_Drag = True
        ' THIS STORES THE CURSOR OFFSET FROM THE WINDOW CORNER IN SCREEN COORDINATES. EXAMPLE:
        ' CURSOR AT 500,300 WITH LEFT 420 AND TOP 280 GIVES AN OFFSET OF 80,20.
        MOUSE_X = Cursor.Position.X - Left
        MOUSE_Y = Cursor.Position.Y - Top
    End Sub
    Private Sub APP_HOME_HEADER_LABEL_MouseUp(sender As Object, e As MouseEventArgs) Handles HOME_LOGO.MouseUp, APP_HOME_HEADER_LABEL.MouseUp
        ' CLEARING THE FLAG STOPS MouseMove FROM MOVING THE WINDOW UNTIL THE NEXT PRESS.
        MOUSE_Drag = False
    End Sub
    Private Sub APP_HOME_HEADER_LABEL_MouseMove(sender As Object, e As MouseEventArgs) Handles HOME_LOGO.MouseMove, APP_HOME_HEADER_LABEL.MouseMove
        If MOUSE_Drag Then
            ' THE WINDOW MOVES SO THAT THE SAME OFFSET IS KEPT. EXAMPLE: A CURSOR AT 600,350 WITH
            ' OFFSET 80,20 GIVES LEFT 520 AND TOP 330.
            Top = Cursor.Position.Y - MOUSE_Y
            Left = Cursor.Position.X - MOUSE_X
        End If
    End Sub

End Class
