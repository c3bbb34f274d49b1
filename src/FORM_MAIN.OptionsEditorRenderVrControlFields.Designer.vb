Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents TAB_CONTROL_OPTIONS_MISC As TabPage
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_ASPECT_TEXTBOX As TextBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_HEIGHT_TEXTBOX As TextBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_WIDTH_TEXTBOX As TextBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_REFLECTIONS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_MIRRORS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_FULLSCR_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_VSYNC_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_AVIONICS_RES_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_MONITOR_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_GUI_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_EXTFOV_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_GAMMA_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_SCRFORMAT_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_TEXQ_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_NEW_AA_MODE_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_DLSS_MODE_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_UPSCALING_SHARPNESS_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_UPSCALING_SCALE_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_UPSCALING_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_FSAF_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_SSAA_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_RENDER_USER_MSAA As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_VR_VR_MIRROR_SOURCE_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_VR_VR_MASK_SIZE_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_VR_VR_IPD_DIST_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_VR_VR_PX_DENSITY_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_DCSRES_ENABLED_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
End Class
