Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Windows.Forms
Imports DCS_Updater_GUI_Utility.SIMULATOR_MODULE_REGISTRY
Imports MetroSet_UI.Design
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Native.Defines
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Text.RegularExpressions.Regex
Imports System.Threading

Partial Public Class FORM_MAIN
    Inherits MetroSetForm
#Region "Component Initialization Routine"
    <DebuggerStepThrough()> Private Sub InitializeComponentPart97()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FORM_MAIN))
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION_HEADER.Name = "MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION_HEADER"
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION_HEADER.Size = New System.Drawing.Size(288, 22)
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION_HEADER.Text = "Enter A Custom Version #:"
        '
        'MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION
        '
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.AutoSize = False
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.BackColor = System.Drawing.SystemColors.Control
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.MaxLength = 20
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.Name = "MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION"
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.Size = New System.Drawing.Size(175, 22)
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_VERSION.ToolTipText = "Enter a valid version #, leave blank to updat eto most recent."
        '
        'MASTER_BUILD_MENU_UPDATE_CUSTOM_SEPARATOR_01
        '
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_SEPARATOR_01.Name = "MASTER_BUILD_MENU_UPDATE_CUSTOM_SEPARATOR_01"
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_SEPARATOR_01.Size = New System.Drawing.Size(285, 6)
        '
        'MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH
        '
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH.Enabled = False
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH.Name = "MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH"
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH.Size = New System.Drawing.Size(288, 22)
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH.Text = "Launch update to custom build / branch"
        Me.MASTER_BUILD_MENU_UPDATE_CUSTOM_LAUNCH.ToolTipText = "Requires version number or branch to be entered"
        '
        'MASTER_BUILD_MENU_SEPARATOR_05
        '
        Me.MASTER_BUILD_MENU_SEPARATOR_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MASTER_BUILD_MENU_SEPARATOR_05.Name = "MASTER_BUILD_MENU_SEPARATOR_05"
        Me.MASTER_BUILD_MENU_SEPARATOR_05.Size = New System.Drawing.Size(295, 6)
        '
        'MASTER_BUILD_MENU_RESET
        '
        Me.MASTER_BUILD_MENU_RESET.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.MASTER_BUILD_MENU_RESET.Image = My.Resources.Resources.ICON_SYSTRAY_CLOSE
        Me.MASTER_BUILD_MENU_RESET.Name = "MASTER_BUILD_MENU_RESET"
        Me.MASTER_BUILD_MENU_RESET.Size = New System.Drawing.Size(298, 22)
        Me.MASTER_BUILD_MENU_RESET.Text = "SIM BUILD SLOT CLEAR AND RESET"
        '
        'UPDATE_ALL_SETTINGS_MENU
        '
        Me.UPDATE_ALL_SETTINGS_MENU.BackgroundImage = My.Resources.Resources.SYSTEM_TRAY_BACKGROUND
        Me.UPDATE_ALL_SETTINGS_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.UPDATE_ALL_SETTINGS_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UPDATE_ALL_SETTINGS_MENU_HEADER, Me.UPDATE_ALL_SETTINGS_MENU_SEPARATOR_00, Me.UPDATE_ALL_SETTINGS_MENU_SLOT01, Me.UPDATE_ALL_SETTINGS_MENU_SLOT02, Me.UPDATE_ALL_SETTINGS_MENU_SLOT03, Me.UPDATE_ALL_SETTINGS_MENU_SLOT04, Me.UPDATE_ALL_SETTINGS_MENU_SLOT05, Me.UPDATE_ALL_SETTINGS_MENU_SLOT06, Me.UPDATE_ALL_SETTINGS_MENU_SLOT07, Me.UPDATE_ALL_SETTINGS_MENU_SLOT08, Me.UPDATE_ALL_SETTINGS_MENU_SLOT09, Me.UPDATE_ALL_SETTINGS_MENU_SLOT10, Me.UPDATE_ALL_SETTINGS_MENU_SLOT11, Me.UPDATE_ALL_SETTINGS_MENU_SLOT12, Me.UPDATE_ALL_SETTINGS_MENU_SEPARATOR_01, Me.UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS})
        Me.UPDATE_ALL_SETTINGS_MENU.Name = "ContextMenuStrip_BUILDS"
        Me.UPDATE_ALL_SETTINGS_MENU.Size = New System.Drawing.Size(231, 324)
        '
        'UPDATE_ALL_SETTINGS_MENU_HEADER
        '
        Me.UPDATE_ALL_SETTINGS_MENU_HEADER.AutoSize = False
        Me.UPDATE_ALL_SETTINGS_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UPDATE_ALL_SETTINGS_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_USERSETTINGS
        Me.UPDATE_ALL_SETTINGS_MENU_HEADER.Name = "UPDATE_ALL_SETTINGS_MENU_HEADER"
        Me.UPDATE_ALL_SETTINGS_MENU_HEADER.Size = New System.Drawing.Size(378, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_HEADER.Text = "Set Update All Slot Order"
        Me.UPDATE_ALL_SETTINGS_MENU_HEADER.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'UPDATE_ALL_SETTINGS_MENU_SEPARATOR_00
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SEPARATOR_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_SEPARATOR_00.Name = "UPDATE_ALL_SETTINGS_MENU_SEPARATOR_00"
        Me.UPDATE_ALL_SETTINGS_MENU_SEPARATOR_00.Size = New System.Drawing.Size(227, 6)
        '
        'UPDATE_ALL_SETTINGS_MENU_SEPARATOR_01
        '
        Me.UPDATE_ALL_SETTINGS_MENU_SEPARATOR_01.Name = "UPDATE_ALL_SETTINGS_MENU_SEPARATOR_01"
        Me.UPDATE_ALL_SETTINGS_MENU_SEPARATOR_01.Size = New System.Drawing.Size(227, 6)
        '
        'UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS
        '
        Me.UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS.AutoSize = False
        Me.UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS.Image = My.Resources.Resources.ICON_SYSTRAY_CLOSE
        Me.UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS.Name = "UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS"
        Me.UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS.Size = New System.Drawing.Size(378, 22)
        Me.UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS.Text = "Clear Slot Order"
        Me.UPDATE_ALL_SETTINGS_MENU_CLEAR_SLOTS.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'DONATE_LINKS_MENU
        '
        Me.DONATE_LINKS_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.DONATE_LINKS_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DONATE_LINKS_MENU_HEADER, Me.DONATE_LINKS_MENU_SEPARATOR_00, Me.DONATE_LINKS_MENU_PAYPAL, Me.DONATE_LINKS_MENU_CASHAPP, Me.DONATE_LINKS_MENU_SEPARATOR_01, Me.DONATE_LINKS_MENU_FACEBOOK, Me.DONATE_LINKS_MENU_EFILES, Me.DONATE_LINKS_MENU_YOUTUBE, Me.DONATE_LINKS_MENU_SEPARATOR_02, Me.DONATE_LINKS_MENU_EDTHREAD})
        Me.DONATE_LINKS_MENU.Name = "ContextMenuStrip_HELP"
        Me.DONATE_LINKS_MENU.Size = New System.Drawing.Size(282, 176)
        '
        'DONATE_LINKS_MENU_HEADER
        '
        Me.DONATE_LINKS_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.DONATE_LINKS_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DONATE_LINKS_MENU_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.DONATE_LINKS_MENU_HEADER.Name = "DONATE_LINKS_MENU_HEADER"
        Me.DONATE_LINKS_MENU_HEADER.Size = New System.Drawing.Size(281, 22)
        Me.DONATE_LINKS_MENU_HEADER.Text = "Donate | Links Menu"
        '
        'DONATE_LINKS_MENU_SEPARATOR_00
        '
        Me.DONATE_LINKS_MENU_SEPARATOR_00.Name = "DONATE_LINKS_MENU_SEPARATOR_00"
        Me.DONATE_LINKS_MENU_SEPARATOR_00.Size = New System.Drawing.Size(278, 6)
        '
        'DONATE_LINKS_MENU_PAYPAL
        '
        Me.DONATE_LINKS_MENU_PAYPAL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.DONATE_LINKS_MENU_PAYPAL.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DONATE_LINKS_MENU_PAYPAL.Image = My.Resources.Resources.ICON_SYSTRAY_PAYPAL
        Me.DONATE_LINKS_MENU_PAYPAL.Name = "DONATE_LINKS_MENU_PAYPAL"
        Me.DONATE_LINKS_MENU_PAYPAL.Size = New System.Drawing.Size(281, 22)
        Me.DONATE_LINKS_MENU_PAYPAL.Text = "Donate through PayPal"
        '
        'DONATE_LINKS_MENU_CASHAPP
        '
        Me.DONATE_LINKS_MENU_CASHAPP.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DONATE_LINKS_MENU_CASHAPP.Image = My.Resources.Resources.ICON_SYSTRAY_CASHAPP
        Me.DONATE_LINKS_MENU_CASHAPP.Name = "DONATE_LINKS_MENU_CASHAPP"
        Me.DONATE_LINKS_MENU_CASHAPP.Size = New System.Drawing.Size(281, 22)
        Me.DONATE_LINKS_MENU_CASHAPP.Text = "Donate through CashApp"
        '
        'DONATE_LINKS_MENU_SEPARATOR_01
        '
        Me.DONATE_LINKS_MENU_SEPARATOR_01.Name = "DONATE_LINKS_MENU_SEPARATOR_01"
        Me.DONATE_LINKS_MENU_SEPARATOR_01.Size = New System.Drawing.Size(278, 6)
        '
        'DONATE_LINKS_MENU_FACEBOOK
        '
        Me.DONATE_LINKS_MENU_FACEBOOK.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DONATE_LINKS_MENU_FACEBOOK.Image = My.Resources.Resources.ICON_SYSTRAY_FACEBOOK
        Me.DONATE_LINKS_MENU_FACEBOOK.Name = "DONATE_LINKS_MENU_FACEBOOK"
        Me.DONATE_LINKS_MENU_FACEBOOK.Size = New System.Drawing.Size(281, 22)
        Me.DONATE_LINKS_MENU_FACEBOOK.Text = "Falconwing Studio Facebook Page"
        '
        'DONATE_LINKS_MENU_EFILES
        '
        Me.DONATE_LINKS_MENU_EFILES.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DONATE_LINKS_MENU_EFILES.Image = My.Resources.Resources.ICON_SYSTRAY_UPDATER
        Me.DONATE_LINKS_MENU_EFILES.Name = "DONATE_LINKS_MENU_EFILES"
        Me.DONATE_LINKS_MENU_EFILES.Size = New System.Drawing.Size(281, 22)
        Me.DONATE_LINKS_MENU_EFILES.Text = "Falconwing Studio E.D. E-Files Page"
        '
        'DONATE_LINKS_MENU_YOUTUBE
        '
        Me.DONATE_LINKS_MENU_YOUTUBE.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DONATE_LINKS_MENU_YOUTUBE.Image = My.Resources.Resources.MENU_ICONS_YOUTUBE
        Me.DONATE_LINKS_MENU_YOUTUBE.Name = "DONATE_LINKS_MENU_YOUTUBE"
        Me.DONATE_LINKS_MENU_YOUTUBE.Size = New System.Drawing.Size(281, 22)
        Me.DONATE_LINKS_MENU_YOUTUBE.Text = "Falconwing Studio YouTube"
        '
        'DONATE_LINKS_MENU_SEPARATOR_02
        '
        Me.DONATE_LINKS_MENU_SEPARATOR_02.Name = "DONATE_LINKS_MENU_SEPARATOR_02"
        Me.DONATE_LINKS_MENU_SEPARATOR_02.Size = New System.Drawing.Size(278, 6)
        '
        'DONATE_LINKS_MENU_EDTHREAD
        '
        Me.DONATE_LINKS_MENU_EDTHREAD.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DONATE_LINKS_MENU_EDTHREAD.Image = My.Resources.Resources.ICON_SYSTRAY_UPDATER
        Me.DONATE_LINKS_MENU_EDTHREAD.Name = "DONATE_LINKS_MENU_EDTHREAD"
        Me.DONATE_LINKS_MENU_EDTHREAD.Size = New System.Drawing.Size(281, 22)
        Me.DONATE_LINKS_MENU_EDTHREAD.Text = "DCS Updater Utility Forum Discussion"
        '
        'PROCESSES_APP_THREADS_MENU
        '
        Me.PROCESSES_APP_THREADS_MENU.BackgroundImage = My.Resources.Resources.SYSTEM_TRAY_BACKGROUND
        Me.PROCESSES_APP_THREADS_MENU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PROCESSES_APP_THREADS_MENU.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROCESSES_APP_THREADS_MENU.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PROCESSES_APP_THREADS_MENU_HEADER, Me.PROCESSES_APP_THREADS_MENU_SEPARATOR_00, Me.PROCESSES_APP_THREADS_MENU_THREAD_00, Me.PROCESSES_APP_THREADS_MENU_THREAD_01, Me.PROCESSES_APP_THREADS_MENU_THREAD_02, Me.PROCESSES_APP_THREADS_MENU_THREAD_03, Me.PROCESSES_APP_THREADS_MENU_THREAD_04, Me.PROCESSES_APP_THREADS_MENU_THREAD_05, Me.PROCESSES_APP_THREADS_MENU_THREAD_06, Me.PROCESSES_APP_THREADS_MENU_THREAD_07, Me.PROCESSES_APP_THREADS_MENU_THREAD_08, Me.PROCESSES_APP_THREADS_MENU_THREAD_09, Me.PROCESSES_APP_THREADS_MENU_THREAD_10, Me.PROCESSES_APP_THREADS_MENU_THREAD_11, Me.PROCESSES_APP_THREADS_MENU_THREAD_12, Me.PROCESSES_APP_THREADS_MENU_THREAD_13, Me.PROCESSES_APP_THREADS_MENU_SEPARATOR_01, Me.PROCESSES_APP_THREADS_MENU_SCAN})
        Me.PROCESSES_APP_THREADS_MENU.Name = "ContextMenuStrip_SIM_PROCESSES"
        Me.PROCESSES_APP_THREADS_MENU.Size = New System.Drawing.Size(351, 368)
        '
        'PROCESSES_APP_THREADS_MENU_HEADER
        '
        Me.PROCESSES_APP_THREADS_MENU_HEADER.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PROCESSES_APP_THREADS_MENU_HEADER.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_HEADER.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_HEADER.Name = "PROCESSES_APP_THREADS_MENU_HEADER"
        Me.PROCESSES_APP_THREADS_MENU_HEADER.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_HEADER.Text = "Application Thread Status"
        '
        'PROCESSES_APP_THREADS_MENU_SEPARATOR_00
        '
        Me.PROCESSES_APP_THREADS_MENU_SEPARATOR_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_SEPARATOR_00.Name = "PROCESSES_APP_THREADS_MENU_SEPARATOR_00"
        Me.PROCESSES_APP_THREADS_MENU_SEPARATOR_00.Size = New System.Drawing.Size(347, 6)
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_00
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_00.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_00.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_00.Name = "PROCESSES_APP_THREADS_MENU_THREAD_00"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_00.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_00.Text = "Thread 00 : App Master UI and Director Thread"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_00.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_01
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_01.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_01.Name = "PROCESSES_APP_THREADS_MENU_THREAD_01"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_01.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_01.Text = "Thread 01 : Sim Module Scan Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_01.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_02
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_02.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_02.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_02.Name = "PROCESSES_APP_THREADS_MENU_THREAD_02"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_02.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_02.Text = "Thread 02 : Sim Directory Scan Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_02.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_03
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_03.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_03.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_03.Name = "PROCESSES_APP_THREADS_MENU_THREAD_03"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_03.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_03.Text = "Thread 03 : Sim Build Scan Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_03.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_04
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_04.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_04.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_04.Name = "PROCESSES_APP_THREADS_MENU_THREAD_04"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_04.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_04.Text = "Thread 04 : Sim User Profile Scan Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_04.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_05
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_05.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_05.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_05.Name = "PROCESSES_APP_THREADS_MENU_THREAD_05"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_05.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_05.Text = "Thread 05 : Sim User Profile Backup Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_05.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_06
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_06.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_06.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_06.Name = "PROCESSES_APP_THREADS_MENU_THREAD_06"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_06.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_06.Text = "Thread 06 : Sim User Profile Delete Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_06.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_07
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_07.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_07.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_07.Name = "PROCESSES_APP_THREADS_MENU_THREAD_07"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_07.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_07.Text = "Thread 07 : Sim DirectX Diagnostic Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_07.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_08
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_08.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_08.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_08.Name = "PROCESSES_APP_THREADS_MENU_THREAD_08"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_08.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_08.Text = "Thread 08 : Sim Custom Installer Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_08.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_09
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_09.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_09.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_09.Name = "PROCESSES_APP_THREADS_MENU_THREAD_09"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_09.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_09.Text = "Thread 09 : Sim Calculate Preset Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_09.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_10
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_10.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_10.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_10.Name = "PROCESSES_APP_THREADS_MENU_THREAD_10"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_10.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_10.Text = "Thread 10 : Sim Shader Purge Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_10.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_11
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_11.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_11.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_11.Name = "PROCESSES_APP_THREADS_MENU_THREAD_11"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_11.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_11.Text = "Thread 11 : Sim Update All Builds Engine"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_11.ToolTipText = "Click to Terminate Selected Process"
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_12
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_12.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_12.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_12.Name = "PROCESSES_APP_THREADS_MENU_THREAD_12"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_12.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_12.Text = "Thread 12 : App UI Update Controls Engine (Disabled)"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_12.ToolTipText = "Click to Terminate Selected Process"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_12.Visible = False
        '
        'PROCESSES_APP_THREADS_MENU_THREAD_13
        '
        Me.PROCESSES_APP_THREADS_MENU_THREAD_13.Enabled = False
        Me.PROCESSES_APP_THREADS_MENU_THREAD_13.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_THREAD_13.Image = My.Resources.Resources.ICON_SYSTRAY_INFO
        Me.PROCESSES_APP_THREADS_MENU_THREAD_13.Name = "PROCESSES_APP_THREADS_MENU_THREAD_13"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_13.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_THREAD_13.Text = "- No Model Viewer Processes Running"
        Me.PROCESSES_APP_THREADS_MENU_THREAD_13.Visible = False
        '
        'PROCESSES_APP_THREADS_MENU_SEPARATOR_01
        '
        Me.PROCESSES_APP_THREADS_MENU_SEPARATOR_01.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_SEPARATOR_01.Name = "PROCESSES_APP_THREADS_MENU_SEPARATOR_01"
        Me.PROCESSES_APP_THREADS_MENU_SEPARATOR_01.Size = New System.Drawing.Size(347, 6)
        '
        'PROCESSES_APP_THREADS_MENU_SCAN
        '
        Me.PROCESSES_APP_THREADS_MENU_SCAN.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PROCESSES_APP_THREADS_MENU_SCAN.Image = My.Resources.Resources.ICON_SYSTRAY_RESTART
        Me.PROCESSES_APP_THREADS_MENU_SCAN.Name = "PROCESSES_APP_THREADS_MENU_SCAN"
        Me.PROCESSES_APP_THREADS_MENU_SCAN.Size = New System.Drawing.Size(350, 22)
        Me.PROCESSES_APP_THREADS_MENU_SCAN.Text = "Rescan App Threads"
        '
        'FORM_MAIN
        '
        Me.AllowResize = False
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1400, 770)
        Me.ControlBox = False
        Me.Controls.Add(Me.HOME_ELAPSED_APP)
        Me.Controls.Add(Me.HOME_APP_STATUS)
        Me.Controls.Add(Me.TAB_CONTROL_LAUNCHERS)
        Me.Controls.Add(Me.HOME_DIVIDER_000)
        Me.Controls.Add(Me.HOME_PROGRESS_PERCENT)
        Me.Controls.Add(Me.APP_HOME_HEADER_LABEL)
        Me.Controls.Add(Me.HOME_USER_SETTINGS_BUTTON)
        Me.Controls.Add(Me.HOME_HELP_BUTTON)
        Me.Controls.Add(Me.HOME_PROGRESS_BAR_01)
        Me.Controls.Add(Me.HOME_MINI_BUTTON)
        Me.Controls.Add(Me.HOME_MINIMIZE_BUTTON)
        Me.Controls.Add(Me.HOME_CLOSE_BUTTON)
        Me.Controls.Add(Me.HOME_PRESETS)
        Me.Controls.Add(Me.HOME_BUILDS)
        Me.Controls.Add(Me.HOME_LOGO)
        Me.Controls.Add(Me.TAB_CONTROL_MAIN)
        Me.Controls.Add(Me.HOME_LOG_TEXTBOX_LARGE)
        Me.Controls.Add(Me.HOME_ELAPSED_SIM_LABEL)
        Me.Controls.Add(Me.HOME_ELAPSED_MODELVIEWER_LABEL)
        Me.Controls.Add(Me.HOME_SIM_STATUS)
        Me.Controls.Add(Me.HOME_ELAPSED_UPDATER_LABEL)
        Me.Controls.Add(Me.MODULES_UNLISTED_CHECKBOX)
        Me.Controls.Add(Me.MODULES_UNLISTED_INSTALL_BUTTON)
        Me.Controls.Add(Me.MODULES_UNLISTED_UNINSTALL_BUTTON)
        Me.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderHeight = 30
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(2200, 1155)
        Me.MinimumSize = New System.Drawing.Size(1400, 770)
        Me.Name = "FORM_MAIN"
        Me.Padding = New System.Windows.Forms.Padding(12, 90, 12, 12)
        Me.ShowLeftRect = False
        Me.ShowTitle = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StyleManager = Me.STYLE_MANAGER_MAIN
        Me.Text = "DCS UPDATER / LAUNCHER GUI UTILITY, VERSION: X.X.X.XX, BUILD: X.XX.XXXX."
        Me.ThemeName = "MetroLight"
        Me.TAB_CONTROL_MAIN.ResumeLayout(False)
        Me.TAB_CONTROL_MAIN_HOME.ResumeLayout(False)
        Me.TAB_CONTROL_MAIN_HOME.PerformLayout()
        Me.TAB_CONTROL_INFORMATION.ResumeLayout(False)
        Me.TAB_CONTROL_INFORMATION_PRESETS.ResumeLayout(False)
        Me.TAB_CONTROL_INFORMATION_PRESETS.PerformLayout()
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.ResumeLayout(False)
        Me.TAB_CONTROL_INFORMATION_LOGBOOK.PerformLayout()
        CType(Me.HOME_LOGBOOK_PILOT_PICTURE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB_CONTROL_INFORMATION_MODULES.ResumeLayout(False)
        Me.TAB_CONTROL_INFORMATION_MODULES.PerformLayout()
        CType(Me.MODULE_CHART_TYPE_HOME, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB_CONTROL_BUILDS.ResumeLayout(False)
        Me.TAB_CONTROL_BUILDS_CLIENT.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT06.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT05.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT04.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT03.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT02.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT01.ResumeLayout(False)
        Me.TAB_CONTROL_BUILDS_SERVER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08_UPDATER.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT12.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT11.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT10.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT09.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT08.ResumeLayout(False)
        Me.HOME_UPDATE_AVAILABLE_PANEL_SLOT07.ResumeLayout(False)
        Me.TAB_CONTROL_VERSIONS_SERVERS.ResumeLayout(False)
        Me.TAB_CONTROL_VERSIONS_SERVERS_VERSIONS.ResumeLayout(False)
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONNECTIONS.ResumeLayout(False)
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.ResumeLayout(False)
        Me.TAB_CONTROL_VERSIONS_SERVERS_CONSOLE.PerformLayout()
        Me.TAB_CONTROL_MAIN_BUILD_MANAGE.ResumeLayout(False)
        Me.TAB_CONTROL_BUILD_MGMNT.ResumeLayout(False)
        Me.TAB_CONTROL_BUILD_MGMENT_SIM.ResumeLayout(False)
        CType(Me.BUILD_MANAGEMENT_BUILD_STATS_CHART, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB_CONTROL_BUILD_MGMENT_SG.ResumeLayout(False)
        CType(Me.BUILD_MANAGEMENT_USER_STATS_CHART, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB_CONTROL_MAIN_MODULES.ResumeLayout(False)
        Me.TAB_CONTROL_MODULES.ResumeLayout(False)
        Me.TAB_CONTROL_MODULE_HOME.ResumeLayout(False)
        Me.TAB_CONTROL_MODULE_HOME.PerformLayout()
        CType(Me.MODULE_CHART_SIZE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MODULE_CHART_TYPE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TAB_CONTROL_MODULE_JETS.ResumeLayout(False)
        Me.FLOW_PANEL_JETS.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_A10A.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_A10CV1.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_A10CV2.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_AJS37.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_AV8B.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_C101.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_F14AB.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_F15C.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_F15E.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_F16CM.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_F18C.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_F4E.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_F5E.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_F5ERM.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_FCS_F5E.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_F86F.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_FCS_F86F.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_FLAMINGCLIFFS2024.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_JF17.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_L39.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_MB339.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_MIRAGEF1.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_MIRAGE2000.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_MIG15.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_FCS_MIG15.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_MIG19.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_MIG21.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_MIG29.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_SU25A.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_SU25T.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_SU27.ResumeLayout(False)
        Me.MODULES_PANEL_JETS_SU33.ResumeLayout(False)
        Me.TAB_CONTROL_MODULE_PROPELLERS.ResumeLayout(False)
        Me.FLOW_PANEL_PROPELLER.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_BF109K4.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_CHRISTENEAGLEII.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_FW190A8.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_FW190D9.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_I16.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_MOSQUITOFBVI.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_P47D.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_P51D.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_SPITFIRELFIX.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_TF51D.ResumeLayout(False)
        Me.MODULES_PANEL_PROPELLER_YAK52.ResumeLayout(False)
        Me.TAB_CONTROL_MODULE_HELICOPTERS.ResumeLayout(False)
        Me.FLOW_PANEL_ROTARY.ResumeLayout(False)
        Me.MODULES_PANEL_HELICOPTERS_AH64D.ResumeLayout(False)
        Me.MODULES_PANEL_HELICOPTERS_CH47F.ResumeLayout(False)
        Me.MODULES_PANEL_HELICOPTERS_KA50_V2.ResumeLayout(False)
        Me.MODULES_PANEL_HELICOPTERS_KA50V3.ResumeLayout(False)
        Me.MODULES_PANEL_HELICOPTERS_MI24P.ResumeLayout(False)
        Me.MODULES_PANEL_HELICOPTERS_MI8MTV2.ResumeLayout(False)
        Me.MODULES_PANEL_HELICOPTERS_OH58D.ResumeLayout(False)
        Me.MODULES_PANEL_HELICOPTERS_SA342.ResumeLayout(False)
        Me.MODULES_PANEL_HELICOPTERS_UH1H.ResumeLayout(False)
        Me.TAB_CONTROL_MODULE_THEATERS.ResumeLayout(False)
        Me.FLOW_PANEL_THEATERS.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_CAUCASUS.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_NEVADA.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_NORMANDY.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_PERSIAN_GULF.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_THE_CHANNEL.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_SYRIA.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_MARIANAS_MODERN.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_FALKLANDS.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_SINAI.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_KOLA.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_AFGHANISTAN.ResumeLayout(False)
        Me.MODULES_PANEL_THEATER_IRAQ.ResumeLayout(False)
        Me.TAB_CONTROL_MODULE_ASSETPACKS.ResumeLayout(False)
        Me.FLOW_PANEL_ASSETPACKS.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_COMBINED_ARMS.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_WWII.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_RAILWAYS.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_CHINESE.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_CVN.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_KUZNETSOV.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_FALKLANDS.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_HEAVYMETAL.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_WEAPONS.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_MASSUN.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_NEW_TEST.ResumeLayout(False)
        Me.MODULES_PANEL_ASSETPACK_NEW_TEST.PerformLayout()
        Me.TAB_CONTROL_MODULE_TECHNOLOGIES.ResumeLayout(False)
        Me.FLOW_PANEL_GPS.ResumeLayout(False)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CORE.ResumeLayout(False)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101CC.ResumeLayout(False)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_C101EB.ResumeLayout(False)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_CHRISTENEAGLEII.ResumeLayout(False)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_L39C.ResumeLayout(False)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_MI8MTV2.ResumeLayout(False)
        Me.MODULES_PANEL_TECHNOLOGY_GPS_SA342.ResumeLayout(False)
        Me.TAB_CONTROL_MODULE_CAMPAIGNS.ResumeLayout(False)
        Me.FLOW_PANEL_CAMPAIGNS.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_SU27_TUA.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_KA50_TR.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEW.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F15C_RF162.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_A10C_RF162.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_A10C_BFT.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_P51D_HS.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_TMR.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFURY.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_A10C_AFT.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AGB.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TB.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_A10C_SS.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F5E_AAM.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_ARGO.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TOF.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TTQ.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_OEP.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F15C_TGW.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_P51D_CHRN.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_AJS_RF162.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F15C_AGB.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_L39ZA_KUR.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_MIRAGE2000_RF162.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_MULTI_MOTH.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_SPIT_TBS.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_CAR_FLG.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_P51D_BNB.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_A10C_TEWv3.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F18_AGB.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_BF109K4_JAG.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_UH1H_WA.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F86F_HOY.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F18C_SH2.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_MI8_TC1.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RO.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_FW190A8_HOR.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F14_ZN5.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_AV8B_SW.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F18C_OPON.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F5E_BSR.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F16C_RF211.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_F18C_RS.ResumeLayout(False)
        Me.MODULES_PANEL_CAMPAIGN_A10C_OPFREEDOM.ResumeLayout(False)
    End Sub
#End Region
End Class
