Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MetroSetComboBox_MOTION_BLUR As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetComboBox_USER_TRNSHD As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAINSHADOWS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_SHADOWS As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_SHADOWS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESETEDITOR_MOTIONBLUR As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_DOF As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_DOF As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_LENSEFFECT As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_LENSEFFECT As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_HEATBLUR As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_HEATBLUR As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_WATER As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_WATER As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_ATMOS As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_ATMOSPHERE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_CIVTRF As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_CIVTRAFFIC As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_VISRNG As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_VISRANGE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_USER_TRNTEX As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_TEXTURES As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_USER_CHIMSMK_VALUE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_USER_CLUTTER_VALUE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_USER_FRRSTDIST_VALUE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_USER_SMOKE As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_CHIMNEYSMOKE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_USER_GRASS As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_GRASSDIST As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_USER_FORREST_VIS As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTDIST As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_USER_FRRSTQUAL_VALUE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_USER_SCNRYQUAL_VALUE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_USER_SCENERY_QUALITY As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_SCENE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_USER_FORREST_DETAILS As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_FORRESTQUALITY As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_USER_PRELOAD_VALUE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_USER_PRELOAD As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_TERRAIN_PRELOAD As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_USER_TRNLOD As MetroSet_UI.Controls.MetroSetLabel
End Class
