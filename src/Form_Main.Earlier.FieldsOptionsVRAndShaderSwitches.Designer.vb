Partial Class Form_Main
    Inherits MetroSet_UI.Forms.MetroSetForm

    Friend WithEvents MetroSetComboBox_USER_MSAA As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_MSAA As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESETEDITOR_SSAA As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_PRESETEDITOR_AF As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetComboBox_VR_MIRROR_SOURCE As MetroSet_UI.Controls.MetroSetComboBox
    Friend WithEvents MetroSetLabel_PRESETEDITOR_MIRRORSOURCE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_VR_MASKSIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_VR_MASK_SIZE As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_VRMSKSIZE As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_VR_IPD As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_VR_IPD_DIST As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_VRIPDDIST As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_VR_PXDEN As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_VR_PX_DENSITY As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_PRESETEDITOR_VRPXLDEN As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_VR_DCSRES_ENABLED As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_VRMIRROR As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_VR_BLOOM_ENABLED As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_VRBLOOM As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_VR_MASK_ENABLED As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_VRMASK As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_VR_IPD_ENABLE As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_VRIPD As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_VR_MIRRORCROP_ENABLED As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_VRCROP As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_VR_ENABLED As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_VRENABLED As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_BLUR_FLAT_SHADOWS As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_BLUR_FLAT_SHADOWS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_COCKPITGI As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_COCKPITGI As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_SECONDSHADOW As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_2NDSHD As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_RAINDROPS As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_RAINDROPS As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_SSLR As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_SSLR As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetSwitch_USER_SSAO As MetroSet_UI.Controls.MetroSetSwitch
    Friend WithEvents MetroSetLabel_PRESETEDITOR_SSAO As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetTrackBar_BLUR_AMOUNT As MetroSet_UI.Controls.MetroSetTrackBar
    Friend WithEvents MetroSetLabel_BLUR_AMOUNT As MetroSet_UI.Controls.MetroSetLabel
    Friend WithEvents MetroSetLabel_BLUR_AMOUNT_VALUE As MetroSet_UI.Controls.MetroSetLabel
End Class
