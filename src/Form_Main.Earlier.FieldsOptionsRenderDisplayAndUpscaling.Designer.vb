Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents TextBox_USER_HEIGHT As TextBox
    Friend WithEvents TextBox_USER_WIDTH As TextBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_HEIGHT As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESETEDITOR_WIDTH As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESETEDITOR_ASPECT As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_REFLECTIONS As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_REFLECTIONS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_MIRRORS As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_MIRRORS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_FULLSCR As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetSwitch_USER_VSYNC As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_VSYNC As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESETEDITOR_FULLSCR As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_AVIONICS_RES As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_MFDRES As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_MONITOR As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_MONITORPROFILE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_USER_GUI As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_SCALEGUI As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_USER_EXTFOV As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetTrackBar_USER_GAMMA As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_GAMMA As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESETEDITOR_EXTFOV As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_USER_GUI As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_USER_EXTFOV_VALUE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_USER_GAMMA_VALUE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_SCRFORMAT As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_SCRSHOT As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_TEXQ As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TEXTURES As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_NEW_AA_MODE As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_NEW_AA_MODE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_DLSS_MODE As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_UPSCALING_SHARPNESS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_UPSCALING_SHARPNESS_VALUE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_UPSCALING_SHARPNESS As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_UPSCALING_SCALE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_UPSCALING_SCALE_VALUE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_USER_UPSCALING_SCALE As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetComboBox_USER_UPSCALING As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_UPSAMPLE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_FSAF As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetComboBox_USER_SSAA As MetroSet_UI.Controls.MetroSetComboBox
End Class
