' Holds the main form's shared state and builds all of it before any designer control exists.
' Dotted version strings act both as thresholds and as a catalogue of items, many of them paired
' with a _REL text field. Because multi-digit parts misorder under plain text comparison,
' comparisons have to parse these strings to System.Version. A block of String fields keeps one
' value per setting and resource, and each one starts at "0". Log category tags, profile paths,
' eleven unstarted worker threads and a one-time hardware snapshot complete the state, and the
' constructor body adds only the InitializeComponent call.
Imports System.Runtime.CompilerServices
Imports System.Reflection
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports System.Management
Imports System.Text.RegularExpressions
Imports System.Math
Imports System.Security.Cryptography
Imports System.Security.AccessControl
Imports Microsoft.VisualBasic.Devices
Imports System.Net.Sockets
Imports System.Globalization.CultureInfo
Imports System.Net.Mail
Imports System.IO.Compression
Imports DCS_Updater_GUI_Utility.Form_Main
Imports Newtonsoft.Json
Imports MetroSet_UI.Forms
Imports MetroSet_UI.Controls
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms
Imports Microsoft.Win32

Partial Public Class Form_Main
    Inherits MetroSetForm
    'RELEASE VERSIONS - DATE - NOTES - LEAVE NEWEST ON TOP FOR EASIER TRACKING/COMPARING VERSION INSIDE LOGFILE TO ACTUAL MODULE VERSIONS
    Public DCS_REL_VER_A As String = "0.0"
    ''' <summary>
    ''' "0.0" parses as a two-part version, which places it below every real build in this file.
    ''' </summary>
    Public DCS_OPB_VER_A As String = "0.0"
    ''' <summary>
    ''' Unlike the "0.0" fields around it, this holds a full four-part build. It has the same text
    ''' as CPN_AJS37_RF162, but the two are separate fields, so editing one leaves the other
    ''' unchanged.
    ''' </summary>
    Public DCS_ALP_VER_A As String = "2.2.0.12843"
    Public DCS_UPD_VER_A As String = "0.0"
    Public LEGACYVER As String = "2.4.9.99999" 'use to detect v2 vs v2.5
    ''' <summary>
    ''' Both flags start False for every new instance of the form. Their initializers run once,
    ''' before the constructor body, and the values change only when some code assigns them.
    ''' </summary>
    Public IMPORT_FULL_LUA_PRESET As Boolean = False
    Public PRESET_LOADED_INTO_EDITOR As Boolean = False
    ''' <summary>
    ''' This is declared As String but assigned the Integer 0, so it starts as the text "0" through
    ''' implicit conversion. Every per-setting load field down to TERRAN_CSDN_RENDER works the same
    ''' way. Arithmetic on them depends on converting back to a number at run time, and a
    ''' non-numeric string raises InvalidCastException.
    ''' </summary>
    Public PRESET_CPU As String = 0
    ''' <summary>
    ''' The PRESET group uses SYS_MEM, GPU_SHD and GPU_RND as suffixes where the groups below use
    ''' RAM, SHADER and RENDER, so pairing a PRESET field with a setting field means mapping those
    ''' names by hand. Because both operands are String, joining two of these fields with +
    ''' concatenates them: "0" + "0" gives "00", not 0. Convert each field with CInt or CDbl first
    ''' when a numeric total is wanted.
    ''' </summary>
    Public PRESET_SYS_MEM As String = 0
    Public PRESET_GPU As String = 0
    Public PRESET_GPU_MEM As String = 0
    Public PRESET_GPU_SHD As String = 0
    Public PRESET_GPU_RND As String = 0
    Public PRESET_HDD As String = 0
    ''' <summary>
    ''' From here to the end of the block, each setting has exactly seven fields, one for each of
    ''' the suffixes CPU, RAM, HDD, GPU, GPU_MEM, RENDER and SHADER. Declaration order varies
    ''' between groups, so match fields by suffix, never by their position in the list.
    ''' </summary>
    Public RENDER_RESOLUTION_CPU As String = 0
    Public RENDER_RESOLUTION_RAM As String = 0
    Public RENDER_RESOLUTION_HDD As String = 0
    Public RENDER_RESOLUTION_GPU As String = 0
    Public RENDER_RESOLUTION_GPU_MEM As String = 0
    Public RENDER_RESOLUTION_RENDER As String = 0
    Public RENDER_RESOLUTION_SHADER As String = 0
    Public RENDER_MONITORPROFILE_CPU As String = 0
    Public RENDER_MONITORPROFILE_RAM As String = 0
    Public RENDER_MONITORPROFILE_HDD As String = 0
    Public RENDER_MONITORPROFILE_GPU As String = 0
    Public RENDER_MONITORPROFILE_GPU_MEM As String = 0
    Public RENDER_MONITORPROFILE_RENDER As String = 0
    Public RENDER_MONITORPROFILE_SHADER As String = 0
    ''' <summary>
    ''' From AVIONICS_RES onward, the RENDER_ groups list HDD before RAM, the reverse of RESOLUTION
    ''' and MONITORPROFILE above. The seven suffixes themselves stay the same.
    ''' </summary>
    Public RENDER_AVIONICS_RES_CPU As String = 0
    Public RENDER_AVIONICS_RES_HDD As String = 0
    Public RENDER_AVIONICS_RES_RAM As String = 0
    Public RENDER_AVIONICS_RES_GPU As String = 0
    Public RENDER_AVIONICS_RES_GPU_MEM As String = 0
    Public RENDER_AVIONICS_RES_RENDER As String = 0
    Public RENDER_AVIONICS_RES_SHADER As String = 0
    Public RENDER_MIRRORS_CPU As String = 0
    Public RENDER_MIRRORS_HDD As String = 0
    Public RENDER_MIRRORS_RAM As String = 0
    Public RENDER_MIRRORS_GPU As String = 0
    Public RENDER_MIRRORS_GPU_MEM As String = 0
    Public RENDER_MIRRORS_RENDER As String = 0
    Public RENDER_MIRRORS_SHADER As String = 0
    Public RENDER_REFLECTIONS_CPU As String = 0
    Public RENDER_REFLECTIONS_HDD As String = 0
    Public RENDER_REFLECTIONS_RAM As String = 0
    Public RENDER_REFLECTIONS_GPU As String = 0
    Public RENDER_REFLECTIONS_GPU_MEM As String = 0
    Public RENDER_REFLECTIONS_RENDER As String = 0
    Public RENDER_REFLECTIONS_SHADER As String = 0
    Public RENDER_TEXTURESQUAL_CPU As String = 0
    Public RENDER_TEXTURESQUAL_HDD As String = 0
    Public RENDER_TEXTURESQUAL_RAM As String = 0
    Public RENDER_TEXTURESQUAL_GPU As String = 0
    Public RENDER_TEXTURESQUAL_GPU_MEM As String = 0
    Public RENDER_TEXTURESQUAL_RENDER As String = 0
    Public RENDER_TEXTURESQUAL_SHADER As String = 0
    Public RENDER_EXTFOV_CPU As String = 0
    Public RENDER_EXTFOV_HDD As String = 0
    Public RENDER_EXTFOV_RAM As String = 0
    Public RENDER_EXTFOV_GPU As String = 0
    Public RENDER_EXTFOV_GPU_MEM As String = 0
    Public RENDER_EXTFOV_RENDER As String = 0
    Public RENDER_EXTFOV_SHADER As String = 0
    Public RENDER_NEWAAMODE_CPU As String = 0
    Public RENDER_NEWAAMODE_HDD As String = 0
    Public RENDER_NEWAAMODE_RAM As String = 0
    Public RENDER_NEWAAMODE_GPU As String = 0
    Public RENDER_NEWAAMODE_GPU_MEM As String = 0
    Public RENDER_NEWAAMODE_RENDER As String = 0
    Public RENDER_NEWAAMODE_SHADER As String = 0
    ''' <summary>
    ''' SSAA and MSAA are two settings with separate fields, and a value stored in one group does
    ''' not appear in the other.
    ''' </summary>
    Public RENDER_SSAA_CPU As String = 0
    Public RENDER_SSAA_HDD As String = 0
    Public RENDER_SSAA_RAM As String = 0
    Public RENDER_SSAA_GPU As String = 0
    Public RENDER_SSAA_GPU_MEM As String = 0
    Public RENDER_SSAA_RENDER As String = 0
    Public RENDER_SSAA_SHADER As String = 0
    Public RENDER_MSAA_CPU As String = 0
    Public RENDER_MSAA_HDD As String = 0
    Public RENDER_MSAA_RAM As String = 0
    Public RENDER_MSAA_GPU As String = 0
    Public RENDER_MSAA_GPU_MEM As String = 0
    Public RENDER_MSAA_RENDER As String = 0
    Public RENDER_MSAA_SHADER As String = 0
    Public RENDER_ANISOTROPHIC_CPU As String = 0
    Public RENDER_ANISOTROPHIC_HDD As String = 0
    Public RENDER_ANISOTROPHIC_RAM As String = 0
    Public RENDER_ANISOTROPHIC_GPU As String = 0
    Public RENDER_ANISOTROPHIC_GPU_MEM As String = 0
    Public RENDER_ANISOTROPHIC_RENDER As String = 0
    Public RENDER_ANISOTROPHIC_SHADER As String = 0
    ''' <summary>
    ''' UPSCALING, UPSCALING_SCALE and UPSCALING_SHARP are three separate settings with seven fields
    ''' each, so a value written for one of them is not seen by the other two.
    ''' </summary>
    Public RENDER_UPSCALING_CPU As String = 0
    Public RENDER_UPSCALING_HDD As String = 0
    Public RENDER_UPSCALING_RAM As String = 0
    Public RENDER_UPSCALING_GPU As String = 0
    Public RENDER_UPSCALING_GPU_MEM As String = 0
    Public RENDER_UPSCALING_RENDER As String = 0
    Public RENDER_UPSCALING_SHADER As String = 0
    Public RENDER_UPSCALING_SCALE_CPU As String = 0
    Public RENDER_UPSCALING_SCALE_HDD As String = 0
    Public RENDER_UPSCALING_SCALE_RAM As String = 0
    Public RENDER_UPSCALING_SCALE_GPU As String = 0
    Public RENDER_UPSCALING_SCALE_GPU_MEM As String = 0
    Public RENDER_UPSCALING_SCALE_RENDER As String = 0
    Public RENDER_UPSCALING_SCALE_SHADER As String = 0
    Public RENDER_UPSCALING_SHARP_CPU As String = 0
    Public RENDER_UPSCALING_SHARP_HDD As String = 0
    Public RENDER_UPSCALING_SHARP_RAM As String = 0
    Public RENDER_UPSCALING_SHARP_GPU As String = 0
    Public RENDER_UPSCALING_SHARP_GPU_MEM As String = 0
    Public RENDER_UPSCALING_SHARP_RENDER As String = 0
    Public RENDER_UPSCALING_SHARP_SHADER As String = 0
    ''' <summary>
    ''' The SHADERS groups keep the same seven suffixes but list RAM before HDD and SHADER before
    ''' RENDER. Thirteen settings follow, and each has all seven fields.
    ''' </summary>
    Public SHADERS_SSAO_CPU As String = 0
    Public SHADERS_SSAO_RAM As String = 0
    Public SHADERS_SSAO_HDD As String = 0
    Public SHADERS_SSAO_GPU As String = 0
    Public SHADERS_SSAO_GPU_MEM As String = 0
    Public SHADERS_SSAO_SHADER As String = 0
    Public SHADERS_SSAO_RENDER As String = 0
    Public SHADERS_SSLR_CPU As String = 0
    Public SHADERS_SSLR_RAM As String = 0
    Public SHADERS_SSLR_HDD As String = 0
    Public SHADERS_SSLR_GPU As String = 0
    Public SHADERS_SSLR_GPU_MEM As String = 0
    Public SHADERS_SSLR_SHADER As String = 0
    Public SHADERS_SSLR_RENDER As String = 0
    Public SHADERS_CPGI_CPU As String = 0
    Public SHADERS_CPGI_RAM As String = 0
    Public SHADERS_CPGI_HDD As String = 0
    Public SHADERS_CPGI_GPU As String = 0
    Public SHADERS_CPGI_GPU_MEM As String = 0
    Public SHADERS_CPGI_SHADER As String = 0
    Public SHADERS_CPGI_RENDER As String = 0
    Public SHADERS_RAIN_CPU As String = 0
    Public SHADERS_RAIN_RAM As String = 0
    Public SHADERS_RAIN_HDD As String = 0
    Public SHADERS_RAIN_GPU As String = 0
    Public SHADERS_RAIN_GPU_MEM As String = 0
    Public SHADERS_RAIN_SHADER As String = 0
    Public SHADERS_RAIN_RENDER As String = 0
    Public SHADERS_2SHD_CPU As String = 0
    Public SHADERS_2SHD_RAM As String = 0
    Public SHADERS_2SHD_HDD As String = 0
    Public SHADERS_2SHD_GPU As String = 0
    Public SHADERS_2SHD_GPU_MEM As String = 0
    Public SHADERS_2SHD_SHADER As String = 0
    Public SHADERS_2SHD_RENDER As String = 0
    Public SHADERS_SHBR_CPU As String = 0
    Public SHADERS_SHBR_RAM As String = 0
    Public SHADERS_SHBR_HDD As String = 0
    Public SHADERS_SHBR_GPU As String = 0
    Public SHADERS_SHBR_GPU_MEM As String = 0
    Public SHADERS_SHBR_SHADER As String = 0
    Public SHADERS_SHBR_RENDER As String = 0
    Public SHADERS_HBLR_CPU As String = 0
    Public SHADERS_HBLR_RAM As String = 0
    Public SHADERS_HBLR_HDD As String = 0
    Public SHADERS_HBLR_GPU As String = 0
    Public SHADERS_HBLR_GPU_MEM As String = 0
    Public SHADERS_HBLR_SHADER As String = 0
    Public SHADERS_HBLR_RENDER As String = 0
    Public SHADERS_LEFF_CPU As String = 0
    Public SHADERS_LEFF_RAM As String = 0
    Public SHADERS_LEFF_HDD As String = 0
    Public SHADERS_LEFF_GPU As String = 0
    Public SHADERS_LEFF_GPU_MEM As String = 0
    Public SHADERS_LEFF_SHADER As String = 0
    Public SHADERS_LEFF_RENDER As String = 0
    Public SHADERS_DOFQ_CPU As String = 0
    Public SHADERS_DOFQ_RAM As String = 0
    Public SHADERS_DOFQ_HDD As String = 0
    Public SHADERS_DOFQ_GPU As String = 0
    Public SHADERS_DOFQ_GPU_MEM As String = 0
    Public SHADERS_DOFQ_SHADER As String = 0
    Public SHADERS_DOFQ_RENDER As String = 0
    Public SHADERS_OSHD_CPU As String = 0
    Public SHADERS_OSHD_RAM As String = 0
    Public SHADERS_OSHD_HDD As String = 0
    Public SHADERS_OSHD_GPU As String = 0
    Public SHADERS_OSHD_GPU_MEM As String = 0
    Public SHADERS_OSHD_SHADER As String = 0
    Public SHADERS_OSHD_RENDER As String = 0
    Public SHADERS_TSHD_CPU As String = 0
    Public SHADERS_TSHD_RAM As String = 0
    Public SHADERS_TSHD_HDD As String = 0
    Public SHADERS_TSHD_GPU As String = 0
    Public SHADERS_TSHD_GPU_MEM As String = 0
    Public SHADERS_TSHD_SHADER As String = 0
    Public SHADERS_TSHD_RENDER As String = 0
    Public SHADERS_MBLR_CPU As String = 0
    Public SHADERS_MBLR_RAM As String = 0
    Public SHADERS_MBLR_HDD As String = 0
    Public SHADERS_MBLR_GPU As String = 0
    Public SHADERS_MBLR_GPU_MEM As String = 0
    Public SHADERS_MBLR_SHADER As String = 0
    Public SHADERS_MBLR_RENDER As String = 0
    Public SHADERS_MBRA_CPU As String = 0
    Public SHADERS_MBRA_RAM As String = 0
    Public SHADERS_MBRA_HDD As String = 0
    Public SHADERS_MBRA_GPU As String = 0
    Public SHADERS_MBRA_GPU_MEM As String = 0
    Public SHADERS_MBRA_SHADER As String = 0
    Public SHADERS_MBRA_RENDER As String = 0
    ''' <summary>
    ''' The three VIRHMD settings follow the same seven-field layout and order as the SHADERS
    ''' groups.
    ''' </summary>
    Public VIRHMD_PDNS_CPU As String = 0
    Public VIRHMD_PDNS_RAM As String = 0
    Public VIRHMD_PDNS_HDD As String = 0
    Public VIRHMD_PDNS_GPU As String = 0
    Public VIRHMD_PDNS_GPU_MEM As String = 0
    Public VIRHMD_PDNS_SHADER As String = 0
    Public VIRHMD_PDNS_RENDER As String = 0
    Public VIRHMD_MASK_CPU As String = 0
    Public VIRHMD_MASK_RAM As String = 0
    Public VIRHMD_MASK_HDD As String = 0
    Public VIRHMD_MASK_GPU As String = 0
    Public VIRHMD_MASK_GPU_MEM As String = 0
    Public VIRHMD_MASK_SHADER As String = 0
    Public VIRHMD_MASK_RENDER As String = 0
    Public VIRHMD_VBLM_CPU As String = 0
    Public VIRHMD_VBLM_RAM As String = 0
    Public VIRHMD_VBLM_HDD As String = 0
    Public VIRHMD_VBLM_GPU As String = 0
    Public VIRHMD_VBLM_GPU_MEM As String = 0
    Public VIRHMD_VBLM_SHADER As String = 0
    Public VIRHMD_VBLM_RENDER As String = 0
    ''' <summary>
    ''' The twelve TERRAN settings use the same layout. The block ends with CSDN.
    ''' </summary>
    Public TERRAN_TRNT_CPU As String = 0
    Public TERRAN_TRNT_RAM As String = 0
    Public TERRAN_TRNT_HDD As String = 0
    Public TERRAN_TRNT_GPU As String = 0
    Public TERRAN_TRNT_GPU_MEM As String = 0
    Public TERRAN_TRNT_SHADER As String = 0
    Public TERRAN_TRNT_RENDER As String = 0
    Public TERRAN_VSBR_CPU As String = 0
    Public TERRAN_VSBR_RAM As String = 0
    Public TERRAN_VSBR_HDD As String = 0
    Public TERRAN_VSBR_GPU As String = 0
    Public TERRAN_VSBR_GPU_MEM As String = 0
    Public TERRAN_VSBR_SHADER As String = 0
    Public TERRAN_VSBR_RENDER As String = 0
    Public TERRAN_CVTR_CPU As String = 0
    Public TERRAN_CVTR_RAM As String = 0
    Public TERRAN_CVTR_HDD As String = 0
    Public TERRAN_CVTR_GPU As String = 0
    Public TERRAN_CVTR_GPU_MEM As String = 0
    Public TERRAN_CVTR_SHADER As String = 0
    Public TERRAN_CVTR_RENDER As String = 0
    Public TERRAN_ATMS_CPU As String = 0
    Public TERRAN_ATMS_RAM As String = 0
    Public TERRAN_ATMS_HDD As String = 0
    Public TERRAN_ATMS_GPU As String = 0
    Public TERRAN_ATMS_GPU_MEM As String = 0
    Public TERRAN_ATMS_SHADER As String = 0
    Public TERRAN_ATMS_RENDER As String = 0
    Public TERRAN_WATR_CPU As String = 0
    Public TERRAN_WATR_RAM As String = 0
    Public TERRAN_WATR_HDD As String = 0
    Public TERRAN_WATR_GPU As String = 0
    Public TERRAN_WATR_GPU_MEM As String = 0
    Public TERRAN_WATR_SHADER As String = 0
    Public TERRAN_WATR_RENDER As String = 0
    Public TERRAN_TLOD_CPU As String = 0
    Public TERRAN_TLOD_RAM As String = 0
    Public TERRAN_TLOD_HDD As String = 0
    Public TERRAN_TLOD_GPU As String = 0
    Public TERRAN_TLOD_GPU_MEM As String = 0
    Public TERRAN_TLOD_SHADER As String = 0
    Public TERRAN_TLOD_RENDER As String = 0
    Public TERRAN_PRLD_CPU As String = 0
    Public TERRAN_PRLD_RAM As String = 0
    Public TERRAN_PRLD_HDD As String = 0
    Public TERRAN_PRLD_GPU As String = 0
    Public TERRAN_PRLD_GPU_MEM As String = 0
    Public TERRAN_PRLD_SHADER As String = 0
    Public TERRAN_PRLD_RENDER As String = 0
    Public TERRAN_SRNQ_CPU As String = 0
    Public TERRAN_SRNQ_RAM As String = 0
    Public TERRAN_SRNQ_HDD As String = 0
    Public TERRAN_SRNQ_GPU As String = 0
    Public TERRAN_SRNQ_GPU_MEM As String = 0
    Public TERRAN_SRNQ_SHADER As String = 0
    Public TERRAN_SRNQ_RENDER As String = 0
    Public TERRAN_FRNQ_CPU As String = 0
    Public TERRAN_FRNQ_RAM As String = 0
    Public TERRAN_FRNQ_HDD As String = 0
    Public TERRAN_FRNQ_GPU As String = 0
    Public TERRAN_FRNQ_GPU_MEM As String = 0
    Public TERRAN_FRNQ_SHADER As String = 0
    Public TERRAN_FRNQ_RENDER As String = 0
    Public TERRAN_FRND_CPU As String = 0
    Public TERRAN_FRND_RAM As String = 0
    Public TERRAN_FRND_HDD As String = 0
    Public TERRAN_FRND_GPU As String = 0
    Public TERRAN_FRND_GPU_MEM As String = 0
    Public TERRAN_FRND_SHADER As String = 0
    Public TERRAN_FRND_RENDER As String = 0
    Public TERRAN_CLDN_CPU As String = 0
    Public TERRAN_CLDN_RAM As String = 0
    Public TERRAN_CLDN_HDD As String = 0
    Public TERRAN_CLDN_GPU As String = 0
    Public TERRAN_CLDN_GPU_MEM As String = 0
    Public TERRAN_CLDN_SHADER As String = 0
    Public TERRAN_CLDN_RENDER As String = 0
    Public TERRAN_CSDN_CPU As String = 0
    Public TERRAN_CSDN_RAM As String = 0
    Public TERRAN_CSDN_HDD As String = 0
    Public TERRAN_CSDN_GPU As String = 0
    Public TERRAN_CSDN_GPU_MEM As String = 0
    Public TERRAN_CSDN_SHADER As String = 0
    ''' <summary>
    ''' This closes 43 groups of seven fields, 301 in all, each initialised to "0". A new setting
    ''' added here needs all seven suffixes, so that code matching by suffix finds a field for every
    ''' resource.
    ''' </summary>
    Public TERRAN_CSDN_RENDER As String = 0
    ''' <summary>
    ''' The screen values are read once at construction. Monitors added, removed or rearranged later
    ''' are not seen until these fields are reassigned. PrimaryScreen hides the shared
    ''' Screen.PrimaryScreen by name inside this form.
    ''' </summary>
    Public PrimaryScreen As Screen = Screen.PrimaryScreen
    ''' <summary>
    ''' The array's order comes from the system, and the primary display is not guaranteed to be at
    ''' index 0. To find it, look for the entry whose Primary property is True rather than assuming
    ''' a position.
    ''' </summary>
    Public AllScreens As Screen() = Screen.AllScreens
    ''' <summary>
    ''' Each tag is " | ", then a name padded with spaces to eight characters, then " | ", for
    ''' fourteen characters in all. This keeps log columns aligned, so a new category must keep the
    ''' same width.
    ''' </summary>
    Public CAT_APP As String = " | APP      | "
    ''' <summary>
    ''' At seven letters, WARNING is the longest name here, so the eight-character column leaves it
    ''' one trailing space. A name longer than eight characters would push the closing bar out of
    ''' line with the others.
    ''' </summary>
    Public CAT_WRN As String = " | WARNING  | "
    Public CAT_SCN As String = " | SCAN     | "
    ''' <summary>
    ''' GetFolderPath returns the profile folder without a trailing backslash, unlike APP_UserP. A
    ''' separator or Path.Combine is therefore needed before appending a file or folder name.
    ''' </summary>
    Public UserP As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)
    ''' <summary>
    ''' The path is built from the profile folder plus a fixed "Saved Games" name. It ends in a
    ''' backslash, so file names can be appended with no separator.
    ''' </summary>
    Public APP_UserP As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Saved Games\DCS Updater Utility\"
    ''' <summary>
    ''' Each Thread object is built once, while the form is constructed. A .NET Thread can be
    ''' started only once, and calling Start again throws ThreadStateException. Running the same job
    ''' a second time therefore needs a new Thread assigned to the field first. These targets run
    ''' off the UI thread, so any control they touch has to be reached through Invoke.
    ''' </summary>
    Public T1 As System.Threading.Thread = New System.Threading.Thread(AddressOf MODULE_SCAN_AND_VERIFY_MULTI_THREAD)
    ''' <summary>
    ''' T2 through T11 follow the same rules as T1: creating them here starts nothing, and each
    ''' target runs only after Start. A thread made this way is a foreground thread unless
    ''' IsBackground is set to True before Start, so a worker that is still running keeps the
    ''' process alive after the form closes.
    ''' </summary>
    Public T2 As System.Threading.Thread = New System.Threading.Thread(AddressOf FOLDER_SCAN_AND_VERIFY_MULTI_THREAD)
    Public T3 As System.Threading.Thread = New System.Threading.Thread(AddressOf SCAN_BUILD_DETAILS)
    Public T4 As System.Threading.Thread = New System.Threading.Thread(AddressOf SCAN_BUILD_DETAILS_SG)
    ''' <summary>
    ''' T5 and T6 are distinct Thread objects, so starting one neither waits for nor cancels the
    ''' other. If one must finish before the other begins, the caller has to enforce that, for
    ''' example by calling Join on the first before starting the second.
    ''' </summary>
    Public T5 As System.Threading.Thread = New System.Threading.Thread(AddressOf SAVED_GAMES_FOLDER_BACKUP_MASTER)
    Public T6 As System.Threading.Thread = New System.Threading.Thread(AddressOf SAVED_GAMES_FOLDER_DELETE_MASTER)
    Public T7 As System.Threading.Thread = New System.Threading.Thread(AddressOf DXDIAG_MULTI_THREAD)
    Public T8 As System.Threading.Thread = New System.Threading.Thread(AddressOf INITILIZE_INSTALL_MERGED_MULTI_THREAD)
    Public T9 As System.Threading.Thread = New System.Threading.Thread(AddressOf CALCULATE_RENDERING_MULTI_THREAD)
    Public T10 As System.Threading.Thread = New System.Threading.Thread(AddressOf DELETE_ALL_SHADERS_MULTI_THREAD)
    ''' <summary>
    ''' AddressOf binds each target to this form instance. A worker started from one Form_Main
    ''' therefore reads and writes that instance's fields, including the version and per-setting
    ''' fields above.
    ''' </summary>
    Public T11 As System.Threading.Thread = New System.Threading.Thread(AddressOf CHECK_AND_UPDATE_ALL_SCHEDULED_FUNCTION_SUB_FUNCTION_NEW)
    Public UPDATER As String = "0.0.0.0"
    Public DCS_20 As String = "2.0.0"
    ''' <summary>
    ''' Each part must parse into a non-negative Int32, and the six-digit revision here fits well
    ''' within that range.
    ''' </summary>
    Public DCS_15 As String = "1.5.8.813716"
    Public VRONOFF As String = "1.5.4.54596"
    Public STEAMVR As String = "2.5.0.0000"
    Public MDLVIEWER As String = "1.5.0"
    Public CLEAN15 As String = "1.5.3.50355"
    Public CLEAN20 As String = "2.0.1.49921"
    Public UPDATER_VERSION As String = "2.9.4.76" 'eg: 2.8.6.34489
    Public UPDATER_VERSION2 As String = "2.9.10.0" 'eg: 2.8.8.0
    Public UPDATER_VERSION3 As String = "2.10.0.23" 'eg: 2.9.10.10
    Public DSERVER As String = "2.5.4.28090"
    ''' <summary>
    ''' UPSCALING and DLSS hold the same threshold, and FSR holds a later one. Each is a separate
    ''' field, so moving one threshold leaves the others where they are.
    ''' </summary>
    Public UPSCALING As String = "2.99.0.34500"
    Public DLSS As String = "2.99.0.34500"
    Public FSR As String = "2.99.0.37600"
    ''' <summary>
    ''' As a Version, the minor part 99 is compared as a number, which puts these thresholds above
    ''' every 2.8.x build in this file. For example, 2.99.0.38562 is above 2.8.7.42583, the
    ''' CPN_UH1H_TLS value, even though its revision is smaller.
    ''' </summary>
    Public NEW_AA_MODES As String = "2.99.0.38562"
    Public TERRAIN_LOD_MULTIPLIER As String = "2.99.0.40250"
    Public OpenXR As String = "2.8.2.35632"
    ''' <summary>
    ''' Worked example: "2.8.3.37556", the FLATSH_MOTIONBLUR value, is below this threshold. The
    ''' first three parts match, and revision 37556 is less than 37691, so a &gt;= test against
    ''' OculusVR fails for that build.
    ''' </summary>
    Public OculusVR As String = "2.8.3.37691" 'modified from 38988 to 37691 to capture all 2.8.3 as no .10000 stable was ever released
    Public FLATSH_MOTIONBLUR As String = "2.8.3.37556"
    ''' <summary>
    ''' These five option thresholds share one value but are independent fields. A change to one
    ''' does not carry over to the rest.
    ''' </summary>
    Public ENABLE_TOUCH_OPTIONS As String = "2.99.0.41963"
    Public HAND_CONTROL_OFFSET As String = "2.99.0.41963"
    Public OPTIONS_TACT_MAP As String = "2.99.0.41963"
    Public OPTIONS_COM_TAPE As String = "2.99.0.41963"
    Public OPTIONS_AC_MODE As String = "2.99.0.41963"
    ''' <summary>
    ''' From here on, each item has a build string, usually paired with a _REL text field. Items
    ''' released on more than one branch carry _15, _20 or _25 suffixes, and the suffix on a version
    ''' field does not always match the suffix on its date field.
    ''' </summary>
    Public A10A As String = "1.2.5.16508"
    ''' <summary>
    ''' Release dates are stored as MM/dd/yyyy text. Parse them with that exact format and the
    ''' invariant culture. A day-first culture would swap month and day, or fail on any day past the
    ''' 12th.
    ''' </summary>
    Public A10A_REL As String = "07/22/2013"
    Public A10C As String = "1.1.2.1"
    Public A10C_REL As String = "04/22/2011"
    Public A10C2 As String = "2.5.6.55743"
    Public A10C2_REL As String = "09/30/2020"
    Public AJS37_15 As String = "1.5.6.1340"
    Public AJS37_20 As String = "2.0.5.2576"
    Public AJS37_15_REL As String = "01/27/2017"
    Public AJS37_20_REL As String = "03/03/2017"
    Public AV8B_15 As String = "1.5.8.12162"
    Public AV8B_20 As String = "2.2.0.12448"
    Public AV8B_15_REL As String = "11/29/2017"
    Public AV8B_20_REL As String = "12/08/2017"
    Public C101 As String = "1.2.14.35980"
    Public C101_REL As String = "01/15/2015"
    Public FA18C As String = "2.5.2.17978"
    Public FA18C_REL As String = "05/30/2018"
    Public F14A As String = "2.5.6.57949"
    Public F14A_REL As String = "11/18/2020"
    Public F14B As String = "2.5.4.28461"
    Public F14B_REL As String = "03/13/2019"
    Public F15C As String = "1.2.8.26123"
    Public F15C_REL As String = "04/04/2014"
    Public F15E As String = "2.8.6.41363"
    Public F15E_REL As String = "06/22/2023"
    Public F16CM As String = "2.5.5.36986"
    Public F16CM_REL As String = "10/03/2019"
    Public F5E_15 As String = "1.5.4.55169"
    Public F5E_15_REL As String = "07/22/2016"
    Public F5E_20 As String = "2.0.3.55457"
    Public F5E_20_REL As String = "07/29/2016"
    Public F86F As String = "1.2.9.30604"
    Public F86F_REL As String = "07/24/2014"
    ''' <summary>
    ''' FC3, UH1H and COMBINEDARMS hold three-part versions. Their revision parses as -1, so each
    ''' sorts below any four-part build that begins with the same three numbers.
    ''' </summary>
    Public FC3 As String = "1.2.2"
    Public FC3_REL As String = "09/01/2012"
    ''' <summary>
    ''' "N/A" is not a version number. Anything that parses the release catalogue has to skip it, or
    ''' parsing will throw.
    ''' </summary>
    Public MAC As String = "N/A"
    Public MAC_REL As String = "N/A"
    Public HAWK As String = "1.2.16.37588"
    Public HAWK_REL As String = "03/10/2015"
    Public HAWK_DEL As String = "2.5.3.24984"
    Public HAWK_DEL_REL As String = "12/12/2018"
    Public JF17 As String = "2.5.5.40603"
    Public JF17_REL As String = "12/04/2019"
    Public J11A As String = "2.5.1.16543"
    Public J11A_REL As String = "04/25/2018"
    Public L39C As String = "1.5.0.45208"
    Public L39C_REL As String = "10/02/2015"
    ''' <summary>
    ''' L39ZA has no _15 suffix, yet its date is stored in L39ZA_15_REL, while L39ZA_20 pairs with
    ''' L39ZA_20_REL. Code that forms a _REL name by appending "_REL" to the version field's name
    ''' will not find the _15 date.
    ''' </summary>
    Public L39ZA As String = "1.5.3.50355"
    Public L39ZA_20 As String = "2.0.1.50747"
    Public L39ZA_15_REL As String = "02/17/2016"
    Public L39ZA_20_REL As String = "02/26/2016"
    Public MB339 As String = "2.8.0.32066"
    Public MB339_REL As String = "10/28/2022"
    Public M2K_15 As String = "1.5.2.48726"
    Public M2K_15_REL As String = "12/25/2015"
    Public M2K_20 As String = "2.0.0.48763"
    ''' <summary>
    ''' M2K_15_REL and M2K_20_REL hold the same text, so a release date does not single out one
    ''' branch.
    ''' </summary>
    Public M2K_20_REL As String = "12/25/2015"
    Public MF1 As String = "2.7.16.27869"
    Public MF1_REL As String = "07/21/2022"
    Public MF1_EE As String = "2.8.2.35632"
    Public MF1_EE_REL As String = "01/25/2023"
    Public MIG15 As String = "1.2.15.37132"
    Public MIG15_REL As String = "02/25/2015"
    Public MIG19 As String = "2.5.4.28090"
    Public MIG19_REL As String = "03/01/2019"
    Public MIG21 As String = "1.2.10.32095"
    Public MIG21_REL As String = "09/17/2014"
    Public MIG29 As String = "2.5.3.22652"
    Public MIG29_REL As String = "10/17/2018"
    ''' <summary>
    ''' SU25A matches A10A in both its version text and its release text.
    ''' </summary>
    Public SU25A As String = "1.2.5.16508"
    Public SU25A_REL As String = "07/22/2013"
    Public SU25T As String = "1.1.2.1"
    Public SU25T_REL As String = "05/08/2012"
    Public SU27 As String = "1.2.11.33866"
    Public SU27_REL As String = "11/06/2014"
    Public SU33_15 As String = "1.5.7.9891"
    Public SU33_15_REL As String = "1.5.7.9891"
    Public SU33_20 As String = "2.1.1.10527"
    Public SU33_20_REL As String = "10/11/2017"
    Public BF109 As String = "1.2.12.34848"
    Public BF109_REL As String = "12/02/2014"
    Public CE2 As String = "2.5.4.26368"
    Public CE2_REL As String = "01/16/2019"
    Public FW190D9 As String = "1.2.10.30996"
    Public FW190D9_REL As String = "08/06/2014"
    Public FW190A8 As String = "2.5.5.31917"
    Public FW190A8_REL As String = "06/07/2019"
    Public I16 As String = "2.5.4.30386"
    Public I16_REL As String = "05/08/2019"
    Public MOSQUITO As String = "2.7.6.12852"
    Public MOSQUITO_REL As String = "09/17/2021"
    Public P47D As String = "2.5.6.48000"
    Public P47D_REL As String = "06/03/2020"
    Public P51D As String = "1.1.2.1"
    Public P51D_REL As String = "05/04/2012"
    Public P51D_25 As String = "2.5.4.25729"
    Public P51D_25_REL As String = "12/20/2018"
    Public SPIT_15 As String = "1.5.5.60314"
    Public SPIT_15_REL As String = "12/16/2016"
    Public SPIT_20 As String = "2.0.5.1648"
    Public SPIT_20_REL As String = "02/03/2017"
    Public SPIT_CW As String = "2.5.2.19157"
    Public SPIT_CW_REL As String = "07/04/2018"
    Public TF51D As String = "1.2.8.26123"
    Public TF51D_REL As String = "04/04/2014"
    Public YAK52 As String = "2.5.2.20143"
    Public YAK52_REL As String = "08/03/2018"
    ''' <summary>
    ''' This version has five dotted parts. System.Version accepts only two to four, so
    ''' Version.Parse throws on it, and any comparison has to strip or handle the extra part. The
    ''' same applies to MI24P, NORMANDY2 and CPN_F14A_FTB.
    ''' </summary>
    Public AH64D As String = "2.7.11.21408.1"
    Public AH64D_REL As String = "03/17/2022"
    Public KA50 As String = "1.1.2.1"
    Public KA50_REL As String = "05/08/2012"
    Public KA50_v3 As String = "2.8.1.34437"
    Public KA50_v3_REL As String = "12/16/2022"
    Public MI8MTV2 As String = "1.2.6.17746"
    Public MI8MTV2_REL As String = "09/04/2013"
    Public MI24P As String = "2.7.2.7910.1"
    Public MI24P_REL As String = "06/16/2021"
    Public SA342_15 As String = "1.5.3.52724"
    Public SA342_15_REL As String = "05/06/2016"
    Public SA342_20 As String = "2.0.2.52658"
    Public SA342_20_REL As String = "04/29/2016"
    Public UH1H As String = "1.2.4"
    Public UH1H_REL As String = "04/30/2013"
    Public NTTR As String = "2.0.0.47610"
    Public NTTR_REL As String = "11/30/2015"
    ''' <summary>
    ''' NORMANDY and WWIIASSETS_20 share the build "2.1.0.5677" as well as their release text.
    ''' </summary>
    Public NORMANDY As String = "2.1.0.5677"
    Public NORMANDY_REL As String = "05/26/2017"
    Public NORMANDY2 As String = "2.8.4.39259.1"
    Public NORMANDY2_REL As String = "04/21/2023"
    Public CAUCASUS_LEGACY As String = "1.1.2.1"
    Public CAUCASUS_LEGACY_REL As String = "05/08/2012"
    Public CAUCASUS_REMASTER As String = "2.5.0.13818"
    Public CAUCASUS_REMASTER_REL As String = "01/31/2018"
    Public PERSIANGULF As String = "2.5.1.17559"
    Public PERSIANGULF_REL As String = "05/23/2018"
    Public THECHANNEL As String = "2.5.6.5000"
    Public THECHANNEL_REL As String = "06/03/2020"
    Public SYRIA As String = "2.5.6.53756"
    Public SYRIA_REL As String = "08/19/2020"
    Public MARIANAS As String = "2.7.3.8494"
    Public MARIANAS_REL As String = "06/30/2021"
    Public FALKLANDS As String = "2.7.15.25026"
    Public FALKLANDS_REL As String = "06/08/2022"
    Public SINAI As String = "2.8.6.41066"
    Public SINAI_REL As String = "06/08/2023"
    ''' <summary>
    ''' The CPN_ fields follow the same version-and-date pattern. Many share a build with other
    ''' entries: CPN_P51D_BLUENOSED and P51D_25, for example, both hold "2.5.4.25729" with matching
    ''' release text.
    ''' </summary>
    Public CPN_SU27_UAC As String = "1.2.14.35734"
    Public CPN_SU27_UAC_REL As String = "01/08/2015"
    Public CPN_KA50_REP As String = "1.5.0.46175"
    Public CPN_KA50_REP_REL As String = "10/23/2015"
    Public CPN_A10C_TEW As String = "1.5.0.46175"
    Public CPN_A10C_TEW_REL As String = "10/23/2015"
    Public CPN_F15C_RF162 As String = "2.0.0.49135"
    Public CPN_F15C_RF162_REL As String = "01/15/2016"
    Public CPN_A10C_RF162 As String = "2.0.0.49921"
    Public CPN_A10C_RF162_REL As String = "02/05/2016"
    Public CPN_A10C_BFM As String = "1.5.3.51417"
    Public CPN_A10C_BFM_REL As String = "03/18/2016"
    Public CPN_P51D_HS As String = "1.5.3.52478"
    Public CPN_P51D_HS_REL As String = "04/22/2016"
    Public CPN_DUAL_MR As String = "1.5.4.55548"
    Public CPN_DUAL_MR_REL As String = "08/05/2016"
    Public CPN_A10C_PFC As String = "1.5.4.56500"
    Public CPN_A10C_PFC_REL As String = "09/10/2016"
    Public CPN_A10C_AAT As String = "1.5.4.56500"
    Public CPN_A10C_AAT_REL As String = "09/10/2016"
    Public CPN_F5E_ABM As String = "2.0.4.59428"
    Public CPN_F5E_ABM_REL As String = "11/25/2016"
    Public CPN_MI8_BORDER As String = "1.5.5.59992"
    Public CPN_MI8_BORDER_REL As String = "12/09/2016"
    Public CPN_A10C_SS As String = "1.5.6.1938"
    Public CPN_A10C_SS_REL As String = "02/10/2017"
    Public CPN_F5E_AAM As String = "2.0.5.3140"
    Public CPN_F5E_AAM_REL As String = "03/17/2017"
    Public CPN_UH1H_ARGO As String = "1.5.6.4546"
    Public CPN_UH1H_ARGO_REL As String = "04/21/2017"
    Public CPN_MI8_OILFIELD As String = "1.5.6.4818"
    Public CPN_MI8_OILFIELD_REL As String = "04/28/2017"
    Public CPN_A10C_TTQ As String = "1.5.7.7741"
    Public CPN_A10C_TTQ_REL As String = "07/12/2017"
    Public CPN_SPIT_EPSOM As String = "2.1.1.8244"
    Public CPN_SPIT_EPSOM_REL As String = "07/28/2017"
    Public CPN_F15C_TGW As String = "1.5.7.8899"
    Public CPN_F15C_TGW_REL As String = "08/23/2017"
    Public CPN_P51D_CHARN As String = "2.2.0.12448"
    Public CPN_P51D_CHARN_REL As String = "12/08/2017"
    Public CPN_AJS37_RF162 As String = "2.2.0.12843"
    Public CPN_AJS37_RF162_REL As String = "01/05/2018"
    Public CPN_F15C_ABM As String = "2.5.1.16543"
    Public CPN_F15C_ABM_REL As String = "04/25/2018"
    Public CPN_L39C_KUR As String = "2.5.1.16978"
    Public CPN_L39C_KUR_REL As String = "05/11/2018"
    Public CPN_M2KC_RFC As String = "2.5.2.18736"
    Public CPN_M2KC_RFC_REL As String = "06/20/2018"
    Public CPN_DUAL_MEMOFTHEHERO As String = "2.5.3.21107"
    Public CPN_DUAL_MEMOFTHEHERO_REL As String = "08/31/2018"
    Public CPN_SPIT_THEBIGSHOW As String = "2.5.3.23255"
    Public CPN_SPIT_THEBIGSHOW_REL As String = "10/24/2018"
    Public CPN_CARM_FRONTLINES As String = "2.5.3.24984"
    Public CPN_CARM_FRONTLINES_REL As String = "12/05/2018"
    Public CPN_P51D_BLUENOSED As String = "2.5.4.25729"
    Public CPN_P51D_BLUENOSED_REL As String = "12/20/2018"
    Public CPN_A10C_EWCv3 As String = "2.5.4.26825"
    Public CPN_A10C_EWCv3_REL As String = "01/31/2019"
    Public CPN_F18C_ABM As String = "2.5.5.33552"
    Public CPN_F18C_ABM_REL As String = "07/17/2019"
    Public CPN_BF109_JAG As String = "2.5.5.34108"
    Public CPN_BF109_JAG_REL As String = "07/31/2019"
    Public CPN_UH1H_WAC As String = "2.5.5.34864"
    Public CPN_UH1H_WAC_REL As String = "08/21/2019"
    Public CPN_F86F_HOY As String = "2.5.5.41256"
    Public CPN_F86F_HOY_REL As String = "12/18/2019"
    Public CPN_F18C_SHII As String = "2.5.6.52437"
    Public CPN_F18C_SHII_REL As String = "07/22/2020"
    Public CPN_MI8_TCI As String = "2.5.6.53756"
    Public CPN_MI8_TCI_REL As String = "08/19/2020"
    Public CPN_F18C_ROC As String = "2.5.6.53756"
    Public CPN_F18C_ROC_REL As String = "08/19/2020"
    Public CPN_FW190_HOR As String = "2.5.6.55743"
    Public CPN_FW190_HOR_REL As String = "09/30/2020"
    ''' <summary>
    ''' Six entries, from CPN_F14A_ZONE5 to CPN_F18C_RSC, share one build and one release text. A
    ''' version-based filter therefore selects or rejects all six together.
    ''' </summary>
    Public CPN_F14A_ZONE5 As String = "2.5.6.60645"
    Public CPN_F14A_ZONE5_REL As String = "01/27/2021"
    Public CPN_AV8B_SWC As String = "2.5.6.60645"
    Public CPN_AV8B_SWC_REL As String = "01/27/2021"
    Public CPN_F18C_OPC As String = "2.5.6.60645"
    Public CPN_F18C_OPC_REL As String = "01/27/2021"
    Public CPN_F5E_BSR As String = "2.5.6.60645"
    Public CPN_F5E_BSR_REL As String = "01/27/2021"
    Public CPN_F16C_RF211 As String = "2.5.6.60645"
    Public CPN_F16C_RF211_REL As String = "01/27/2021"
    Public CPN_F18C_RSC As String = "2.5.6.60645"
    Public CPN_F18C_RSC_REL As String = "01/27/2021"
    Public CPN_A10C_OPFR As String = "2.7.0.4625"
    Public CPN_A10C_OPFR_REL As String = "04/14/2021"
    Public CPN_KA50_PAN As String = "2.7.0.4625"
    Public CPN_KA50_PAN_REL As String = "04/14/2021"
    Public CPN_P47D_TWP As String = "2.7.0.4675"
    Public CPN_P47D_TWP_REL As String = "04/14/2021"
    Public CPN_F14A_FTB As String = "2.7.2.7910.1"
    Public CPN_F14A_FTB_REL As String = "06/16/2021"
    Public CPN_F18C_ROTPL As String = "2.7.4.9632"
    Public CPN_F18C_ROTPL_REL As String = "07/21/2021"
    Public CPN_F18C_ROTPL_II As String = "2.8.0.32066"
    Public CPN_F18C_ROTPL_II_REL As String = "12/16/2022"
    Public CPN_MIG21_CPC As String = "2.7.7.14727"
    Public CPN_MIG21_CPC_REL As String = "10/20/2021"
    Public CPN_MIG21_BOK As String = "2.7.7.14727"
    Public CPN_MIG21_BOK_REL As String = "10/20/2021"
    Public CPN_A10C_IFI As String = "2.7.9.17830"
    Public CPN_A10C_IFI_REL As String = "12/23/2021"
    Public CPN_UH1H_PLC As String = "2.7.9.17830"
    Public CPN_UH1H_PLC_REL As String = "12/23/2021"
    Public CPN_F18C_OCN As String = "2.7.11.22042"
    Public CPN_F18C_OCN_REL As String = "2.7.11.22042"
    Public CPN_DUAL_MAD As String = "2.7.11.22042"
    Public CPN_DUAL_MAD_REL As String = "2.7.11.22042"
    Public CPN_AV8B_OHF As String = "2.7.11.22042"
    Public CPN_AV8B_OHF_REL As String = "2.7.11.22042"
    Public CPN_A10C_OAS As String = "2.7.12.23362"
    Public CPN_A10C_OAS_REL As String = "04/28/2022"
    Public CPN_F14B_OSW As String = "2.7.12.23362"
    Public CPN_F14B_OSW_REL As String = "04/28/2022"
    Public CPN_SPIT_BWBW As String = "2.7.15.26783"
    Public CPN_SPIT_BWBW_REL As String = "06/22/2022"
    Public CPN_JF17_MAD As String = "2.7.15.26763"
    Public CPN_JF17_MAD_REL As String = "06/22/2022"
    Public CPN_F18C_RODF As String = "2.7.15.26763"
    Public CPN_F18C_RODF_REL As String = "06/22/2022"
    Public CPN_AH64D_MAD As String = "2.8.2.35632"
    Public CPN_AH64D_MAD_REL As String = "01/25/2023"
    Public CPN_F14A_SAA As String = "2.8.2.35632"
    Public CPN_F14A_SAA_REL As String = "01/25/2023"
    Public CPN_MOS_VFV As String = "2.8.3.37556"
    Public CPN_MOS_VFV_REL As String = "03/10/2023"
    Public CPN_AV8B_TKC As String = "2.8.3.37556"
    Public CPN_AV8B_TKC_REL As String = "03/10/2023"
    Public CPN_F18C_IRC As String = "2.8.3.37556"
    Public CPN_F18C_IRC_REL As String = "03/10/2023"
    Public CPN_F18C_FS As String = "2.8.5.40170"
    Public CPN_F18C_FS_REL As String = "05/18/2023"
    Public CPN_UH1H_TLS As String = "2.8.7.42583"
    Public CPN_UH1H_TLS_REL As String = "07/24/2023"
    Public COMBINEDARMS As String = "1.2.0"
    Public COMBINEDARMS_REL As String = "07/11/2012"
    Public WWIIASSETS_15 As String = "1.5.7.7473"
    Public WWIIASSETS_15_REL As String = "07/05/2017"
    Public WWIIASSETS_20 As String = "2.1.0.5677"
    Public WWIIASSETS_20_REL As String = "05/26/2017"
    Public CARRIER As String = "2.5.6.49314"
    Public CARRIER_REL As String = "05/20/2020"
    ''' <summary>
    ''' NS430 has six version fields, one per branch and one per listed variant, and each has its
    ''' own _REL.
    ''' </summary>
    Public NS430_15 As String = "1.5.7.9337"
    Public NS430_15_REL As String = "09/06/2017"
    Public NS430_20 As String = "2.1.1.9429"
    Public NS430_20_REL As String = "09/08/2017"
    Public NS430_L39 As String = "2.5.2.19682"
    Public NS430_L39_REL As String = "07/20/2018"
    Public NS430_MI8 As String = "2.5.2.19682"
    Public NS430_MI8_REL As String = "07/20/2018"
    Public NS430_C101 As String = "2.5.6.52196"
    Public NS430_C101_REL As String = "07/15/2020"
    Public NS430_SA342 As String = "2.5.6.53756"
    Public NS430_SA342_REL As String = "12/17/2020"
    Public VTBUILDMAX As String = "2.3.0"
    ''' <summary>
    ''' These start as String.Empty rather than Nothing. String members such as Length or Trim can
    ''' therefore be called on them before they are filled, without a NullReferenceException.
    ''' </summary>
    Public SYSTEM_TYPE As String = String.Empty
    Public CPU_NAME As String = String.Empty
    Public CPU_SPEED As String = String.Empty
    Public GraphicsCardMem As String = String.Empty
    Public GraphicsCardName As String = String.Empty
    Public GraphicsCardMfg As String = String.Empty
    ''' <summary>
    ''' The pair ending in 2 is independent of GraphicsCardName and GraphicsCardMfg, so assigning
    ''' one pair leaves the other unchanged.
    ''' </summary>
    Public GraphicsCardName2 As String = String.Empty
    Public GraphicsCardMfg2 As String = String.Empty
    ''' <summary>
    ''' This is declared As String and set from the Boolean False, so it holds the text "False". A
    ''' test against True converts it back to a Boolean. A string compare against "false" does not
    ''' match under the default binary text comparison.
    ''' </summary>
    Public RTX_ENABLED As String = False
    ''' <summary>
    ''' This is the computer's name, not anything read from the hardware. Two machines given the
    ''' same name produce the same value.
    ''' </summary>
    Public HARDWARE_PROFILE As String = Environment.MachineName
    ''' <summary>
    ''' The OS name and version are read once, when the form is constructed.
    ''' </summary>
    Public OS_NAME As String = My.Computer.Info.OSFullName
    ''' <summary>
    ''' This is the dotted version text, kept apart from the display name in OS_NAME. For ordering,
    ''' parse it as a Version for the same reasons as the build strings above.
    ''' </summary>
    Public OS_Version As String = My.Computer.Info.OSVersion
    ''' <summary>
    ''' This counts logical processors, so a 6-core CPU with two threads per core reports 12.
    ''' </summary>
    Public CPU_THREADS As Integer = Environment.ProcessorCount
    ''' <summary>
    ''' 1073741824 is 1024 cubed, the number of bytes in a GiB, and the result is rounded to one
    ''' decimal. For example, 17179869184 bytes gives 16.0. Available memory is a snapshot taken at
    ''' construction and is not refreshed afterwards.
    ''' </summary>
    Public SYSTEM_MEMORY As Double = Math.Round(My.Computer.Info.TotalPhysicalMemory / 1073741824, 1)
    ''' <summary>
    ''' Total and available memory are rounded separately, so their difference can be off by up to
    ''' 0.1. For example, 15.96 GiB total rounds to 16.0 and 7.04 GiB available rounds to 7.0,
    ''' giving 9.0 in use where the true figure is 8.92.
    ''' </summary>
    Public AVAILAB_MEMORY As Double = Math.Round(My.Computer.Info.AvailablePhysicalMemory / 1073741824, 1)

    ''' <summary>
    ''' VB runs every field initializer above after the base MetroSetForm constructor and before
    ''' this body. The threads, screen list and memory figures therefore exist before
    ''' InitializeComponent runs. No initializer may reference a designer control, because those are
    ''' still Nothing at that point.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
