Imports MetroSet_UI.Child
Imports MetroSet_UI.Controls
Imports MetroSet_UI.Forms
Partial Class Form_Main
    Inherits MetroSetForm 'EDIT 25.02.2022 - inherits Metroset FORM'

    Friend WithEvents MetroSetTrackBar_USER_TRN_LOD_MULTI As MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_LOD_MULTI As MetroSetLabel
    Friend WithEvents Label_COMINGSOON_02 As Label
    Friend WithEvents Label_COMINGSOON_03 As Label
    Friend WithEvents Label_COMINGSOON_04 As Label
    Friend WithEvents Chart_PRESET_HARDWARE_PROFILE As DataVisualization.Charting.Chart
    Friend WithEvents MetroSetLabel_PRESET_GRAPH_RAM_MAIN As MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESET_GRAPH_GPU_MAIN As MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESET_GRAPH_GPU_VRAM As MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESET_GRAPH_GPU_RENDER As MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESET_GRAPH_GPU_SHADER As MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESET_GRAPH_HDD_MAIN As MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESET_GRAPH_CPU_MAIN As MetroSetLabel
    Friend WithEvents Button_SCREEN_900P As Button
    Friend WithEvents Button_SCREEN_720P As Button
    Friend WithEvents Button_SCREEN_2880P As Button
    Friend WithEvents Button_SCREEN_2160P As Button
    Friend WithEvents Button_SCREEN_1440P As Button
    Friend WithEvents Button_SCREEN_1080P As Button
    Friend WithEvents MetroSetLabel_EDITOR_HOME_MESSAGE As MetroSetLabel 'EDIT 25.02.2022
    Friend WithEvents Button_SZ_PRESET_CINEMA As Button
    Friend WithEvents MetroSetSwitch_ADV_UPDATER_CLEAR_CACHE As MetroSetSwitch
    Friend WithEvents MetroSetLabel_ADV_UPDATER_CLEAR_SHADERS As MetroSetLabel
    Friend WithEvents Button_SLOT3_LOCALSOURCE As Button
    Friend WithEvents Button_SLOT2_LOCALSOURCE As Button
    Friend WithEvents Button_SLOT1_LOCALSOURCE As Button
    Friend WithEvents Button_SLOT6_LOCALSOURCE As Button
    Friend WithEvents Button_SLOT5_LOCALSOURCE As Button
    Friend WithEvents Button_SLOT4_LOCALSOURCE As Button
    Friend WithEvents ToolStripMenuItem2_CLEAR As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents Timer_REPAIR_CLEAN As Timer

    Friend WithEvents MetroSetSwitch_RECOMPILE_SHADERS As MetroSetSwitch 'EDIT 03/11/2022
    Friend WithEvents MetroSetLabel_RECOMPILE_SHADERS As MetroSetLabel 'EDIT 03/01/2022
    Friend WithEvents THEME_USNF_ToolStripMenuItem As ToolStripMenuItem 'EDIT 14/07/2023 NF THEME

    Friend WithEvents TextBox_USNF As TextBox 'EDIT 14/07/2023 ADD USNF FONT
    Friend WithEvents PictureBox_DULU_LOGO As PictureBox 'EDIT 19/07/2023 HUB LOGO

    Friend WithEvents MetroSetSwitch_USER_LOCATION As MetroSetSwitch 'EDIT 20/07/2023 DCS USER LOCATION VARIABLE SETTINGS
    Friend WithEvents MetroSetLabel_APP_USER_LOCATION As MetroSetLabel

    Friend WithEvents Button_ABOUT_FACEBOOK As Button
    Friend WithEvents Button_ABOUT_EDFORUMS As Button

    Friend WithEvents MetroSetSwitch_USER_VR_USEMOUSE As MetroSetSwitch '--> ADD USER MOUSE VARIABLE SETTING 30/08/2023
    Friend WithEvents MetroSetLabel_PRESETEDITOR_USEMOUSE As MetroSetLabel

    Friend WithEvents MetroSetSwitch_USER_VR_HANDCON_THROTTLE As MetroSetSwitch '-->ADD USER HANDCON THROTTLE VARIABLE SETTING 30/08/2023
    Friend WithEvents MetroSetLabel_PRESETEDITOR_HANDCONTROLLERTHT As MetroSetLabel

    Friend WithEvents MetroSetSwitch_USER_VR_HANDCON_STICK As MetroSetSwitch '--> ADD USER HANDCON STICK VARIABLE SETTING 30/08/2023
End Class
