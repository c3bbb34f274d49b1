Partial Public Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm
    '
    '``````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````
    ' DCS UPDATER MASTER FORM MADE FROM SCRATCH:
    ' PURPOSE: THIS FORMS MANAGES ALL OTHER FUNCTIONS OF THE APPLICATION
    '``````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````````''

    Public Sub New()
        InitializeComponent()
    End Sub

    '===========================================================================================================================
    ' GLOBAL DCS UPDATER MASTER FORM VARIABLES (COMMON VARIABLES) (SCAN STATUS. ETC.)
    '===========================================================================================================================

    'APP VERSION AND UPDATE VARIABLES
    Public APPVERSION As String = Me.GetType().Assembly.GetName.Version.ToString()

    'SETTINGS 
    Public APP_SETTINGS_SCALE As String = "1.00"
    ''' <summary>
    ''' Both scale fields hold text with a period as the decimal mark, as in "1.00". A conversion
    ''' that follows the current culture can misread that text. Where the period is the group
    ''' separator, "1.00" can come back as one hundred instead of one. Parse it with the invariant
    ''' culture so the value stays at 1.0.
    ''' </summary>
    Public APP_SCALING_CHANGE As Boolean = False
    ''' <summary>
    ''' The factor APP_SCALE_APPLY multiplies sizes by. It is a number, so the sizes scale alike in
    ''' every culture; text from APP_SETTINGS_SCALE is parsed with the invariant culture before it
    ''' is stored here. Outside a scale change it holds the window's scale, 1.25 at 1.25x.
    ''' </summary>
    Public NEWSCALE As Double = 1.0

    ' DCS UPDATER MASTER LOGGING VARIABLES 
    Public CAT_APP As String = " | APP      | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> |  
    ''' <summary>
    ''' Each category tag is a label padded with spaces to eight characters and wrapped in " | "
    ''' separators, so every tag is fourteen characters long. " | SKIPPING | " has the longest label
    ''' and sets that width. A new tag must keep the same width, or every log column after it
    ''' shifts.
    ''' </summary>
    Public CAT_NFO As String = " | INFO     | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> |  
    Public CAT_LOD As String = " | LOAD     | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> |  
    Public CAT_SAV As String = " | SAVE     | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> |  
    Public CAT_CHK As String = " | CHECK    | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> |
    Public CAT_ERR As String = " | ERROR    | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> | 
    Public CAT_WRN As String = " | WARNING  | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> | 
    Public CAT_SCN As String = " | SCAN     | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> | 
    ''' <summary>
    ''' "APP UI" has a space inside the label but is still padded to eight characters. Splitting a
    ''' log line on spaces breaks this label in two. Splitting on "|" keeps every category whole.
    ''' </summary>
    Public CAT_USI As String = " | APP UI   | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> | 
    Public CAT_USR As String = " | USER     | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> | 
    Public CAT_SPT As String = " | SUPPORT  | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> | 
    Public CAT_NET As String = " | NETWORK  | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> | 
    Public CAT_SYS As String = " | SYSTEM   | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> | 
    Public CAT_SET As String = " | SETTING  | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> | 
    Public CAT_SKP As String = " | SKIPPING | " '<APP MASTER FUNCTION> | CATEGORY | <FUNCTION> | <ACTION> | <STATUS> | 
    'NOTE: ALL LOGGING IS IN A CATEGORIZED FORMAT AS SHOWN IN THIS EXAMPLE:
    'MyLog("DCS MANAGER" + CDB + "DCS VERSIONS" + CDB + "VERIFY" + CDB + "100% COMPLETE: FINISHED SCANNING VERSIONS")
    '======================================================================================
    ' HARDWARE SCREEN INFO
    '======================================================================================
    Public SYS_HARDWARE_SCREENS_PRIMARY = System.Windows.Forms.Screen.PrimaryScreen
    ''' <summary>
    ''' Field initializers run each time the form is constructed. They run after the base form
    ''' constructor and before the body of Sub New, so before InitializeComponent. No designer
    ''' control exists at that point, so no initializer in this class may read one. The screen list
    ''' is fixed at that moment, and a monitor attached later is not in this array. It is declared
    ''' without As, so it is typed Object. Member calls on it are late-bound and compile only with
    ''' Option Strict Off.
    ''' </summary>
    Public SYS_HARDWARE_SCREENS_ALL = System.Windows.Forms.Screen.AllScreens
    ''' <summary>
    ''' Holds a copy of the culture name, such as "en-US", taken at construction. If the thread
    ''' culture changes later, this text does not change with it.
    ''' </summary>
    Public SYS_HARDWARE_LOCALIZATION_TYPE As String = Globalization.CultureInfo.CurrentCulture.ToString
    ''' <summary>
    ''' Holds the NetBIOS name of the machine. Like the other fields here declared without As, it is
    ''' typed Object.
    ''' </summary>
    Public SYS_HARDWARE_MACHINE_PROFILE = Environment.MachineName
    Public SYS_HARDWARE_OS_NAME = My.Computer.Info.OSFullName
    ''' <summary>
    ''' The OS version is dotted numeric text. Compare it as System.Version, not as a string, for
    ''' the reason given at the updater version lines further down.
    ''' </summary>
    Public SYS_HARDWARE_OS_VERSION = My.Computer.Info.OSVersion
    ''' <summary>
    ''' Converts bytes to gibibytes: 1073741824 is 1024 cubed, and Round keeps one decimal place.
    ''' 34359738368 bytes shows as 32, and 17000000000 bytes is 15.83..., shown as 15.8. The ULong
    ''' total divided with "/" gives a Double, and the Object field holds that Double.
    ''' </summary>
    Public SYS_HARDWARE_TOTAL_SYSTEM_MEMORY = Math.Round(My.Computer.Info.TotalPhysicalMemory / 1073741824, 1)
    ''' <summary>
    ''' Uses the same conversion as the total. Free memory changes all the time, and this figure is
    ''' only what was free when the form was constructed. Read My.Computer.Info again for a current
    ''' value.
    ''' </summary>
    Public SYS_HARDWARE_AVAIL_SYSTEM_MEMORY = Math.Round(My.Computer.Info.AvailablePhysicalMemory / 1073741824, 1)
    ''' <summary>
    ''' The four CPU fields start empty. Unlike the memory figures and the thread count, nothing in
    ''' this block reads them from the machine.
    ''' </summary>
    Public SYS_HARDWARE_CPU_TYPE As String = String.Empty
    Public SYS_HARDWARE_CPU_NAME As String = String.Empty
    Public SYS_HARDWARE_CPU_SPEED As String = String.Empty
    Public SYS_HARDWARE_CPU_MAX_SPEED As String = String.Empty
    ''' <summary>
    ''' Environment.ProcessorCount counts logical processors, so eight cores with two hardware
    ''' threads each report 16. This field is As Integer, while the memory fields beside it are
    ''' Object.
    ''' </summary>
    Public SYS_HARDWARE_CPU_THREADS As Integer = Environment.ProcessorCount
    ''' <summary>
    ''' There is room for three adapters, 00 to 02, each with a name and vendor pair. No field
    ''' exists for a fourth adapter.
    ''' </summary>
    Public SYS_HARDWARE_GPU00_NAME As String = String.Empty
    Public SYS_HARDWARE_GPU00_VENDER As String = String.Empty
    Public SYS_HARDWARE_GPU01_NAME As String = String.Empty
    Public SYS_HARDWARE_GPU01_VENDER As String = String.Empty
    Public SYS_HARDWARE_GPU02_NAME As String = String.Empty
    Public SYS_HARDWARE_GPU02_VENDER As String = String.Empty
    ''' <summary>
    ''' Declared As String, so the Boolean False becomes the text "False" under Option Strict Off. A
    ''' test against this field compares text such as "True" or "False". A Boolean comparison first
    ''' converts the text back, and that conversion throws on any text other than those two words.
    ''' </summary>
    Public SYS_HARDWARE_RTX_ENABLED As String = False
    'https://docs.nvidia.com/gameworks/content/gameworkslibrary/coresdk/nvapi/group__drs.html#gaf2a39a4183fbe93a7f16e1c1b74ab230
    '======================================================================================
    ' USER PROFILE FOLDER PATHS
    '======================================================================================
    Public USER_PROFILE_DEF_PATH As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
    ''' <summary>
    ''' Built from the same profile folder as the line above plus a fixed subpath. It ends in a
    ''' backslash, so file names are appended directly without another separator. Nothing here
    ''' creates the folder, so it may not exist until something writes to it.
    ''' </summary>
    Public USER_PROFILE_APP_PATH As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Saved Games\DCS Updater Utility\"
    '======================================================================================
    ' MULTI THREAD MASTER THREAD VARIABLES
    '======================================================================================
    Public T1 As New Threading.Thread(AddressOf MODULE_SCAN_AND_VERIFY_MULTI_THREAD) '    SCAN FOR MODULES | MULTI THREAD
    Public T2 As New Threading.Thread(AddressOf FOLDER_SCAN_AND_VERIFY_MULTI_THREAD) '    SCAN FOR SHORTCUTS AND CHECK VR AND VERSIONS
    Public T3 As New Threading.Thread(AddressOf SCAN_BUILD_DETAILS) '                     UPDATE SYSTEM FILE VERSIONS AFTER SETUP
    Public T4 As New Threading.Thread(AddressOf SCAN_BUILD_DETAILS_SG) '                  UPDATE SYSTEM FILE VERSIONS AFTER SETUP SAVED GAMES
    Public T5 As New Threading.Thread(AddressOf SAVED_GAMES_FOLDER_BACKUP_MASTER) '      BACKUP SAVED GAMES FOLDER
    Public T6 As New Threading.Thread(AddressOf SAVED_GAMES_FOLDER_DELETE_MASTER) '      DELETE SAVED GAMES FOLDER
    Public T7 As New Threading.Thread(AddressOf DXDIAG_MULTI_THREAD) '                    GENERATE DXDIAG FILE
    Public T8 As New Threading.Thread(AddressOf INITILIZE_INSTALL_MERGED_MULTI_THREAD) '  SETUP INSTALLER
    Public T9 As New Threading.Thread(AddressOf CALCULATE_RENDERING_MULTI_THREAD) '       RENDER CALCULATIONS
    Public T10 As New Threading.Thread(AddressOf DELETE_ALL_SHADERS_MULTI_THREAD) '       DELETE SHADER FOLDERS
    ''' <summary>
    ''' All twelve fields are filled at construction whether or not their jobs ever run. An
    ''' unstarted Thread object creates no operating system thread until Start is called.
    ''' </summary>
    Public T11 As New Threading.Thread(AddressOf CHECK_AND_UPDATE_ALL_SCHEDULED_IN_ORDER) ' SCHEDULER THREAD MASTER
    Public T12 As New Threading.Thread(AddressOf BUILD_SELECT_MULTI_THREAD) '             SCAN GITHUB FOR SELECTED BUILD VERSION CHANGES
    '======================================================================================
    ' TIME AND DATE VARIABLES
    '======================================================================================
    Public CurTime As String = TimeOfDay.ToString("hh:mm:ss tt") 'GET CURRENT TIME
    ''' <summary>
    ''' CurTime is formatted once when the form is constructed and does not advance afterwards. TIME
    ''' is an Object copy of that same text. "hh" is a 12-hour clock, so 15:07:09 becomes
    ''' "03:07:09". It is followed by the culture's AM or PM designator from "tt", which some
    ''' cultures leave empty. The ":" is the culture's time separator, not a fixed colon.
    ''' </summary>
    Public TIME = CurTime
    ''' <summary>
    ''' In a custom format, "/" stands for the current culture's date separator, so the text uses
    ''' dots or dashes where the culture does. "yyy" prints at least three year digits, so a
    ''' four-digit year prints in full. The value already ends with the " | " separator, so
    ''' appending another one doubles it.
    ''' </summary>
    Public CUR_DATE As String = Format(Now, "MM/dd/yyy") & " | " 'GET CURRENT DATE
    ''' <summary>
    ''' An Object copy of CUR_DATE taken at construction. Assigning a new string to CUR_DATE later
    ''' does not change this value.
    ''' </summary>
    Public SYS_DATE = CUR_DATE

    ''' <summary>
    ''' Form opacity runs from 0.0, fully transparent, to 1.0, fully opaque, so 1.0 means no
    ''' transparency.
    ''' </summary>
    Public APP_OPACITY_VALUE As Double = 1.0
    ''' <summary>
    ''' Starts at the same value as the working opacity. Keep it inside 0.0 to 1.0 for the same
    ''' reason.
    ''' </summary>
    Public APP_OPACITY_VALUE_DEFAULT As Double = 1.0

    '====CHART VERSIONS=======================================================================================================================================================
    '============================================================================================================================================================================

    '======================================================================================
    ' DCS SIMULATOR MAIN VERSIONS
    '======================================================================================
    '======================================================================================
    ' DCS LIVE CHART VARIABLES
    '======================================================================================
    ' LEGACY EOS RELEASE CHART
    Public VERSIONS_CHART_SIM_DCS_REL_VER_A As String = "0.0"                                              ' EOS RELEASE
    ' UNIFIED OPEN BETA CHART
    Public VERSIONS_CHART_SIM_DCS_OPB_VER_A As String = "2.9.3.51704"                                      ' OPEN BETA
    ' LEGACY ALPHA CHART
    Public VERSIONS_CHART_SIM_DCS_ALP_VER_A As String = "2.2.0.12843"                                      ' EOS ALPHA
    ' UNIFIED ALPHA CHART
    Public VERSIONS_CHART_SIM_DCS_UPD_VER_A As String = "0.0"                                              ' MT ALPHA
    ''' <summary>
    ''' Under System.Version ordering, this value is above every 2.4.9 build with a revision up to
    ''' 99999 and below 2.5.0.0. "0.0" above has two parts, the fewest Version.Parse accepts. The
    ''' open beta and alpha chart values above equal VERSIONS_CHART_SIM_DCS_UNIFIED and
    ''' VERSIONS_CHART_SIM_DCS_LEGACY further down. They are separate fields, so editing one of a
    ''' pair leaves the other unchanged.
    ''' </summary>
    Public VERSIONS_CHART_SIM_LEGACYVER As String = "2.4.9.99999"

    '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    ' SAVED GAMES SLOT SETTINGS  
    '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    ' SG SLOT 1
    Public SLOT1_BUILDVERSION As String = "Not Detected"
    ''' <summary>
    ''' Each of the twelve slots has the same nine fields: three version fields, then platform,
    ''' branch, launcher, MT mode, updater and model viewer. "Not Detected" is placeholder text, not
    ''' a version, so Version.Parse throws on a version field until a real build string replaces it.
    ''' </summary>
    Public SLOT1_UPDATERVERSION As String = "Not Detected"
    Public SLOT1_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT1_PLATFORM As String = "Not Detected"
    Public SLOT1_BRANCH As String = "Not Detected"

    Public SLOT1_LAUNCHER As String = "Not Detected"

    ''' <summary>
    ''' MT_MODE starts as "Not Set", not "Not Detected". A test for the other fields' placeholder
    ''' text will not match this one.
    ''' </summary>
    Public SLOT1_MT_MODE As String = "Not Set"

    Public SLOT1_UPDATER As String = "Not Detected"
    Public SLOT1_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 2
    Public SLOT2_BUILDVERSION As String = "Not Detected"
    ''' <summary>
    ''' Slot 2 repeats slot 1 field for field, and slots 3 to 12 do the same. A field added to one
    ''' slot has no counterpart in the others until each is declared.
    ''' </summary>
    Public SLOT2_UPDATERVERSION As String = "Not Detected"
    Public SLOT2_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT2_PLATFORM As String = "Not Detected"
    Public SLOT2_BRANCH As String = "Not Detected"

    Public SLOT2_LAUNCHER As String = "Not Detected"

    Public SLOT2_MT_MODE As String = "Not Set"

    Public SLOT2_UPDATER As String = "Not Detected"
    Public SLOT2_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 3
    Public SLOT3_BUILDVERSION As String = "Not Detected"
    Public SLOT3_UPDATERVERSION As String = "Not Detected"
    Public SLOT3_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT3_PLATFORM As String = "Not Detected"
    Public SLOT3_BRANCH As String = "Not Detected"

    Public SLOT3_LAUNCHER As String = "Not Detected"

    Public SLOT3_MT_MODE As String = "Not Set"

    Public SLOT3_UPDATER As String = "Not Detected"
    Public SLOT3_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 4
    Public SLOT4_BUILDVERSION As String = "Not Detected"
    Public SLOT4_UPDATERVERSION As String = "Not Detected"
    Public SLOT4_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT4_PLATFORM As String = "Not Detected"
    Public SLOT4_BRANCH As String = "Not Detected"

    Public SLOT4_LAUNCHER As String = "Not Detected"

    Public SLOT4_MT_MODE As String = "Not Set"

    Public SLOT4_UPDATER As String = "Not Detected"
    Public SLOT4_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 5
    Public SLOT5_BUILDVERSION As String = "Not Detected"
    Public SLOT5_UPDATERVERSION As String = "Not Detected"
    Public SLOT5_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT5_PLATFORM As String = "Not Detected"
    Public SLOT5_BRANCH As String = "Not Detected"

    Public SLOT5_LAUNCHER As String = "Not Detected"

    Public SLOT5_MT_MODE As String = "Not Set"

    Public SLOT5_UPDATER As String = "Not Detected"
    Public SLOT5_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 6
    Public SLOT6_BUILDVERSION As String = "Not Detected"
    Public SLOT6_UPDATERVERSION As String = "Not Detected"
    Public SLOT6_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT6_PLATFORM As String = "Not Detected"
    Public SLOT6_BRANCH As String = "Not Detected"

    Public SLOT6_LAUNCHER As String = "Not Detected"

    Public SLOT6_MT_MODE As String = "Not Set"

    Public SLOT6_UPDATER As String = "Not Detected"
    Public SLOT6_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 7
    Public SLOT7_BUILDVERSION As String = "Not Detected"
    Public SLOT7_UPDATERVERSION As String = "Not Detected"
    Public SLOT7_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT7_PLATFORM As String = "Not Detected"
    Public SLOT7_BRANCH As String = "Not Detected"

    Public SLOT7_LAUNCHER As String = "Not Detected"

    Public SLOT7_MT_MODE As String = "Not Set"

    Public SLOT7_UPDATER As String = "Not Detected"
    Public SLOT7_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 8
    Public SLOT8_BUILDVERSION As String = "Not Detected"
    Public SLOT8_UPDATERVERSION As String = "Not Detected"
    Public SLOT8_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT8_PLATFORM As String = "Not Detected"
    Public SLOT8_BRANCH As String = "Not Detected"

    Public SLOT8_LAUNCHER As String = "Not Detected"

    Public SLOT8_MT_MODE As String = "Not Set"

    Public SLOT8_UPDATER As String = "Not Detected"
    Public SLOT8_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 9
    Public SLOT9_BUILDVERSION As String = "Not Detected"
    Public SLOT9_UPDATERVERSION As String = "Not Detected"
    Public SLOT9_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT9_PLATFORM As String = "Not Detected"
    Public SLOT9_BRANCH As String = "Not Detected"

    Public SLOT9_LAUNCHER As String = "Not Detected"

    Public SLOT9_MT_MODE As String = "Not Set"

    Public SLOT9_UPDATER As String = "Not Detected"
    Public SLOT9_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 10
    Public SLOT10_BUILDVERSION As String = "Not Detected"
    Public SLOT10_UPDATERVERSION As String = "Not Detected"
    Public SLOT10_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT10_PLATFORM As String = "Not Detected"
    Public SLOT10_BRANCH As String = "Not Detected"

    Public SLOT10_LAUNCHER As String = "Not Detected"

    Public SLOT10_MT_MODE As String = "Not Set"

    Public SLOT10_UPDATER As String = "Not Detected"
    Public SLOT10_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 11
    Public SLOT11_BUILDVERSION As String = "Not Detected"
    Public SLOT11_UPDATERVERSION As String = "Not Detected"
    Public SLOT11_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT11_PLATFORM As String = "Not Detected"
    Public SLOT11_BRANCH As String = "Not Detected"

    Public SLOT11_LAUNCHER As String = "Not Detected"

    Public SLOT11_MT_MODE As String = "Not Set"

    Public SLOT11_UPDATER As String = "Not Detected"
    Public SLOT11_MODELVIEWER As String = "Not Detected"

    ' SG SLOT 12
    Public SLOT12_BUILDVERSION As String = "Not Detected"
    Public SLOT12_UPDATERVERSION As String = "Not Detected"
    Public SLOT12_MODELVIEWERVERSION As String = "Not Detected"

    Public SLOT12_PLATFORM As String = "Not Detected"
    Public SLOT12_BRANCH As String = "Not Detected"

    Public SLOT12_LAUNCHER As String = "Not Detected"

    Public SLOT12_MT_MODE As String = "Not Set"

    Public SLOT12_UPDATER As String = "Not Detected"
    ''' <summary>
    ''' Slot numbers in these names run 1 to 12 without padding, as in SLOT1_ and SLOT12_. The
    ''' preset names below pad to two digits, as in SLOT01_. A search for one pattern does not find
    ''' the other.
    ''' </summary>
    Public SLOT12_MODELVIEWER As String = "Not Detected"

    '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    ' SELECTED UPDATE  VERSION 
    '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------

    Public SELECTED_BUILDVERSION_NOW As String = "0.0.0.0"


    '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    ' VR HEADSET PRESET SELECTION
    '-------------------------------------------------------------------------------------------------------------------------------------------------------------------------
    Public PRESET01_NAME As String = "Preset #1"
    ''' <summary>
    ''' The five general preset names. The same five default texts repeat for each slot below, and
    ''' each slot also has a sixth entry for the VR headset.
    ''' </summary>
    Public PRESET02_NAME As String = "Preset #2"
    Public PRESET03_NAME As String = "Preset #3"
    Public PRESET04_NAME As String = "Preset #4"
    Public PRESET05_NAME As String = "Preset #5"
    '-----------------------------------------------------------------
    ' SLOT 1 HEADSET PRESETS
    '-----------------------------------------------------------------
    Public SLOT01_PRESET01_NAME As String = "Preset #1"
    ''' <summary>
    ''' The per-slot names start equal to the general ones above but are separate strings. Assigning
    ''' a new name to one does not change the other.
    ''' </summary>
    Public SLOT01_PRESET02_NAME As String = "Preset #2"
    Public SLOT01_PRESET03_NAME As String = "Preset #3"
    Public SLOT01_PRESET04_NAME As String = "Preset #4"
    Public SLOT01_PRESET05_NAME As String = "Preset #5"
    ''' <summary>
    ''' The VR entry is the only per-slot preset with no general counterpart among PRESET01 to
    ''' PRESET05.
    ''' </summary>
    Public SLOT01_PRESETVR_NAME As String = "VR Headset"
    Public SLOT02_PRESET01_NAME As String = "Preset #1"
    Public SLOT02_PRESET02_NAME As String = "Preset #2"
    Public SLOT02_PRESET03_NAME As String = "Preset #3"
    Public SLOT02_PRESET04_NAME As String = "Preset #4"
    Public SLOT02_PRESET05_NAME As String = "Preset #5"
    Public SLOT02_PRESETVR_NAME As String = "VR Headset"
    Public SLOT03_PRESET01_NAME As String = "Preset #1"
    Public SLOT03_PRESET02_NAME As String = "Preset #2"
    Public SLOT03_PRESET03_NAME As String = "Preset #3"
    Public SLOT03_PRESET04_NAME As String = "Preset #4"
    Public SLOT03_PRESET05_NAME As String = "Preset #5"
    Public SLOT03_PRESETVR_NAME As String = "VR Headset"
    Public SLOT04_PRESET01_NAME As String = "Preset #1"
    Public SLOT04_PRESET02_NAME As String = "Preset #2"
    Public SLOT04_PRESET03_NAME As String = "Preset #3"
    Public SLOT04_PRESET04_NAME As String = "Preset #4"
    Public SLOT04_PRESET05_NAME As String = "Preset #5"
    Public SLOT04_PRESETVR_NAME As String = "VR Headset"
    Public SLOT05_PRESET01_NAME As String = "Preset #1"
    Public SLOT05_PRESET02_NAME As String = "Preset #2"
    Public SLOT05_PRESET03_NAME As String = "Preset #3"
    Public SLOT05_PRESET04_NAME As String = "Preset #4"
    Public SLOT05_PRESET05_NAME As String = "Preset #5"
    Public SLOT05_PRESETVR_NAME As String = "VR Headset"
    Public SLOT06_PRESET01_NAME As String = "Preset #1"
    Public SLOT06_PRESET02_NAME As String = "Preset #2"
    Public SLOT06_PRESET03_NAME As String = "Preset #3"
    Public SLOT06_PRESET04_NAME As String = "Preset #4"
    Public SLOT06_PRESET05_NAME As String = "Preset #5"
    Public SLOT06_PRESETVR_NAME As String = "VR Headset"
    Public SLOT07_PRESET01_NAME As String = "Preset #1"
    Public SLOT07_PRESET02_NAME As String = "Preset #2"
    Public SLOT07_PRESET03_NAME As String = "Preset #3"
    Public SLOT07_PRESET04_NAME As String = "Preset #4"
    Public SLOT07_PRESET05_NAME As String = "Preset #5"
    Public SLOT07_PRESETVR_NAME As String = "VR Headset"
    Public SLOT08_PRESET01_NAME As String = "Preset #1"
    Public SLOT08_PRESET02_NAME As String = "Preset #2"
    Public SLOT08_PRESET03_NAME As String = "Preset #3"
    Public SLOT08_PRESET04_NAME As String = "Preset #4"
    Public SLOT08_PRESET05_NAME As String = "Preset #5"
    Public SLOT08_PRESETVR_NAME As String = "VR Headset"
    Public SLOT09_PRESET01_NAME As String = "Preset #1"
    Public SLOT09_PRESET02_NAME As String = "Preset #2"
    Public SLOT09_PRESET03_NAME As String = "Preset #3"
    Public SLOT09_PRESET04_NAME As String = "Preset #4"
    Public SLOT09_PRESET05_NAME As String = "Preset #5"
    Public SLOT09_PRESETVR_NAME As String = "VR Headset"
    Public SLOT10_PRESET01_NAME As String = "Preset #1"
    Public SLOT10_PRESET02_NAME As String = "Preset #2"
    Public SLOT10_PRESET03_NAME As String = "Preset #3"
    Public SLOT10_PRESET04_NAME As String = "Preset #4"
    Public SLOT10_PRESET05_NAME As String = "Preset #5"
    Public SLOT10_PRESETVR_NAME As String = "VR Headset"
    Public SLOT11_PRESET01_NAME As String = "Preset #1"
    Public SLOT11_PRESET02_NAME As String = "Preset #2"
    Public SLOT11_PRESET03_NAME As String = "Preset #3"
    Public SLOT11_PRESET04_NAME As String = "Preset #4"
    Public SLOT11_PRESET05_NAME As String = "Preset #5"
    Public SLOT11_PRESETVR_NAME As String = "VR Headset"
    Public SLOT12_PRESET01_NAME As String = "Preset #1"
    Public SLOT12_PRESET02_NAME As String = "Preset #2"
    Public SLOT12_PRESET03_NAME As String = "Preset #3"
    Public SLOT12_PRESET04_NAME As String = "Preset #4"
    Public SLOT12_PRESET05_NAME As String = "Preset #5"
    ''' <summary>
    ''' Twelve slots with six names each, 72 preset name fields in all.
    ''' </summary>
    Public SLOT12_PRESETVR_NAME As String = "VR Headset"
    '-----------------------------------------------------------------
    Public SLOT1_SETPRESET As String = "Default"
    ''' <summary>
    ''' "Default" matches none of the preset name defaults. A slot still holding "Default" can
    ''' therefore be told apart from one set to "Preset #1".
    ''' </summary>
    Public SLOT2_SETPRESET As String = "Default"
    Public SLOT3_SETPRESET As String = "Default"
    Public SLOT4_SETPRESET As String = "Default"
    Public SLOT5_SETPRESET As String = "Default"
    Public SLOT6_SETPRESET As String = "Default"
    Public SLOT7_SETPRESET As String = "Default"
    Public SLOT8_SETPRESET As String = "Default"
    Public SLOT9_SETPRESET As String = "Default"
    Public SLOT10_SETPRESET As String = "Default"
    Public SLOT11_SETPRESET As String = "Default"
    Public SLOT12_SETPRESET As String = "Default"

    ''' <summary>
    ''' Upper-case text, unlike the mixed-case defaults elsewhere in this class. String "=" in
    ''' Visual Basic is case-sensitive under the default Option Compare Binary, so "Normal" does not
    ''' equal this value.
    ''' </summary>
    Public UPDATE_MASTER_MODE As String = "NORMAL"

    'FINISH THE INSTALL FOR A FULLY NEW BUILD
    'NOW START THE INSTALL AREA FOR A NEW BUILD
    Public NEW_INSTALL_INIT_UPDATER_STATUS As String = "Not Set"
    ''' <summary>
    ''' The three init fields start as "Not Set", and the three stage fields below start as
    ''' "Pending". Text comparison is exact, so each group must be tested against its own
    ''' placeholder.
    ''' </summary>
    Public NEW_INSTALL_INIT_NEWPATH_STATUS As String = "Not Set"
    Public NEW_INSTALL_INIT_BRANCH_STATUS As String = "Not Set"

    ''' <summary>
    ''' Three stages, numbered 1 to 3.
    ''' </summary>
    Public NEW_INSTALL_INIT_STAGE1_STATUS As String = "Pending"
    Public NEW_INSTALL_INIT_STAGE2_STATUS As String = "Pending"
    Public NEW_INSTALL_INIT_STAGE3_STATUS As String = "Pending"

    Public GAME_OPTIONS_EDITOR_IMPORT_FULL_LUA_PRESET As Boolean = False
    Public GAME_OPTIONS_EDITOR_PRESET_LOADED_INTO_EDITOR As Boolean = False

    ''' <summary>
    ''' These counters are Double, not Integer. Double holds whole numbers exactly up to
    ''' 9007199254740992. Dividing by a count that is still 0 gives NaN or Infinity instead of
    ''' throwing.
    ''' </summary>
    Public GAME_OPTIONS_EDITOR_PRESET_CAT_SCANNED As Double = 0

    ''' <summary>
    ''' Double division keeps the fraction: 30 loaded out of 40 scanned gives 0.75, where Integer
    ''' division with "\" gives 0. Dividing 0 by 0 while nothing has been scanned gives NaN, which
    ''' compares unequal to every number, itself included.
    ''' </summary>
    Public GAME_OPTIONS_EDITOR_SETTINGS_SCANNED As Double = 0
    Public GAME_OPTIONS_EDITOR_SETTINGS_LOADED As Double = 0
    Public GAME_OPTIONS_EDITOR_SETTINGS_SKIPPED As Double = 0
    Public GAME_OPTIONS_EDITOR_SETTINGS_EXCEPTIONS As Double = 0
    Public GAME_OPTIONS_EDITOR_SETTINGS_SUCCESS As Double = 0
    Public GAME_OPTIONS_EDITOR_SETTINGS_FAIL As Double = 0

    ''' <summary>
    ''' The save counters are separate from the load counters above. A save pass that starts without
    ''' resetting them adds to the earlier totals.
    ''' </summary>
    Public GAME_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED As Double = 0
    Public GAME_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION As Double = 0
    Public GAME_OPTIONS_EDITOR_SETTINGS_SAVE_SKIPPED As Double = 0
    Public GAME_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS As Double = 0
    Public GAME_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL As Double = 0

    ''' <summary>
    ''' The server editor counters mirror the game editor set name for name, with one set for
    ''' loading and one for saving. They are separate fields from the game set.
    ''' </summary>
    Public SERVER_OPTIONS_EDITOR_SETTINGS_SCANNED As Double = 0
    Public SERVER_OPTIONS_EDITOR_SETTINGS_LOADED As Double = 0
    Public SERVER_OPTIONS_EDITOR_SETTINGS_SKIPPED As Double = 0
    Public SERVER_OPTIONS_EDITOR_SETTINGS_EXCEPTIONS As Double = 0
    Public SERVER_OPTIONS_EDITOR_SETTINGS_SUCCESS As Double = 0
    Public SERVER_OPTIONS_EDITOR_SETTINGS_FAIL As Double = 0

    Public SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_UPDATED As Double = 0
    Public SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_EXCEPTION As Double = 0
    Public SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SKIPPED As Double = 0
    Public SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_SUCCESS As Double = 0
    Public SERVER_OPTIONS_EDITOR_SETTINGS_SAVE_FAIL As Double = 0

    ''' <summary>
    ''' Declared As String but initialized with 0.0. Under Option Strict Off the Double converts to
    ''' the text "0", not "0.0", and every String field of this kind below starts as "0".
    ''' Conversions to and from these strings follow the current culture, so 1.5 stored here becomes
    ''' "1,5" where the comma is the decimal mark.
    ''' </summary>
    Public PRESET_CPU As String = 0.0
    ''' <summary>
    ''' "+" between two of these strings joins them as text, so "2" + "3" gives "23". Convert with
    ''' CDbl first to add them as numbers. When one operand is numeric, "+" converts the string and
    ''' adds.
    ''' </summary>
    Public PRESET_SYS_MEM As String = 0.0
    Public PRESET_GPU As String = 0.0
    Public PRESET_GPU_MEM As String = 0.0
    Public PRESET_GPU_SHD As String = 0.0
    Public PRESET_GPU_RND As String = 0.0
    Public PRESET_HDD As String = 0.0

    ''' <summary>
    ''' Each setting group has seven fields, one per resource: CPU, RAM, HDD, GPU, GPU_MEM, RENDER
    ''' and SHADER. These are the same seven kinds as the page fields further down.
    ''' </summary>
    Public RENDER_RESOLUTION_CPU As String = 0.0
    Public RENDER_RESOLUTION_RAM As String = 0.0
    Public RENDER_RESOLUTION_HDD As String = 0.0
    Public RENDER_RESOLUTION_GPU As String = 0.0
    Public RENDER_RESOLUTION_GPU_MEM As String = 0.0
    Public RENDER_RESOLUTION_RENDER As String = 0.0
    Public RENDER_RESOLUTION_SHADER As String = 0.0

    Public RENDER_MONITORPROFILE_CPU As String = 0.0
    Public RENDER_MONITORPROFILE_RAM As String = 0.0
    Public RENDER_MONITORPROFILE_HDD As String = 0.0
    Public RENDER_MONITORPROFILE_GPU As String = 0.0
    Public RENDER_MONITORPROFILE_GPU_MEM As String = 0.0
    Public RENDER_MONITORPROFILE_RENDER As String = 0.0
    Public RENDER_MONITORPROFILE_SHADER As String = 0.0

    ''' <summary>
    ''' The field order differs from the resolution group, with HDD coming before RAM here. Matching
    ''' fields between groups by position instead of by suffix pairs the wrong ones.
    ''' </summary>
    Public RENDER_AVIONICS_RES_CPU As String = 0.0
    Public RENDER_AVIONICS_RES_HDD As String = 0.0
    Public RENDER_AVIONICS_RES_RAM As String = 0.0
    Public RENDER_AVIONICS_RES_GPU As String = 0.0
    Public RENDER_AVIONICS_RES_GPU_MEM As String = 0.0
    Public RENDER_AVIONICS_RES_RENDER As String = 0.0
    Public RENDER_AVIONICS_RES_SHADER As String = 0.0

    Public RENDER_MIRRORS_CPU As String = 0.0
    Public RENDER_MIRRORS_HDD As String = 0.0
    Public RENDER_MIRRORS_RAM As String = 0.0
    Public RENDER_MIRRORS_GPU As String = 0.0
    Public RENDER_MIRRORS_GPU_MEM As String = 0.0
    Public RENDER_MIRRORS_RENDER As String = 0.0
    Public RENDER_MIRRORS_SHADER As String = 0.0

    Public RENDER_REFLECTIONS_CPU As String = 0.0
    Public RENDER_REFLECTIONS_HDD As String = 0.0
    Public RENDER_REFLECTIONS_RAM As String = 0.0
    Public RENDER_REFLECTIONS_GPU As String = 0.0
    Public RENDER_REFLECTIONS_GPU_MEM As String = 0.0
    Public RENDER_REFLECTIONS_RENDER As String = 0.0
    Public RENDER_REFLECTIONS_SHADER As String = 0.0

    Public RENDER_TEXTURESQUAL_CPU As String = 0.0
    Public RENDER_TEXTURESQUAL_HDD As String = 0.0
    Public RENDER_TEXTURESQUAL_RAM As String = 0.0
    Public RENDER_TEXTURESQUAL_GPU As String = 0.0
    Public RENDER_TEXTURESQUAL_GPU_MEM As String = 0.0
    Public RENDER_TEXTURESQUAL_RENDER As String = 0.0
    Public RENDER_TEXTURESQUAL_SHADER As String = 0.0

    Public RENDER_EXTFOV_CPU As String = 0.0
    Public RENDER_EXTFOV_HDD As String = 0.0
    Public RENDER_EXTFOV_RAM As String = 0.0
    Public RENDER_EXTFOV_GPU As String = 0.0
    Public RENDER_EXTFOV_GPU_MEM As String = 0.0
    Public RENDER_EXTFOV_RENDER As String = 0.0
    Public RENDER_EXTFOV_SHADER As String = 0.0

    Public RENDER_NEWAAMODE_CPU As String = 0.0
    Public RENDER_NEWAAMODE_HDD As String = 0.0
    Public RENDER_NEWAAMODE_RAM As String = 0.0
    Public RENDER_NEWAAMODE_GPU As String = 0.0
    Public RENDER_NEWAAMODE_GPU_MEM As String = 0.0
    Public RENDER_NEWAAMODE_RENDER As String = 0.0
    Public RENDER_NEWAAMODE_SHADER As String = 0.0

    Public RENDER_SSAA_CPU As String = 0.0
    Public RENDER_SSAA_HDD As String = 0.0
    Public RENDER_SSAA_RAM As String = 0.0
    Public RENDER_SSAA_GPU As String = 0.0
    Public RENDER_SSAA_GPU_MEM As String = 0.0
    Public RENDER_SSAA_RENDER As String = 0.0
    Public RENDER_SSAA_SHADER As String = 0.0

    Public RENDER_MSAA_CPU As String = 0.0
    Public RENDER_MSAA_HDD As String = 0.0
    Public RENDER_MSAA_RAM As String = 0.0
    Public RENDER_MSAA_GPU As String = 0.0
    Public RENDER_MSAA_GPU_MEM As String = 0.0
    Public RENDER_MSAA_RENDER As String = 0.0
    Public RENDER_MSAA_SHADER As String = 0.0

    Public RENDER_ANISOTROPHIC_CPU As String = 0.0
    Public RENDER_ANISOTROPHIC_HDD As String = 0.0
    Public RENDER_ANISOTROPHIC_RAM As String = 0.0
    Public RENDER_ANISOTROPHIC_GPU As String = 0.0
    Public RENDER_ANISOTROPHIC_GPU_MEM As String = 0.0
    Public RENDER_ANISOTROPHIC_RENDER As String = 0.0
    Public RENDER_ANISOTROPHIC_SHADER As String = 0.0

    Public RENDER_UPSCALING_CPU As String = 0.0
    Public RENDER_UPSCALING_HDD As String = 0.0
    Public RENDER_UPSCALING_RAM As String = 0.0
    Public RENDER_UPSCALING_GPU As String = 0.0
    Public RENDER_UPSCALING_GPU_MEM As String = 0.0
    Public RENDER_UPSCALING_RENDER As String = 0.0
    Public RENDER_UPSCALING_SHADER As String = 0.0

    Public RENDER_UPSCALING_SCALE_CPU As String = 0.0
    Public RENDER_UPSCALING_SCALE_HDD As String = 0.0
    Public RENDER_UPSCALING_SCALE_RAM As String = 0.0
    Public RENDER_UPSCALING_SCALE_GPU As String = 0.0
    Public RENDER_UPSCALING_SCALE_GPU_MEM As String = 0.0
    Public RENDER_UPSCALING_SCALE_RENDER As String = 0.0
    Public RENDER_UPSCALING_SCALE_SHADER As String = 0.0

    Public RENDER_UPSCALING_SHARP_CPU As String = 0.0
    Public RENDER_UPSCALING_SHARP_HDD As String = 0.0
    Public RENDER_UPSCALING_SHARP_RAM As String = 0.0
    Public RENDER_UPSCALING_SHARP_GPU As String = 0.0
    Public RENDER_UPSCALING_SHARP_GPU_MEM As String = 0.0
    Public RENDER_UPSCALING_SHARP_RENDER As String = 0.0
    Public RENDER_UPSCALING_SHARP_SHADER As String = 0.0

    ''' <summary>
    ''' The shader groups use yet another order: RAM before HDD, and SHADER before RENDER. Match
    ''' fields by suffix, not by position.
    ''' </summary>
    Public SHADERS_SSAO_CPU As String = 0.0
    Public SHADERS_SSAO_RAM As String = 0.0
    Public SHADERS_SSAO_HDD As String = 0.0
    Public SHADERS_SSAO_GPU As String = 0.0
    Public SHADERS_SSAO_GPU_MEM As String = 0.0
    Public SHADERS_SSAO_SHADER As String = 0.0
    Public SHADERS_SSAO_RENDER As String = 0.0

    Public SHADERS_SSLR_CPU As String = 0.0
    Public SHADERS_SSLR_RAM As String = 0.0
    ''' <summary>
    ''' SSLR is split in two. CPU, RAM, HDD and GPU are here, and GPU_MEM, SHADER and RENDER follow
    ''' after the SSS block.
    ''' </summary>
    Public SHADERS_SSLR_HDD As String = 0.0   'NEEDS SHADERS HERE
    Public SHADERS_SSLR_GPU As String = 0.0

    ''' <summary>
    ''' The SSS group is the only one declared As Integer. The 0.0 narrows to 0. A fractional value
    ''' assigned later rounds to the nearest even integer, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Public SHADERS_SSS_CPU As Integer = 0.0
    Public SHADERS_SSS_RAM As Integer = 0.0
    Public SHADERS_SSS_HDD As Integer = 0.0
    Public SHADERS_SSS_GPU As Integer = 0.0
    Public SHADERS_SSS_GPU_MEM As Integer = 0.0
    Public SHADERS_SSS_SHADER As Integer = 0.0
    Public SHADERS_SSS_RENDER As Integer = 0.0

    ''' <summary>
    ''' The second half of the SSLR group declared above the SSS block. These three are String like
    ''' the first four.
    ''' </summary>
    Public SHADERS_SSLR_GPU_MEM As String = 0.0
    Public SHADERS_SSLR_SHADER As String = 0.0
    Public SHADERS_SSLR_RENDER As String = 0.0

    Public SHADERS_CPGI_CPU As String = 0.0
    Public SHADERS_CPGI_RAM As String = 0.0
    Public SHADERS_CPGI_HDD As String = 0.0
    Public SHADERS_CPGI_GPU As String = 0.0
    Public SHADERS_CPGI_GPU_MEM As String = 0.0
    Public SHADERS_CPGI_SHADER As String = 0.0
    Public SHADERS_CPGI_RENDER As String = 0.0

    Public SHADERS_RAIN_CPU As String = 0.0
    Public SHADERS_RAIN_RAM As String = 0.0
    Public SHADERS_RAIN_HDD As String = 0.0
    Public SHADERS_RAIN_GPU As String = 0.0
    Public SHADERS_RAIN_GPU_MEM As String = 0.0
    Public SHADERS_RAIN_SHADER As String = 0.0
    Public SHADERS_RAIN_RENDER As String = 0.0

    Public SHADERS_2SHD_CPU As String = 0.0
    Public SHADERS_2SHD_RAM As String = 0.0
    Public SHADERS_2SHD_HDD As String = 0.0
    Public SHADERS_2SHD_GPU As String = 0.0
    Public SHADERS_2SHD_GPU_MEM As String = 0.0
    Public SHADERS_2SHD_SHADER As String = 0.0
    Public SHADERS_2SHD_RENDER As String = 0.0

    Public SHADERS_SHBR_CPU As String = 0.0
    Public SHADERS_SHBR_RAM As String = 0.0
    Public SHADERS_SHBR_HDD As String = 0.0
    Public SHADERS_SHBR_GPU As String = 0.0
    Public SHADERS_SHBR_GPU_MEM As String = 0.0
    Public SHADERS_SHBR_SHADER As String = 0.0
    Public SHADERS_SHBR_RENDER As String = 0.0

    Public SHADERS_HBLR_CPU As String = 0.0
    Public SHADERS_HBLR_RAM As String = 0.0
    Public SHADERS_HBLR_HDD As String = 0.0
    Public SHADERS_HBLR_GPU As String = 0.0
    Public SHADERS_HBLR_GPU_MEM As String = 0.0
    Public SHADERS_HBLR_SHADER As String = 0.0
    Public SHADERS_HBLR_RENDER As String = 0.0

    Public SHADERS_LEFF_CPU As String = 0.0
    Public SHADERS_LEFF_RAM As String = 0.0
    Public SHADERS_LEFF_HDD As String = 0.0
    Public SHADERS_LEFF_GPU As String = 0.0
    Public SHADERS_LEFF_GPU_MEM As String = 0.0
    Public SHADERS_LEFF_SHADER As String = 0.0
    Public SHADERS_LEFF_RENDER As String = 0.0

    Public SHADERS_DOFQ_CPU As String = 0.0
    Public SHADERS_DOFQ_RAM As String = 0.0
    Public SHADERS_DOFQ_HDD As String = 0.0
    Public SHADERS_DOFQ_GPU As String = 0.0
    Public SHADERS_DOFQ_GPU_MEM As String = 0.0
    Public SHADERS_DOFQ_SHADER As String = 0.0
    Public SHADERS_DOFQ_RENDER As String = 0.0

    Public SHADERS_OSHD_CPU As String = 0.0
    Public SHADERS_OSHD_RAM As String = 0.0
    Public SHADERS_OSHD_HDD As String = 0.0
    Public SHADERS_OSHD_GPU As String = 0.0
    Public SHADERS_OSHD_GPU_MEM As String = 0.0
    Public SHADERS_OSHD_SHADER As String = 0.0
    Public SHADERS_OSHD_RENDER As String = 0.0

    Public SHADERS_TSHD_CPU As String = 0.0
    Public SHADERS_TSHD_RAM As String = 0.0
    Public SHADERS_TSHD_HDD As String = 0.0
    Public SHADERS_TSHD_GPU As String = 0.0
    Public SHADERS_TSHD_GPU_MEM As String = 0.0
    Public SHADERS_TSHD_SHADER As String = 0.0
    Public SHADERS_TSHD_RENDER As String = 0.0

    Public SHADERS_MBLR_CPU As String = 0.0
    Public SHADERS_MBLR_RAM As String = 0.0
    Public SHADERS_MBLR_HDD As String = 0.0
    Public SHADERS_MBLR_GPU As String = 0.0
    Public SHADERS_MBLR_GPU_MEM As String = 0.0
    Public SHADERS_MBLR_SHADER As String = 0.0
    Public SHADERS_MBLR_RENDER As String = 0.0

    Public SHADERS_MBRA_CPU As String = 0.0
    Public SHADERS_MBRA_RAM As String = 0.0
    Public SHADERS_MBRA_HDD As String = 0.0
    Public SHADERS_MBRA_GPU As String = 0.0
    Public SHADERS_MBRA_GPU_MEM As String = 0.0
    Public SHADERS_MBRA_SHADER As String = 0.0
    Public SHADERS_MBRA_RENDER As String = 0.0

    ''' <summary>
    ''' The VIRHMD groups follow the shader group order: CPU, RAM, HDD, GPU, GPU_MEM, SHADER,
    ''' RENDER.
    ''' </summary>
    Public VIRHMD_PDNS_CPU As String = 0.0
    Public VIRHMD_PDNS_RAM As String = 0.0
    Public VIRHMD_PDNS_HDD As String = 0.0
    Public VIRHMD_PDNS_GPU As String = 0.0
    Public VIRHMD_PDNS_GPU_MEM As String = 0.0
    Public VIRHMD_PDNS_SHADER As String = 0.0
    Public VIRHMD_PDNS_RENDER As String = 0.0

    Public VIRHMD_MASK_CPU As String = 0.0
    Public VIRHMD_MASK_RAM As String = 0.0
    Public VIRHMD_MASK_HDD As String = 0.0
    Public VIRHMD_MASK_GPU As String = 0.0
    Public VIRHMD_MASK_GPU_MEM As String = 0.0
    Public VIRHMD_MASK_SHADER As String = 0.0
    Public VIRHMD_MASK_RENDER As String = 0.0

    Public VIRHMD_VBLM_CPU As String = 0.0
    Public VIRHMD_VBLM_RAM As String = 0.0
    Public VIRHMD_VBLM_HDD As String = 0.0
    Public VIRHMD_VBLM_GPU As String = 0.0
    Public VIRHMD_VBLM_GPU_MEM As String = 0.0
    Public VIRHMD_VBLM_SHADER As String = 0.0
    Public VIRHMD_VBLM_RENDER As String = 0.0

    ''' <summary>
    ''' The twelve TERRAN groups, TRNT through CSDN, use the same order as the shader and VIRHMD
    ''' groups.
    ''' </summary>
    Public TERRAN_TRNT_CPU As String = 0.0
    Public TERRAN_TRNT_RAM As String = 0.0
    Public TERRAN_TRNT_HDD As String = 0.0
    Public TERRAN_TRNT_GPU As String = 0.0
    Public TERRAN_TRNT_GPU_MEM As String = 0.0
    Public TERRAN_TRNT_SHADER As String = 0.0
    Public TERRAN_TRNT_RENDER As String = 0.0

    Public TERRAN_VSBR_CPU As String = 0.0
    Public TERRAN_VSBR_RAM As String = 0.0
    Public TERRAN_VSBR_HDD As String = 0.0
    Public TERRAN_VSBR_GPU As String = 0.0
    Public TERRAN_VSBR_GPU_MEM As String = 0.0
    Public TERRAN_VSBR_SHADER As String = 0.0
    Public TERRAN_VSBR_RENDER As String = 0.0

    Public TERRAN_CVTR_CPU As String = 0.0
    Public TERRAN_CVTR_RAM As String = 0.0
    Public TERRAN_CVTR_HDD As String = 0.0
    Public TERRAN_CVTR_GPU As String = 0.0
    Public TERRAN_CVTR_GPU_MEM As String = 0.0
    Public TERRAN_CVTR_SHADER As String = 0.0
    Public TERRAN_CVTR_RENDER As String = 0.0

    Public TERRAN_ATMS_CPU As String = 0.0
    Public TERRAN_ATMS_RAM As String = 0.0
    Public TERRAN_ATMS_HDD As String = 0.0
    Public TERRAN_ATMS_GPU As String = 0.0
    Public TERRAN_ATMS_GPU_MEM As String = 0.0
    Public TERRAN_ATMS_SHADER As String = 0.0
    Public TERRAN_ATMS_RENDER As String = 0.0

    Public TERRAN_WATR_CPU As String = 0.0
    Public TERRAN_WATR_RAM As String = 0.0
    Public TERRAN_WATR_HDD As String = 0.0
    Public TERRAN_WATR_GPU As String = 0.0
    Public TERRAN_WATR_GPU_MEM As String = 0.0
    Public TERRAN_WATR_SHADER As String = 0.0
    Public TERRAN_WATR_RENDER As String = 0.0

    Public TERRAN_TLOD_CPU As String = 0.0
    Public TERRAN_TLOD_RAM As String = 0.0
    Public TERRAN_TLOD_HDD As String = 0.0
    Public TERRAN_TLOD_GPU As String = 0.0
    Public TERRAN_TLOD_GPU_MEM As String = 0.0
    Public TERRAN_TLOD_SHADER As String = 0.0
    Public TERRAN_TLOD_RENDER As String = 0.0

    Public TERRAN_PRLD_CPU As String = 0.0
    Public TERRAN_PRLD_RAM As String = 0.0
    Public TERRAN_PRLD_HDD As String = 0.0
    Public TERRAN_PRLD_GPU As String = 0.0
    Public TERRAN_PRLD_GPU_MEM As String = 0.0
    Public TERRAN_PRLD_SHADER As String = 0.0
    Public TERRAN_PRLD_RENDER As String = 0.0

    Public TERRAN_SRNQ_CPU As String = 0.0
    Public TERRAN_SRNQ_RAM As String = 0.0
    Public TERRAN_SRNQ_HDD As String = 0.0
    Public TERRAN_SRNQ_GPU As String = 0.0
    Public TERRAN_SRNQ_GPU_MEM As String = 0.0
    Public TERRAN_SRNQ_SHADER As String = 0.0
    Public TERRAN_SRNQ_RENDER As String = 0.0

    Public TERRAN_FRNQ_CPU As String = 0.0
    Public TERRAN_FRNQ_RAM As String = 0.0
    Public TERRAN_FRNQ_HDD As String = 0.0
    Public TERRAN_FRNQ_GPU As String = 0.0
    Public TERRAN_FRNQ_GPU_MEM As String = 0.0
    Public TERRAN_FRNQ_SHADER As String = 0.0
    Public TERRAN_FRNQ_RENDER As String = 0.0

    Public TERRAN_FRND_CPU As String = 0.0
    Public TERRAN_FRND_RAM As String = 0.0
    Public TERRAN_FRND_HDD As String = 0.0
    Public TERRAN_FRND_GPU As String = 0.0
    Public TERRAN_FRND_GPU_MEM As String = 0.0
    Public TERRAN_FRND_SHADER As String = 0.0
    Public TERRAN_FRND_RENDER As String = 0.0

    Public TERRAN_CLDN_CPU As String = 0.0
    Public TERRAN_CLDN_RAM As String = 0.0
    Public TERRAN_CLDN_HDD As String = 0.0
    Public TERRAN_CLDN_GPU As String = 0.0
    Public TERRAN_CLDN_GPU_MEM As String = 0.0
    Public TERRAN_CLDN_SHADER As String = 0.0
    Public TERRAN_CLDN_RENDER As String = 0.0

    Public TERRAN_CSDN_CPU As String = 0.0
    Public TERRAN_CSDN_RAM As String = 0.0
    Public TERRAN_CSDN_HDD As String = 0.0
    Public TERRAN_CSDN_GPU As String = 0.0
    Public TERRAN_CSDN_GPU_MEM As String = 0.0
    Public TERRAN_CSDN_SHADER As String = 0.0
    Public TERRAN_CSDN_RENDER As String = 0.0

    ''' <summary>
    ''' The page fields are Integer, while the setting fields are String. Converting "2.5" into one
    ''' of them parses the number and rounds half to even, giving 2. Where the comma is the group
    ''' separator, "1,5" can parse as 15. Text that is not a number throws InvalidCastException.
    ''' </summary>
    Public RENDERPAGE_CPU_MAIN As Integer = 0
    Public RENDERPAGE_RAM_MAIN As Integer = 0
    Public RENDERPAGE_HDD_MAIN As Integer = 0
    Public RENDERPAGE_GPU_MAIN As Integer = 0
    Public RENDERPAGE_GPU_VRAM As Integer = 0
    Public RENDERPAGE_GPU_RENDER As Integer = 0
    Public RENDERPAGE_GPU_SHADER As Integer = 0

    ''' <summary>
    ''' Same seven fields in the same order as the RENDERPAGE set. Where the setting groups say
    ''' GPU_MEM, every page set says GPU_VRAM.
    ''' </summary>
    Public SHADERPAGE_CPU_MAIN As Integer = 0
    Public SHADERPAGE_RAM_MAIN As Integer = 0
    Public SHADERPAGE_HDD_MAIN As Integer = 0
    Public SHADERPAGE_GPU_MAIN As Integer = 0
    Public SHADERPAGE_GPU_VRAM As Integer = 0
    Public SHADERPAGE_GPU_RENDER As Integer = 0
    Public SHADERPAGE_GPU_SHADER As Integer = 0

    Public VIRHMDPAGE_CPU_MAIN As Integer = 0
    Public VIRHMDPAGE_RAM_MAIN As Integer = 0
    Public VIRHMDPAGE_HDD_MAIN As Integer = 0
    Public VIRHMDPAGE_GPU_MAIN As Integer = 0
    Public VIRHMDPAGE_GPU_VRAM As Integer = 0
    Public VIRHMDPAGE_GPU_RENDER As Integer = 0
    Public VIRHMDPAGE_GPU_SHADER As Integer = 0

    Public TERRANPAGE_CPU_MAIN As Integer = 0
    Public TERRANPAGE_RAM_MAIN As Integer = 0
    Public TERRANPAGE_HDD_MAIN As Integer = 0
    Public TERRANPAGE_GPU_MAIN As Integer = 0
    Public TERRANPAGE_GPU_VRAM As Integer = 0
    Public TERRANPAGE_GPU_RENDER As Integer = 0
    Public TERRANPAGE_GPU_SHADER As Integer = 0

    'MODULE SELECTION CHECK
    Public SELECTED_MODULE_VERSION = SELECTED_BUILDVERS
    Public SELECTED_MODULE_MIN_VERS As String = "0.0.0.0000"
    ''' <summary>
    ''' "No Data" is text, not a size, and parsing it as a number throws. Test for it before
    ''' converting.
    ''' </summary>
    Public SELECTED_MODULE_SIZE As String = "No Data"
    ''' <summary>
    ''' These control references are Nothing until assigned. A member call on one before then throws
    ''' NullReferenceException. They refer to existing controls and do not copy them.
    ''' </summary>
    Public SELECTED_MODULE_CHECKBOX As MetroSet_UI.Controls.MetroSetCheckBox = Nothing
    Public SELECTED_MODULE_INSTALL_BUTTON As Button = Nothing
    Public SELECTED_MODULE_UNINSTALL_BUTTON As Button = Nothing
    ''' <summary>
    ''' The display name of the module being scanned, written into the scan log lines.
    ''' </summary>
    Public SELECTED_MODULE_NAME As String = Nothing
    Public SELECTED_MODULE_ELIGIBLE As Boolean = False
    ''' <summary>
    ''' Uses the same "No Data" placeholder as SELECTED_MODULE_SIZE, with the same rule about
    ''' converting it.
    ''' </summary>
    Public SELECTED_MODULE_BADGES As String = "No Data"
    ''' <summary>
    ''' Each pair has separate INSTALLED and MODULE flags, so one can be True while the other is
    ''' False.
    ''' </summary>
    Public FC3_INSTALLED As Boolean = False
    Public FC3_MODULE As Boolean = False
    Public FC24_INSTALLED As Boolean = False
    Public FC24_MODULE As Boolean = False
    ''' <summary>
    ''' A Double, unlike SELECTED_MODULE_SIZE, which is text.
    ''' </summary>
    Public FC24_SIZE_TOTAL As Double = 0.0
    Public THEATER_CAMPAIGN_MODULE As Boolean = False
    Public FLAMING_CLIFFS_2024 As Boolean = False
    Public F5E_REMASTERED As Boolean = False
    Public REMASTERED_MODULE As Boolean = False

    ''' <summary>
    ''' The six world flags start False and are independent fields. Nothing here limits how many can
    ''' be True at once.
    ''' </summary>
    Public DCS_WORLD_LEGACY_VERSION As Boolean = False
    Public DCS_WORLD_EDGE4_VERSION As Boolean = False
    Public DCS_WORLD_DX9_VERSION As Boolean = False
    Public DCS_WORLD_PRE_WORLD_VERSION As Boolean = False
    Public DCS_WORLD_MULTI_THREAD_ONLY As Boolean = False
    Public DCS_WORLD_EMBEDDED_LAUNCHER As Boolean = False

    '*************************************************************************************************************
    '   THESE VARIABLES ARE USED IN RUNTIME ONLY AND ARE NOT PART OF THE SETTING MANAGER (SETTINGS SAVE/LOAD) 
    '*************************************************************************************************************

    '===============================================================================================================

    'CURRENT SLOTS
    'ALL PERTINENT DATA TIED DIRECTLY TO SLOTS
    Public CURRENT_SLOT_NAME As TextBox = Nothing
    ''' <summary>
    ''' These refer to designer controls and are Nothing until assigned. Windows Forms controls may
    ''' be used only from the thread that created them, so code running on T1 to T12 must reach them
    ''' through Invoke.
    ''' </summary>
    Public CURRENT_SLOT_BUILD_VERSION As Label = Nothing
    Public CURRENT_SLOT_LATEST_VERSION As Label = Nothing
    Public CURRENT_SLOT_UPDATER_CURRENT_VERSION As Label = Nothing
    Public CURRENT_SLOT_UPDATER_LATEST_VERSION As Label = Nothing
    Public CURRENT_SLOT_UPDATE_BADGE As TextBox = Nothing
    Public CURRENT_SLOT_UPDATER_BADGE As TextBox = Nothing

    ''' <summary>
    ''' A separate label reference from the per-slot CURRENT_SLOT_LATEST_VERSION above. Assigning
    ''' one does not assign the other.
    ''' </summary>
    Public CURRENT_LATEST_VERSION As Label = Nothing
    Public UNIFIED_VERSION As Boolean = False
    Public UPSCALING_ENABLED As Boolean = False
    ''' <summary>
    ''' Each feature flag starts False, so a feature counts as absent until code sets it. The
    ''' VERSIONS_CHART_OPTIONS lines further down hold builds for the same features. The comments
    ''' beside these flags give build numbers that differ from those chart values.
    ''' </summary>
    Public FSR_ENABLED As Boolean = False                'NEW V.2.9.0.23
    Public FLATSH_MOTIONBLUR_ENABLED As Boolean = False  'NEW V.2.8
    Public NEWAAMODES_ENABLED As Boolean = False         'NEW V.2.9.0.23
    Public TERRAINLODMULTIPLIER_ENABLED As Boolean = False 'NEW V.2.9.0.23
    Public TOUCHOPTIONS_ENABLED As Boolean = False       'NEW V.2.9.1.34
    Public HANDCONTRLOFFSET_Enable As Boolean = False    'NEW V.2.9.1.34
    Public COLORGRADING_Enabled As Boolean = False       'NEW V.2.9.0.23
    Public VOICEOVERIP_Enabled As Boolean = False       'NEW V.2.5.5
    Public SCRSPACESHAD_Enabled As Boolean = False       'NEW V.2.9.0.23
    Public MISSIONOVERLAYS_Enabled As Boolean = False    'NEW V.2.9.4.9
    Public FPSSLIDER_Enabled As Boolean = False          'NEW v.2.9.1.46
    Public RAINDROP_Enabled As Boolean = False           'NEW v.2.9.5.51 
    Public CANOPYREF_Enabled As Boolean = False          'NEW v.2.9.5.51 
    Public GFORCEWARM_Enabled As Boolean = False          'NEW 2.9.4
    Public OPENXREYEGAZE_Enabled As Boolean = False      'NEW 2.9.8.34
    Public OPENXREYEQUAD_Enabled As Boolean = False      'NEW 2.9.8.34

    'BUILD VERSIONS
    '======================================================================================
    ' GENERAL VERSION SELECTOR
    '======================================================================================
    Public BUILD As String = "0.0.0.0"
    '======================================================================================
    ' DCS UPDATER MASTER VERSIONS
    '======================================================================================
    Public VERSIONS_CHART_SIM_UPDATER As String = "0.0.0.0"      '   UPDATER VERSION | QT PY APP
    Public VERSIONS_CHART_SIM_DCS_PREWORLD As String = "1.1.1.1"  '  DCS PREWORLD VERS -> BUILD UPDATER VERSION 
    Public VERSIONS_CHART_SIM_DCS_WORLD As String = "1.1.2.1"   '   DCS WORLD VERS -> BUILD UPDATER VERSION 
    Public VERSIONS_CHART_SIM_DCS_DX9 As String = "1.2.16.43180"
    ''' <summary>
    ''' A six-digit revision is valid, because each Version component is an Int32 and can go up to
    ''' 2147483647.
    ''' </summary>
    Public VERSIONS_CHART_SIM_DCS_15 As String = "1.5.8.813716"
    Public VERSIONS_CHART_SIM_DCS_20 As String = "2.0.0.47610"
    ''' <summary>
    ''' Same value as VERSIONS_CHART_SIM_DCS_ALP_VER_A above. They are separate fields, so editing
    ''' only one makes them differ.
    ''' </summary>
    Public VERSIONS_CHART_SIM_DCS_LEGACY As String = "2.2.0.12843"
    ''' <summary>
    ''' Same value as VERSIONS_CHART_SIM_DCS_OPB_VER_A above, with the same rule about editing them
    ''' together.
    ''' </summary>
    Public VERSIONS_CHART_SIM_DCS_UNIFIED As String = "2.9.3.51704" 'REAL SKIP VERSION

    '======================================================================================
    ' VR RUNTIMES VERSIONS
    '======================================================================================
    Public VERSIONS_CHART_SIM_VRONOFF As String = "1.5.4.54596"
    Public VERSIONS_CHART_SIM_STEAMVR As String = "2.5.0.0000"

    '======================================================================================
    ' MODEL VIEWER VERSIONS
    '======================================================================================
    Public VERSIONS_CHART_SIM_MDLVIEWER As String = "1.5.0"
    Public VERSIONS_CHART_SIM_MDLVWR_MT As String = "2.9.0.46801"

    '======================================================================================
    ' UNINSTALLER VERSIONS
    '======================================================================================
    Public VERSIONS_CHART_SIM_CLEAN15 As String = "1.5.3.50355"
    Public VERSIONS_CHART_SIM_CLEAN20 As String = "2.0.1.49921"

    '======================================================================================
    ' UPDATER VERSIONS
    '======================================================================================
    Public VERSIONS_CHART_SIM_UPDATER_VERSION As String = "2.9.4.76" '//GENERAL QT PY APP STARTING
    Public VERSIONS_CHART_SIM_UPDATER_VERSION2 As String = "2.9.10.0" '//GENERAL QT PY APP STARTING
    Public VERSIONS_CHART_SIM_UPDATER_VERSION3 As String = "2.10.0.23" '//GENERAL QT PY APP STARTING
    Public VERSIONS_CHART_SIM_UPDATER_SETTINGS_EOS As String = "2.10.2.0"
    '======================================================================================
    ' MT VARIABLES
    '======================================================================================

    Public VERSIONS_CHART_SIM_MT_MODE As String = "2.8.3.37556" 'STARTING MULTI THREAD MODE

    Public VERSIONS_CHART_SIM_DSERVER As String = "2.5.4.28090" 'DEDICATED SERVER
    ''' <summary>
    ''' The same build as VERSIONS_CHART_OPTIONS_RAINQUAL, VERSIONS_CHART_OPTIONS_CANOPY_REFL and
    ''' several chart entries below. Moving past this one build crosses all of them at once.
    ''' </summary>
    Public VERSIONS_CHART_SIM_LAUNCHER As String = "2.9.6.57650" 'STARTING EMBEDDED LAUNCHER | UPDATER VERSIONS
    Public VERSIONS_CHART_SIM_MT_DISC As String = "2.9.8.753"

    'LEGACY ----> PREFERENCES
    '//-------------------------------------------------------------
    'LEGACY SIM OPTIONS INI UPDATE || GAME OPTIONS
    '//-------------------------------------------------------------

    'LEGACY EOS VERSIONS CHART GAME OPTIONS
    Public VERSIONS_CHART_OPTIONS_VOIP As String = "2.5.5.40269" '---------------- || REMOVED | IN-GAME OPTION

    ''' <summary>
    ''' Five option thresholds here, and three more below, share 2.9.0.46801. A build at or above it
    ''' passes all eight together.
    ''' </summary>
    Public VERSIONS_CHART_OPTIONS_UPSCALING As String = "2.9.0.46801" '//NEW 2.8 - ADDED UPSCALING
    Public VERSIONS_CHART_OPTIONS_COLORGRADING As String = "2.9.0.46801" '//NEW 2.9.4
    Public VERSIONS_CHART_OPTIONS_DLSS As String = "2.9.0.46801" '//NEW 2.9.3 - DLSS ADDED
    Public VERSIONS_CHART_OPTIONS_FSR As String = "2.9.0.46801" 'NEW 2.9.3 - ADDED FSR
    Public VERSIONS_CHART_OPTIONS_NEW_AA_MODES As String = "2.9.0.46801" 'NEW 2.9.0 - ADDS NEW AA MODES

    Public VERSIONS_CHART_OPTIONS_TERRAIN_LOD_MULTIPLIER As String = "2.9.0.46801" '// ADDS NEW TERRAIN LOD TERRAIN LOW MULTIPLIER 0.5 - 2.0
    Public VERSIONS_CHART_OPTIONS_OPENXR As String = "2.8.2.35632" '// MAJOR VR ENGINE UPDATE FOR RUNNING VR w\openxr API PROTOCOL
    Public VERSIONS_CHART_OPTIONS_OCULUSVR As String = "2.8.3.37691" '// OCULUS VR CONTROLLER HAND MODEL UPDATE
    Public VERSIONS_CHART_OPTIONS_FLATSH_MOTIONBLUR As String = "2.8.3.37556" '// FLAT SCREEN MOTION BLUR FIX

    Public VERSIONS_CHART_OPTIONS_ENABLE_TOUCH_OPTIONS As String = "2.9.0.46801" '//NEW | ENABLE TOUCH OPTIONS
    Public VERSIONS_CHART_OPTIONS_HAND_CONTROL_OFFSET As String = "2.9.0.46801" '//NEW | HAND CONTROL OFFSET TOGGLE
    Public VERSIONS_CHART_OPTIONS_SCRN_SPACE_SHADOWS As String = "2.9.0.46801" '//NEW | SCREEN SPACE SHADOWS QUALITY

    ''' <summary>
    ''' MAX_FPS and SPOTTING share major, minor and build, 2.9.1. Only the revision separates them:
    ''' 47592 is below 48111.
    ''' </summary>
    Public VERSIONS_CHART_OPTIONS_MAX_FPS As String = "2.9.1.47592" '  // ADDED NEW MAXIMUM FPS SLIDER
    Public VERSIONS_CHART_OPTIONS_SPOTTING As String = "2.9.1.48111" '//SPOTTING VS A-10C II AVAILABLE IN THE SPOTTING OPTIONS

    Public VERSIONS_CHART_OPTIONS_GWARMUP As String = "2.9.4.53549" '//G WARMUP NEW EXPERIMENTAL FEATURE!

    Public VERSIONS_CHART_OPTIONS_RAINQUAL As String = "2.9.6.57650" '//NEW
    Public VERSIONS_CHART_OPTIONS_CANOPY_REFL As String = "2.9.6.57650" '//NEW

    Public VERSIONS_CHART_OPTIONS_OPENXR_EYEGAZE As String = "2.9.8.409" '//NEW
    Public VERSIONS_CHART_OPTIONS_OPENXR_QUADVWS As String = "2.9.8.409" '//NEW

    ''' <summary>
    ''' Two-digit build parts reverse under text order. "2.9.10.3948" sorts before "2.9.4.53549" as
    ''' text, although it is the later version.
    ''' </summary>
    Public VERSIONS_CHART_OPTIONS_VOLUMETRIC_LIGHTS As String = "2.9.10.3948" '//NEW
    Public VERSIONS_CHART_OPTIONS_SPOTTINGDOTS_V3 As String = "2.9.11.4686" '//NEW

    Public VERSIONS_CHART_OPTIONS_SSAOQUAL As String = "2.9.13.6818" '//NEW

    '//new module folder as of 022525
    Public VERSIONS_CHART_OPTIONS_OVERLAYS As String = "2.99.0.41963" ' NORMANDAY MODULE ----- NORMANDY TERRAIN                       * PREFS                      | SPOTTING
    ''' <summary>
    ''' Minor 99 is compared as a number, so 2.99.0.41963 is above every 2.9.x value in this class,
    ''' including 2.9.14.8222. The three fields below share the same value.
    ''' </summary>
    Public VERSIONS_CHART_OPTIONS_TACT_MAP As String = "2.99.0.41963"
    Public VERSIONS_CHART_OPTIONS_COM_TAPE As String = "2.99.0.41963"
    Public VERSIONS_CHART_OPTIONS_AC_MODE As String = "2.99.0.41963"

    '//-------------------------------------------------------------
    '// VERSIONS CHART VARIABLES
    '//-------------------------------------------------------------

    'PLANE TITLE                               'AIRFRAME                                     * VERSION                    | DATE CHANGED        | AIRFRAMES CURRENT VERS
    Public VERSIONS_CHART_JETS_FCS_A10A_VERS As String = "1.2.5.16508"                       ' AIRFRAME: A-10A | FCS_A10A  | VERSIONS_CHART_JETS_FCS_A10A_VERS            | VERSIONS_CHART_JETS_FCS_A10A_DATE
    ''' <summary>
    ''' Each entry pairs a _VERS build with a _DATE text written month first, with two-digit month
    ''' and day. Parse the date with that exact pattern and the invariant culture. A day-first
    ''' culture swaps month and day whenever the day is 12 or lower and rejects the other dates.
    ''' </summary>
    Public VERSIONS_CHART_JETS_FCS_A10A_DATE As String = "07/22/2013"                        ' AIRFRAME: A-10A | FCS_A10A  | VERSIONS_CHART_JETS_FCS_A10A_VERS            | VERSIONS_CHART_JETS_FCS_A10A_DATE
    Public VERSIONS_CHART_JETS_DCS_A10C_VERS As String = "1.1.2.1"                          ' AIRFRAME: A-10C | DCS_A10C  | VERSIONS_CHART_JETS_DCS_A10C_VERS            | VERSIONS_CHART_JETS_DCS_A10C_DATE    
    Public VERSIONS_CHART_JETS_DCS_A10C_DATE As String = "04/22/2011"                        ' AIRFRAME: A-10C | DCS_A10C  | VERSIONS_CHART_JETS_DCS_A10C_VERS            | VERSIONS_CHART_JETS_DCS_A10C_DATE    
    Public VERSIONS_CHART_JETS_DCS_A10C2_VERS As String = "2.5.6.55743"                      ' AIRFRAME: A-10C | DCS_A10C2 | VERSIONS_CHART_JETS_DCS_A10C2_VERS          | VERSIONS_CHART_JETS_DCS_A10C2_DATE    
    Public VERSIONS_CHART_JETS_DCS_A10C2_DATE As String = "09/30/2020"                       ' AIRFRAME: A-10C | DCS_A10C2 | VERSIONS_CHART_JETS_DCS_A10C2_VERS          | VERSIONS_CHART_JETS_DCS_A10C2_DATE    

    ''' <summary>
    ''' The _15 and _20 suffixes mark two separate entries, one holding a 1.5 build and one holding
    ''' a 2.x build. Under version order the 1.5 value is always the lower of the two.
    ''' </summary>
    Public VERSIONS_CHART_JETS_DCS_AJS37_15_VERS As String = "1.5.6.1340"                    ' AIRFRAME: AJS 37 Viggen - Attack | DCS_AJS37_15 | VERSIONS_CHART_JETS_DCS_AJS37_15_VERS | VERSIONS_CHART_JETS_DCS_AJS37_15_DATE 
    Public VERSIONS_CHART_JETS_DCS_AJS37_15_DATE As String = "01/27/2017"                    ' AIRFRAME: AJS 37 Viggen - Attack | DCS_AJS37_15 | VERSIONS_CHART_JETS_DCS_AJS37_15_VERS | VERSIONS_CHART_JETS_DCS_AJS37_15_DATE 
    Public VERSIONS_CHART_JETS_DCS_AJS37_20_VERS As String = "2.0.5.2576"                    ' AIRFRAME: AJS 37 Viggen - Attack | DCS_AJS37_20 | VERSIONS_CHART_JETS_DCS_AJS37_20_VERS | VERSIONS_CHART_JETS_DCS_AJS37_20_DATE  
    Public VERSIONS_CHART_JETS_DCS_AJS37_20_DATE As String = "03/03/2017"                    ' AIRFRAME: AJS 37 Viggen - Attack | DCS_AJS37_20 | VERSIONS_CHART_JETS_DCS_AJS37_20_VERS | VERSIONS_CHART_JETS_DCS_AJS37_20_DATE  

    Public VERSIONS_CHART_JETS_DCS_AV8B_15_VERS As String = "1.5.8.12162"                    ' AIRFRAME: AV-8B Night Attack V/STOL | DCS_AV8B_15 | VERSIONS_CHART_JETS_DCS_AV8B_15_VERS | VERSIONS_CHART_JETS_DCS_AV8B_15_DATE 
    Public VERSIONS_CHART_JETS_DCS_AV8B_15_DATE As String = "11/29/2017"                     ' AIRFRAME: AV-8B Night Attack V/STOL | DCS_AV8B_15 | VERSIONS_CHART_JETS_DCS_AV8B_15_VERS | VERSIONS_CHART_JETS_DCS_AV8B_15_DATE 

    Public VERSIONS_CHART_JETS_DCS_AV8B_20_VERS As String = "2.2.0.12448"                   ' AIRFRAME: AV-8B Night Attack V/STOL | DCS_AV8B_20 | VERSIONS_CHART_JETS_DCS_AV8B_20_VERS | VERSIONS_CHART_JETS_DCS_AV8B_20_DATE 
    Public VERSIONS_CHART_JETS_DCS_AV8B_20_DATE As String = "12/08/2017"                     ' AIRFRAME: AV-8B Night Attack V/STOL | DCS_AV8B_20 | VERSIONS_CHART_JETS_DCS_AV8B_20_VERS | VERSIONS_CHART_JETS_DCS_AV8B_20_DATE 

    Public VERSIONS_CHART_JETS_DCS_C101_VERS As String = "1.2.14.35980"                      ' AIRFRAME: C-101 | DCS_C101 | VERSIONS_CHART_JETS_DCS_C101_VERS               | VERSIONS_CHART_JETS_DCS_C101_DATE    
    Public VERSIONS_CHART_JETS_DCS_C101_DATE As String = "01/15/2015"                       ' AIRFRAME: C-101 | DCS_C101 | VERSIONS_CHART_JETS_DCS_C101_VERS               | VERSIONS_CHART_JETS_DCS_C101_DATE

    Public VERSIONS_CHART_JETS_DCS_FA18C_VERS As String = "2.5.2.17978"                      ' AIRFRAME: FA-18C Hornet | DCS_FA18C | VERSIONS_CHART_JETS_DCS_FA18C_VERS | VERSIONS_CHART_JETS_DCS_FA18C_DATE   
    Public VERSIONS_CHART_JETS_DCS_FA18C_DATE As String = "05/30/2018"                      ' AIRFRAME: FA-18C Hornet | DCS_FA18C | VERSIONS_CHART_JETS_DCS_FA18C_VERS | VERSIONS_CHART_JETS_DCS_FA18C_DATE   

    Public VERSIONS_CHART_JETS_DCS_F14A_VERS As String = "2.5.6.57949"                      ' AIRFRAME: F-14A Tomcat | DCS_F14A | VERSIONS_CHART_JETS_DCS_F14A_VERS | VERSIONS_CHART_JETS_DCS_F14A_DATE 
    Public VERSIONS_CHART_JETS_DCS_F14A_DATE As String = "11/18/2020"                       ' AIRFRAME: F-14A Tomcat | DCS_F14A | VERSIONS_CHART_JETS_DCS_F14A_VERS | VERSIONS_CHART_JETS_DCS_F14A_DATE 

    Public VERSIONS_CHART_JETS_DCS_F14B_VERS As String = "2.5.4.28461"                             ' AIRFRAME: F-14B Tomcat | DCS_F14B_REL | VERSIONS_CHART_JETS_DCS_F14B_VERS | VERSIONS_CHART_JETS_DCS_F14B_DATE   
    Public VERSIONS_CHART_JETS_DCS_F14B_DATE As String = "03/13/2019"                               ' AIRFRAME: F-14B Tomcat | DCS_F14B_REL | VERSIONS_CHART_JETS_DCS_F14B_VERS | VERSIONS_CHART_JETS_DCS_F14B_DATE   

    Public VERSIONS_CHART_JETS_FCS_F15C_VERS As String = "1.2.8.26123"                             ' AIRFRAME: F-15C Eagle | FCS_F15C | VERSIONS_CHART_JETS_FCS_F15C_VERS        | VERSIONS_CHART_JETS_FCS_F15C_DATE  
    Public VERSIONS_CHART_JETS_FCS_F15C_DATE As String = "04/04/2014"                             ' AIRFRAME: F-15C Eagle | FCS_F15C | VERSIONS_CHART_JETS_FCS_F15C_VERS        | VERSIONS_CHART_JETS_FCS_F15C_DATE  

    Public VERSIONS_CHART_JETS_DCS_F15E_VERS As String = "2.8.6.41363"                      ' AIRFRAME: F-15E Stike Eagle | DCS_F15E | VERSIONS_CHART_JETS_DCS_F15E_VERS | VERSIONS_CHART_JETS_DCS_F15E_DATE   
    Public VERSIONS_CHART_JETS_DCS_F15E_DATE As String = "06/22/2023"                      ' AIRFRAME: F-15E Stike Eagle | DCS_F15E | VERSIONS_CHART_JETS_DCS_F15E_VERS | VERSIONS_CHART_JETS_DCS_F15E_DATE   


    Public VERSIONS_CHART_JETS_DCS_F16CM_VERS As String = "2.5.5.36986"                              ' AIRFRAME: F-16C Fighting Falcon | DCS_F16 | VERSIONS_CHART_JETS_DCS_F16CM_VERS  | VERSIONS_CHART_JETS_DCS_F16CM_DATE 
    Public VERSIONS_CHART_JETS_DCS_F16CM_DATE As String = "10/03/2019"                              ' AIRFRAME: F-16C Fighting Falcon | DCS_F16 | VERSIONS_CHART_JETS_DCS_F16CM_VERS  | VERSIONS_CHART_JETS_DCS_F16CM_DATE 

    Public VERSIONS_CHART_JETS_DCS_F4E_VERS As String = "2.9.5.55300"                               ' AIRFRAME: F-4E Phantom II | DCS_F4E | VERSIONS_CHART_JETS_DCS_F4E_VERS   | VERSIONS_CHART_JETS_DCS_F4E_DATE   !!NEW IMPROVED VERSION
    Public VERSIONS_CHART_JETS_DCS_F4E_DATE As String = "05/22/2024"                               ' AIRFRAME: F-4E Phantom II | DCS_F4E | VERSIONS_CHART_JETS_DCS_F4E_VERS   | VERSIONS_CHART_JETS_DCS_F4E_DATE   !!NEW IMPROVED VERSION

    Public VERSIONS_CHART_JETS_DCS_F5E_15_VERS As String = "1.5.4.55169"                            ' AIRFRAME: F-5E Tiger | DCS_F5E_15 | VERSIONS_CHART_JETS_DCS_F5E_15_VERS   | VERSIONS_CHART_JETS_DCS_F5E_15_DATE      
    Public VERSIONS_CHART_JETS_DCS_F5E_15_DATE As String = "07/22/2016"                            ' AIRFRAME: F-5E Tiger | DCS_F5E_15 | VERSIONS_CHART_JETS_DCS_F5E_15_VERS   | VERSIONS_CHART_JETS_DCS_F5E_15_DATE      

    Public VERSIONS_CHART_JETS_DCS_F5E_20_VERS As String = "2.0.3.55457"                            ' AIRFRAME: F-5E Tiger | DCS_F5E_20 | VERSIONS_CHART_JETS_DCS_F5E_20_VERS   | VERSIONS_CHART_JETS_DCS_F5E_20_DATE      
    Public VERSIONS_CHART_JETS_DCS_F5E_20_DATE As String = "07/29/2016"                            ' AIRFRAME: F-5E Tiger | DCS_F5E_20 | VERSIONS_CHART_JETS_DCS_F5E_20_VERS   | VERSIONS_CHART_JETS_DCS_F5E_20_DATE      

    Public VERSIONS_CHART_JETS_FCS_F5E_VERS As String = "2.9.6.57650"                              ' AIRFRAME: F-5E Tiger | FCS_F5E | VERSIONS_CHART_JETS_FCS_F5E_VERS            | VERSIONS_CHART_JETS_FCS_F5E_DATE     !!NEW IMPROVED VERSION
    Public VERSIONS_CHART_JETS_FCS_F5E_DATE As String = "07/11/2024"                              ' AIRFRAME: F-5E Tiger | FCS_F5E | VERSIONS_CHART_JETS_FCS_F5E_VERS            | VERSIONS_CHART_JETS_FCS_F5E_DATE     !!NEW IMPROVED VERSION

    ''' <summary>
    ''' 2.9.10.3948 is later than the 2.9.6.57650 entries above under version order, but sorts
    ''' before them as text.
    ''' </summary>
    Public VERSIONS_CHART_JETS_DCS_F5E_RM_VERS As String = "2.9.10.3948"                           ' AIRFRAME: F-5E Tiger | FCS_F5E_RM | VERSIONS_CHART_JETS_DCS_F5E_RM_VERS            | VERSIONS_CHART_JETS_DCS_F5E_RM_DATE     !!NEW IMPROVED VERSION
    Public VERSIONS_CHART_JETS_DCS_F5E_RM_DATE As String = "12/04/2024"                            ' AIRFRAME: F-5E Tiger | FCS_F5E_RM | VERSIONS_CHART_JETS_DCS_F5E_RM_VERS            | VERSIONS_CHART_JETS_DCS_F5E_RM_DATE     !!NEW IMPROVED VERSION

    Public VERSIONS_CHART_JETS_DCS_F86F_VERS As String = "1.2.9.30604"                              ' AIRFRAME: F-86F Sabre | DCS_F86F | VERSIONS_CHART_JETS_DCS_F86F_VERS  | VERSIONS_CHART_JETS_DCS_F86F_DATE 
    Public VERSIONS_CHART_JETS_DCS_F86F_DATE As String = "07/24/2014"                               ' AIRFRAME: F-86F Sabre | DCS_F86F | VERSIONS_CHART_JETS_DCS_F86F_VERS  | VERSIONS_CHART_JETS_DCS_F86F_DATE 

    Public VERSIONS_CHART_JETS_FCS_F86F_VERS As String = "2.9.6.57650"                              ' AIRFRAME: F-86F Sabre | FCS_F86F | VERSIONS_CHART_JETS_FCS_F86F_VERS | VERSIONS_CHART_JETS_FCS_F86F_DATE    
    Public VERSIONS_CHART_JETS_FCS_F86F_DATE As String = "07/11/2024"                              ' AIRFRAME: F-86F Sabre | FCS_F86F | VERSIONS_CHART_JETS_FCS_F86F_VERS | VERSIONS_CHART_JETS_FCS_F86F_DATE    

    Public VERSIONS_CHART_JETS_FCS_FCIII_VERS As String = "1.2.2.0"                               ' AIRFRAME: FC3 Clean Desert Install | FCS_FCIII | VERSIONS_CHART_JETS_FCS_FCIII_VERS | VERSIONS_CHART_JETS_FCS_FCIII_DATE    
    Public VERSIONS_CHART_JETS_FCS_FCIII_DATE As String = "09/01/2012"                              ' AIRFRAME: FC3 Clean Desert Install | FCS_FCIII | VERSIONS_CHART_JETS_FCS_FCIII_VERS | VERSIONS_CHART_JETS_FCS_FCIII_DATE    
    ''' <summary>
    ''' EOSV and EOSD are a second version and date pair on this entry, alongside VERS and DATE.
    ''' They follow the same parsing rules.
    ''' </summary>
    Public VERSIONS_CHART_JETS_FCS_FCIII_EOSV As String = "2.9.6.56313"                              ' AIRFRAME: FC3 Clean Desert Install | FCS_FCIII | VERSIONS_CHART_JETS_FCS_FCIII_VERS | VERSIONS_CHART_JETS_FCS_FCIII_DATE    
    Public VERSIONS_CHART_JETS_FCS_FCIII_EOSD As String = "07/11/2024"                              ' AIRFRAME: FC3 Clean Desert Install | FCS_FCIII | VERSIONS_CHART_JETS_FCS_FCIII_VERS | VERSIONS_CHART_JETS_FCS_FCIII_DATE    


    Public VERSIONS_CHART_JETS_FCS_FC2024_VERS As String = "2.9.6.57650"                           ' AIRFRAME: FC2024 -> FC3 Clean Desert Install | FCS_FC2024 | VERSIONS_CHART_JETS_FCS_FC2024_VERS | VERSIONS_CHART_JETS_FCS_FC2024_DATE    !!NEW IMPROVED VERSION
    Public VERSIONS_CHART_JETS_FCS_FC2024_DATE As String = "07/11/2024"                            ' AIRFRAME: FC2024 -> FC3 Clean Desert Install | FCS_FC2024 | VERSIONS_CHART_JETS_FCS_FC2024_VERS | VERSIONS_CHART_JETS_FCS_FC2024_DATE    

    ''' <summary>
    ''' "N/A" in both fields is neither a version nor a date. Version.Parse and date parsing both
    ''' throw on it, so check for it before converting.
    ''' </summary>
    Public VERSIONS_CHART_JETS_FCS_MAC_VERS As String = "N/A"                              ' AIRFRAME: FC3 -> MAC FC3 | FCS_MAC | VERSIONS_CHART_JETS_FCS_MAC_VERS | VERSIONS_CHART_JETS_FCS_MAC_DATE    
    Public VERSIONS_CHART_JETS_FCS_MAC_DATE As String = "N/A"                              ' AIRFRAME: FC3 -> MAC FC3 | FCS_MAC | VERSIONS_CHART_JETS_FCS_MAC_VERS | VERSIONS_CHART_JETS_FCS_MAC_DATE    

    Public VERSIONS_CHART_JETS_DCS_HAWK_VERS As String = "1.2.16.37588"                            ' AIRFRAME: Hawk T.1 | DCS_HAWK | VERSIONS_CHART_JETS_DCS_HAWK_VERS          | VERSIONS_CHART_JETS_DCS_HAWK_DATE   
    Public VERSIONS_CHART_JETS_DCS_HAWK_DATE As String = "03/10/2015"                             ' AIRFRAME: Hawk T.1 | DCS_HAWK | VERSIONS_CHART_JETS_DCS_HAWK_VERS          | VERSIONS_CHART_JETS_DCS_HAWK_DATE   
    Public VERSIONS_CHART_JETS_DCS_HAWK_EOSV As String = "2.5.3.24984"                             ' AIRFRAME: Hawk T.1 | DCS_HAWK | VERSIONS_CHART_JETS_DCS_HAWK_VERS          | VERSIONS_CHART_JETS_DCS_HAWK_DATE   
    Public VERSIONS_CHART_JETS_DCS_HAWK_EOSD As String = "12/12/2018"                             ' AIRFRAME: Hawk T.1 | DCS_HAWK | VERSIONS_CHART_JETS_DCS_HAWK_VERS          | VERSIONS_CHART_JETS_DCS_HAWK_DATE   

    Public VERSIONS_CHART_JETS_DCS_JF17_VERS As String = "2.5.5.40603"                            ' AIRFRAME: JF-17 Thunder | DCS_JF17 | VERSIONS_CHART_JETS_DCS_JF17_VERS | VERSIONS_CHART_JETS_DCS_JF17_DATE   
    Public VERSIONS_CHART_JETS_DCS_JF17_DATE As String = "12/04/2019"                             ' AIRFRAME: JF-17 Thunder | DCS_JF17 | VERSIONS_CHART_JETS_DCS_JF17_VERS | VERSIONS_CHART_JETS_DCS_JF17_DATE   

    Public VERSIONS_CHART_JETS_FCS_J11A_VERS As String = "2.5.1.16543"                            ' AIRFRAME: Su-27 Flanker-B (J11A) | FCS_J11A | VERSIONS_CHART_JETS_FCS_The_Flanker_J11A_VERS | VERSIONS_CHART_JETS_FCS_The_Flanker_J11A_DATE       
    Public VERSIONS_CHART_JETS_FCS_J11A_DATE As String = "04/25/2018"                              ' AIRFRAME: Su-27 Flanker-B (J11A) | FCS_J11A | VERSIONS_CHART_JETS_FCS_The_Flanker_J11A_VERS | VERSIONS_CHART_JETS_FCS_The_Flanker_J11A_DATE       

    Public VERSIONS_CHART_JETS_DCS_L39C_15_VERS As String = "1.5.0.45208"                          ' AIRFRAME: L-39C Albatros & Jet Warriors - Attack | DCS_L39C_15 | VERSIONS_CHART_JETS_DCS_L39C_15_VERS | VERSIONS_CHART_JETS_DCS_L39C_15_DATE 
    Public VERSIONS_CHART_JETS_DCS_L39C_15_DATE As String = "10/02/2015"                           ' AIRFRAME: L-39C Albatros & Jet Warriors - Attack | DCS_L39C_15 | VERSIONS_CHART_JETS_DCS_L39C_15_VERS | VERSIONS_CHART_JETS_DCS_L39C_15_DATE 

    Public VERSIONS_CHART_JETS_DCS_L39C_20_VERS As String = "2.0.0.47610"                          ' AIRFRAME: L-39C Albatros & Jet Warriors - Attack | DCS_L39C_20 | VERSIONS_CHART_JETS_DCS_L39C_20_VERS | VERSIONS_CHART_JETS_DCS_L39C_20_DATE     
    Public VERSIONS_CHART_JETS_DCS_L39C_20_DATE As String = "11/30/2015"                           ' AIRFRAME: L-39C Albatros & Jet Warriors - Attack | DCS_L39C_20 | VERSIONS_CHART_JETS_DCS_L39C_20_VERS | VERSIONS_CHART_JETS_DCS_L39C_20_DATE     

    Public VERSIONS_CHART_JETS_DCS_L39ZA_15_VERS As String = "1.5.3.50355"                         ' AIRFRAME: L-39ZA Albatros | DCS_L39ZA_15 | VERSIONS_CHART_JETS_DCS_L39C_15_VERS | VERSIONS_CHART_JETS_DCS_L39C_15_DATE     
    Public VERSIONS_CHART_JETS_DCS_L39ZA_15_DATE As String = "02/17/2016"                          ' AIRFRAME: L-39ZA Albatros | DCS_L39ZA_15 | VERSIONS_CHART_JETS_DCS_L39C_15_VERS | VERSIONS_CHART_JETS_DCS_L39C_15_DATE     

    Public VERSIONS_CHART_JETS_DCS_L39ZA_20_VERS As String = "2.0.1.50747"                         ' AIRFRAME: L-39ZA Albatros | DCS_L39ZA_20 | VERSIONS_CHART_JETS_DCS_L39C_20_VERS | VERSIONS_CHART_JETS_DCS_L39C_20_DATE     
    Public VERSIONS_CHART_JETS_DCS_L39ZA_20_DATE As String = "02/26/2016"                          ' AIRFRAME: L-39ZA Albatros | DCS_L39ZA_20 | VERSIONS_CHART_JETS_DCS_L39C_20_VERS | VERSIONS_CHART_JETS_DCS_L39C_20_DATE     

    Public VERSIONS_CHART_JETS_DCS_MB339_VERS As String = "2.8.0.32066"                            ' AIRFRAME: MB-339 APAN | DCS_MB339 | VERSIONS_CHART_JETS_DCS_MB339_VERS     | VERSIONS_CHART_JETS_DCS_MB339_DATE       
    Public VERSIONS_CHART_JETS_DCS_MB339_DATE As String = "10/28/2022"                             ' AIRFRAME: MB-339 APAN | DCS_MB339 | VERSIONS_CHART_JETS_DCS_MB339_VERS     | VERSIONS_CHART_JETS_DCS_MB339_DATE       

    Public VERSIONS_CHART_JETS_DCS_M2K_15_VERS As String = "1.5.2.48726"                           ' AIRFRAME: M-2000C | DCS_M2K_15 | VERSIONS_CHART_JETS_DCS_M2K_15_VERS | VERSIONS_CHART_JETS_DCS_M2K_15_DATE         
    Public VERSIONS_CHART_JETS_DCS_M2K_15_DATE As String = "12/25/2015"                            ' AIRFRAME: M-2000C | DCS_M2K_15 | VERSIONS_CHART_JETS_DCS_M2K_15_VERS | VERSIONS_CHART_JETS_DCS_M2K_15_DATE         

    Public VERSIONS_CHART_JETS_DCS_M2K_20_VERS As String = "2.0.0.48763"                           ' AIRFRAME: M-2000C | DCS_M2K_20 | VERSIONS_CHART_JETS_DCS_M2K_20_VERS | VERSIONS_CHART_JETS_DCS_M2K_20_DATE         
    Public VERSIONS_CHART_JETS_DCS_M2K_20_DATE As String = "12/25/2015"                            ' AIRFRAME: M-2000C | DCS_M2K_20 | VERSIONS_CHART_JETS_DCS_M2K_20_VERS | VERSIONS_CHART_JETS_DCS_M2K_20_DATE  

    Public VERSIONS_CHART_JETS_DCS_MF1CE_VERS As String = "2.7.16.27869"                   ' AIRFRAME: MiG-21Bis FISHBED (CAUCASUS) | DCS_MIG21 | VERSIONS_CHART_JETS_DCS_MF1CE_VERS | VERSIONS_CHART_JETS_DCS_MF1CE_DATE                        
    Public VERSIONS_CHART_JETS_DCS_MF1CE_DATE As String = "07/21/2022"                    ' AIRFRAME: MiG-21Bis FISHBED (CAUCASUS) | DCS_MIG21 | VERSIONS_CHART_JETS_DCS_MF1CE_VERS | VERSIONS_CHART_JETS_DCS_MF1CE_DATE            

    Public VERSIONS_CHART_JETS_DCS_MF1EE_VERS As String = "2.8.2.35632"                      ' AIRFRAME: MiG-21Bis FISHBED (CAUCASUS) | DCS_MIG21 | VERSIONS_CHART_JETS_DCS_MF1CE_VERS | VERSIONS_CHART_JETS_DCS_MF1CE_DATE        
    Public VERSIONS_CHART_JETS_DCS_MF1EE_DATE As String = "01/25/2023"                    ' AIRFRAME: MiG-21Bis FISHBED (CAUCASUS) | DCS_MIG21 | VERSIONS_CHART_JETS_DCS_MF1CE_VERS | VERSIONS_CHART_JETS_DCS_MF1CE_DATE        

    Public VERSIONS_CHART_JETS_DCS_MF1BE_VERS As String = "2.9.0.46801"                      ' AIRFRAME: MiG-21Bis FISHBED (CAUCASUS_BIS) | DCS_MIG21 | VERSIONS_CHART_JETS_DCS_MF1BE_VERS | VERSIONS_CHART_JETS_DCS_MF1BE_DATE        
    Public VERSIONS_CHART_JETS_DCS_MF1BE_DATE As String = "10/19/2023"                    ' AIRFRAME: MiG-21Bis FISHBED (CAUCASUS_BIS) | DCS_MIG21 | VERSIONS_CHART_JETS_DCS_MF1BE_VERS | VERSIONS_CHART_JETS_DCS_MF1BE_DATE        

    Public VERSIONS_CHART_JETS_DCS_MIG15_VERS As String = "1.2.15.37132"                           ' AIRFRAME: MiG-15 BIS | DCS_MIG15 | VERSIONS_CHART_JETS_DCS_MIG15_VERS | VERSIONS_CHART_JETS_DCS_MIG15_DATE   
    Public VERSIONS_CHART_JETS_DCS_MIG15_DATE As String = "02/25/2015"                             ' AIRFRAME: MiG-15 BIS | DCS_MIG15 | VERSIONS_CHART_JETS_DCS_MIG15_VERS | VERSIONS_CHART_JETS_DCS_MIG15_DATE 

    Public VERSIONS_CHART_JETS_FCS_MIG15_VERS As String = "2.9.6.57650"                           ' AIRFRAME:  MiG-15 BIS | FCS_MIG15_REL | VERSIONS_CHART_JETS_FCS_MIG15_VERS | VERSIONS_CHART_JETS_FCS_MIG15_DATE      !!NEW IMPROVED VERSION
    Public VERSIONS_CHART_JETS_FCS_MIG15_DATE As String = "07/11/2024"                             ' AIRFRAME:  MiG-15 BIS | FCS_MIG15_REL | VERSIONS_CHART_JETS_FCS_MIG15_VERS | VERSIONS_CHART_JETS_FCS_MIG15_DATE      !!NEW IMPROVED VERSION


    Public VERSIONS_CHART_JETS_DCS_MIG19_VERS As String = "2.5.4.28090"                          ' AIRFRAME: J-7E Skybolt | DCS_MIG19_ALP | VERSIONS_CHART_JETS_DCS_MIG19_VERS | VERSIONS_CHART_JETS_DCS_MIG19_DATE   
    Public VERSIONS_CHART_JETS_DCS_MIG19_DATE As String = "03/01/2019"                           ' AIRFRAME: J-7E Skybolt | DCS_MIG19_ALP | VERSIONS_CHART_JETS_DCS_MIG19_VERS | VERSIONS_CHART_JETS_DCS_MIG19_DATE         

    Public VERSIONS_CHART_JETS_DCS_MIG21_VERS As String = "1.2.10.32095"                          ' AIRFRAME: J-7E Skybolt | DCS_MIG19_ALP | VERSIONS_CHART_JETS_DCS_MIG19_VERS | VERSIONS_CHART_JETS_DCS_MIG19_DATE           
    Public VERSIONS_CHART_JETS_DCS_MIG21_DATE As String = "09/17/2014"                           ' AIRFRAME: J-7E Skybolt | DCS_MIG19_ALP | VERSIONS_CHART_JETS_DCS_MIG19_VERS | VERSIONS_CHART_JETS_DCS_MIG19_DATE   

    Public VERSIONS_CHART_JETS_FCS_MIG29_VERS As String = "2.5.3.22652"                            ' AIRFRAME: MiG-29S Fulcrum | FCS_MIG29 | VERSIONS_CHART_JETS_FCS_MIG29_VERS | VERSIONS_CHART_JETS_FCS_MIG29_DATE 
    Public VERSIONS_CHART_JETS_FCS_MIG29_DATE As String = "10/17/2018"                            ' AIRFRAME: MiG-29S Fulcrum | FCS_MIG29 | VERSIONS_CHART_JETS_FCS_MIG29_VERS | VERSIONS_CHART_JETS_FCS_MIG29_DATE 

    Public VERSIONS_CHART_JETS_FCS_SU25A_VERS As String = "1.2.5.16508"                            ' AIRFRAME: Su-25A ttachE | FCS_SU25A | VERSIONS_CHART_JETS_FCS_SU25A_VERS    | VERSIONS_CHART_JETS_FCS_SU25A_DATE   
    Public VERSIONS_CHART_JETS_FCS_SU25A_DATE As String = "07/22/2013"                             ' AIRFRAME: Su-25A ttachE | FCS_SU25A | VERSIONS_CHART_JETS_FCS_SU25A_VERS    | VERSIONS_CHART_JETS_FCS_SU25A_DATE   

    Public VERSIONS_CHART_JETS_FCS_SU25T_VERS As String = "1.1.2.1"                             ' AIRFRAME: Su-25T | FCS_SU25T | VERSIONS_CHART_JETS_FCS_SU25T_VERS | VERSIONS_CHART_JETS_FCS_SU25T_DATE  
    Public VERSIONS_CHART_JETS_FCS_SU25T_DATE As String = "05/08/2012"                             ' AIRFRAME: Su-25T | FCS_SU25T | VERSIONS_CHART_JETS_FCS_SU25T_VERS | VERSIONS_CHART_JETS_FCS_SU25T_DATE  

    Public VERSIONS_CHART_JETS_FCS_SU27_VERS As String = "1.2.11.33866"                            ' AIRFRAME: Su-27 Flanker-B | UPDATER_SCP | VERSIONS_CHART_JETS_FCS_UPDATER_SCP_VERS | VERSIONS_CHART_JETS_FCS_UPDATER_SCP_DATE
    Public VERSIONS_CHART_JETS_FCS_SU27_DATE As String = "11/06/2014"                         ' AIRFRAME: Su-27 Flanker-B | UPDATER_SCP | VERSIONS_CHART_JETS_FCS_UPDATER_SCP_VERS | VERSIONS_CHART_JETS_FCS_UPDATER_SCP_DATE

    Public VERSIONS_CHART_JETS_FCS_SU33_15_VERS As String = "1.5.7.9891"                           ' AIRFRAME: Su-33 Flanker-D | FCS_SU33_15 | VERSIONS_CHART_JETS_FCS_SU33_15_VERS | VERSIONS_CHART_JETS_FCS_SU33_15_DATE 
    Public VERSIONS_CHART_JETS_FCS_SU33_15_DATE As String = "09/22/2017"                           ' AIRFRAME: Su-33 Flanker-D | FCS_SU33_15 | VERSIONS_CHART_JETS_FCS_SU33_15_VERS | VERSIONS_CHART_JETS_FCS_SU33_15_DATE 
    Public VERSIONS_CHART_JETS_FCS_SU33_20_VERS As String = "2.1.1.10527"                          ' AIRFRAME: Su-33 Flanker-D | FCS_SU33_20 | VERSIONS_CHART_JETS_FCS_SU33_20_VERS | VERSIONS_CHART_JETS_FCS_SU33_20_DATE   
    Public VERSIONS_CHART_JETS_FCS_SU33_20_DATE As String = "10/11/2017"                           ' AIRFRAME: Su-33 Flanker-D | FCS_SU33_20 | VERSIONS_CHART_JETS_FCS_SU33_20_VERS | VERSIONS_CHART_JETS_FCS_SU33_20_DATE   

    '//-------------------------------------------------------------
    '// PROPELLER FIGHTERS VERSIONS CHARTS
    '//-------------------------------------------------------------
    Public VERSIONS_CHART_PROPELLER_DCS_BF109_VERS As String = "1.2.12.34848"                        ' AIRFRAME: Bf 109 K-4 | DCS_BF109 | VERSIONS_CHART_PROPELLER_DCS_BF109_VERS | VERSIONS_CHART_PROPELLER_DCS_BF109_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_BF109_DATE As String = "12/02/2014"                        ' AIRFRAME: Bf 109 K-4 | DCS_BF109 | VERSIONS_CHART_PROPELLER_DCS_BF109_VERS | VERSIONS_CHART_PROPELLER_DCS_BF109_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_CEII_VERS As String = "2.5.4.26368"                        ' AIRFRAME: Caudron Celia II | DCS_CEII_OB | VERSIONS_CHART_PROPELLER_DCS_CEII_VERS | VERSIONS_CHART_PROPELLER_DCS_CEII_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_CEII_DATE As String = "01/16/2019"                        ' AIRFRAME: Caudron Celia II | DCS_CEII_OB | VERSIONS_CHART_PROPELLER_DCS_CEII_VERS | VERSIONS_CHART_PROPELLER_DCS_CEII_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_FW190D9_VERS As String = "1.2.10.30996"                    ' AIRFRAME: FW 190D-9 | DCS_FW190 | VERSIONS_CHART_PROPELLER_DCM_FW190D9_NORMANDY_2_VERS | VERSIONS_CHART_PROPELLER_DCM_FW190D9_NORMANDY_2_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_FW190D9_DATE As String = "08/06/2014"                      ' AIRFRAME: FW 190D-9 | DCS_FW190 | VERSIONS_CHART_PROPELLER_DCM_FW190D9_NORMANDY_2_VERS | VERSIONS_CHART_PROPELLER_DCM_FW190D9_NORMANDY_2_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_FW190A8_VERS As String = "2.5.5.31917"                     ' AIRFRAME: FW 190D-9 | DCS_FW190 | VERSIONS_CHART_PROPELLER_DCM_FW190D9_NORMANDY_2_VERS | VERSIONS_CHART_PROPELLER_DCM_FW190D9_NORMANDY_2_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_FW190A8_DATE As String = "06/07/2019"                      ' AIRFRAME: FW 190D-9 | DCS_FW190 | VERSIONS_CHART_PROPELLER_DCM_FW190D9_NORMANDY_2_VERS | VERSIONS_CHART_PROPELLER_DCM_FW190D9_NORMANDY_2_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_I16_VERS As String = "2.5.4.30386"                         ' AIRFRAME: PDC Polikarpov I-16 Type 24 | DCS_I16  | VERSIONS_CHART_PROPELLER_DCS_I16_VERS | VERSIONS_CHART_PROPELLER_DCS_I16_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_I16_DATE As String = "05/08/2019"                         ' AIRFRAME: PDC Polikarpov I-16 Type 24 | DCS_I16  | VERSIONS_CHART_PROPELLER_DCS_I16_VERS | VERSIONS_CHART_PROPELLER_DCS_I16_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_VERS As String = "2.7.6.12852"                        ' AIRFRAME: D.H. 98 Mosquito FB Mk VI | DCS_MOSQUITOFB VI | VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_VERS | VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_DATE As String = "09/17/2021"                        ' AIRFRAME: D.H. 98 Mosquito FB Mk VI | DCS_MOSQUITOFB VI | VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_VERS | VERSIONS_CHART_PROPELLER_DCS_MOSQUITO_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_P47D_VERS As String = "2.5.6.48000"                        ' AIRFRAME: P-47D Thunderbolt "Razorback" | DCS_P47 - VERSIONS_CHART_PROPELLER_DCS_P47D_VERS | VERSIONS_CHART_PROPELLER_DCS_P47D_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_P47D_DATE As String = "06/03/2020"                        ' AIRFRAME: P-47D Thunderbolt "Razorback" | DCS_P47 - VERSIONS_CHART_PROPELLER_DCS_P47D_VERS | VERSIONS_CHART_PROPELLER_DCS_P47D_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_P51D30_VERS As String = "1.1.2.1"                          ' AIRFRAME: P-51D-30-NA Mustang "Old Betsy" | DCS_P51D30 | VERSIONS_CHART_PROPELLER_DCS_P51D30_VERS | VERSIONS_CHART_PROPELLER_DCS_P51D30_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_P51D30_DATE As String = "05/04/2012"                       ' AIRFRAME: P-51D-30-NA Mustang "Old Betsy" | DCS_P51D30 | VERSIONS_CHART_PROPELLER_DCS_P51D30_VERS | VERSIONS_CHART_PROPELLER_DCS_P51D30_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_P51D25_VERS As String = "2.5.4.25729"                      ' AIRFRAME: P-51D-25-NA Mustang | DCS_P51D25_ALP | VERSIONS_CHART_PROPELLER_DCS_P51D25_VERS | VERSIONS_CHART_PROPELLER_DCS_P51D25_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_P51D25_DATE As String = "12/20/2018"                       ' AIRFRAME: P-51D-25-NA Mustang | DCS_P51D25_ALP | VERSIONS_CHART_PROPELLER_DCS_P51D25_VERS | VERSIONS_CHART_PROPELLER_DCS_P51D25_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_SPIT_15_VERS As String = "1.5.5.60314"                     ' AIRFRAME: Spitfire LF Mk. IX | DCS_SPIT_15 | VERSIONS_CHART_PROPELLER_DCS_SPIT_15_VERS | VERSIONS_CHART_PROPELLER_DCS_SPIT_15_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_SPIT_15_DATE As String = "12/16/2016"                     ' AIRFRAME: Spitfire LF Mk. IX | DCS_SPIT_15 | VERSIONS_CHART_PROPELLER_DCS_SPIT_15_VERS | VERSIONS_CHART_PROPELLER_DCS_SPIT_15_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_SPIT_20_VERS As String = "2.0.5.1648"                      ' AIRFRAME: Spitfire LF Mk. IX | DCS_SPIT_20 | VERSIONS_CHART_PROPELLER_DCS_SPIT_20_VERS | VERSIONS_CHART_PROPELLER_DCS_SPIT_20_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_SPIT_20_DATE As String = "02/03/2017"                      ' AIRFRAME: Spitfire LF Mk. IX | DCS_SPIT_20 | VERSIONS_CHART_PROPELLER_DCS_SPIT_20_VERS | VERSIONS_CHART_PROPELLER_DCS_SPIT_20_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_SPIT_CW_VERS As String = "2.5.2.19157"                     ' AIRFRAME: Supermarine Spitfire LF MKIX- Cold War | DCS_SPIT_CW | VERSIONS_CHART_PROPELLER_DCS_SPIT_CW_VERS | VERSIONS_CHART_PROPELLER_DCS_SPIT_CW_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_SPIT_CW_DATE As String = "07/04/2018"                     ' AIRFRAME: Supermarine Spitfire LF MKIX- Cold War | DCS_SPIT_CW | VERSIONS_CHART_PROPELLER_DCS_SPIT_CW_VERS | VERSIONS_CHART_PROPELLER_DCS_SPIT_CW_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_TF51D_VERS As String = "1.2.8.26123"                       ' AIRFRAME: TF-51D Mustang | DCS_TF51D | VERSIONS_CHART_PROPELLER_DCS_TF51D_VERS     | VERSIONS_CHART_PROPELLER_DCS_TF51D_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_TF51D_DATE As String = "04/04/2014"                        ' AIRFRAME: TF-51D Mustang | DCS_TF51D | VERSIONS_CHART_PROPELLER_DCS_TF51D_VERS     | VERSIONS_CHART_PROPELLER_DCS_TF51D_DATE 

    Public VERSIONS_CHART_PROPELLER_DCS_YAK52_VERS As String = "2.5.2.20143"                        ' AIRFRAME: Yak-52 | DCS_YAK52 | VERSIONS_CHART_PROPELLER_DCS_YAK52_VERS | VERSIONS_CHART_PROPELLER_DCS_YAK52_DATE 
    Public VERSIONS_CHART_PROPELLER_DCS_YAK52_DATE As String = "08/03/2018"                        ' AIRFRAME: Yak-52 | DCS_YAK52 | VERSIONS_CHART_PROPELLER_DCS_YAK52_VERS | VERSIONS_CHART_PROPELLER_DCS_YAK52_DATE 

    '//-------------------------------------------------------------
    '// ROTARYWING VERSIONS CHARTS
    '//-------------------------------------------------------------   

    Public VERSIONS_CHART_ROTARYWING_DCS_AH64D_VERS As String = "2.7.11.21408"                        ' AIRFRAME: AH-64D Blk. II Apache Longbow | DCS_AH64D_BLK_II | VERSIONS_CHART_ROTARYWING_DCS_AH64D_VERS | VERSIONS_CHART_ROTARYWING_DCS_AH64D_DATE 
    Public VERSIONS_CHART_ROTARYWING_DCS_AH64D_DATE As String = "03/17/2022"                        ' AIRFRAME: AH-64D Blk. II Apache Longbow | DCS_AH64D_BLK_II | VERSIONS_CHART_ROTARYWING_DCS_AH64D_VERS | VERSIONS_CHART_ROTARYWING_DCS_AH64D_DATE 

    Public VERSIONS_CHART_ROTARYWING_DCS_CH47F_VERS As String = "2.9.7.58923"                        ' AIRFRAME: CH-47F Chinook | DCS_CH47F | VERSIONS_CHART_ROTARYWING_DCS_CH47F_VERS | VERSIONS_CHART_ROTARYWING_DCS_CH47F_DATE 
    Public VERSIONS_CHART_ROTARYWING_DCS_CH47F_DATE As String = "08/09/2024"                        ' AIRFRAME: CH-47F Chinook | DCS_CH47F | VERSIONS_CHART_ROTARYWING_DCS_CH47F_VERS | VERSIONS_CHART_ROTARYWING_DCS_CH47F_DATE 

    Public VERSIONS_CHART_ROTARYWING_DCS_KA50V2_VERS As String = "1.1.2.1"                          ' AIRFRAME: Ka-50 Black Shark | DCS_KA-50 | VERSIONS_CHART_ROTARYWING_DCS_KA50V2_VERS | VERSIONS_CHART_ROTARYWING_DCS_KA50V2_DATE 
    Public VERSIONS_CHART_ROTARYWING_DCS_KA50V2_DATE As String = "05/08/2012"                       ' AIRFRAME: Ka-50 Black Shark | DCS_KA-50 | VERSIONS_CHART_ROTARYWING_DCS_KA50V2_VERS | VERSIONS_CHART_ROTARYWING_DCS_KA50V2_DATE 

    Public VERSIONS_CHART_ROTARYWING_DCS_KA50V3_VERS As String = "2.8.1.34437"                        ' AIRFRAME: Ka-50 Black Shark | DCS_KA-50 - VERSIONS_CHART_ROTARYWING_DCS_KA50V3_VERS | VERSIONS_CHART_ROTARYWING_DCS_KA50V3_DATE 
    Public VERSIONS_CHART_ROTARYWING_DCS_KA50V3_DATE As String = "12/16/2022"                       ' AIRFRAME: Ka-50 Black Shark | DCS_KA-50 - VERSIONS_CHART_ROTARYWING_DCS_KA50V3_VERS | VERSIONS_CHART_ROTARYWING_DCS_KA50V3_DATE 

    Public VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_VERS As String = "1.2.6.17746"                        ' AIRFRAME: Mi-8MTV2 Magnificent Twin Huey | DCS_MI8MTV2 | VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_VERS | VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_DATE 
    Public VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_DATE As String = "09/04/2013"                        ' AIRFRAME: Mi-8MTV2 Magnificent Twin Huey | DCS_MI8MTV2 | VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_VERS | VERSIONS_CHART_ROTARYWING_DCS_MI8MTV2_DATE 

    Public VERSIONS_CHART_ROTARYWING_DCS_MI24P_VERS As String = "2.7.2.7910"                        ' AIRFRAME: Mi-24P Hind F | DCS_MI24 | VERSIONS_CHART_ROTARYWING_DCS_MI24P_VERS  | VERSIONS_CHART_ROTARYWING_DCS_MI24P_DATE 
    Public VERSIONS_CHART_ROTARYWING_DCS_MI24P_DATE As String = "06/16/2021"                        ' AIRFRAME: Mi-24P Hind F | DCS_MI24 | VERSIONS_CHART_ROTARYWING_DCS_MI24P_VERS  | VERSIONS_CHART_ROTARYWING_DCS_MI24P_DATE 

    Public VERSIONS_CHART_ROTARYWING_DCS_OH58D_VERS As String = "2.9.5.55918"                        ' AIRFRAME: OH-58D Kiowa | DCS_OH58D | VERSIONS_CHART_ROTARYWING_DCS_OH58D_VERS | VERSIONS_CHART_ROTARYWING_DCS_OH58D_DATE 
    Public VERSIONS_CHART_ROTARYWING_DCS_OH58D_DATE As String = "06/05/2024"                        ' AIRFRAME: OH-58D Kiowa | DCS_OH58D | VERSIONS_CHART_ROTARYWING_DCS_OH58D_VERS | VERSIONS_CHART_ROTARYWING_DCS_OH58D_DATE 

    Public VERSIONS_CHART_ROTARYWING_DCS_SA342_15_VERS As String = "1.5.3.52724"                     ' AIRFRAME: Gazelle | DCS_SA342_15 | VERSIONS_CHART_ROTARYWING_DCS_SA342_15_VERS | VERSIONS_CHART_ROTARYWING_DCS_SA342_15_DATE   
    Public VERSIONS_CHART_ROTARYWING_DCS_SA342_15_DATE As String = "05/06/2016"                     ' AIRFRAME: Gazelle | DCS_SA342_15 | VERSIONS_CHART_ROTARYWING_DCS_SA342_15_VERS | VERSIONS_CHART_ROTARYWING_DCS_SA342_15_DATE   

    Public VERSIONS_CHART_ROTARYWING_DCS_SA342_20_VERS As String = "2.0.2.52658"                     ' AIRFRAME: Gazelle | DCS_SA342_20 | VERSIONS_CHART_ROTARYWING_DCS_SA342_20_VERS | VERSIONS_CHART_ROTARYWING_DCS_SA342_20_DATE   
    Public VERSIONS_CHART_ROTARYWING_DCS_SA342_20_DATE As String = "04/29/2016"                     ' AIRFRAME: Gazelle | DCS_SA342_20 | VERSIONS_CHART_ROTARYWING_DCS_SA342_20_VERS | VERSIONS_CHART_ROTARYWING_DCS_SA342_20_DATE   

    Public VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS As String = "1.2.4"                     ' AIRFRAME: UH-1H Huey | DCS_UH1H | VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS | VERSIONS_CHART_ROTARYWING_DCS_UH1H_DATE   
    Public VERSIONS_CHART_ROTARYWING_DCS_UH1H_DATE As String = "04/30/2013"                     ' AIRFRAME: UH-1H Huey | DCS_UH1H | VERSIONS_CHART_ROTARYWING_DCS_UH1H_VERS | VERSIONS_CHART_ROTARYWING_DCS_UH1H_DATE   

    '//-------------------------------------------------------------
    '// TERRAIN VERSIONS CHARTS
    '//-------------------------------------------------------------  

    Public VERSIONS_CHART_TERRAIN_NTTR_VERS As String = "2.0.0.47610"                           ' TERRAIN: NTTR | DCS_NEVADA | VERSIONS_CHART_TERRAIN_NTTR_VERS | VERSIONS_CHART_TERRAIN_NTTR_DATE
    Public VERSIONS_CHART_TERRAIN_NTTR_DATE As String = "11/30/2015"                            ' TERRAIN: NTTR | DCS_NEVADA | VERSIONS_CHART_TERRAIN_NTTR_VERS | VERSIONS_CHART_TERRAIN_NTTR_DATE

    Public VERSIONS_CHART_TERRAIN_NORMANDY_VERS As String = "2.1.0.5677"                        ' TERRAIN: NORMANDY_1944 | DCS_N44_ALP | VERSIONS_CHART_TERRAIN_NORMANDY_VERS | VERSIONS_CHART_TERRAIN_NORMANDY_DATE 
    Public VERSIONS_CHART_TERRAIN_NORMANDY_DATE As String = "05/26/2017"                        ' TERRAIN: NORMANDY_1944 | DCS_N44_ALP | VERSIONS_CHART_TERRAIN_NORMANDY_VERS | VERSIONS_CHART_TERRAIN_NORMANDY_DATE 

    Public VERSIONS_CHART_TERRAIN_NORMANDY2_VERS As String = "2.8.4.39259"                        ' TERRAIN: NORMANDY_1944_M2 | DCS_N44_ALP | VERSIONS_CHART_TERRAIN_NORMANDY_VERS | VERSIONS_CHART_TERRAIN_NORMANDY_DATE 
    Public VERSIONS_CHART_TERRAIN_NORMANDY2_DATE As String = "04/21/2023"                        ' TERRAIN: NORMANDY_1944_M2 | DCS_N44_ALP | VERSIONS_CHART_TERRAIN_NORMANDY_VERS | VERSIONS_CHART_TERRAIN_NORMANDY_DATE 

    Public VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_VERS As String = "1.1.2.1"                        ' TERRAIN: CAUCASUS_2011 | DCS_CAUCASUS LEGACY | VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_VERS | VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_DATE    <BROKEN MODULED FORM3
    Public VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_DATE As String = "05/08/2012"                       ' TERRAIN: CAUCASUS_2011 | DCS_CAUCASUS LEGACY | VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_VERS | VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_DATE    <BROKEN MODULED FORM3

    Public VERSIONS_CHART_TERRAIN_CAUCASUS_REMASTER_VERS As String = "2.5.0.13818"                        ' TERRAIN: CAUCASUS_2011 | DCS_CAUCASUS LEGACY | VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_VERS | VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_DATE    <BROKEN MODULED FORM3
    Public VERSIONS_CHART_TERRAIN_CAUCASUS_REMASTER_DATE As String = "01/31/2018"                       ' TERRAIN: CAUCASUS_2011 | DCS_CAUCASUS LEGACY | VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_VERS | VERSIONS_CHART_TERRAIN_CAUCASUS_LEGACY_DATE    <BROKEN MODULED FORM3

    Public VERSIONS_CHART_TERRAIN_PERSIANGULF_VERS As String = "2.5.1.17559"                        ' TERRAIN: PERSIAN GULF V3 | DCS_PERSIANGULF | VERSIONS_CHART_TERRAIN_PERSIANGULF_VERS | VERSIONS_CHART_TERRAIN_PERSIANGULF_DATE
    Public VERSIONS_CHART_TERRAIN_PERSIANGULF_DATE As String = "05/23/2018"                        ' TERRAIN: PERSIAN GULF V3 | DCS_PERSIANGULF | VERSIONS_CHART_TERRAIN_PERSIANGULF_VERS | VERSIONS_CHART_TERRAIN_PERSIANGULF_DATE

    Public VERSIONS_CHART_TERRAIN_THECHANNEL_VERS As String = "2.5.6.5000"                        ' TERRAIN: TheChannel | DCS_TheChannel | VERSIONS_CHART_TERRAIN_THECHANNEL_VERS | VERSIONS_CHART_TERRAIN_THECHANNEL_DATE
    Public VERSIONS_CHART_TERRAIN_THECHANNEL_DATE As String = "06/03/2020"                        ' TERRAIN: TheChannel | DCS_TheChannel | VERSIONS_CHART_TERRAIN_THECHANNEL_VERS | VERSIONS_CHART_TERRAIN_THECHANNEL_DATE

    Public VERSIONS_CHART_TERRAIN_SYRIA_VERS As String = "2.5.6.53756"                        ' TERRAIN: SYRIA Map | DCS_SYRIA_MAP | VERSIONS_CHART_TERRAIN_SYRIA_VERS | VERSIONS_CHART_TERRAIN_SYRIA_DATE
    Public VERSIONS_CHART_TERRAIN_SYRIA_DATE As String = "08/19/2020"                        ' TERRAIN: SYRIA Map | DCS_SYRIA_MAP | VERSIONS_CHART_TERRAIN_SYRIA_VERS | VERSIONS_CHART_TERRAIN_SYRIA_DATE

    Public VERSIONS_CHART_TERRAIN_MARIANAS_MDRN_VERS As String = "2.7.3.8494"                        ' TERRAIN: TYNDALL FLORIDA 1984 MAP | MILITARY_AB | VERSIONS_CHART_TERRAIN_MARIANAS_MDRN_VERS | VERSIONS_CHART_TERRAIN_MARIANAS_MDRN_DATE
    Public VERSIONS_CHART_TERRAIN_MARIANAS_MDRN_DATE As String = "06/30/2021"                        ' TERRAIN: TYNDALL FLORIDA 1984 MAP | MILITARY_AB | VERSIONS_CHART_TERRAIN_MARIANAS_MDRN_VERS | VERSIONS_CHART_TERRAIN_MARIANAS_MDRN_DATE

    Public VERSIONS_CHART_TERRAIN_FALKLANDS_VERS As String = "2.7.15.25026"                        ' TERRAIN: Islas Malvinas MAP | FALKLAND_ALP | VERSIONS_CHART_TERRAIN_FALKLANDS_VERS | VERSIONS_CHART_TERRAIN_FALKLANDS_DATE
    Public VERSIONS_CHART_TERRAIN_FALKLANDS_DATE As String = "06/08/2022"                        ' TERRAIN: Islas Malvinas MAP | FALKLAND_ALP | VERSIONS_CHART_TERRAIN_FALKLANDS_VERS | VERSIONS_CHART_TERRAIN_FALKLANDS_DATE

    Public VERSIONS_CHART_TERRAIN_SINAI_VERS As String = "2.8.6.41066"                        ' TERRAIN: SINAI MAP (MILESTONE 3) | SUEZ_BAY_ALP | VERSIONS_CHART_TERRAIN_SINAI_VERS | VERSIONS_CHART_TERRAIN_SINAI_DATE
    Public VERSIONS_CHART_TERRAIN_SINAI_DATE As String = "06/08/2023"                        ' TERRAIN: SINAI MAP (MILESTONE 3) | SUEZ_BAY_ALP | VERSIONS_CHART_TERRAIN_SINAI_VERS | VERSIONS_CHART_TERRAIN_SINAI_DATE

    Public VERSIONS_CHART_TERRAIN_KOLA_VERS As String = "2.9.4.53990"                        ' TERRAIN: KOLA MAP | KOLA_ALP | VERSIONS_CHART_TERRAIN_KOLA_VERS | VERSIONS_CHART_TERRAIN_KOLA_DATE
    Public VERSIONS_CHART_TERRAIN_KOLA_DATE As String = "05/03/2024"                        ' TERRAIN: KOLA MAP | KOLA_ALP | VERSIONS_CHART_TERRAIN_KOLA_VERS | VERSIONS_CHART_TERRAIN_KOLA_DATE

    ''' <summary>
    ''' ALL and STG1 hold the same build and date, and STG2 is later. They are separate fields, and
    ''' nothing keeps ALL equal to STG1.
    ''' </summary>
    Public VERSIONS_CHART_TERRAIN_AFGHANISTAN_ALL_VERS As String = "2.9.6.57650"                        ' TERRAIN: AFGHANISTAN MAP | AFGHANISTAN_ALP | VERSIONS_CHART_TERRAIN_AFGHANISTAN_VERS | VERSIONS_CHART_TERRAIN_AFGHANISTAN_DATE
    Public VERSIONS_CHART_TERRAIN_AFGHANISTAN_ALL_DATE As String = "07/11/2024"                           ' TERRAIN: AFGHANISTAN MAP | AFGHANISTAN_ALP | VERSIONS_CHART_TERRAIN_AFGHANISTAN_VERS | VERSIONS_CHART_TERRAIN_AFGHANISTAN_DATE      !!NEW IMPROVED VERSION
    Public VERSIONS_CHART_TERRAIN_AFGHANISTAN_STG1_VERS As String = "2.9.6.57650"                        ' TERRAIN: AFGHANISTAN MAP | AFGHANISTAN_ALP | VERSIONS_CHART_TERRAIN_AFGHANISTAN_VERS | VERSIONS_CHART_TERRAIN_AFGHANISTAN_DATE
    Public VERSIONS_CHART_TERRAIN_AFGHANISTAN_STG1_DATE As String = "07/11/2024"                        ' TERRAIN: AFGHANISTAN MAP | AFGHANISTAN_ALP | VERSIONS_CHART_TERRAIN_AFGHANISTAN_VERS | VERSIONS_CHART_TERRAIN_AFGHANISTAN_DATE      !!NEW IMPROVED VERSION
    Public VERSIONS_CHART_TERRAIN_AFGHANISTAN_STG2_VERS As String = "2.9.13.6818"                        ' TERRAIN: AFGHANISTAN MAP | AFGHANISTAN_ALP | VERSIONS_CHART_TERRAIN_AFGHANISTAN_VERS | VERSIONS_CHART_TERRAIN_AFGHANISTAN_DATE      !!NEW IMPROVED VERSION
    Public VERSIONS_CHART_TERRAIN_AFGHANISTAN_STG2_DATE As String = "02/19/2025"                        ' TERRAIN: AFGHANISTAN MAP | AFGHANISTAN_ALP | VERSIONS_CHART_TERRAIN_AFGHANISTAN_VERS | VERSIONS_CHART_TERRAIN_AFGHANISTAN_DATE      !!NEW IMPROVED VERSION

    ''' <summary>
    ''' ALL and STG1 again hold the same build and date as separate fields.
    ''' </summary>
    Public VERSIONS_CHART_TERRAIN_IRAQ_ALL_VERS As String = "2.9.10.4160"                        ' TERRAIN: IRAQ MAP | IRAQ_ALP | VERSIONS_CHART_TERRAIN_IRAQ_VERS | VERSIONS_CHART_TERRAIN_IRAQ_DATE      !!PREVIEW WORK IN PROGRESS
    Public VERSIONS_CHART_TERRAIN_IRAQ_ALL_DATE As String = "12/11/2024"                        ' TERRAIN: IRAQ MAP | IRAQ_ALP | VERSIONS_CHART_TERRAIN_IRAQ_VERS | VERSIONS_CHART_TERRAIN_IRAQ_DATE      !!PREVIEW WORK IN PROGRESS
    Public VERSIONS_CHART_TERRAIN_IRAQ_STG1_VERS As String = "2.9.10.4160"                        ' TERRAIN: IRAQ MAP | IRAQ_ALP | VERSIONS_CHART_TERRAIN_IRAQ_VERS | VERSIONS_CHART_TERRAIN_IRAQ_DATE      !!PREVIEW WORK IN PROGRESS
    Public VERSIONS_CHART_TERRAIN_IRAQ_STG1_DATE As String = "12/11/2024"                        ' TERRAIN: IRAQ MAP | IRAQ_ALP | VERSIONS_CHART_TERRAIN_IRAQ_VERS | VERSIONS_CHART_TERRAIN_IRAQ_DATE      !!PREVIEW WORK IN PROGRESS

    '//-------------------------------------------------------------
    '// TECH AND WEAPONS VERSIONS CHARTS
    '//-------------------------------------------------------------

    Public VERSIONS_CHART_TECH_COMBINEDARMS_VERS As String = "1.2.0"                       ' TECH PACK: Combined Arms | CP01 | VERSIONS_CHART_TECH_COMBINEDARMS_VERS | VERSIONS_CHART_TECH_COMBINEDARMS_DATE   
    Public VERSIONS_CHART_TECH_COMBINEDARMS_DATE As String = "07/11/2012"                 ' TECH PACK: Combined Arms | CP01 | VERSIONS_CHART_TECH_COMBINEDARMS_VERS | VERSIONS_CHART_TECH_COMBINEDARMS_DATE   

    Public VERSIONS_CHART_TECH_WWIIASSETS_15_VERS As String = "1.5.7.7473"                       ' TECH PACK: WWII Assets Pack | DCS_WWIIASSETS_15 | VERSIONS_CHART_TECH_WWIIASSETS_15_VERS | VERSIONS_CHART_TECH_WWIIASSETS_15_DATE   
    Public VERSIONS_CHART_TECH_WWIIASSETS_15_DATE As String = "07/05/2017"                 ' TECH PACK: WWII Assets Pack | DCS_WWIIASSETS_15 | VERSIONS_CHART_TECH_WWIIASSETS_15_VERS | VERSIONS_CHART_TECH_WWIIASSETS_15_DATE   

    Public VERSIONS_CHART_TECH_WWIIASSETS_20_VERS As String = "2.1.0.5677"                       ' TECH PACK: WWII Assets Pack | DCS_WWIIASSETS_20 | VERSIONS_CHART_TECH_WWIIASSETS_20_VERS | VERSIONS_CHART_TECH_WWIIASSETS_20_DATE   
    Public VERSIONS_CHART_TECH_WWIIASSETS_20_DATE As String = "05/26/2017"                 ' TECH PACK: WWII Assets Pack | DCS_WWIIASSETS_20 | VERSIONS_CHART_TECH_WWIIASSETS_20_VERS | VERSIONS_CHART_TECH_WWIIASSETS_20_DATE   

    Public VERSIONS_CHART_TECH_CHINA_AP_VERS As String = "2.5.1.16543"                      ' TECH PACK: PLAN Carrier Group 002 | Apil SU35 | VERSIONS_CHART_TECH_CHINA_AP_VERS | VERSIONS_CHART_TECH_CHINA_AP_DATE   
    Public VERSIONS_CHART_TECH_CHINA_AP_DATE As String = "04/25/2018"                      ' TECH PACK: PLAN Carrier Group 002 | Apil SU35 | VERSIONS_CHART_TECH_CHINA_AP_VERS | VERSIONS_CHART_TECH_CHINA_AP_DATE   

    Public VERSIONS_CHART_TECH_CARRIER_VERS As String = "2.5.6.49314"                      ' TECH PACK: Carrier Ops NIMITIZ | VERSIONS_CHART_TECH_CARRIER_VERS | VERSIONS_CHART_TECH_CARRIER_DATE   
    Public VERSIONS_CHART_TECH_CARRIER_DATE As String = "05/20/2020"                      ' TECH PACK: Carrier Ops NIMITIZ | VERSIONS_CHART_TECH_CARRIER_VERS | VERSIONS_CHART_TECH_CARRIER_DATE   

    Public VERSIONS_CHART_TECH_NS430_15_VERS As String = "1.5.7.9337"                       ' TECH PACK: NS430 For A-10C | DCS_NS430_15 | VERSIONS_CHART_TECH_NS430_15_VERS | VERSIONS_CHART_TECH_NS430_15_DATE      
    Public VERSIONS_CHART_TECH_NS430_15_DATE As String = "09/06/2017"                     ' TECH PACK: NS430 For A-10C | DCS_NS430_15 | VERSIONS_CHART_TECH_NS430_15_VERS | VERSIONS_CHART_TECH_NS430_15_DATE      

    Public VERSIONS_CHART_TECH_NS430_20_VERS As String = "2.1.1.9429"                       ' TECH PACK: NS430 For A-10C | DCS_NS430_20 | VERSIONS_CHART_TECH_NS430_20_VERS | VERSIONS_CHART_TECH_NS430_20_DATE      
    Public VERSIONS_CHART_TECH_NS430_20_DATE As String = "09/08/2017"                     ' TECH PACK: NS430 For A-10C | DCS_NS430_20 | VERSIONS_CHART_TECH_NS430_20_VERS | VERSIONS_CHART_TECH_NS430_20_DATE      

    Public VERSIONS_CHART_TECH_RAILWAYS_VERS As String = "2.5.0.13818"                              ' TECH PACK: Train Ops | RAILWAYS | VERSIONS_CHART_TECH_RAILWAYS_VERS | VERSIONS_CHART_TECH_RAILWAYS_DATE   
    Public VERSIONS_CHART_TECH_RAILWAYS_DATE As String = "01/31/2018"                              ' TECH PACK: Train Ops | RAILWAYS | VERSIONS_CHART_TECH_RAILWAYS_VERS | VERSIONS_CHART_TECH_RAILWAYS_DATE   

    Public VERSIONS_CHART_TECH_NS430_L39_VERS As String = "2.5.2.19682"                        ' TECH PACK: NS430 For L-39C ALBATROS MOD | DCS_NS430_L39 | VERSIONS_CHART_TECH_NS430_L39_VERS | VERSIONS_CHART_TECH_NS430_L39_DATE  
    Public VERSIONS_CHART_TECH_NS430_L39_DATE As String = "07/20/2018"                         ' TECH PACK: NS430 For L-39C ALBATROS MOD | DCS_NS430_L39 | VERSIONS_CHART_TECH_NS430_L39_VERS | VERSIONS_CHART_TECH_NS430_L39_DATE  

    Public VERSIONS_CHART_TECH_NS430_MI8_VERS As String = "2.5.2.19682"                        ' TECH PACK: NS430 For Mi-8MTV2 Magnificent Twin Huey | DCS_NS430_MI8TV2 | VERSIONS_CHART_TECH_NS430_MI8_VERS   | VERSIONS_CHART_TECH_NS430_MI8_DATE    
    Public VERSIONS_CHART_TECH_NS430_MI8_DATE As String = "07/20/2018"                         ' TECH PACK: NS430 For Mi-8MTV2 Magnificent Twin Huey | DCS_NS430_MI8TV2 | VERSIONS_CHART_TECH_NS430_MI8_VERS   | VERSIONS_CHART_TECH_NS430_MI8_DATE    

    Public VERSIONS_CHART_TECH_NS430_C101_VERS As String = "2.5.6.52196"                       ' TECH PACK: NS430 For C-101 Aviojet | DCS_NS430_C101 | VERSIONS_CHART_TECH_NS430_C101_VERS | VERSIONS_CHART_TECH_NS430_C101_DATE     
    Public VERSIONS_CHART_TECH_NS430_C101_DATE As String = "07/15/2020"                        ' TECH PACK: NS430 For C-101 Aviojet | DCS_NS430_C101 | VERSIONS_CHART_TECH_NS430_C101_VERS | VERSIONS_CHART_TECH_NS430_C101_DATE     

    Public VERSIONS_CHART_TECH_NS430_SA342_VERS As String = "2.5.6.53756"                       ' TECH PACK: NS430 For Gazelle | DCS_NS430_SA342 | VERSIONS_CHART_TECH_NS430_SA342_VERS | VERSIONS_CHART_TECH_NS430_SA342_DATE       
    Public VERSIONS_CHART_TECH_NS430_SA342_DATE As String = "12/17/2020"                        ' TECH PACK: NS430 For Gazelle | DCS_NS430_SA342 | VERSIONS_CHART_TECH_NS430_SA342_VERS | VERSIONS_CHART_TECH_NS430_SA342_DATE       

    Public VERSIONS_CHART_TECH_FALKLANDS_AP_VERS As String = "2.7.15.26783"                       ' TECH PACK: Distant Thunder -> Falklands Map Preview 4 | DCS_FALKLANDS_AP_VERS | VERSIONS_CHART_TECH_FALKLANDS_AP_VERS | VERSIONS_CHART_TECH_FALKLANDS_AP_DATE       
    Public VERSIONS_CHART_TECH_FALKLANDS_AP_DATE As String = "06/22/2022"                        ' TECH PACK: Distant Thunder -> Falklands Map Preview 4 | DCS_FALKLANDS_AP_VERS | VERSIONS_CHART_TECH_FALKLANDS_AP_VERS | VERSIONS_CHART_TECH_FALKLANDS_AP_DATE       

    Public VERSIONS_CHART_TECH_WEAPONS_AP_VERS As String = "2.8.6.41066"                       ' TECH PACK: New Weapons Simulation | DCS_WEAPONS_SIM_VERS | VERSIONS_CHART_TECH_WEAPONS_AP_VERS | VERSIONS_CHART_TECH_WEAPONS_AP_DATE       
    Public VERSIONS_CHART_TECH_WEAPONS_AP_DATE As String = "06/08/2023"                        ' TECH PACK: New Weapons Simulation | DCS_WEAPONS_SIM_VERS | VERSIONS_CHART_TECH_WEAPONS_AP_VERS | VERSIONS_CHART_TECH_WEAPONS_AP_DATE       

    Public VERSIONS_CHART_TECH_HEAVY_METAL_VERS As String = "2.9.0.46801"                       ' TECH PACK: HEAVY_METAL_VERS | DCS_HEAVY_METAL_REL_VERS | DCS_HEAVY_METAL_REL_VERS | VERSIONS_CHART_TECH_HEAVY_METAL_DATE          
    Public VERSIONS_CHART_TECH_HEAVY_METAL_DATE As String = "10/19/2023"                        ' TECH PACK: HEAVY_METAL_VERS | DCS_HEAVY_METAL_REL_VERS | DCS_HEAVY_METAL_REL_VERS | VERSIONS_CHART_TECH_HEAVY_METAL_DATE          

    Public VERSIONS_CHART_TECH_NS430_CE2_VERS As String = "2.9.1.48111"                       ' TECH PACK: NS430 For ER2000 | DCS_NS430_CE2 | VERSIONS_CHART_TECH_NS430_CE2_VERS | VERSIONS_CHART_TECH_NS430_CE2_DATE           
    Public VERSIONS_CHART_TECH_NS430_CE2_DATE As String = "11/16/2023"                        ' TECH PACK: NS430 For ER2000 | DCS_NS430_CE2 | VERSIONS_CHART_TECH_NS430_CE2_VERS | VERSIONS_CHART_TECH_NS430_CE2_DATE           

    Public VERSIONS_CHART_TECH_MASSUN_AP_VERS As String = "2.9.5.55300"                       ' TECH PACK: Massun | DCS_MASSUN | VERSIONS_CHART_TECH_MASSUN_AP_VERS | VERSIONS_CHART_TECH_MASSUN_AP_DATE            
    Public VERSIONS_CHART_TECH_MASSUN_AP_DATE As String = "05/22/2024"                        ' TECH PACK: Massun | DCS_MASSUN | VERSIONS_CHART_TECH_MASSUN_AP_VERS | VERSIONS_CHART_TECH_MASSUN_AP_DATE            

    '//-------------------------------------------------------------
    '// COMBAT PILOT NETWORK VERSIONS CHARTS
    '//-------------------------------------------------------------

    Public VERSIONS_CHART_CPN_SU27_UAC_VERS As String = "1.2.14.35734"                               ' COMBAT PILOT NETWORK |  | SU-27: USER ANNOTATION CONTENT | CPN | VERSIONS_CHART_CPN_SU27_UAC_VERS | VERSIONS_CHART_CPN_SU27_UAC_DATE   
    Public VERSIONS_CHART_CPN_SU27_UAC_DATE As String = "01/08/2015"                                  ' COMBAT PILOT NETWORK |  | SU-27: USER ANNOTATION CONTENT | CPN | VERSIONS_CHART_CPN_SU27_UAC_VERS | VERSIONS_CHART_CPN_SU27_UAC_DATE   
    Public VERSIONS_CHART_CPN_KA50_REP_VERS As String = "1.5.0.46175"                                ' COMBAT PILOT NETWORK |  | KA-50 The Replicator User Made Campaign | CPN | VERSIONS_CHART_CPN_KA50_REP_VERS | VERSIONS_CHART_CPN_KA50_REP_DATE   
    Public VERSIONS_CHART_CPN_KA50_REP_DATE As String = "10/23/2015"                                 ' COMBAT PILOT NETWORK |  | KA-50 The Replicator User Made Campaign | CPN | VERSIONS_CHART_CPN_KA50_REP_VERS | VERSIONS_CHART_CPN_KA50_REP_DATE   
    Public VERSIONS_CHART_CPN_A10C_TEW_VERS As String = "1.5.0.46175"                                ' COMBAT PILOT NETWORK |  | A-10C THREAT ENCOUNTER WARNING | CPN | VERSIONS_CHART_CPN_A10C_TEW_VERS | VERSIONS_CHART_CPN_A10C_TEW_DATE   
    Public VERSIONS_CHART_CPN_A10C_TEW_DATE As String = "10/23/2015"                                 ' COMBAT PILOT NETWORK |  | A-10C THREAT ENCOUNTER WARNING | CPN | VERSIONS_CHART_CPN_A10C_TEW_VERS | VERSIONS_CHART_CPN_A10C_TEW_DATE   
    Public VERSIONS_CHART_CPN_F15C_RF162_VERS As String = "2.0.0.49135"                              ' COMBAT PILOT NETWORK |  | F-15C RIVET FOX - REFUELLING 162 | CPN | VERSIONS_CHART_CPN_F15C_RF162_VERS | VERSIONS_CHART_CPN_F15C_RF162_DATE    
    Public VERSIONS_CHART_CPN_F15C_RF162_DATE As String = "01/15/2016"                               ' COMBAT PILOT NETWORK |  | F-15C RIVET FOX - REFUELLING 162 | CPN | VERSIONS_CHART_CPN_F15C_RF162_VERS | VERSIONS_CHART_CPN_F15C_RF162_DATE    
    Public VERSIONS_CHART_CPN_A10C_RF162_VERS As String = "2.0.0.49921"                              ' COMBAT PILOT NETWORK |  | A-10C REFUELLING 162 | CPN | VERSIONS_CHART_CPN_A10C_RF162_VERS | VERSIONS_CHART_CPN_A10C_RF162_DATE   
    Public VERSIONS_CHART_CPN_A10C_RF162_DATE As String = "02/05/2016"                               ' COMBAT PILOT NETWORK |  | A-10C REFUELLING 162 | CPN | VERSIONS_CHART_CPN_A10C_RF162_VERS | VERSIONS_CHART_CPN_A10C_RF162_DATE   
    Public VERSIONS_CHART_CPN_A10C_BFM_VERS As String = "1.5.3.51417"                                ' COMBAT PILOT NETWORK |  | A-10C BFM 178 | CPN | VERSIONS_CHART_CPN_A10C_BFM_VERS | VERSIONS_CHART_CPN_A10C_BFM_DATE   
    Public VERSIONS_CHART_CPN_A10C_BFM_DATE As String = "03/18/2016"                                 ' COMBAT PILOT NETWORK |  | A-10C BFM 178 | CPN | VERSIONS_CHART_CPN_A10C_BFM_VERS | VERSIONS_CHART_CPN_A10C_BFM_DATE   
    Public VERSIONS_CHART_CPN_P51D_HS_VERS As String = "1.5.3.52478"                                ' COMBAT PILOT NETWORK |  | P-51D HYDRO SYSTIME | CPN | VERSIONS_CHART_CPN_P51D_HS_VERS | VERSIONS_CHART_CPN_P51D_HS_DATE   
    Public VERSIONS_CHART_CPN_P51D_HS_DATE As String = "04/22/2016"                                 ' COMBAT PILOT NETWORK |  | P-51D HYDRO SYSTIME | CPN | VERSIONS_CHART_CPN_P51D_HS_VERS | VERSIONS_CHART_CPN_P51D_HS_DATE   
    Public VERSIONS_CHART_CPN_DUAL_MR_VERS As String = "1.5.4.55548"                                ' COMBAT PILOT NETWORK |  | MISSION: MODU RUIN-1201 | CPN | VERSIONS_CHART_CPN_DUAL_BC1611_VERS | VERSIONS_CHART_CPN_DUAL_BC1611_DATE   
    Public VERSIONS_CHART_CPN_DUAL_MR_DATE As String = "08/05/2016"                                 ' COMBAT PILOT NETWORK |  | MISSION: MODU RUIN-1201 | CPN | VERSIONS_CHART_CPN_DUAL_BC1611_VERS | VERSIONS_CHART_CPN_DUAL_BC1611_DATE   
    Public VERSIONS_CHART_CPN_A10C_PFC_VERS As String = "1.5.4.56500"                                ' COMBAT PILOT NETWORK |  | A-10C PGM FIXED CODES | CPN | VERSIONS_CHART_CPN_A10C_PFC_VERS | VERSIONS_CHART_CPN_A10C_PFC_DATE   
    Public VERSIONS_CHART_CPN_A10C_PFC_DATE As String = "09/10/2016"                                 ' COMBAT PILOT NETWORK |  | A-10C PGM FIXED CODES | CPN | VERSIONS_CHART_CPN_A10C_PFC_VERS | VERSIONS_CHART_CPN_A10C_PFC_DATE   
    Public VERSIONS_CHART_CPN_A10C_AAT_VERS As String = "1.5.4.56500"                                ' COMBAT PILOT NETWORK |  | A-10C AREA ATTACK TACTICS | CPN | VERSIONS_CHART_CPN_A10C_AAT_VERS | VERSIONS_CHART_CPN_A10C_AAT_DATE   
    Public VERSIONS_CHART_CPN_A10C_AAT_DATE As String = "09/10/2016"                                 ' COMBAT PILOT NETWORK |  | A-10C AREA ATTACK TACTICS | CPN | VERSIONS_CHART_CPN_A10C_AAT_VERS | VERSIONS_CHART_CPN_A10C_AAT_DATE   
    Public VERSIONS_CHART_CPN_F5E_ABM_VERS As String = "2.0.4.59428"                                 ' COMBAT PILOT NETWORK |  | F-5E AGM88E BEAM MODE 185 | CPN | VERSIONS_CHART_CPN_F5E_ABM_VERS | VERSIONS_CHART_CPN_F5E_ABM_DATE   
    Public VERSIONS_CHART_CPN_F5E_ABM_DATE As String = "11/25/2016"                                 ' COMBAT PILOT NETWORK |  | F-5E AGM88E BEAM MODE 185 | CPN | VERSIONS_CHART_CPN_F5E_ABM_VERS | VERSIONS_CHART_CPN_F5E_ABM_DATE   
    Public VERSIONS_CHART_CPN_MI8_BORDER_VERS As String = "1.5.5.59992"                              ' COMBAT PILOT NETWORK |  | Mi-8 BORDER BREAKER | CPN | VERSIONS_CHART_CPN_MI8_BORDER_VERS | VERSIONS_CHART_CPN_MI8_BORDER_DATE   
    Public VERSIONS_CHART_CPN_MI8_BORDER_DATE As String = "12/09/2016"                               ' COMBAT PILOT NETWORK |  | Mi-8 BORDER BREAKER | CPN | VERSIONS_CHART_CPN_MI8_BORDER_VERS | VERSIONS_CHART_CPN_MI8_BORDER_DATE   
    Public VERSIONS_CHART_CPN_A10C_SS_VERS As String = "1.5.6.1938"                                 ' COMBAT PILOT NETWORK |  | A-10C LASER - SUNSHINE STORM | CPN | VERSIONS_CHART_CPN_A10C_SS_VERS | VERSIONS_CHART_CPN_A10C_SS_DATE   
    Public VERSIONS_CHART_CPN_A10C_SS_DATE As String = "02/10/2017"                                 ' COMBAT PILOT NETWORK |  | A-10C LASER - SUNSHINE STORM | CPN | VERSIONS_CHART_CPN_A10C_SS_VERS | VERSIONS_CHART_CPN_A10C_SS_DATE   
    Public VERSIONS_CHART_CPN_F5E_AAM_VERS As String = "2.0.5.3140"                                  ' COMBAT PILOT NETWORK |  | F-5E MISSION: AIR TO AIR MAVERICK | CPN | VERSIONS_CHART_CPN_F5E_AAM_VERS | VERSIONS_CHART_CPN_F5E_AAM_DATE   
    Public VERSIONS_CHART_CPN_F5E_AAM_DATE As String = "03/17/2017"                                  ' COMBAT PILOT NETWORK |  | F-5E MISSION: AIR TO AIR MAVERICK | CPN | VERSIONS_CHART_CPN_F5E_AAM_VERS | VERSIONS_CHART_CPN_F5E_AAM_DATE   
    Public VERSIONS_CHART_CPN_UH1H_ARGO_VERS As String = "1.5.6.4546"                               ' COMBAT PILOT NETWORK |  | UH-1H Missions: ARGO | CPN | VERSIONS_CHART_CPN_UH1H_ARGO_VERS | VERSIONS_CHART_CPN_UH1H_ARGO_DATE    
    Public VERSIONS_CHART_CPN_UH1H_ARGO_DATE As String = "04/21/2017"                                ' COMBAT PILOT NETWORK |  | UH-1H Missions: ARGO | CPN | VERSIONS_CHART_CPN_UH1H_ARGO_VERS | VERSIONS_CHART_CPN_UH1H_ARGO_DATE    
    Public VERSIONS_CHART_CPN_MI8_OILFIELD_VERS As String = "1.5.6.4818"                            ' COMBAT PILOT NETWORK |  | Mi8 missions: Oilfields Raider | CPN | VERSIONS_CHART_CPN_MI8_OILFIELD_VERS | VERSIONS_CHART_CPN_MI8_OILFIELD_DATE    
    Public VERSIONS_CHART_CPN_MI8_OILFIELD_DATE As String = "04/28/2017"                             ' COMBAT PILOT NETWORK |  | Mi8 missions: Oilfields Raider | CPN | VERSIONS_CHART_CPN_MI8_OILFIELD_VERS | VERSIONS_CHART_CPN_MI8_OILFIELD_DATE    
    Public VERSIONS_CHART_CPN_A10C_TTQ_VERS As String = "1.5.7.7741"                                ' COMBAT PILOT NETWORK |  | A-10C Mission: TRIPLETAP | CPN | VERSIONS_CHART_CPN_A10C_TTQ_VERS | VERSIONS_CHART_CPN_A10C_TTQ_DATE     
    Public VERSIONS_CHART_CPN_A10C_TTQ_DATE As String = "07/12/2017"                                 ' COMBAT PILOT NETWORK |  | A-10C Mission: TRIPLETAP | CPN | VERSIONS_CHART_CPN_A10C_TTQ_VERS | VERSIONS_CHART_CPN_A10C_TTQ_DATE     
    Public VERSIONS_CHART_CPN_SPIT_EPSOM_VERS As String = "2.1.1.8244"                                ' COMBAT PILOT NETWORK |  | SPITFIRE Mission: OPERATION EPSOM | CPN | VERSIONS_CHART_CPN_SPIT_EPSOM_VERS  | VERSIONS_CHART_CPN_SPIT_EPSOM_DATE     
    Public VERSIONS_CHART_CPN_SPIT_EPSOM_DATE As String = "07/28/2017"                               ' COMBAT PILOT NETWORK |  | SPITFIRE Mission: OPERATION EPSOM | CPN | VERSIONS_CHART_CPN_SPIT_EPSOM_VERS  | VERSIONS_CHART_CPN_SPIT_EPSOM_DATE     
    Public VERSIONS_CHART_CPN_F15C_TGW_VERS As String = "1.5.7.8899"                                ' COMBAT PILOT NETWORK |  | EAGLE MISSION: THUNDER OVER GROZNY | CPN | VERSIONS_CHART_CPN_F15C_TGW_VERS  | VERSIONS_CHART_CPN_F15C_TGW_DATE    
    Public VERSIONS_CHART_CPN_F15C_TGW_DATE As String = "08/23/2017"                               ' COMBAT PILOT NETWORK |  | EAGLE MISSION: THUNDER OVER GROZNY | CPN | VERSIONS_CHART_CPN_F15C_TGW_VERS  | VERSIONS_CHART_CPN_F15C_TGW_DATE    
    Public VERSIONS_CHART_CPN_P51D_CHARN_VERS As String = "2.2.0.12448"                                ' COMBAT PILOT NETWORK |  | P-51D MISSION: OPERATION CHARNWOOD | CPN | VERSIONS_CHART_CPN_P51D_CHARN_VERS | VERSIONS_CHART_CPN_P51D_CHARN_DATE  
    Public VERSIONS_CHART_CPN_P51D_CHARN_DATE As String = "12/08/2017"                             ' COMBAT PILOT NETWORK |  | P-51D MISSION: OPERATION CHARNWOOD | CPN | VERSIONS_CHART_CPN_P51D_CHARN_VERS | VERSIONS_CHART_CPN_P51D_CHARN_DATE  
    Public VERSIONS_CHART_CPN_AJS37_RF162_VERS As String = "2.2.0.12843"                                ' COMBAT PILOT NETWORK |  | AJS37 REFUELLING PERATION 162 | CPN | VERSIONS_CHART_CPN_AJS37_RF162_VERS | VERSIONS_CHART_CPN_AJS37_RF162_VERS  
    Public VERSIONS_CHART_CPN_AJS37_RF162_DATE As String = "01/05/2018"                             ' COMBAT PILOT NETWORK |  | AJS37 REFUELLING PERATION 162 | CPN | VERSIONS_CHART_CPN_AJS37_RF162_VERS | VERSIONS_CHART_CPN_AJS37_RF162_DATE  
    Public VERSIONS_CHART_CPN_F15C_ABM_VERS As String = "2.5.1.16543"                                ' COMBAT PILOT NETWORK |  | F-15C MISSION: ASSAULT ON BABILA MOSQUE | CPN | VERSIONS_CHART_CPN_F15C_ABM_VERS | VERSIONS_CHART_CPN_F15C_ABM_DATE   
    Public VERSIONS_CHART_CPN_F15C_ABM_DATE As String = "04/25/2018"                             ' COMBAT PILOT NETWORK |  | F-15C MISSION: ASSAULT ON BABILA MOSQUE | CPN | VERSIONS_CHART_CPN_F15C_ABM_VERS | VERSIONS_CHART_CPN_F15C_ABM_DATE   
    Public VERSIONS_CHART_CPN_L39C_KUR_VERS As String = "2.5.1.16978"                                ' COMBAT PILOT NETWORK | Mission: Kougr Crossing | L-39C KUR 530 | CPN | VERSIONS_CHART_CPN_L39_KUR_VERS | VERSIONS_CHART_CPN_L39_KUR_DATE    
    Public VERSIONS_CHART_CPN_L39C_KUR_DATE As String = "05/11/2018"                                ' COMBAT PILOT NETWORK | Mission: Kougr Crossing | L-39C KUR 530 | CPN | VERSIONS_CHART_CPN_L39_KUR_VERS | VERSIONS_CHART_CPN_L39_KUR_DATE    
    Public VERSIONS_CHART_CPN_M2KC_RFC_VERS As String = "2.5.2.18736"                              ' COMBAT PILOT NETWORK | Mission: REFUELLING 162 | M-2000C RFC | CPN | VERSIONS_CHART_CPN_M2KC_RFC_VERS  | VERSIONS_CHART_CPN_M2KC_RFC_DATE    
    Public VERSIONS_CHART_CPN_M2KC_RFC_DATE As String = "06/20/2018"                               ' COMBAT PILOT NETWORK | Mission: REFUELLING 162 | M-2000C RFC | CPN | VERSIONS_CHART_CPN_M2KC_RFC_VERS  | VERSIONS_CHART_CPN_M2KC_RFC_DATE    
    Public VERSIONS_CHART_CPN_DUAL_MEMOFTHEHERO_VERS As String = "2.5.3.21107"                              ' COMBAT PILOT NETWORK | Mission: REFUELLING 162 | M-2000C RFC | CPN | VERSIONS_CHART_CPN_M2KC_RFC_VERS  | VERSIONS_CHART_CPN_M2KC_RFC_DATE    
    Public VERSIONS_CHART_CPN_DUAL_MEMOFTHEHERO_DATE As String = "08/31/2018"                               ' COMBAT PILOT NETWORK | Mission: REFUELLING 162 | M-2000C RFC | CPN | VERSIONS_CHART_CPN_M2KC_RFC_VERS  | VERSIONS_CHART_CPN_M2KC_RFC_DATE    
    Public VERSIONS_CHART_CPN_SPIT_THEBIGSHOW_VERS As String = "2.5.3.23255"                                ' COMBAT PILOT NETWORK | Mission: THE BIG SHOW | SPIT CPN | VERSIONS_CHART_CPN_SPIT_THEBIGSHOW_VERS  | VERSIONS_CHART_CPN_SPIT_THEBIGSHOW_DATE    
    Public VERSIONS_CHART_CPN_SPIT_THEBIGSHOW_DATE As String = "10/24/2018"                               ' COMBAT PILOT NETWORK | Mission: THE BIG SHOW | SPIT CPN | VERSIONS_CHART_CPN_SPIT_THEBIGSHOW_VERS   | VERSIONS_CHART_CPN_SPIT_THEBIGSHOW_DATE    
    Public VERSIONS_CHART_CPN_CARM_FRONTLINES_VERS As String = "2.5.3.24984"                                ' COMBAT PILOT NETWORK | Mission: CVN-72 Abraham Lincoln - FRONT LINES | CARM CPN | VERSIONS_CHART_CPN_CARM_FRONTLINES_VERS  | VERSIONS_CHART_CPN_CARM_FRONTLINES_DATE    
    Public VERSIONS_CHART_CPN_CARM_FRONTLINES_DATE As String = "12/05/2018"                               ' COMBAT PILOT NETWORK | Mission: CVN-72 Abraham Lincoln - FRONT LINES | CARM CPN | VERSIONS_CHART_CPN_CARM_FRONTLINES_VERS  | VERSIONS_CHART_CPN_CARM_FRONTLINES_DATE    
    Public VERSIONS_CHART_CPN_P51D_BLUENOSED_VERS As String = "2.5.4.25729"                                ' COMBAT PILOT NETWORK | Operation: BLUE-NOSED MUSTANGS | P-51 CPN | VERSIONS_CHART_CPN_P51D_BLUENOSED_VERS  | VERSIONS_CHART_CPN_P51D_BLUENOSED_DATE    
    Public VERSIONS_CHART_CPN_P51D_BLUENOSED_DATE As String = "12/20/2018"                               ' COMBAT PILOT NETWORK | Mission: BLUE-NOSED MUSTANGS |  P-51 CPN | VERSIONS_CHART_CPN_P51D_BLUENOSED_VERS  | VERSIONS_CHART_CPN_P51D_BLUENOSED_DATE    
    Public VERSIONS_CHART_CPN_A10C_EWCv3_VERS As String = "2.5.4.26825"                                ' COMBAT PILOT NETWORK | Mission: A-10C EWC v3 | CPN | VERSIONS_CHART_CPN_A10C_EWCv3_VERS   | VERSIONS_CHART_CPN_A10C_EWCv3_DATE    
    Public VERSIONS_CHART_CPN_A10C_EWCv3_DATE As String = "01/31/2019"                               ' COMBAT PILOT NETWORK | Mission: A-10C EWC v3 | CPN | VERSIONS_CHART_CPN_A10C_EWCv3_VERS   | VERSIONS_CHART_CPN_A10C_EWCv3_DATE    
    Public VERSIONS_CHART_CPN_F18C_ABM_VERS As String = "2.5.5.33552"                                ' COMBAT PILOT NETWORK | Mission: F-18C ABM | CPN | VERSIONS_CHART_CPN_F18C_ABM_VERS   | VERSIONS_CHART_CPN_F18C_ABM_DATE    
    Public VERSIONS_CHART_CPN_F18C_ABM_DATE As String = "07/17/2019"                               ' COMBAT PILOT NETWORK | Mission: F-18C ABM | CPN | VERSIONS_CHART_CPN_F18C_ABM_VERS   | VERSIONS_CHART_CPN_F18C_ABM_DATE    
    Public VERSIONS_CHART_CPN_BF109_JAG_VERS As String = "2.5.5.34108"                                ' COMBAT PILOT NETWORK | Mission: BF-109 K-4 Jagbomberlek Campaign | CPN | VERSIONS_CHART_CPN_BF109_JAG_VERS   | VERSIONS_CHART_CPN_BF109_JAG_DATE    
    Public VERSIONS_CHART_CPN_BF109_JAG_DATE As String = "07/31/2019"                               ' COMBAT PILOT NETWORK | Mission: BF-109 K-4 Jagbomberlek Campaign | CPN | VERSIONS_CHART_CPN_BF109_JAG_VERS   | VERSIONS_CHART_CPN_BF109_JAG_DATE    
    Public VERSIONS_CHART_CPN_UH1H_WAC_VERS As String = "2.5.5.34864"                                ' COMBAT PILOT NETWORK | Mission: UH-1H Wanano Airport Campaign | CPN | VERSIONS_CHART_CPN_UH1H_WAC_VERS   | VERSIONS_CHART_CPN_UH1H_WAC_DATE    
    Public VERSIONS_CHART_CPN_UH1H_WAC_DATE As String = "08/21/2019"                               ' COMBAT PILOT NETWORK | Mission: UH-1H Wanano Airport Campaign | CPN | VERSIONS_CHART_CPN_UH1H_WAC_VERS   | VERSIONS_CHART_CPN_UH1H_WAC_DATE    
    Public VERSIONS_CHART_CPN_F86F_HOY_VERS As String = "2.5.5.41256"                                ' COMBAT PILOT NETWORK | Mission: F-86F HONG KONG YANKEES | CPN | VERSIONS_CHART_CPN_F86F_HOY_VERS    | VERSIONS_CHART_CPN_F86F_HOY_DATE    
    Public VERSIONS_CHART_CPN_F86F_HOY_DATE As String = "12/18/2019"                               ' COMBAT PILOT NETWORK | Mission: F-86F HONG KONG YANKEES | CPN | VERSIONS_CHART_CPN_F86F_HOY_VERS    | VERSIONS_CHART_CPN_F86F_HOY_DATE    
    Public VERSIONS_CHART_CPN_F18C_SHII_VERS As String = "2.5.6.52437"                                ' COMBAT PILOT NETWORK | Mission: F-18C SHOW-HILL INCIDENT | CPN | VERSIONS_CHART_CPN_F18C_SHII_VERS | VERSIONS_CHART_CPN_F18C_SHII_DATE    
    Public VERSIONS_CHART_CPN_F18C_SHII_DATE As String = "07/22/2020"                               ' COMBAT PILOT NETWORK | Mission: F-18C SHOW-HILL INCIDENT | CPN | VERSIONS_CHART_CPN_F18C_SHII_VERS | VERSIONS_CHART_CPN_F18C_SHII_DATE    
    Public VERSIONS_CHART_CPN_MI8_TCI_VERS As String = "2.5.6.53756"                                ' COMBAT PILOT NETWORK | Mission: UH-1H TBILISI CREEK INCIDENT | CPN | VERSIONS_CHART_CPN_MI8_TCI_VERS    | VERSIONS_CHART_CPN_MI8_TCI_DATE    
    Public VERSIONS_CHART_CPN_MI8_TCI_DATE As String = "08/19/2020"                               ' COMBAT PILOT NETWORK | Mission: UH-1H TBILISI CREEK INCIDENT | CPN | VERSIONS_CHART_CPN_MI8_TCI_VERS    | VERSIONS_CHART_CPN_MI8_TCI_DATE    
    Public VERSIONS_CHART_CPN_F18C_ROC_VERS As String = "2.5.6.53756"                                ' COMBAT PILOT NETWORK | Mission: F-18C ROC CASINO | CPN | VERSIONS_CHART_CPN_F18C_ROC_VERS | VERSIONS_CHART_CPN_F18C_ROC_DATE    
    Public VERSIONS_CHART_CPN_F18C_ROC_DATE As String = "08/19/2020"                               ' COMBAT PILOT NETWORK | Mission: F-18C ROC CASINO | CPN | VERSIONS_CHART_CPN_F18C_ROC_ | VERSIONS_CHART_CPN_F18C_ROC_DATE    
    Public VERSIONS_CHART_CPN_FW190_HOR_VERS As String = "2.5.6.55743"                                ' COMBAT PILOT NETWORK | Mission: FW-190D9 - HOLD OUT RESISTANCE  | CPN | VERSIONS_CHART_CPN_FW190_HOR_VERS | VERSIONS_CHART_CPN_FW190_HOR_DATE    
    Public VERSIONS_CHART_CPN_FW190_HOR_DATE As String = "09/30/2020"                               ' COMBAT PILOT NETWORK | Mission: FW-190D9 - HOLD OUT RESISTANCE  | CPN | VERSIONS_CHART_CPN_FW190_HOR_VERS | VERSIONS_CHART_CPN_FW190_HOR_DATE    
    Public VERSIONS_CHART_CPN_F14A_ZONE5_VERS As String = "2.5.6.60645"                                ' COMBAT PILOT NETWORK | Mission: F-14A ZONE 5 | CPN | VERSIONS_CHART_CPN_F14A_ZONE5_VERS | VERSIONS_CHART_CPN_F14A_ZONE5_DATE    
    Public VERSIONS_CHART_CPN_F14A_ZONE5_DATE As String = "01/27/2021"                                ' COMBAT PILOT NETWORK | Mission: F-14A ZONE 5 | CPN | VERSIONS_CHART_CPN_F14A_ZONE5_VERS | VERSIONS_CHART_CPN_F14A_ZONE5_DATE    
    Public VERSIONS_CHART_CPN_AV8B_SWC_VERS As String = "2.5.6.60645"                                ' COMBAT PILOT NETWORK | Mission: AV-8B SNOWY WARDENCLYFFE | CPN | VERSIONS_CHART_CPN_AV8B_SWC_VERS | VERSIONS_CHART_CPN_AV8B_SWC_DATE    
    Public VERSIONS_CHART_CPN_AV8B_SWC_DATE As String = "01/27/2021"                                ' COMBAT PILOT NETWORK | Mission: AV-8B SNOWY WARDENCLYFFE | CPN | VERSIONS_CHART_CPN_AV8B_SWC_VERS | VERSIONS_CHART_CPN_AV8B_SWC_DATE    
    Public VERSIONS_CHART_CPN_F18C_OPC_VERS As String = "2.5.6.60645"                                ' COMBAT PILOT NETWORK | Mission: F-18C OPERATION PERICLES | CPN | VERSIONS_CHART_CPN_F18C_OPC_VERS | VERSIONS_CHART_CPN_F18C_OPC_DATE    
    Public VERSIONS_CHART_CPN_F18C_OPC_DATE As String = "01/27/2021"                                ' COMBAT PILOT NETWORK | Mission: F-18C OPERATION PERICLES | CPN | VERSIONS_CHART_CPN_F18C_OPC_VERS | VERSIONS_CHART_CPN_F18C_OPC_DATE    
    Public VERSIONS_CHART_CPN_F5E_BSR_VERS As String = "2.5.6.60645"                                ' COMBAT PILOT NETWORK | Mission: F-14A OPERATION BLACK STORM | CPN | VERSIONS_CHART_CPN_F5E_BSR_VERS | VERSIONS_CHART_CPN_F5E_BSR_DATE    
    Public VERSIONS_CHART_CPN_F5E_BSR_DATE As String = "01/27/2021"                                ' COMBAT PILOT NETWORK | Mission: F-14A OPERATION BLACK STORM | CPN | VERSIONS_CHART_CPN_F5E_BSR_VERS | VERSIONS_CHART_CPN_F5E_BSR_DATE    
    Public VERSIONS_CHART_CPN_F16C_RF211_VERS As String = "2.5.6.60645"                                ' COMBAT PILOT NETWORK | Mission: F-16C REFUELLING 211 | CPN | VERSIONS_CHART_CPN_F16C_RF211_VERS | VERSIONS_CHART_CPN_F16C_RF211_DATE    
    Public VERSIONS_CHART_CPN_F16C_RF211_DATE As String = "01/27/2021"                                ' COMBAT PILOT NETWORK | Mission: F-16C REFUELLING 211 | CPN | VERSIONS_CHART_CPN_F16C_RF211_VERS | VERSIONS_CHART_CPN_F16C_RF211_DATE    
    Public VERSIONS_CHART_CPN_F18C_RSC_VERS As String = "2.5.6.60645"                                ' COMBAT PILOT NETWORK | Mission: F-18C RED STORM COMING | CPN | VERSIONS_CHART_CPN_F18C_RSC_VERS | VERSIONS_CHART_CPN_F18C_RSC_DATE    
    Public VERSIONS_CHART_CPN_F18C_RSC_DATE As String = "01/27/2021"                                ' COMBAT PILOT NETWORK | Mission: F-18C RED STORM COMING | CPN | VERSIONS_CHART_CPN_F18C_RSC_VERS | VERSIONS_CHART_CPN_F18C_RSC_DATE    
    Public VERSIONS_CHART_CPN_A10C_OPFR_VERS As String = "2.7.0.4625"                                ' COMBAT PILOT NETWORK | Mission: A-10C OPERATION FIERY RAIN | CPN | VERSIONS_CHART_CPN_A10C_OPFR_VERS  | VERSIONS_CHART_CPN_A10C_OPFR_DATE    
    Public VERSIONS_CHART_CPN_A10C_OPFR_DATE As String = "04/14/2021"                                ' COMBAT PILOT NETWORK | Mission: A-10C OPERATION FIERY RAIN | CPN | VERSIONS_CHART_CPN_A10C_OPFR_VERS | VERSIONS_CHART_CPN_A10C_OPFR_DATE    
    Public VERSIONS_CHART_CPN_KA50_PAN_VERS As String = "2.7.0.4625"                                ' COMBAT PILOT NETWORK | Mission: KA-50 OPERATION PERUN | CPN | VERSIONS_CHART_CPN_KA50_PAN_VERS       | VERSIONS_CHART_CPN_KA50_PAN_DATE    
    Public VERSIONS_CHART_CPN_KA50_PAN_DATE As String = "04/14/2021"                                ' COMBAT PILOT NETWORK | Mission: KA-50 OPERATION PERUN | CPN | VERSIONS_CHART_CPN_KA50_PAN_VERS       | VERSIONS_CHART_CPN_KA50_PAN_DATE    
    Public VERSIONS_CHART_CPN_P47D_TWP_VERS As String = "2.7.0.4675"                                ' COMBAT PILOT NETWORK | Mission: A-10C OPERATION FIERY RAIN | CPN | VERSIONS_CHART_CPN_P47D_TWP_VERS     | VERSIONS_CHART_CPN_P47D_TWP_DATE    
    Public VERSIONS_CHART_CPN_P47D_TWP_DATE As String = "04/14/2021"                                ' COMBAT PILOT NETWORK | Mission: A-10C OPERATION FIERY RAIN | CPN | VERSIONS_CHART_CPN_P47D_TWP_VERS     | VERSIONS_CHART_CPN_P47D_TWP_DATE    
    Public VERSIONS_CHART_CPN_F14A_FTB_VERS As String = "2.7.2.7910"                                ' COMBAT PILOT NETWORK | Mission: AIR FIGHT OVER TUSKALOOSA BY F-14A | CPN | VERSIONS_CHART_CPN_F14A_FTB_VERS      | VERSIONS_CHART_CPN_F14A_FTB_DATE    
    Public VERSIONS_CHART_CPN_F14A_FTB_DATE As String = "06/16/2021"                                ' COMBAT PILOT NETWORK | Mission: AIR FIGHT OVER TUSKALOOSA BY F-14A | CPN | VERSIONS_CHART_CPN_F14A_FTB_VERS      | VERSIONS_CHART_CPN_F14A_FTB_DATE    
    Public VERSIONS_CHART_CPN_F18C_ROTPL_VERS As String = "2.7.4.9632"                                ' COMBAT PILOT NETWORK | Mission: F18C ROLLING THUNDER OF 1970 PART: 1 | CPN | VERSIONS_CHART_CPN_F18C_ROTPL_VERS      | VERSIONS_CHART_CPN_F18C_ROTPL_DATE    
    Public VERSIONS_CHART_CPN_F18C_ROTPL_DATE As String = "07/21/2021"                                ' COMBAT PILOT NETWORK | Mission: F18C ROLLING THUNDER OF 1970 PART: 1 | CPN | VERSIONS_CHART_CPN_F18C_ROTPL_VERS     | VERSIONS_CHART_CPN_F18C_ROTPL_DATE    
    Public VERSIONS_CHART_CPN_F18C_ROTPLII_VERS As String = "2.8.0.32066"                                ' COMBAT PILOT NETWORK | Mission: F18C ROLLING THUNDER OF 1970 PART: 2 | CPN | VERSIONS_CHART_CPN_F18C_ROTPLII_VERS      | VERSIONS_CHART_CPN_F18C_ROTPLII_DATE    
    Public VERSIONS_CHART_CPN_F18C_ROTPLII_DATE As String = "12/16/2022"                                ' COMBAT PILOT NETWORK | Mission: F18C ROLLING THUNDER OF 1970 PART: 2 | CPN | VERSIONS_CHART_CPN_F18C_ROTPLII_VERS     | VERSIONS_CHART_CPN_F18C_ROTPLII_DATE    
    Public VERSIONS_CHART_CPN_MIG21_CPC_VERS As String = "2.7.7.14727"                                ' COMBAT PILOT NETWORK | Mission: MIG-21Bis CROW_PUMPKIN_CAKES | CPN | VERSIONS_CHART_CPN_MIG21_CPC_VERS      | VERSIONS_CHART_CPN_MIG21_CPC_DATE    
    Public VERSIONS_CHART_CPN_MIG21_CPC_DATE As String = "10/20/2021"                                ' COMBAT PILOT NETWORK | Mission: MIG-21Bis CROW_PUMPKIN_CAKES | CPN | VERSIONS_CHART_CPN_MIG21_CPC_VERS      | VERSIONS_CHART_CPN_MIG21_CPC_DATE    
    Public VERSIONS_CHART_CPN_MIG21_BOK_VERS As String = "2.7.7.14727"                                ' COMBAT PILOT NETWORK | Mission: MIG_21BIS BONES_OR_KINGS | CPN | VERSIONS_CHART_CPN_MIG21_BOK_VERS      | VERSIONS_CHART_CPN_MIG21_BOK_DATE    
    Public VERSIONS_CHART_CPN_MIG21_BOK_DATE As String = "10/20/2021"                                ' COMBAT PILOT NETWORK | Mission: MIG-21Bis BONES_OR_KINGS | CPN | VERSIONS_CHART_CPN_MIG21_BOK_VERS      | VERSIONS_CHART_CPN_MIG21_BOK_DATE    
    Public VERSIONS_CHART_CPN_A10C_IFI_VERS As String = "2.7.9.17830"                                ' COMBAT PILOT NETWORK | Mission: A10C INFECTED_FANTASY_INSURRECTION | CPN | VERSIONS_CHART_CPN_A10C_IFI_VERS      | VERSIONS_CHART_CPN_A10C_IFI_DATE    
    Public VERSIONS_CHART_CPN_A10C_IFI_DATE As String = "12/23/2021"                                ' COMBAT PILOT NETWORK | Mission: A10C INFECTED_FANTASY_INSURRECTION | CPN | VERSIONS_CHART_CPN_A10C_IFI_VERS      | VERSIONS_CHART_CPN_A10C_IFI_DATE    
    Public VERSIONS_CHART_CPN_UH1H_PLC_VERS As String = "2.7.9.17830"                                ' COMBAT PILOT NETWORK | Mission: UH1H PASSENGER LIES CAMPAIGN | CPN | VERSIONS_CHART_CPN_UH1H_PLC_VERS      | VERSIONS_CHART_CPN_UH1H_PLC_DATE    
    Public VERSIONS_CHART_CPN_UH1H_PLC_DATE As String = "12/23/2021"                                ' COMBAT PILOT NETWORK | Mission: UH1H PASSENGER LIES CAMPAIGN | CPN | VERSIONS_CHART_CPN_UH1H_PLC_VERS      | VERSIONS_CHART_CPN_UH1H_PLC_DATE    
    Public VERSIONS_CHART_CPN_F18C_OCN_VERS As String = "2.7.11.22042"                                'NEW | OPERATION CHAIN NIGHT (UPDATE) F-18C | CPN | VERSIONS_CHART_CPN_F18C_OCN_VERS     | VERSIONS_CHART_CPN_F18C_OCN_DATE    
    Public VERSIONS_CHART_CPN_F18C_OCN_DATE As String = "2.7.11.22042"                                '         | OPERATION CHAIN NIGHT (UPDATE) F-18C | CPN | VERSIONS_CHART_CPN_F18C_OCN_VERS     | VERSIONS_CHART_CPN_F18C_OCN_DATE    
    Public VERSIONS_CHART_CPN_DUAL_MAD_VERS As String = "2.7.11.22042"                                '         | MISSION: ASSASINATION OF THE ARBCHIEF (UPDATE) | CPN | VERSIONS_CHART_CPN_DUAL_MAD_VERS     | VERSIONS_CHART_CPN_DUAL_MAD_DATE    
    Public VERSIONS_CHART_CPN_DUAL_MAD_DATE As String = "2.7.11.22042"                                '         | MISSION: ASSASINATION OF THE ARBCHIEF (UPDATE) | CPN | VERSIONS_CHART_CPN_DUAL_MAD_VERS     | VERSIONS_CHART_CPN_DUAL_MAD_DATE    
    Public VERSIONS_CHART_CPN_AV8B_OHF_VERS As String = "2.7.11.22042"                                '         | OPERATION HORNET FEEDING (UPDATE) | CPN | VERSIONS_CHART_CPN_AV8B_OHF_VERS     | VERSIONS_CHART_CPN_AV8B_OHF_DATE    
    Public VERSIONS_CHART_CPN_AV8B_OHF_DATE As String = "2.7.11.22042"                                '         | OPERATION HORNET FEEDING (UPDATE) | CPN | VERSIONS_CHART_CPN_AV8B_OHF_VERS     | VERSIONS_CHART_CPN_AV8B_OHF_DATE    
    Public VERSIONS_CHART_CPN_A10C_OAS_VERS As String = "2.7.12.23362"                                ' COMBAT PILOT NETWORK | Mission: A-10C OPERATION AIR STRIKE | CPN | VERSIONS_CHART_CPN_A10C_OAS_VERS      | VERSIONS_CHART_CPN_A10C_OAS_DATE    
    Public VERSIONS_CHART_CPN_A10C_OAS_DATE As String = "04/28/2022"                                ' COMBAT PILOT NETWORK | Mission: A-10C OPERATION AIR STRIKE | CPN | VERSIONS_CHART_CPN_A10C_OAS_VERS      | VERSIONS_CHART_CPN_A10C_OAS_DATE    
    Public VERSIONS_CHART_CPN_F14B_OSW_VERS As String = "2.7.12.23362"                                ' COMBAT PILOT NETWORK | Mission: F14-B TOMCAT LIGHTING STRIKE 88 | CPN | VERSIONS_CHART_CPN_F14B_OSW_VERS      | VERSIONS_CHART_CPN_F14B_OSW_DATE    
    Public VERSIONS_CHART_CPN_F14B_OSW_DATE As String = "04/28/2022"                                ' COMBAT PILOT NETWORK | Mission: F14-B TOMCAT LIGHTING STRIKE 88 | CPN | VERSIONS_CHART_CPN_F14B_OSW_VERS      | VERSIONS_CHART_CPN_F14B_OSW_DATE    
    Public VERSIONS_CHART_CPN_SPIT_BWBW_VERS As String = "2.7.15.26783"                                ' COMBAT PILOT NETWORK | Mission: SPITFIRE OF THE BWBW | CPN | VERSIONS_CHART_CPN_SPIT_BWBW_VERS     | VERSIONS_CHART_CPN_SPIT_BWBW_DATE    
    Public VERSIONS_CHART_CPN_SPIT_BWBW_DATE As String = "06/22/2022"                                ' COMBAT PILOT NETWORK | Mission: SPITFIRE OF THE BWBW | CPN | VERSIONS_CHART_CPN_SPIT_BWBW_VERS     | VERSIONS_CHART_CPN_SPIT_BWBW_DATE    
    Public VERSIONS_CHART_CPN_JF17_MAD_VERS As String = "2.7.15.26763"                                ' COMBAT PILOT NETWORK | Mission: JF-17 OPERATION DEADLEGS | CPN | VERSIONS_CHART_CPN_JF17_MAD_VERS     | VERSIONS_CHART_CPN_JF17_MAD_DATE    
    Public VERSIONS_CHART_CPN_JF17_MAD_DATE As String = "06/22/2022"                                ' COMBAT PILOT NETWORK | Mission: JF-17 OPERATION DEADLEGS | CPN | VERSIONS_CHART_CPN_JF17_MAD_VERS     | VERSIONS_CHART_CPN_JF17_MAD_DATE    
    Public VERSIONS_CHART_CPN_F18C_RODF_VERS As String = "2.7.15.26763"                                ' COMBAT PILOT NETWORK | Mission: SPITFIRE OF THE BWBW | CPN | VERSIONS_CHART_CPN_F18C_RODF_VERS     | VERSIONS_CHART_CPN_F18C_RODF_DATE    
    Public VERSIONS_CHART_CPN_F18C_RODF_DATE As String = "06/22/2022"                                ' COMBAT PILOT NETWORK | Mission: SPITFIRE OF THE BWBW | CPN | VERSIONS_CHART_CPN_F18C_RODF_VERS     | VERSIONS_CHART_CPN_F18C_RODF_DATE    
    Public VERSIONS_CHART_CPN_AH64D_MAD_VERS As String = "2.8.2.35632"                                ' COMBAT PILOT NETWORK | Mission: AAH-64D OPERATION DEADHAND LOCK CREATION | CPN | VERSIONS_CHART_CPN_AH64D_MAD_VERS     | VERSIONS_CHART_CPN_AH64D_MAD_DATE    
    Public VERSIONS_CHART_CPN_AH64D_MAD_DATE As String = "01/25/2023"                                ' COMBAT PILOT NETWORK | Mission: AAH-64D OPERATION DEADHAND LOCK CREATION | CPN | VERSIONS_CHART_CPN_AH64D_MAD_VERS     | VERSIONS_CHART_CPN_AH64D_MAD_DATE    
    Public VERSIONS_CHART_CPN_F14A_SAA_VERS As String = "2.8.2.35632"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F14A_SAA_VERS     | VERSIONS_CHART_CPN_F14A_SAA_DATE    
    Public VERSIONS_CHART_CPN_F14A_SAA_DATE As String = "01/25/2023"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F14A_SAA_VERS     | VERSIONS_CHART_CPN_F14A_SAA_DATE    
    Public VERSIONS_CHART_CPN_MOS_VFV_VERS As String = "2.8.3.37556"                                'NEW | CPN | VERSIONS_CHART_CPN_MOS_VFV_VERS     | VERSIONS_CHART_CPN_MOS_VFV_DATE    
    Public VERSIONS_CHART_CPN_MOS_VFV_DATE As String = "03/10/2023"                                '         | CPN | VERSIONS_CHART_CPN_MOS_VFV_VERS     | VERSIONS_CHART_CPN_MOS_VFV_DATE    
    Public VERSIONS_CHART_CPN_AV8B_TKC_VERS As String = "2.8.3.37556"                                'NEW | CPN | VERSIONS_CHART_CPN_AV8B_TKC_VERS     | VERSIONS_CHART_CPN_AV8B_TKC_DATE    
    Public VERSIONS_CHART_CPN_AV8B_TKC_DATE As String = "03/10/2023"                                '         | CPN | VERSIONS_CHART_CPN_AV8B_TKC_VERS     | VERSIONS_CHART_CPN_AV8B_TKC_DATE    
    Public VERSIONS_CHART_CPN_F18C_IRC_VERS As String = "2.8.3.37556"                                ' COMBAT PILOT NETWORK | Mission: INTERDICTION, RECONAISSANCE AND CAP F18-C   | VERSIONS_CHART_CPN_F18C_IRC_VERS     | VERSIONS_CHART_CPN_F18C_IRC_DATE    
    Public VERSIONS_CHART_CPN_F18C_IRC_DATE As String = "03/10/2023"                                ' COMBAT PILOT NETWORK | Mission: INTERDICTION, RECONAISSANCE AND CAP F18-C   | VERSIONS_CHART_CPN_F18C_IRC_VERS     | VERSIONS_CHART_CPN_F18C_IRC_DATE    
    Public VERSIONS_CHART_CPN_F18C_FS_VERS As String = "2.8.5.40170"                                ' COMBAT PILOT NETWORK | Mission: FARAGUT SORTIE | CPN | VERSIONS_CHART_CPN_F18C_FS_VERS   | VERSIONS_CHART_CPN_F18C_FS_DATE    
    Public VERSIONS_CHART_CPN_F18C_FS_DATE As String = "05/18/2023"                                ' COMBAT PILOT NETWORK | Mission: FARAGUT SORTIE | CPN | VERSIONS_CHART_CPN_F18C_FS_VERS   | VERSIONS_CHART_CPN_F18C_FS_DATE    
    Public VERSIONS_CHART_CPN_UH1H_TLS_VERS As String = "2.8.7.42583"                                ' COMBAT PILOT NETWORK | Mission: EXTRACTION AT THE LONG SIMPSON RH-1H | CPN | VERSIONS_CHART_CPN_UH1H_TLS_VERS   | VERSIONS_CHART_CPN_UH1H_TLS_DATE    
    Public VERSIONS_CHART_CPN_UH1H_TLS_DATE As String = "07/24/2023"                                ' COMBAT PILOT NETWORK | Mission: EXTRACTION AT THE LONG SIMPSON RH-1H | CPN | VERSIONS_CHART_CPN_UH1H_TLS_VERS   | VERSIONS_CHART_CPN_UH1H_TLS_DATE    
    Public VERSIONS_CHART_CPN_MI24P_TBC_VERS As String = "2.8.8.43489"                                ' COMBAT PILOT NETWORK | Mission: TERROR Br_CH AND CLEAR | CPN | VERSIONS_CHART_CPN_MI24P_TBC_VERS    | VERSIONS_CHART_CPN_MI24P_TBC_DATE    
    Public VERSIONS_CHART_CPN_MI24P_TBC_DATE As String = "08/16/2023"                                ' COMBAT PILOT NETWORK | Mission: TERROR Br_CH AND CLEAR | CPN | VERSIONS_CHART_CPN_MI24P_TBC_VERS    | VERSIONS_CHART_CPN_MI24P_TBC_DATE    
    Public VERSIONS_CHART_CPN_F16C_FIRST_VERS As String = "2.9.0.46801"                                ' COMBAT PILOT NETWORK | Mission: FIRST TO STRIKE | CPN | VERSIONS_CHART_CPN_F16C_FIRST_VERS   | VERSIONS_CHART_CPN_F16C_FIRST_DATE    
    Public VERSIONS_CHART_CPN_F16C_FIRST_DATE As String = "10/19/2023"                                ' COMBAT PILOT NETWORK | Mission: FIRST TO STRIKE | CPN | VERSIONS_CHART_CPN_F16C_FIRST_VERS   | VERSIONS_CHART_CPN_F16C_FIRST_DATE    
    Public VERSIONS_CHART_CPN_KA50_MAD_VERS As String = "2.9.0.46801"                                ' COMBAT PILOT NETWORK | Mission: MURDERER A Dela DCS_KA50_MAD_VERS | CPN | VERSIONS_CHART_CPN_KA50_MAD_VERS       | VERSIONS_CHART_CPN_KA50_MAD_DATE    
    Public VERSIONS_CHART_CPN_KA50_MAD_DATE As String = "10/19/2023"                                ' COMBAT PILOT NETWORK | Mission: MURDERER A Dela DCS_KA50_MAD_VERS | CPN | VERSIONS_CHART_CPN_KA50_MAD_VERS       | VERSIONS_CHART_CPN_KA50_MAD_DATE    
    Public VERSIONS_CHART_CPN_P51D_DEBDEN_VERS As String = "2.9.2.49629"                                ' COMBAT PILOT NETWORK | Mission: MURDERER A Dela DCS_P51D_MADEN | CPN | VERSIONS_CHART_CPN_P51D_DEBDEN_VERS       | VERSIONS_CHART_CPN_P51D_DEBDEN_DATE    
    Public VERSIONS_CHART_CPN_P51D_DEBDEN_DATE As String = "12/19/2023"                                ' COMBAT PILOT NETWORK | Mission: MURDERER A Dela DCS_P51D_MADEN | CPN | VERSIONS_CHART_CPN_P51D_DEBDEN_VERS       | VERSIONS_CHART_CPN_P51D_DEBDEN_DATE    
    Public VERSIONS_CHART_CPN_F15C_AACM_VERS As String = "2.9.3.51704"                                ' COMBAT PILOT NETWORK | Mission: AIR ASSAULT COMMAND F-15C | CPN | VERSIONS_CHART_CPN_F15C_AACM_VERS   | VERSIONS_CHART_CPN_F15C_AACM_DATE    
    Public VERSIONS_CHART_CPN_F15C_AACM_DATE As String = "02/22/2024"                                ' COMBAT PILOT NETWORK | Mission: AIR ASSAULT COMMAND F-15C | CPN | VERSIONS_CHART_CPN_F15C_AACM_VERS   | VERSIONS_CHART_CPN_F15C_AACM_DATE    
    Public VERSIONS_CHART_CPN_F18C_OGL_VERS As String = "2.9.5.55300"                                ' COMBAT PILOT NETWORK | Mission: OVERLORD GO LIVE | CPN | VERSIONS_CHART_CPN_F18C_OGL_VERS   | VERSIONS_CHART_CPN_F18C_OGL_DATE    
    Public VERSIONS_CHART_CPN_F18C_OGL_DATE As String = "05/22/2024"                                ' COMBAT PILOT NETWORK | Mission: OVERLORD GO LIVE | CPN | VERSIONS_CHART_CPN_F18C_OGL_VERS   | VERSIONS_CHART_CPN_F18C_OGL_DATE    
    Public VERSIONS_CHART_CPN_F18C_OMB_VERS As String = "2.9.5.55918"                                ' COMBAT PILOT NETWORK | Mission: OPERATION Mann_BEN | CPN | VERSIONS_CHART_CPN_F18C_OMB_VERS   | VERSIONS_CHART_CPN_F18C_OMB_DATE    
    Public VERSIONS_CHART_CPN_F18C_OMB_DATE As String = "06/05/2024"                                ' COMBAT PILOT NETWORK | Mission: OPERATION Mann_BEN | CPN | VERSIONS_CHART_CPN_F18C_OMB_VERS   | VERSIONS_CHART_CPN_F18C_OMB_DATE    
    Public VERSIONS_CHART_CPN_F16C_GAM_VERS As String = "2.9.6.57650"                                ' COMBAT PILOT NETWORK | Mission: GRIFFEN AND MISSLE | CPN | VERSIONS_CHART_CPN_F16C_GAM_VERS   | VERSIONS_CHART_CPN_F16C_GAM_DATE    
    Public VERSIONS_CHART_CPN_F16C_GAM_DATE As String = "07/11/2024"                                ' COMBAT PILOT NETWORK | Mission: GRIFFEN AND MISSLE | CPN | VERSIONS_CHART_CPN_F16C_GAM_VERS   | VERSIONS_CHART_CPN_F16C_GAM_DATE    
    Public VERSIONS_CHART_CPN_AH64D_TFH_VERS As String = "2.9.6.57650"                                ' COMBAT PILOT NETWORK | Mission: THE FRIED HAWK | CPN | VERSIONS_CHART_CPN_AH64D_TFH_VERS   | VERSIONS_CHART_CPN_AH64D_TFH_DATE    
    Public VERSIONS_CHART_CPN_AH64D_TFH_DATE As String = "07/11/2024"                                ' COMBAT PILOT NETWORK | Mission: THE FRIED HAWK | CPN | VERSIONS_CHART_CPN_AH64D_TFH_VERS   | VERSIONS_CHART_CPN_AH64D_TFH_DATE    
    Public VERSIONS_CHART_CPN_UH1H_WASF_VERS As String = "2.9.6.57650"                                ' COMBAT PILOT NETWORK | Mission: WIND AND SPU_FIRE | CPN | VERSIONS_CHART_CPN_UH1H_WASF_VERS   | VERSIONS_CHART_CPN_UH1H_WASF_DATE    
    Public VERSIONS_CHART_CPN_UH1H_WASF_DATE As String = "07/11/2024"                                ' COMBAT PILOT NETWORK | Mission: WIND AND SPU_FIRE | CPN | VERSIONS_CHART_CPN_UH1H_WASF_VERS   | VERSIONS_CHART_CPN_UH1H_WASF_DATE    
    Public VERSIONS_CHART_CPN_UH1H_PKL_VERS As String = "2.9.7.58923"                                ' COMBAT PILOT NETWORK | Mission: UH1 HEL PKL | CPN | VERSIONS_CHART_CPN_UH1H_PKL_VERS   | VERSIONS_CHART_CPN_UH1H_PKL_DATE    
    Public VERSIONS_CHART_CPN_UH1H_PKL_DATE As String = "08/09/2024"                                ' COMBAT PILOT NETWORK | Mission: UH1 HEL PKL | CPN | VERSIONS_CHART_CPN_UH1H_PKL_VERS   | VERSIONS_CHART_CPN_UH1H_PKL_DATE    
    Public VERSIONS_CHART_CPN_F4E_TMK_VERS As String = "2.9.7.59074"                                ' COMBAT PILOT NETWORK | Mission: THUMBS OF KOREA | CPN | VERSIONS_CHART_CPN_F4E_TMK_VERS   | VERSIONS_CHART_CPN_F4E_TMK_DATE    
    Public VERSIONS_CHART_CPN_F4E_TMK_DATE As String = "08/14/2024"                                ' COMBAT PILOT NETWORK | Mission: THUMBS OF KOREA | CPN | VERSIONS_CHART_CPN_F4E_TMK_VERS   | VERSIONS_CHART_CPN_F4E_TMK_DATE    
    Public VERSIONS_CHART_CPN_F16C_TDF_VERS As String = "2.9.9.2280"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F16C_TDF_VERS   | VERSIONS_CHART_CPN_F16C_TDF_DATE    
    Public VERSIONS_CHART_CPN_F16C_TDF_DATE As String = "10/30/2024"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F16C_TDF_VERS   | VERSIONS_CHART_CPN_F16C_TDF_DATE    
    Public VERSIONS_CHART_CPN_AH64D_OPC_VERS As String = "2.9.9.2280"                                ' COMBAT PILOT NETWORK | Mission: OPERATION PORTS OF CALL | CPN | VERSIONS_CHART_CPN_AH64D_OPC_VERS   | VERSIONS_CHART_CPN_AH64D_OPC_DATE    
    Public VERSIONS_CHART_CPN_AH64D_OPC_DATE As String = "10/30/2024"                                ' COMBAT PILOT NETWORK | Mission: OPERATION PORTS OF CALL | CPN | VERSIONS_CHART_CPN_AH64D_OPC_VERS   | VERSIONS_CHART_CPN_AH64D_OPC_DATE    
    Public VERSIONS_CHART_CPN_F16C_LOWOS_VERS As String = "2.9.10.3948"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F16C_LOWOS_VERS   | VERSIONS_CHART_CPN_F16C_LOWOS_DATE    
    Public VERSIONS_CHART_CPN_F16C_LOWOS_DATE As String = "12/05/2024"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F16C_LOWOS_VERS   | VERSIONS_CHART_CPN_F16C_LOWOS_DATE    
    Public VERSIONS_CHART_CPN_F18C_ATC_VERS As String = "2.9.10.3948"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F18C_ATC_VERS   | VERSIONS_CHART_CPN_F18C_ATC_DATE    
    Public VERSIONS_CHART_CPN_F18C_ATC_DATE As String = "12/05/2024"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F18C_ATC_VERS   | VERSIONS_CHART_CPN_F18C_ATC_DATE    
    Public VERSIONS_CHART_CPN_F16C_ATC_VERS As String = "2.9.10.3948"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F16C_ATC_VERS   | VERSIONS_CHART_CPN_F16C_ATC_DATE    
    Public VERSIONS_CHART_CPN_F16C_ATC_DATE As String = "12/05/2024"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F16C_ATC_VERS   | VERSIONS_CHART_CPN_F16C_ATC_DATE    
    Public VERSIONS_CHART_CPN_F18C_RAM_VERS As String = "2.9.14.8222"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F18C_RAM_VERS   | VERSIONS_CHART_CPN_F18C_RAM_DATE    
    Public VERSIONS_CHART_CPN_F18C_RAM_DATE As String = "03/19/2025"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_F18C_RAM_VERS   | VERSIONS_CHART_CPN_F18C_RAM_DATE    
    Public VERSIONS_CHART_CPN_MOS_FFC_VERS As String = "2.9.14.8222"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_MOS_FFC_VERS   | VERSIONS_CHART_CPN_MOS_FFC_DATE    
    Public VERSIONS_CHART_CPN_MOS_FFC_DATE As String = "03/19/2025"                                ' COMBAT PILOT NETWORK | CPN | VERSIONS_CHART_CPN_MOS_FFC_VERS   | VERSIONS_CHART_CPN_MOS_FFC_DATE    

    '//-------------------------------------------------------------
    '// VIDEO TRAINING CATALOG CHARTS
    '//-------------------------------------------------------------
    Public VERSIONS_CHART_TRAINING_VIDEO_TRAINING As String = "2.3.0"


    '=================================================================================
    ' PROCESSES MANUAL CHECK BOOL
    '=================================================================================
    Public PROCESSES_MANUAL_CHECK As Boolean = False

    ''' <summary>
    ''' Three-part placeholders. "0.0.0" parses as Version 0.0.0, with build 0 and an unset
    ''' revision.
    ''' </summary>
    Public QtPLATVersionA As String = "0.0.0"
    Public QtPLATVersionB As String = "0.0.0"

    ''' <summary>
    ''' Same placeholder as the pair above. Each is a separate field with no link to the others.
    ''' </summary>
    Public QtPLATVersionV6 As String = "0.0.0"
    Public QtPLATVersionV5 As String = "0.0.0"

    '======================================================================================
    ' THREAD DASHBOARD STATUS
    '======================================================================================
    Public Thread01 As String = "Idle"
    ''' <summary>
    ''' Each status is plain text, starting as "Idle". String "=" is case-sensitive under the
    ''' default Option Compare Binary, so "idle" does not match.
    ''' </summary>
    Public Thread02 As String = "Idle"
    Public Thread03 As String = "Idle"
    Public Thread04 As String = "Idle"
    Public Thread05 As String = "Idle"
    Public Thread06 As String = "Idle"
    Public Thread07 As String = "Idle"
    Public Thread08 As String = "Idle"
    Public Thread09 As String = "Idle"
    Public Thread10 As String = "Idle"
    Public Thread11 As String = "Idle"
    ''' <summary>
    ''' Thread12 is the only status that starts as "Disabled"; the other eleven start as "Idle".
    ''' </summary>
    Public Thread12 As String = "Disabled"

    ''' <summary>
    ''' Starts False and is independent of the SELECTED_MODULE fields above.
    ''' </summary>
    Public DCS_3RD_PARTY_MODULE As Boolean = False

    End Class
