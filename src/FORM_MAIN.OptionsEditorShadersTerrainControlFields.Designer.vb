Partial Class FORM_MAIN
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_BLOOM_ENABLED_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_MASK_ENABLED_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_IPD_ENABLE_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_MIRRORCROP_ENABLED_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_VR_USER_VR_ENABLED_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_SHADERS_BLUR_FLAT_SHADOWS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_COCKPITGI_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_SECONDSHADOW_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_RAINDROPS_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_SSLR_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_SSAO_SWITCH As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents OPTIONS_EDITOR_SHADERS_BLUR_AMOUNT_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_SHADERS_MOTION_BLUR_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_TRNSHD_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_SHADOWS_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_DOF_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_LENSEFFECT_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_SHADERS_USER_HEATBLUR_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_WATER_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_ATMOS_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_CIVTRF_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_VISRNG_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_TRNTEX_COMBOBOX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_SMOKE_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents OPTIONS_EDITOR_TERRAIN_USER_GRASS_TRACKBAR As MetroSet_UI.Controls.MetroSetTrackBar

End Class
