Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_FORREST_VIS_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_SCENERY_QUALITY_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_FORREST_DETAILS_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_PRELOAD_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_HOME_PRESET_HARDWARE_PROFILE_CHART As DataVisualization.Charting.Chart
    Friend WithEvents OPTIONS_EDITOR_RENDER_SCREEN_900P_BUTTON As Button
    Friend WithEvents OPTIONS_EDITOR_RENDER_SCREEN_720P_BUTTON As Button
    Friend WithEvents OPTIONS_EDITOR_RENDER_SCREEN_2880P_BUTTON As Button
    Friend WithEvents OPTIONS_EDITOR_RENDER_SCREEN_2160P_BUTTON As Button
    Friend WithEvents OPTIONS_EDITOR_RENDER_SCREEN_1440P_BUTTON As Button
    Friend WithEvents OPTIONS_EDITOR_RENDER_SCREEN_1080P_BUTTON As Button
    Friend WithEvents TAB_CONTROL_OPTIONS_HOME As MetroSet_UI.Child.MetroSetSetTabPage
    Friend WithEvents LOCAL_SOURCE_MENU_SLOT_CLEAR As ToolStripMenuItem
    Friend WithEvents LOCAL_SOURCE_MENU_SEPARATOR_02 As ToolStripSeparator
    Friend WithEvents MASTER_RPR_TIMER As Timer
    Friend WithEvents THEMES_MENU_CLASSICUSNF As ToolStripMenuItem
    Friend WithEvents ABOUT_DULU_LOGO As PictureBox
    Friend WithEvents SETTINGS_USER_LOCATION_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_USEMOUSE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_HANDCON_THROTTLE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_HANDCON_STICK_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_HANDCON_DEBUG_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_HANDCON_ENABLE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_HMDAUDIO_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_HANDCON_GRIPONLY_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_BOXMOUSE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_HANDCON_JOINTTHROTTLE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_HANDCONTROLLER_POINTER_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents THEMES_MENU_TEAMRED As ToolStripMenuItem
    Friend WithEvents OPTIONS_EDITOR_VR_HANDCONTR_YOFFSET_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_VR_HANDCONTR_XOFFSET_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_VR_HANDCONTR_ZOFFSET_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_FONTSCALE_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents PANELTEXTBOX_RENDER_ASPECTRATIO As Panel
    Friend WithEvents PANELTEXTBOX_RENDER_HEIGHT As Panel
End Class
